' Form whose handled events are both close clicks: btnClose and btnClose_2 each end the form
' through Me.Close, so neither button does anything else first.
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary

Public Class FrmGZSZ
    Private Da As Database
    Private Dv As DataView
    Private Dt As DataTable
    Private Dt2 As DataTable
    Private filename As String


#Region "事件"


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has the same effect as btnClose, so any change to how the form closes has to be made in both
    ''' handlers.
    ''' </summary>
    Private Sub btnClose_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_2.Click
        Me.Close()
    End Sub

#End Region


End Class
