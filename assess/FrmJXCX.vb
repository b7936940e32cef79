''' <summary>
''' Form whose one handled event, a click on tsbClose, closes it through Me.Close.
''' </summary>
Public Class FrmJXCX
    Private Da As Database
    Private Dv As DataView
    Private Dt As DataTable

#Region "事件"


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

#End Region

End Class
