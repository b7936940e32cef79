<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPBCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents cboKS As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvLB As System.Windows.Forms.DataGridView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents cboBC As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents A5格式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全部打印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 单个打印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4格式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.tsbClose.Text = "关闭"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Text = "排班查询"
    End Sub
End Class
