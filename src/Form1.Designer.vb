<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form ueberschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.nudMain = New System.Windows.Forms.NumericUpDown()
        Me.l1 = New System.Windows.Forms.Label()
        Me.bSubmit = New System.Windows.Forms.Button()
        Me.bNNumber = New System.Windows.Forms.Button()
        Me.lDone = New System.Windows.Forms.Label()
        Me.lHint = New System.Windows.Forms.Label()
        Me.bSettings = New System.Windows.Forms.Button()
        Me.bSolution = New System.Windows.Forms.Button()
        CType(Me.nudMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudMain
        '
        Me.nudMain.Enabled = False
        Me.nudMain.Location = New System.Drawing.Point(12, 25)
        Me.nudMain.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMain.Name = "nudMain"
        Me.nudMain.Size = New System.Drawing.Size(456, 20)
        Me.nudMain.TabIndex = 1
        Me.nudMain.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(166, 9)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(154, 13)
        Me.l1.TabIndex = 2
        Me.l1.Text = "Versuch meine Zahl zu erraten!"
        '
        'bSubmit
        '
        Me.bSubmit.Enabled = False
        Me.bSubmit.Location = New System.Drawing.Point(12, 51)
        Me.bSubmit.Name = "bSubmit"
        Me.bSubmit.Size = New System.Drawing.Size(456, 23)
        Me.bSubmit.TabIndex = 3
        Me.bSubmit.Text = "Akzeptieren!"
        Me.bSubmit.UseVisualStyleBackColor = True
        '
        'bNNumber
        '
        Me.bNNumber.Location = New System.Drawing.Point(178, 78)
        Me.bNNumber.Name = "bNNumber"
        Me.bNNumber.Size = New System.Drawing.Size(130, 23)
        Me.bNNumber.TabIndex = 4
        Me.bNNumber.Text = "Neue Zahl!"
        Me.bNNumber.UseVisualStyleBackColor = True
        '
        'lDone
        '
        Me.lDone.AutoSize = True
        Me.lDone.BackColor = System.Drawing.Color.Black
        Me.lDone.ForeColor = System.Drawing.Color.White
        Me.lDone.Location = New System.Drawing.Point(360, 6)
        Me.lDone.Name = "lDone"
        Me.lDone.Size = New System.Drawing.Size(108, 13)
        Me.lDone.TabIndex = 6
        Me.lDone.Text = "Du hast es geschafft!"
        Me.lDone.Visible = False
        '
        'lHint
        '
        Me.lHint.AutoSize = True
        Me.lHint.Location = New System.Drawing.Point(15, 6)
        Me.lHint.Name = "lHint"
        Me.lHint.Size = New System.Drawing.Size(0, 13)
        Me.lHint.TabIndex = 7
        '
        'bSettings
        '
        Me.bSettings.Location = New System.Drawing.Point(12, 78)
        Me.bSettings.Name = "bSettings"
        Me.bSettings.Size = New System.Drawing.Size(109, 23)
        Me.bSettings.TabIndex = 8
        Me.bSettings.Text = "Einstellungen"
        Me.bSettings.UseVisualStyleBackColor = True
        '
        'bSolution
        '
        Me.bSolution.Enabled = False
        Me.bSolution.Location = New System.Drawing.Point(354, 78)
        Me.bSolution.Name = "bSolution"
        Me.bSolution.Size = New System.Drawing.Size(114, 23)
        Me.bSolution.TabIndex = 9
        Me.bSolution.Text = "Sag mir die Loesung!"
        Me.bSolution.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 111)
        Me.Controls.Add(Me.bSolution)
        Me.Controls.Add(Me.bSettings)
        Me.Controls.Add(Me.lHint)
        Me.Controls.Add(Me.lDone)
        Me.Controls.Add(Me.bNNumber)
        Me.Controls.Add(Me.bSubmit)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.nudMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "Ratespiel"
        CType(Me.nudMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents nudMain As NumericUpDown
    Public WithEvents lHint As Label
    Public WithEvents l1 As Label
    Public WithEvents bSubmit As Button
    Public WithEvents bNNumber As Button
    Public WithEvents lDone As Label
    Public WithEvents bSettings As Button
    Public WithEvents bSolution As Button
End Class
