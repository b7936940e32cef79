<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGZSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmsDgv As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabGZ As System.Windows.Forms.TabPage
    Friend WithEvents TabCX As System.Windows.Forms.TabPage
    Friend WithEvents dgvCX As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdbRQ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMonth As System.Windows.Forms.RadioButton
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboMonth_2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose_2 As System.Windows.Forms.Button
    Friend WithEvents btnOut As System.Windows.Forms.Button
    Friend WithEvents txtZ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdbTJ As System.Windows.Forms.RadioButton
    Friend WithEvents cboTJ As System.Windows.Forms.ComboBox
    Friend WithEvents cmsCX As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboGZB As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnClose_2 = New System.Windows.Forms.Button()
        Me.btnClose.Location = New System.Drawing.Point(12, 12)
        Me.btnClose.Text = "关闭"
        Me.btnClose_2.Location = New System.Drawing.Point(100, 12)
        Me.btnClose_2.Text = "关闭"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClose_2)
        Me.Text = "工资设置"
    End Sub
End Class
