' Runs a worksheet page of twelve linear-system exercises, each a pair of equations. Clicking an
' exercise label writes its equations into the matching text box and disables the label. It then
' shows either an answer box or the solution link straight away. An answer box is checked when
' Return is pressed: a correct entry locks the box, while a wrong one is replaced by the expected
' value, locked, and the solution link is revealed. Solution links open a PDF through the shell,
' two labels switch to neighbouring pages, and the closing handler ends the program when no other
' form is visible.
Imports System.Runtime.InteropServices
Public Class LinSys02
    Private prozess As System.Diagnostics.Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Reset to 0 whenever an exercise is opened and set to 1 when an answer box gets a wrong
    ''' entry. One field serves every exercise, so it only reflects the most recently answered one.
    ''' </summary>
    Dim fehlerStatus As Integer
    <DllImportAttribute("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, _
        ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function
#Region "Klick auf Aufgabe"
    ''' <summary>
    ''' The text already gives y = 0 and leaves a gap after "x =" for Eintrag1 to fill. Disabling
    ''' the label stops a second click from rewriting the text and resetting fehlerStatus.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Text1.Text = "y = x + 5          x =       ; y = 0" & vbLf & "y = -x - 5"
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        fehlerStatus = 0

    End Sub
    ''' <summary>
    ''' This exercise has no answer box, so there is no check and the solution link is shown at
    ''' once. Exercises 2, 2b, 3a, 4 and 4b follow the same pattern.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "x = -4y + 7          " & vbLf & "x = -6y + 7"
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe1b_Click(sender As Object, e As EventArgs) Handles Aufgabe1b.Click
        ' The given y = -45 is consistent with the expected x: 9x - 18 = 12x + 21 gives x = -13,
        ' and (9·(-13) - 18) / 3 = -45.
        Text1b.Text = "3y = 9x - 18             x =          ; y = -45" & vbLf & "3y = 12x + 21     "
        Aufgabe1b.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "y - 2x = 3         " & vbLf & "y + 2x = 3"
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        ' The line breaks draw the stacked fraction -4/3 for y, with the 4 on the first line and
        ' the 3 on the third. The runs of spaces line the numerator and denominator up with the
        ' dashes, so changing them breaks the layout.
        Text2a.Text = "                                                   4" & vbLf & "4x - 6y = 8         x =       ; y = - -----" & vbLf & "4x + 6y = -8                               3"
        Aufgabe2a.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe2b_Click(sender As Object, e As EventArgs) Handles Aufgabe2b.Click
        Text2b.Text = "3y - 6x = 4          " & vbLf & "-2y - 6x = -2                 "
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        ' Each equation takes three lines (numerator, fraction bar, denominator), with an empty
        ' line between the two equations. The decimal y = -1,6 uses a comma, like the expected
        ' answer in Eintrag13.
        Text3.Text = " 2         3" & vbLf & "--- x + --- = y           x =             ; y = -1,6   " & vbLf & " 3         5" & vbLf & vbLf & " 4         2 " & vbLf & "--- x + --- = y" & vbLf & " 7         7  "
        Aufgabe3.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        Text3a.Text = "           4         27 " & vbLf & "- y = - --- x + -----        " & vbLf & "           7          7" & vbLf & vbLf & "         8           1  " & vbLf & "- y = --- x + 8 ---      " & vbLf & "         5           5 "
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe3b_Click(sender As Object, e As EventArgs) Handles Aufgabe3b.Click
        Text3b.Text = " 1          1" & vbLf & "--- x = - --- y - 3          x =       ; y = - 18" & vbLf & " 6          6 " & vbLf & vbLf & " 1        1" & vbLf & "--- x = --- y + 3" & vbLf & " 6        6 "
        Aufgabe3b.Enabled = False
        Eintrag17.Visible = True
        Eintrag17.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Text4.Text = "x = 6y - 16           " & vbLf & "4y - 2x = 8"
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = "5x + 0,5y = 11         x =       ; y = 12" & vbLf & "y = 2 + 10x"
        Aufgabe4a.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()

        fehlerStatus = 0
    End Sub
    Private Sub Aufgabe4b_Click(sender As Object, e As EventArgs) Handles Aufgabe4b.Click
        Text4b.Text = "x = 0,5y + 2        " & vbLf & "0,5y + 5x = 1   "
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()

        fehlerStatus = 0
    End Sub
#End Region
    ''' <summary>
    ''' The target page is made visible before closing this one. The FormClosed handler looks for
    ''' another visible form, and without one it would close LinSys01 and end the program.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        LinSys03.Visible = True
        Me.Close()
    End Sub
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        LinSys01.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closed by its window's close box, not by a link, the page leaves no form shown: the hidden
    ''' overview is then closed too, which ends the program.
    ''' </summary>
    Private Sub LinSys02_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form being closed is excluded explicitly so that it never counts as the visible form
        ' keeping the program alive.
        If Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot Me AndAlso f.Visible) Then LinSys01.Close()
    End Sub
    ''' <summary>
    ''' Checks the x value for exercise 1: x + 5 = -x - 5 gives 2x = -10, so x = -5.
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Return triggers the check; every other key just edits the box.
        If e.KeyChar = ChrW(Keys.Return) Then
            ' The comparison is on the exact text, so entries such as " -5" or "-5,0" are treated
            ' as wrong.
            If Eintrag1.Text = "-5" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The expected value is written in before locking, so the locked box always shows
                ' the correct solution. Loesung1 only becomes visible on this wrong-answer path.
                Eintrag1.Text = "-5"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub

    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expected x for exercise 1b: 9x - 18 = 12x + 21 gives -3x = 39, so x = -13.
            If Eintrag5.Text = "-13" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "-13"
                Eintrag5.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub

    Private Sub Eintrag9_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expected x for exercise 2a: adding the equations removes y, giving 8x = 0, so x = 0.
            If Eintrag9.Text = "0" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "0"
                Eintrag9.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub

    Private Sub Eintrag13_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expected x for exercise 3: (2/3 - 4/7)x = 2/7 - 3/5 gives 2/21·x = -11/35, so x =
            ' -231/70 = -3,3. The match needs the decimal comma, so "-3.3" counts as wrong.
            If Eintrag13.Text = "-3,3" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "-3,3"
                Eintrag13.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub
    Private Sub Eintrag17_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expected x for exercise 3b: setting -1/6·y - 3 equal to 1/6·y + 3 gives y = -18, and
            ' then 1/6·x = -3 + 3, so x = 0.
            If Eintrag17.Text = "0" Then
                MsgBox("Richtig")
                Eintrag17.ReadOnly = True
            ElseIf Eintrag17.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag17.Text = "0"
                Eintrag17.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub
    Private Sub Eintrag21_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expected x for exercise 4a: substituting y = 2 + 10x gives 5x + 1 + 5x = 11, so x =
            ' 1 and y = 12, matching the y printed in the task.
            If Eintrag21.Text = "1" Then
                MsgBox("Richtig")
                Eintrag21.ReadOnly = True
            ElseIf Eintrag21.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag21.Text = "1"
                Eintrag21.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Passing a document address instead of a program hands it to the shell, which opens it in
        ' the default viewer. Every solution link below works the same way.
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe1.pdf")
    End Sub
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe1a.pdf")
    End Sub
    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe1b.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe2.pdf")
    End Sub
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe2a.pdf")
    End Sub
    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe2b.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe3.pdf")
    End Sub
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe3a.pdf")
    End Sub
    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe3b.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe4.pdf")
    End Sub
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe4a.pdf")
    End Sub
    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        ' The solution handlers differ only in the exercise name in the document path. Adding an
        ' exercise therefore needs its own Loesung label, a handler and a matching document.
        System.Diagnostics.Process.Start("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe4b.pdf")
    End Sub
End Class
