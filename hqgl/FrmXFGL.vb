Imports System.Data.SqlClient

Public Class FrmXFGL
    Dim db As Database
    Dim dv As DataView

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save does nothing but call SaveConsumption, so any saving behaviour lives there.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        SaveConsumption()
    End Sub

    ''' <summary>
    ''' 保存消费：先扣补助账户，不足部分再扣个人账户，并记一条消费记录。
    ''' </summary>
    Private Sub SaveConsumption()
        Dim kh As String = txtHYKH.Text.Trim()
        Dim je As Decimal
        If kh = "" Then
            MessageBox.Show("请输入会员卡号")
            Return
        End If
        ' Rejects text that fails to parse as a decimal, and also zero or negative amounts, before
        ' any database access.
        If Not Decimal.TryParse(txtJE.Text, je) OrElse je <= 0 Then
            MessageBox.Show("消费金额必须是正数")
            Return
        End If
        db = New Database
        Dim member As DataTable = db.GetTable("SELECT XM, BZZH, GRZH FROM 会员 WHERE HYKH = @p0", kh)
        If member.Rows.Count = 0 Then
            MessageBox.Show("没有此会员卡")
            Return
        End If
        Dim bz As Decimal = member.Rows(0)!BZZH
        Dim gr As Decimal = member.Rows(0)!GRZH
        ' Checking against the combined balance guarantees the personal balance cannot go negative
        ' after the split below.
        If je > bz + gr Then
            MessageBox.Show("余额不足")
            Return
        End If
        ' Worked example: je=50, bz=30, gr=40 gives fromBZ=30, so bz becomes 0 and gr becomes
        ' 40-(50-30)=20.
        Dim fromBZ As Decimal = Math.Min(je, bz)
        bz -= fromBZ
        gr -= je - fromBZ
        ' Arguments map by position to @p0..@p4, so @p2 (the card number) serves both the UPDATE
        ' and the INSERT.
        db.Execute("UPDATE 会员 SET BZZH = @p0, GRZH = @p1 WHERE HYKH = @p2; " &
                   "INSERT INTO 消费记录 (HYKH, JE, XFSJ) VALUES (@p2, @p3, @p4)", bz, gr, kh, je, Now)
        txtXM.Text = member.Rows(0)!XM
        ' Shows the balances after the deduction, not the balances that were read.
        txtBZZH_Y.Text = bz
        txtGRZH_Y.Text = gr
        MessageBox.Show("保存成功")
    End Sub
End Class
