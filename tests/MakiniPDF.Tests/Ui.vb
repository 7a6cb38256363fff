''' <summary>
''' Drives the program's windows as a user does: clicks a control through its own click path, and
''' answers the modal windows that a click opens from inside their own message loop.
''' </summary>
Friend Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Raises the control's Click as a mouse click on it does.</summary>
    Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Chooses the file in the Add step's file dialog and accepts it.</summary>
    Sub AddPdf(window As Makini, path As String)
        window.OpenFileDialog1.FileName = path
        GetType(FileDialog).GetMethod("OnFileOk", Hidden).Invoke(window.OpenFileDialog1, {New CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' Runs the action. Each message box that it opens is noted as "caption: text" and answered with
    ''' the button named answer; any other window that it opens is handed to onWindow.
    ''' </summary>
    Function Dialogs(action As Action, Optional answer As String = "OK", Optional onWindow As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not window.Visible OrElse Not handled.Add(window) Then Continue For
                        If window.GetType().Name = "MessageBoxForm" Then
                            seen.Add(window.Text & ": " & CStr(window.GetType().GetField("msgbox_text", Hidden).GetValue(window)))
                            Dim buttons = DirectCast(window.GetType().GetField("buttons", Hidden).GetValue(window), Button())
                            buttons.First(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = answer).PerformClick()
                        ElseIf onWindow IsNot Nothing Then
                            onWindow(window)
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function

    ''' <summary>
    ''' A stand-in for xdg-open, first on the PATH, that writes each address it is handed to a file;
    ''' returns that file's lines once count of them are there.
    ''' </summary>
    Function Opened(count As Integer) As String()
        Dim deadline = Date.Now.AddSeconds(30)
        Do Until (IO.File.Exists(OpenedLog) AndAlso IO.File.ReadAllLines(OpenedLog).Length >= count) OrElse Date.Now > deadline
            Threading.Thread.Sleep(50)
        Loop
        Return If(IO.File.Exists(OpenedLog), IO.File.ReadAllLines(OpenedLog), {})
    End Function

    Private ReadOnly Property OpenedLog As String = InstallOpener()

    Private Function InstallOpener() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "makini-opener-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim log = IO.Path.Combine(folder, "opened.txt")
        Dim opener = IO.Path.Combine(folder, "xdg-open")
        IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & log & "'" & vbLf)
        Process.Start("chmod", "+x '" & opener & "'").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Return log
    End Function

    ''' <summary>Forgets the addresses handed on so far.</summary>
    Sub ClearOpened()
        IO.File.Delete(OpenedLog)
    End Sub
End Module
