Imports Microsoft.Reporting.WinForms
''' <summary>
''' On load, copies each FrmPBCX.dtPrint row into dsPrint.排班表, then refreshes ReportViewer1 to
''' render them.
''' </summary>
Public Class FrmPrintPBB

    Private Sub FrmPrintPBB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each row As DataRow In FrmPBCX.dtPrint.Rows
            ' Values are added by position, so this order must match the column order of 排班表.
            dsPrint.排班表.Rows.Add(row!日期, row!科室, row!班次, row!姓名)
        Next
        ReportViewer1.RefreshReport()
    End Sub
End Class
