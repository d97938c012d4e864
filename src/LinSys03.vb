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
    ''' <summary>
    ''' Closed by its window's close box, not by "zurück", the page leaves no form shown: the hidden
    ''' overview is then closed too, which ends the program.
    ''' </summary>
    Private Sub LinSys03_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot Me AndAlso f.Visible) Then LinSys01.Close()
    End Sub
End Class
