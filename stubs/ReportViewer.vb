' Stand-in for Microsoft.Reporting.WinForms (ReportViewer), which no registry serves: a plain control
' that keeps its LocalReport's report name and data sources and renders nothing.
Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
