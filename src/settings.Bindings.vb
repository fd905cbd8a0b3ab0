Partial Class settings

    ''' <summary>
    ''' Mono raises no TextChanged when a drop-down list's selection changes, so the Text bindings
    ''' to My.Settings would never write the chosen type and format; this writes them on each change.
    ''' A binding that is not yet active (inside InitializeComponent) writes nothing.
    ''' </summary>
    Private Sub outputdefaut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles outputtypedefaut.SelectedIndexChanged, outputformatdefaut.SelectedIndexChanged
        CType(sender, ComboBox).DataBindings("Text").WriteValue()
    End Sub
End Class
