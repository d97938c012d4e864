Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The overview LinSys01 is the main form that the program opens.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LinSys_neu.LinSys01
        End Sub
    End Class
End Namespace
