<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintPBB_A5
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的    
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents 排班表BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPrint As assess.dsPrint

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.排班表BindingSource = New System.Windows.Forms.BindingSource()
        Me.dsPrint = New assess.dsPrint()
        Me.排班表BindingSource.DataMember = "排班表"
        Me.排班表BindingSource.DataSource = Me.dsPrint
        ReportDataSource1.Name = "dsPrint_排班表"
        ReportDataSource1.Value = Me.排班表BindingSource
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "assess.排班表_A5.rdlc"
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Text = "排班表(A5)"
    End Sub
End Class
