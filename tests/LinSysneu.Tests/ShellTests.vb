''' <summary>
''' Checks that Loesung buttons on page 2 and page 10 each hand their own PDF address to the shell.
''' Each task is opened first, so its button is shown before being clicked.
''' </summary>
Public Class ShellTests
    Inherits FormsTest

    <Fact>
    Public Sub Loesung_buttons_hand_their_own_worked_solution_to_the_shell()
        Dim page2 = OpenPage2()
        RaiseClick(page2.Aufgabe1a)
        Assert.True(ShellStarts("https://www.mathe-loesungen.example/LinSys/LinSys_Aufgabe1a.pdf", Sub() RaiseClick(page2.Loesung1a)))
        Dim page10 = OpenPage10()
        RaiseClick(page10.Aufgabe2)
        Assert.True(ShellStarts("https://www.uebungsportal.example/LinSys/LinSys_Aufgabe56.pdf", Sub() RaiseClick(page10.Loesung2)))
    End Sub
End Class
