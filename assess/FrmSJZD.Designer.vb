<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSJZD
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmsZD As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvLX As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtZDMC As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents cboGZB As System.Windows.Forms.ComboBox
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboLX = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtZDMC = New System.Windows.Forms.TextBox()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.cmsZD = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbDel, Me.tsbSave, Me.tsbClose})
        Me.tsbAdd.Text = "添加"
        Me.tsbDel.Text = "删除"
        Me.tsbSave.Text = "保存"
        Me.tsbClose.Text = "关闭"
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cboLX, Me.lblTitle, Me.txtZDMC})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Height = 36
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Text = "类型"
        Me.Label1.Width = 40
        Me.cboLX.Location = New System.Drawing.Point(60, 8)
        Me.lblTitle.Location = New System.Drawing.Point(200, 11)
        Me.lblTitle.Text = "名称"
        Me.lblTitle.Width = 40
        Me.txtZDMC.Location = New System.Drawing.Point(248, 8)
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.cmsZD
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmsZD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.保存ToolStripMenuItem})
        Me.添加ToolStripMenuItem.Text = "添加"
        Me.删除ToolStripMenuItem.Text = "删除"
        Me.保存ToolStripMenuItem.Text = "保存"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Tools)
        Me.Text = "数据字典"
    End Sub
End Class
