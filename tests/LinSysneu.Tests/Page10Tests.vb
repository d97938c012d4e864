''' <summary>
''' Drives page 10's four problems. Answers to problems 1 and 4b are checked on Enter, and a choice
''' in the list of problem 4a shows part b. Each answer is judged by the messages it shows and by
''' the box's ReadOnly and the Loesung's visibility.
''' </summary>
Public Class Page10Tests
    Inherits FormsTest

    ''' <summary>
    ''' Tail that the list choice appends to Text4. The run of spaces is the gap left for part b's
    ''' answer and must match exactly, because EndsWith compares character by character.
    ''' </summary>
    Private Const PartB As String = "80 P3 will? Es sind        P1 ; 60 P2 "

    <Fact>
    Public Sub Page_opens_with_the_problem_texts_from_its_resources()
        Dim page = OpenPage10()
        Dim labels = {page.Text1, page.Text2, page.Text3, page.Text4}
        ' Captured before any click, so these are the texts the page opens with.
        Dim opened = labels.Select(Function(l) l.Text).ToList()
        For Each aufgabe In {page.Aufgabe1, page.Aufgabe2, page.Aufgabe3, page.Aufgabe4}
            RaiseClick(aufgabe)
        Next
        ' Text1 as its Aufgabe click writes it ends with the answer line and its gap.
        Assert.Equal(opened(0) & vbLf & "Es sind 100 F1 ; 150 F2 ;        F3", page.Text1.Text)
        ' Text2 to Text4 are rewritten by their clicks with the same text they opened with.
        Assert.Equal(opened.Skip(1), labels.Skip(1).Select(Function(l) l.Text))
    End Sub

    <Fact>
    Public Sub Opening_a_problem_writes_its_text_disables_its_label_and_shows_its_own_control()
        Dim page = OpenPage10()
        ' Each row holds the Aufgabe label, its Text label and the control its click shows.
        Dim problems = {
            New Control() {page.Aufgabe1, page.Text1, page.Eintrag3},
            New Control() {page.Aufgabe2, page.Text2, page.Loesung2},
            New Control() {page.Aufgabe3, page.Text3, page.Loesung3},
            New Control() {page.Aufgabe4, page.Text4, page.Liste1}}
        AssertEachTaskOpens(problems)
        ' Problem 1's Loesung and part b's box stay hidden until an answer or a list choice calls
        ' for them.
        Assert.False(page.Loesung1.Visible)
        Assert.False(page.Eintrag10.Visible)
    End Sub

    <Fact>
    Public Sub Problem_1_answer_is_checked_on_Enter()
        Dim page = OpenPage10()
        RaiseClick(page.Aufgabe1)
        Assert.Equal({Right}, Answer(page.Eintrag3, "200"))
        Assert.True(page.Eintrag3.ReadOnly)
        Assert.False(page.Loesung1.Visible)
        ' A right answer locks the box, so the wrong-answer case needs a page freshly opened
        ' through the overview.
        page.Close()
        page = OpenPage10()
        RaiseClick(page.Aufgabe1)
        ' "150" is wrong: the page writes in 200, and entering that again counts as right and then
        ' shows Loesung1.
        Assert.Equal({Wrong}, Answer(page.Eintrag3, "150"))
        Assert.Equal("200", page.Eintrag3.Text)
        Assert.Equal({Right}, Answer(page.Eintrag3, page.Eintrag3.Text))
        Assert.True(page.Eintrag3.ReadOnly)
        Assert.True(page.Loesung1.Visible)
    End Sub

    <Fact>
    Public Sub Choice_in_problem_4a_gives_its_message_shows_part_b_and_locks_the_list()
        Dim wrongChoice = "Die Antwort ist falsch. Ist nicht eindeutig möglich ist richtig."
        ' Pairs of list index and expected message, with only index 1 right. Each choice gets a
        ' fresh page because the first choice locks the list.
        For Each choice In {(0, wrongChoice), (1, Right), (2, wrongChoice)}
            Dim page = OpenPage10()
            RaiseClick(page.Aufgabe4)
            ' Setting SelectedIndex runs the page's selection handler, so its message is caught
            ' around the assignment.
            Assert.Equal({choice.Item2}, MessagesShownBy(Sub() page.Liste1.SelectedIndex = choice.Item1))
            Assert.EndsWith(PartB, page.Text4.Text)
            Assert.True(page.Eintrag10.Visible, choice.Item1.ToString())
            Assert.Equal(SelectionMode.None, page.Liste1.SelectionMode)
            page.Close()
        Next
    End Sub

    <Fact>
    Public Sub Problem_4b_answer_is_checked_on_Enter()
        Dim page = OpenPage10()
        RaiseClick(page.Aufgabe4)
        ' Index 1 is the right choice; it only serves to reveal Eintrag10, and its message is
        ' dropped.
        MessagesShownBy(Sub() page.Liste1.SelectedIndex = 1)
        ' An empty box prompts but neither locks it nor shows Loesung4.
        Assert.Equal({Empty}, Answer(page.Eintrag10, ""))
        Assert.False(page.Eintrag10.ReadOnly)
        Assert.False(page.Loesung4.Visible)
        Assert.Equal({Wrong}, Answer(page.Eintrag10, "60"))
        Assert.Equal("50", page.Eintrag10.Text)
        Assert.Equal({Right}, Answer(page.Eintrag10, page.Eintrag10.Text))
        Assert.True(page.Eintrag10.ReadOnly)
        Assert.True(page.Loesung4.Visible)
    End Sub
End Class
