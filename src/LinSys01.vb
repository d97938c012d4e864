''' <summary>
''' Overview form. Each link shows its page and hides the overview, which the page's "zurück"
''' shows again.
''' </summary>
Public Class LinSys01
    Private Sub Seite2_Click(sender As Object, e As EventArgs) Handles Seite2.Click
        LinSys02.Visible = True
        Me.Visible = False
    End Sub
    Private Sub Seite10_Click(sender As Object, e As EventArgs) Handles Seite10.Click
        LinSys010.Visible = True
        Me.Visible = False
    End Sub
End Class
