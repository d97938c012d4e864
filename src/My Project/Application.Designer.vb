Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The overview LinSys01 is the main form that the program opens.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LinSys_neu.LinSys01
        End Sub

        ''' <summary>
        ''' Compatible text rendering, so that the bordered AutoSize Aufgabe labels draw their captions.
        ''' </summary>
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
