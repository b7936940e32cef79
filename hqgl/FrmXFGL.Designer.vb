<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXFGL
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

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBZZH_Y As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGRZH_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtHYKH As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tslSave As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tslSave = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHYKH = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtJE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBZZH_Y = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGRZH_Y = New System.Windows.Forms.TextBox()
        Me.tslSave.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbClose})
        Me.tsbSave.Text = "保存"
        Me.tsbClose.Text = "关闭"
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Text = "会员卡号"
        Me.txtHYKH.Location = New System.Drawing.Point(120, 40)
        Me.Label5.Location = New System.Drawing.Point(12, 73)
        Me.Label5.Text = "消费金额"
        Me.txtJE.Location = New System.Drawing.Point(120, 70)
        Me.Label4.Location = New System.Drawing.Point(12, 103)
        Me.Label4.Text = "姓名"
        Me.txtXM.Location = New System.Drawing.Point(120, 100)
        Me.txtXM.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(12, 133)
        Me.Label2.Text = "补助账户余额"
        Me.txtBZZH_Y.Location = New System.Drawing.Point(120, 130)
        Me.txtBZZH_Y.ReadOnly = True
        Me.Label7.Location = New System.Drawing.Point(12, 163)
        Me.Label7.Text = "个人账户余额"
        Me.txtGRZH_Y.Location = New System.Drawing.Point(120, 160)
        Me.txtGRZH_Y.ReadOnly = True
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.tslSave, Me.Label3, Me.txtHYKH, Me.Label5, Me.txtJE, Me.Label4, Me.txtXM, Me.Label2, Me.txtBZZH_Y, Me.Label7, Me.txtGRZH_Y})
        Me.Text = "消费管理"
    End Sub
End Class
