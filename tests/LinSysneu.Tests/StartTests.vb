Public Class StartTests
    Inherits FormsTest

    ''' <summary>
    ''' Runs the program's entry point. While its message loop runs, the overview's two links are
    ''' clicked and page 2's first Aufgabe caption must have room to be drawn; closing the overview
    ''' then ends the program, as it does for its main form.
    ''' </summary>
    <Fact>
    Public Sub Start_shows_overview_whose_links_show_page_2_and_page_10()
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim overview = LinSys_neu.My.Forms.LinSys01
                Try
                    Assert.True(overview.Visible)
                    RaiseClick(overview.Seite2)
                    Assert.True(LinSys_neu.My.Forms.LinSys02.Visible)
                    Dim caption = LinSys_neu.My.Forms.LinSys02.Aufgabe1
                    Assert.True(caption.ClientSize.Height >= caption.Font.Height, "caption box too short to draw its text")
                    Assert.False(overview.Visible)
                    overview.Visible = True
                    RaiseClick(overview.Seite10)
                    Assert.True(LinSys_neu.My.Forms.LinSys010.Visible)
                    Assert.False(overview.Visible)
                Catch ex As Exception
                    failure = ex
                End Try
                overview.Close()
            End Sub
        timer.Start()
        GetType(LinSys_neu.LinSys01).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        If failure IsNot Nothing Then Throw failure
    End Sub
End Class
