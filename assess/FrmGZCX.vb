' Keeps a database handle, a table, a view and filter text; its close button shuts the form.
Partial Public Class FrmGZCX
    Private db As Database
    Private dvData As DataView
    Private dtData As DataTable
    Private filterText As String

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
