Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the program's main window once, as the program does, on one thread that runs every test's
''' body: the forms' default instances (My.Forms) belong to the thread that made them. Its folders
''' and settings live in a fresh temporary home, and its PATH starts with a folder of fake programs:
''' a youtube-dl that prints its arguments, and an explorer that records the folder it was given.
''' </summary>
Friend Module Desktop

    Friend ReadOnly Home As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Friend ReadOnly FakeBin As String = Directory.CreateDirectory(Path.Combine(Home, "bin")).FullName
    Private ReadOnly Work As New BlockingCollection(Of Action)

    Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Home, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Home, "data"))
        Environment.SetEnvironmentVariable("PATH", FakeBin & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Fake("youtube-dl", "echo ""engine says $*""; echo ""engine error"" >&2")
        Fake("explorer", "echo ""$1"" > """ & Path.Combine(FakeBin, "explorer.folder") & """")
        ' The thread reads the queue through a local: touching this module would wait for this constructor.
        Dim queue = Work
        Dim ui As New Thread(Sub()
                                 For Each job In queue.GetConsumingEnumerable()
                                     job()
                                 Next
                             End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        OnUiThread(Sub() My.Forms.Main.Show())
    End Sub

    Private Sub Fake(name As String, body As String)
        Dim file = Path.Combine(FakeBin, name)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & body & vbLf)
        Process.Start("chmod", "+x """ & file & """").WaitForExit()
    End Sub

    ''' <summary>Runs body on the program's thread and waits for it, passing on what it throws.</summary>
    Friend Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>
    ''' Calls open and, while it runs, closes each message box that appears, keeping its text, and
    ''' then stops and runs act once on the first visible form of type T (a modal dialog, say),
    ''' closing that form if act throws. Returns the message boxes' texts.
    ''' </summary>
    Friend Function Drive(Of T As Form)(open As Action, Optional act As Action(Of T) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim failure As Exception = Nothing
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                    Dim form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                    If act Is Nothing OrElse form Is Nothing Then Return
                    ' Stopped, it closes no message box that act itself drives.
                    timer.Stop()
                    Try
                        act(form)
                    Catch ex As Exception
                        failure = ex
                        form.Close()
                    End Try
                End Sub
            timer.Start()
            open()
        End Using
        If failure IsNot Nothing Then Throw failure
        Return texts
    End Function
End Module
