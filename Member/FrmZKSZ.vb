''' <summary>
''' A form whose toolbar close button closes it; fields keep a database, table, view and filter
''' text.
''' </summary>
Public Class FrmZKSZ

    Private db As Database
    Private dataView As DataView
    Private dataTable As DataTable
    Private filterText As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click

        Me.Close()

    End Sub
End Class
