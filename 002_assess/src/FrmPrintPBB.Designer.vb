<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintPBB
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的    
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents 排班表BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPrint As assess.dsPrint
End Class
