<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class priv
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        '
        'priv
        '
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "priv"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
