<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.FlexibleButton = New System.Windows.Forms.Button()
        Me.SessionHistoryButton = New System.Windows.Forms.Button()
        Me.HelpButton1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'FlexibleButton
        '
        Me.FlexibleButton.Location = New System.Drawing.Point(12, 44)
        Me.FlexibleButton.Name = "FlexibleButton"
        Me.FlexibleButton.Size = New System.Drawing.Size(112, 23)
        Me.FlexibleButton.TabIndex = 1
        Me.FlexibleButton.Text = "Flexible Window"
        '
        'SessionHistoryButton
        '
        Me.SessionHistoryButton.Location = New System.Drawing.Point(136, 44)
        Me.SessionHistoryButton.Name = "SessionHistoryButton"
        Me.SessionHistoryButton.Size = New System.Drawing.Size(112, 23)
        Me.SessionHistoryButton.TabIndex = 2
        Me.SessionHistoryButton.Text = "Session History"
        '
        'HelpButton1
        '
        Me.HelpButton1.Location = New System.Drawing.Point(260, 44)
        Me.HelpButton1.Name = "HelpButton1"
        Me.HelpButton1.Size = New System.Drawing.Size(112, 23)
        Me.HelpButton1.TabIndex = 3
        Me.HelpButton1.Text = "Help"
        '
        'main
        '
        Me.ClientSize = New System.Drawing.Size(384, 79)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.FlexibleButton)
        Me.Controls.Add(Me.SessionHistoryButton)
        Me.Controls.Add(Me.HelpButton1)
        Me.Name = "main"
        Me.Text = "BrowseIt"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents FlexibleButton As System.Windows.Forms.Button
    Friend WithEvents SessionHistoryButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton1 As System.Windows.Forms.Button
End Class
