''' <summary>
''' Runs a Windows Forms page of four word problems on linear systems, each started by its own task
''' button. A task button writes the problem into its text box, disables itself, reveals and focuses
''' the control that takes or shows the answer, and resets fehlerFlag to 0. Answers typed into
''' Eintrag3 and Eintrag10 are checked on Enter against fixed strings, and Liste1 takes a
''' multiple-choice answer for task 4a. A wrong answer gets the correct one written in, and for
''' tasks 1 and 4b the solution button appears. Label2 returns to the LinSys01 overview, and the
''' solution buttons open documents through the shell.
''' </summary>
Public Class LinSys010

    ''' <summary>
    ''' Holds the calculator process started in Rechner_Click, so its main window handle can be read
    ''' after start-up.
    ''' </summary>
    Dim p As System.Diagnostics.Process
    ''' <summary>
    ''' Passed together with SWP_NOMOVE, these flags make SetWindowPos ignore the position and size
    ''' arguments and change only the window's z-order.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Reset to 0 by every task button and set to 1 after a wrong answer in task 4, either in
    ''' Liste1 or in Eintrag10.
    ''' </summary>
    Dim fehlerFlag As Integer

    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click

        ' The last line leaves a gap after F3, and the user fills it by typing the number into
        ' Eintrag3.
        Text1.Text = "Aus Einzelteilen E fertigt ein Betrieb Montageeinheiten M und " & vbLf &
            "daraus Fertigprodukte F." & vbLf & vbLf &
            "Produktionsmatrizen:" & vbLf & vbLf &
            "          M1      M2      M3                   F1      F2      F3" & vbLf &
            "E1       5        6         1           M1      1        1         1  " & vbLf &
            "E2       4        2         3           M2      1        1         3 " & vbLf &
            "E3       3        3         8           M3      1        2         4" & vbLf & vbLf &
            "Wie viel Fertigprodukte kann der Betrieb herstellen, wenn er " & vbLf &
            "1 600 Einzelteile E1, 1 300 E2 und 2 350 E3 auf Lager hat?" & vbLf &
            "Es sind 100 F1 ; 150 F2 ;        F3"
        ' Disabling the button means each task text is written and its answer control revealed
        ' once per page visit.
        Aufgabe1.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehlerFlag = 0

    End Sub

    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click

        Text2.Text = "Ein Händler verpackt 3 Bauteile B1, B2 und B3 wie folgt:" & vbLf &
            "Packung P1 enthält 4 B1 und 6 B2." & vbLf &
            "Packung P2 enthält 6 B1, 7 B2 und 3 B3." & vbLf &
            "Packung P3 enthält 4 B1, 5 B2 und 5 B3." & vbLf &
            "Wie viele Packungen sollte jemand kaufen, der 64 B1, 81 B2 " & vbLf &
            "und 47 B3 braucht. "
        Aufgabe2.Enabled = False
        ' Task 2 has no answer box, so only its solution button is revealed.
        Loesung2.Visible = True
        Loesung2.Focus()
        fehlerFlag = 0

    End Sub

    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click

        Text3.Text = "Ein Maschinenbauteil soll aus 90% Kupfer, 5% Zink und 5% " & vbLf &
            "Zinn bestehen." & vbLf &
            "Zur Herstellung stehen 3 Legierungen zur Verfügung." & vbLf &
            "Legierung L1 besteht aus 80% Kupfer und 10% Zink." & vbLf &
            "Legierung L2 besteht aus 95% Kupfer und 5% Zinn." & vbLf &
            "Legierung L3 besteht aus 80% Kupfer, 10% Zink und 10% Zinn." & vbLf &
            "Zu welchen Anteilen benötigt man zur Herstellung die  " & vbLf &
            "einzelnen Legierungen?"
        Aufgabe3.Enabled = False
        ' Like task 2, task 3 has no answer box, so only its solution button is revealed.
        Loesung3.Visible = True
        Loesung3.Focus()
        fehlerFlag = 0

    End Sub

    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click

        Text4.Text = "a) Ein Händler hat auf Lager 580 Artikel A1, 300 A2 und 440 A3." & vbLf &
            "    Er will sie in unterschiedlichen Mengen auf 3 Päckchen P1, " & vbLf &
            "    P2 und P3 verteilen." & vbLf & vbLf &
            "                A1        A2        A3" & vbLf &
            "      P1        2          2          2  " & vbLf &
            "      P2        4          2          3  " & vbLf &
            "      P3        3          1          2 " & vbLf & vbLf &
            "      Geht das?" & vbLf & vbLf &
            "b) Wie viele Päckchen P1 und P2 kann er erstellen, wenn er " & vbLf &
            "     80 P3 will?" & vbLf
        Aufgabe4.Enabled = False
        ' Part a is answered by choosing an entry in Liste1, and part b's entry box appears only
        ' after that choice.
        Liste1.Visible = True
        Liste1.Focus()
        fehlerFlag = 0

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        ' The overview is made visible before this page closes, so the FormClosed check below
        ' finds a visible form and leaves LinSys01 open.
        LinSys01.Visible = True
        Me.Close()

    End Sub

    Private Sub LinSys010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Closed by its window's close box, not by "zurück", the page leaves no form shown: the
        ' hidden overview is then closed too, which ends the program.
        If Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot Me AndAlso f.Visible) Then LinSys01.Close()

    End Sub

    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Starts the system calculator and pins its window above all other windows.
        p = Process.Start("calc.exe")
        ' Waits until the calculator accepts input, so MainWindowHandle refers to an existing
        ' window when SetWindowPos is called.
        p.WaitForInputIdle()
        ' An insert-after handle of -1 is the Win32 topmost marker, and zeros for position and
        ' size are ignored because of the two flags.
        SetWindowPos(p.MainWindowHandle, CType(-1, IntPtr), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)

    End Sub

    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress

        ' Only the Enter key triggers a check, and other keys type into the box as usual.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' The comparison is exact text, so "200" is right but " 200" or "200,0" counts as
            ' wrong.
            If Eintrag3.Text = "200" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' After a wrong answer the correct value is written in and the box locked, and the
                ' solution button for task 1 appears only on this path.
                Eintrag3.Text = "200"
                Eintrag3.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If

        End If
    End Sub

    Private Sub Eintrag10_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress

        ' Works like the task 1 check, with "50" as the expected answer for the number of P1
        ' packages in part b.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            If Eintrag10.Text = "50" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "50"
                Eintrag10.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
                ' Marks the page as answered wrongly, in addition to revealing the task 4 solution
                ' button.
                fehlerFlag = 1

            End If

        End If
    End Sub

    Private Sub Liste1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Liste1.SelectedIndexChanged

        ' Entry 1 is the correct choice. Every branch rewrites Text4 with part b's answer line,
        ' which states 60 P2 and leaves P1 open for Eintrag10.
        If Liste1.SelectedIndex = 1 Then
            MsgBox("Richtig")
            Text4.Text = "a) Ein Händler hat auf Lager 580 Artikel A1, 300 A2 und 440 A3." & vbLf &
                "    Er will sie in unterschiedlichen Mengen auf 3 Päckchen P1, " & vbLf &
                "    P2 und P3 verteilen." & vbLf & vbLf &
                "                A1        A2        A3" & vbLf &
                "      P1        2          2          2  " & vbLf &
                "      P2        4          2          3  " & vbLf &
                "      P3        3          1          2 " & vbLf & vbLf &
                "      Geht das?" & vbLf & vbLf &
                "b) Wie viele Päckchen P1 und P2 kann er erstellen, wenn er " & vbLf &
                "     80 P3 will? Es sind        P1 ; 60 P2 "
            Eintrag10.Visible = True
            Eintrag10.Focus()
        ElseIf Liste1.SelectedIndex = 0 Then
            MsgBox("Die Antwort ist falsch. Ist nicht eindeutig möglich ist richtig.")
            Text4.Text = "a) Ein Händler hat auf Lager 580 Artikel A1, 300 A2 und 440 A3." & vbLf &
                "    Er will sie in unterschiedlichen Mengen auf 3 Päckchen P1, " & vbLf &
                "    P2 und P3 verteilen." & vbLf & vbLf &
                "                A1        A2        A3" & vbLf &
                "      P1        2          2          2  " & vbLf &
                "      P2        4          2          3  " & vbLf &
                "      P3        3          1          2 " & vbLf & vbLf &
                "      Geht das?" & vbLf & vbLf &
                "b) Wie viele Päckchen P1 und P2 kann er erstellen, wenn er " & vbLf &
                "     80 P3 will? Es sind        P1 ; 60 P2 "
            Eintrag10.Visible = True
            Eintrag10.Focus()
            fehlerFlag = 1
        ElseIf Liste1.SelectedIndex = 2 Then
            MsgBox("Die Antwort ist falsch. Ist nicht eindeutig möglich ist richtig.")
            Text4.Text = "a) Ein Händler hat auf Lager 580 Artikel A1, 300 A2 und 440 A3." & vbLf &
                "    Er will sie in unterschiedlichen Mengen auf 3 Päckchen P1, " & vbLf &
                "    P2 und P3 verteilen." & vbLf & vbLf &
                "                A1        A2        A3" & vbLf &
                "      P1        2          2          2  " & vbLf &
                "      P2        4          2          3  " & vbLf &
                "      P3        3          1          2 " & vbLf & vbLf &
                "      Geht das?" & vbLf & vbLf &
                "b) Wie viele Päckchen P1 und P2 kann er erstellen, wenn er " & vbLf &
                "     80 P3 will? Es sind        P1 ; 60 P2 "
            Eintrag10.Visible = True
            Eintrag10.Focus()
            fehlerFlag = 1
        End If
        ' Switching off selection after the first choice locks Liste1, so the answer to part a
        ' cannot be changed afterwards.
        Liste1.SelectionMode = SelectionMode.None
    End Sub

    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click

        ' Process.Start hands the web address to the shell, which opens the task 1 solution in the
        ' default program for it.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/LinSys/LinSys_Aufgabe55.pdf")

    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click

        ' Opens the task 2 solution document in the same way as Loesung1.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/LinSys/LinSys_Aufgabe56.pdf")

    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click

        ' Opens the task 3 solution document, and this button is visible as soon as task 3 is
        ' shown.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/LinSys/LinSys_Aufgabe57.pdf")

    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click

        ' Opens the task 4 solution document, and this button is revealed only after a wrong
        ' answer in Eintrag10.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/LinSys/LinSys_Aufgabe58.pdf")

    End Sub

End Class
