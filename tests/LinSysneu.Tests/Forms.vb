<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: opens pages through the overview's links, raises a
''' control's own events, reads and closes the message boxes that an action shows, and records what
''' an action hands to the shell. Each test closes every form it opened.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected Const Right As String = "Richtig"
    Protected Const Empty As String = "Bitte eíne Eingabe machen!"
    Protected Const Wrong As String = "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen."

    Protected Shared Function OpenPage2() As LinSys02
        Dim overview = LinSys_neu.My.Forms.LinSys01
        overview.Show()
        RaiseClick(overview.Seite2)
        Return LinSys_neu.My.Forms.LinSys02
    End Function

    Protected Shared Function OpenPage10() As LinSys010
        Dim overview = LinSys_neu.My.Forms.LinSys01
        overview.Show()
        RaiseClick(overview.Seite10)
        Return LinSys_neu.My.Forms.LinSys010
    End Function

    ''' <summary>
    ''' Opens each task in turn, given as its Aufgabe label, its Text label and the control it shows:
    ''' the click writes that Text label alone, disables the Aufgabe label and shows the control.
    ''' </summary>
    Protected Shared Sub AssertEachTaskOpens(tasks As Control()())
        For Each task In tasks
            For Each other In tasks
                other(1).Text = ""
            Next
            RaiseClick(task(0))
            Assert.False(task(0).Enabled, task(0).Name)
            Assert.True(task(2).Visible, task(2).Name)
            Assert.Equal({task(1).Name}, tasks.Where(Function(t) t(1).Text <> "").Select(Function(t) t(1).Name))
        Next
    End Sub

    Protected Shared Sub RaiseClick(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Types text into an answer box and presses a key, Enter unless another is given; returns the
    ''' messages shown.
    ''' </summary>
    Protected Shared Function Answer(box As RichTextBox, text As String, Optional key As Char = ChrW(Keys.Return)) As List(Of String)
        box.Text = text
        Return MessagesShownBy(Sub() Raise(box, "OnKeyPress", New KeyPressEventArgs(key)))
    End Function

    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' MsgBox opens Mono's MessageBoxForm and waits; a timer started before the action reads its text
    ''' and closes it.
    ''' </summary>
    Protected Shared Function MessagesShownBy(action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

    ''' <summary>
    ''' Mono looks an address handed to the shell up as a program path under each PATH folder. An
    ''' executable at the address's path in a folder put on PATH records that it was started.
    ''' </summary>
    Protected Shared Function ShellStarts(address As String, action As Action) As Boolean
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim program = Path.Combine(folder, address.Replace("://", ":/"))
        Dim record = Path.Combine(folder, "started")
        Directory.CreateDirectory(Path.GetDirectoryName(program))
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch '" & record & "'" & vbLf)
        Process.Start(New ProcessStartInfo("chmod", "+x """ & program & """") With {.UseShellExecute = False}).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            action()
            Dim waited = Stopwatch.StartNew()
            Do Until File.Exists(record) OrElse waited.Elapsed.TotalSeconds > 10
                Threading.Thread.Sleep(50)
            Loop
            Return File.Exists(record)
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub
End Class
