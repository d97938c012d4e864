<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinSys01
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Seite2 = New System.Windows.Forms.Label()
        Me.Seite10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Seite2
        '
        Me.Seite2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite2.AutoSize = True
        Me.Seite2.BackColor = System.Drawing.Color.White
        Me.Seite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite2.Location = New System.Drawing.Point(41, 103)
        Me.Seite2.Name = "Seite2"
        Me.Seite2.Size = New System.Drawing.Size(58, 16)
        Me.Seite2.TabIndex = 1
        Me.Seite2.Text = "Seite 2"
        '
        'Seite10
        '
        Me.Seite10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite10.AutoSize = True
        Me.Seite10.BackColor = System.Drawing.Color.White
        Me.Seite10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite10.Location = New System.Drawing.Point(41, 135)
        Me.Seite10.Name = "Seite10"
        Me.Seite10.Size = New System.Drawing.Size(66, 16)
        Me.Seite10.TabIndex = 2
        Me.Seite10.Text = "Seite 10"
        '
        'LinSys01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Seite10)
        Me.Controls.Add(Me.Seite2)
        Me.Name = "LinSys01"
        Me.Text = "Lineare Gleichungssysteme Inhalt Seite 1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Seite2 As System.Windows.Forms.Label
    Friend WithEvents Seite10 As System.Windows.Forms.Label
End Class
