<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmZKSZ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtMLL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb0 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtZK As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tsbZK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tbLB As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents clbLX As System.Windows.Forms.CheckedListBox
    Friend WithEvents tsbLB As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.tsbClose.Text = "关闭"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.Tools)
        Me.Text = "折扣设置"
    End Sub
End Class
