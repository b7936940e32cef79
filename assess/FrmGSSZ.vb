' On load, reads every row of 薪酬项目 into a view sorted by 序号 and binds that view to the dgvXM grid;
' the close button shuts the form.
Partial Public Class FrmGSSZ
    Private db As Database
    Private dvItems As DataView '用于检索薪酬项目
    Private dtItems As DataTable
    Private dtFormula As DataTable
    Private currentRow As DataRow
    Private itemKeys As String '简称、代码、序号的组合并且用-分隔
    Private personIds As String '数据范围的个人ID
    Private groupIds As String '数据范围所包括的班子ID

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub FrmGSSZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Passes Nothing for both arguments, since OlOl0ll0l10O reads neither sender nor e.
        OlOl0ll0l10O(Nothing, Nothing)
    End Sub

    Private Sub OlOl0ll0l10O(ByVal sender As Object, ByVal e As System.EventArgs)
        db = New Database
        dtItems = db.GetTable("SELECT 序号, 代码, 名称, 简称 FROM 薪酬项目")
        ' The grid binds to this view, not the table, so its rows appear ordered by 序号 whatever
        ' order the query returns them in.
        dvItems = New DataView(dtItems) With {.Sort = "序号"}
        dgvXM.DataSource = dvItems
    End Sub
End Class
