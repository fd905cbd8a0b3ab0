' On load, the form sends its web control to starturl and shows that address in the address box,
' while url, oldurl and oldoldurl start as the homepage markup. Dispose frees the designer
' components before the base form.
Partial Public Class player
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Public homepage As String = "about:<p align=center><br><br><br><br><br><br><br><br><FONT FACE=" + vbCr + "sans-serif" + vbCr + "><a href=" + vbCr + "http://www.youtube.com/" + vbCr + ">Click here</a> to start the YouTube Website Browser.</p>"
    Dim url As String = homepage
    Dim oldurl As String = homepage
    Dim oldoldurl As String = homepage
    Dim needtoactualizefavorites As Boolean = True
    Dim verifpagename As String = ""
    Public starturl As String = "http://www.youtube.com"
    Dim needtoactualizepresets As Object = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub player_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The first page is starturl, not homepage.
        web.Navigate(starturl)
        address.Text = starturl
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block runs the base Form disposal even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
