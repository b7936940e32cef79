' Form class whose shown code only closes the window, either from a regular button or from a
' toolbar item.
Imports System.Data.SqlClient

Public Class FrmPLCZ
    Dim db As hqgl.Database
    '定义会话期间传递的变量
    Dim PubView As DataView
    Dim PubTable As DataTable
    Dim PubTable2 As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Toolbar counterpart of btnClose_Click, ending in the same Close call.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()

    End Sub

End Class
