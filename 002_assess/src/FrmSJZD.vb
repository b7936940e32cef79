Imports ZALVEVEX.CommonModule
Imports ZALVEVEX.DBModule

Public Class FrmSJZD
    Dim DB As Database
    Dim DV As DataView
    Dim DT As DataTable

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

End Class
