''' <summary>
''' Form that holds a Database handle plus paired DataView and DataTable fields for several data
''' sets. Clicking the tsbClose toolbar button closes it.
''' </summary>
Public Class FrmJXGZ

    Dim DS As Database
    Dim dvKSPbSet As DataView
    Dim dvPbList As DataView
    Dim dvBCPBSet As DataView
    Dim dvBCList As DataView
    Dim dvJGPbSet As DataView
    Dim dvJGList As DataView
    Dim dvPbBC As DataView
    Dim DVJX As DataView
    Dim DVJG As DataView
    Dim dvJXGZ As DataView
    Dim dtKSPbSet As DataTable
    Dim dtPbList As DataTable
    Dim dtBCPbSet As DataTable
    Dim dtBCList As DataTable
    Dim dtJGPbSet As DataTable
    Dim dtJGList As DataTable
    Dim dtPbBC As DataTable
    Dim DTJX As DataTable


    ''' <summary>
    ''' None of these fields are Shared, so closing the form leaves no state behind for other forms.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
