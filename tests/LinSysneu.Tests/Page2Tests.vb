''' <summary>
''' Drives page 2's twelve tasks, six of which open an answer box and six a Loesung button. An
''' answer is checked only on Enter. A wrong one is replaced by the right value, locked and paired
''' with its task's Loesung, a right one is only locked, and an empty box just prompts.
''' </summary>
Public Class Page2Tests
    Inherits FormsTest

    <Fact>
    Public Sub Opening_a_task_writes_its_text_disables_its_label_and_shows_its_own_box_or_Loesung()
        Dim page = OpenPage2()
        AssertEachTaskOpens({
            New Control() {page.Aufgabe1, page.Text1, page.Eintrag1},
            New Control() {page.Aufgabe1a, page.Text1a, page.Loesung1a},
            New Control() {page.Aufgabe1b, page.Text1b, page.Eintrag5},
            New Control() {page.Aufgabe2, page.Text2, page.Loesung2},
            New Control() {page.Aufgabe2a, page.Text2a, page.Eintrag9},
            New Control() {page.Aufgabe2b, page.Text2b, page.Loesung2b},
            New Control() {page.Aufgabe3, page.Text3, page.Eintrag13},
            New Control() {page.Aufgabe3a, page.Text3a, page.Loesung3a},
            New Control() {page.Aufgabe3b, page.Text3b, page.Eintrag17},
            New Control() {page.Aufgabe4, page.Text4, page.Loesung4},
            New Control() {page.Aufgabe4a, page.Text4a, page.Eintrag21},
            New Control() {page.Aufgabe4b, page.Text4b, page.Loesung4b}})
    End Sub

    <Fact>
    Public Sub Wrong_answer_writes_in_the_right_one_locks_the_box_and_shows_its_task_Loesung()
        Dim page = OpenPage2()
        ' Each tuple holds the Aufgabe label, its answer box, the value written in after a wrong
        ' answer, and that task's Loesung. "-3,3" keeps the decimal comma the page writes.
        Dim boxes = {
            (page.Aufgabe1, page.Eintrag1, "-5", page.Loesung1),
            (page.Aufgabe1b, page.Eintrag5, "-13", page.Loesung1b),
            (page.Aufgabe2a, page.Eintrag9, "0", page.Loesung2a),
            (page.Aufgabe3, page.Eintrag13, "-3,3", page.Loesung3),
            (page.Aufgabe3b, page.Eintrag17, "0", page.Loesung3b),
            (page.Aufgabe4a, page.Eintrag21, "1", page.Loesung4a)}
        ' All six run on one page, since each task has its own box and Loesung.
        For Each b In boxes
            RaiseClick(b.Item1)
            ' "7" is wrong for every box here.
            Assert.Equal({Wrong}, Answer(b.Item2, "7"))
            Assert.Equal(b.Item3, b.Item2.Text)
            Assert.True(b.Item2.ReadOnly, b.Item2.Name)
            Assert.True(b.Item4.Visible, b.Item4.Name)
            ' The answer written in is the one that the box's check takes as right.
            Assert.Equal({Right}, Answer(b.Item2, b.Item2.Text))
        Next
    End Sub

    <Fact>
    Public Sub Right_answer_is_locked_without_Loesung()
        Dim page = OpenPage2()
        RaiseClick(page.Aufgabe1)
        ' "-5" is the same value that a wrong answer to Eintrag1 gets replaced with.
        Assert.Equal({Right}, Answer(page.Eintrag1, "-5"))
        Assert.True(page.Eintrag1.ReadOnly)
        Assert.False(page.Loesung1.Visible)
    End Sub

    <Fact>
    Public Sub Empty_box_on_Enter_prompts_and_other_keys_do_not_check()
        Dim page = OpenPage2()
        RaiseClick(page.Aufgabe1)
        Assert.Equal({Empty}, Answer(page.Eintrag1, ""))
        ' A key other than Enter runs no check, so no message appears and the typed text stays,
        ' with the box still editable.
        Assert.Empty(Answer(page.Eintrag1, "7", "7"c))
        Assert.Equal("7", page.Eintrag1.Text)
        Assert.False(page.Eintrag1.ReadOnly)
        Assert.False(page.Loesung1.Visible)
    End Sub
End Class
