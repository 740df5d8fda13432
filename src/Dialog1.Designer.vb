<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lSolution = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lSolution
        '
        Me.lSolution.AutoSize = True
        Me.lSolution.Location = New System.Drawing.Point(12, 9)
        Me.lSolution.Name = "lSolution"
        Me.lSolution.Size = New System.Drawing.Size(0, 13)
        Me.lSolution.TabIndex = 0
        '
        'Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(184, 31)
        Me.Controls.Add(Me.lSolution)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Die Loesung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents lSolution As Label
End Class
