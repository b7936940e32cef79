' Form class whose only shown handler closes the window from its close button.
Imports System.Data.SqlClient

Public Class FrmXFCX
    Dim db As Database
    Dim PubView As DataView
    Dim Pubkh As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
