''' <summary>
''' Page 3, opened by "mehr..." on page 2.
''' </summary>
Public Class LinSys03
    ''' <summary>
    ''' "zurück" shows the overview form, then closes this page.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        LinSys01.Visible = True
        Me.Close()
    End Sub
End Class
