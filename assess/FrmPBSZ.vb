' A form that holds database and table fields and closes itself when its close button is clicked.
Imports ZALVEVEX.CommonModule
Imports ZALVEVEX.DBModule


Public Class FrmPBSZ
    Dim DB As Database
    Dim DV As DataView
    Dim DT As DataTable
    Dim DTTemp As DataTable
    Dim DR As DataRow
    Dim RowCount As Integer

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
