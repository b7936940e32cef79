' Form class whose shown code only closes the window when its close button is clicked.
Imports System.Data.SqlClient

Public Class FrmQLJL
    Dim db As Database
    '定义程序会话期间变量
    Dim PubView As DataView
    Dim Pubkh As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
