''' <summary>
''' Checks how the overview and pages 2, 3 and 10 lead to one another, with each page reached
''' through the overview's links and page 3 through page 2's Label22. Leaving a page by Label2 must
''' show the overview again and dispose the page. Closing it any other way must dispose the hidden
''' overview too.
''' </summary>
Public Class NavigationTests
    Inherits FormsTest

    ''' <summary>
    ''' Page 3 opens from page 2, so the overview is already hidden and page 2 is gone by the time
    ''' page 3 shows.
    ''' </summary>
    Private Shared Function OpenPage3() As LinSys03
        RaiseClick(OpenPage2().Label22)
        Return LinSys_neu.My.Forms.LinSys03
    End Function

    <Fact>
    Public Sub Back_on_pages_2_3_and_10_shows_overview_and_closes_the_page()
        Dim overview = LinSys_neu.My.Forms.LinSys01
        For Each open In New Func(Of Form)() {Function() OpenPage2(), Function() OpenPage3(), Function() OpenPage10()}
            Dim page = open()
            Assert.False(overview.Visible)
            ' The page is typed only as Form here, so its Label2 is found by name in its Controls.
            RaiseClick(page.Controls("Label2"))
            Assert.True(overview.Visible, page.Name)
            Assert.True(page.IsDisposed, page.Name)
        Next
    End Sub

    <Fact>
    Public Sub Closing_pages_2_3_and_10_otherwise_than_by_back_closes_the_hidden_overview()
        For Each open In New Func(Of Form)() {Function() OpenPage2(), Function() OpenPage3(), Function() OpenPage10()}
            Dim page = open()
            ' Read after open() because My.Forms hands out a new overview once the previous loop's
            ' one has been disposed.
            Dim overview = LinSys_neu.My.Forms.LinSys01
            page.Close()
            Assert.True(overview.IsDisposed, page.Name)
        Next
    End Sub

    <Fact>
    Public Sub More_on_page_2_shows_page_3_with_its_title_and_back_link_and_closes_page_2()
        Dim page2 = OpenPage2()
        Dim overview = LinSys_neu.My.Forms.LinSys01
        RaiseClick(page2.Label22)
        Dim page3 = LinSys_neu.My.Forms.LinSys03
        Assert.True(page3.Visible)
        Assert.True(page2.IsDisposed)
        ' Page 2 closing while page 3 opens must leave the hidden overview alive, unlike a close
        ' by the close box.
        Assert.False(overview.IsDisposed)
        Assert.Equal("Lineare Gleichungssysteme Inhalt Seite 3", page3.Text)
        Assert.Equal("zurück", page3.Label2.Text)
    End Sub
End Class
