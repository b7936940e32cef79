''' <summary>
''' 主窗口：菜单按部分分组，每一项打开一个窗口。
''' </summary>
Public Class FrmMain
    Inherits Form

    Public Sub New()
        Text = "管理系统"
        ClientSize = New Size(800, 600)
        MainMenuStrip = New MenuStrip
        AddPart("后勤管理", {"批量充值", "清零记录", "消费查询", "消费管理"},
                {GetType(FrmPLCZ), GetType(FrmQLJL), GetType(FrmXFCX), GetType(FrmXFGL)})
        AddPart("考核管理", {"公式设置", "工资查询", "工资设置", "绩效查询", "绩效工资", "排班设置", "排班查询", "数据字典"},
                {GetType(FrmGSSZ), GetType(FrmGZCX), GetType(FrmGZSZ), GetType(FrmJXCX), GetType(FrmJXGZ), GetType(FrmPBSZ), GetType(FrmPBCX), GetType(FrmSJZD)})
        AddPart("会员管理", {"折扣设置"}, {GetType(FrmZKSZ)})
        Controls.Add(MainMenuStrip)
    End Sub

    ''' <summary>
    ''' Titles and screens are paired by index; the loop runs over screens, so titles needs at least
    ''' as many entries or an IndexOutOfRangeException is thrown.
    ''' </summary>
    Private Sub AddPart(ByVal part As String, ByVal titles() As String, ByVal screens() As Type)
        Dim menu As New ToolStripMenuItem(part)
        For i = 0 To screens.Length - 1
            Dim screen As Type = screens(i)
            ' The lambda captures the per-iteration local screen rather than i, so each item opens
            ' its own type. Each click builds a new window through the type's public parameterless
            ' constructor and shows it non-modally, so clicking twice opens two windows.
            menu.DropDownItems.Add(titles(i), Nothing, Sub() CType(Activator.CreateInstance(screen), Form).Show())
        Next
        MainMenuStrip.Items.Add(menu)
    End Sub
End Class
