Imports System.Data.SqlClient

Public Class FrmXFGL
    Dim db As Database
    Dim dv As DataView

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save does nothing but call test, so any saving behaviour lives there.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        test()
    End Sub
End Class
