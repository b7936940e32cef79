Imports ZALVEVEX.CommonModule
Imports ZALVEVEX.DBModule

Public Class FrmSJZD
    ''' <summary>
    ''' Replaced on every load, including the reload after each save, so any older reference to
    ''' these objects goes stale.
    ''' </summary>
    Dim DB As Database
    Dim DV As DataView
    Dim DT As DataTable

    ''' <summary>
    ''' The same query feeds both GetTable and Update, and its column order (ID, 类型, 名称) fixes the
    ''' value order used by Rows.Add.
    ''' </summary>
    Private Const SelectSql As String = "SELECT ID, 类型, 名称 FROM 数据字典"

    ''' <summary>
    ''' Save also calls this with Nothing arguments to re-read the table, so it must not use sender
    ''' or e.
    ''' </summary>
    Private Sub FrmSJZD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = New Database
        DT = DB.GetTable(SelectSql)
        DV = New DataView(DT)
        dgvInfo.DataSource = DV
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toolbar buttons call the context menu handlers with Nothing for sender and e, so those
    ''' handlers must not read either argument.
    ''' </summary>
    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        添加ToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        删除ToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        保存ToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub 添加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加ToolStripMenuItem.Click
        If txtZDMC.Text.Trim() = "" Then
            MessageBox.Show("请输入名称")
            Return
        End If
        ' ID is left Nothing, and the new row only shows an ID after save reloads the table.
        DT.Rows.Add(Nothing, cboLX.Text, txtZDMC.Text.Trim())
    End Sub

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        If dgvInfo.CurrentRow IsNot Nothing Then
            ' Delete on a DataRowView marks a loaded row as Deleted for Update, but removes a row
            ' added since the last load outright.
            CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Delete()
        End If
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        ' Both end-edit calls push pending grid edits into DT, so Update sees the values still
        ' being typed.
        dgvInfo.EndEdit()
        BindingContext(DV).EndCurrentEdit()
        DB.Update(DT, SelectSql)
        FrmSJZD_Load(Nothing, Nothing) '重新读取，取得新条目的ID
        MessageBox.Show("保存成功")
    End Sub
End Class
