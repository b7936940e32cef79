''' <summary>
''' Form whose Shared dtPrint, strKS and strDate fields belong to the class, not an instance, so
''' other forms can read them without a reference; tsbClose closes it.
''' </summary>
Public Class FrmPBCX

    Dim DS As Database
    Dim dvKSPbSet As DataView
    ''' <summary>
    ''' FrmPrintPBB and FrmPrintPBB_A5 read these rows on load, so it must be filled before either
    ''' opens.
    ''' </summary>
    Public Shared dtPrint As DataTable '用于打印的数据源
    Public Shared strKS As String
    Public Shared strDate As String
    Dim dtKSPbSet As DataTable
    Dim dtPbList As DataTable
    Dim drPBList As DataRow
    Private intCurrentRecord As Integer
    Private CurrentPageIndex As Integer
    'Declare the print variable
    Private m_streams As IList(Of IO.Stream)

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
