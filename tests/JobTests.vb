Imports Microsoft.Reporting.WinForms

Public Class JobTests
    <Fact>
    Sub ConsumptionTakesSubsidyFirstAndRefusesWhatItCannotSave()
        Dim db = NewDatabase()
        ' Card 1001 has 20 subsidy (BZZH) and 50 personal (GRZH); card 1002 has 100 subsidy and 50
        ' personal.
        db.Execute("INSERT INTO 会员 (HYKH, XM, GRZH, BZZH) VALUES ('1001', '张三', 50, 20), ('1002', '李四', 50, 100)")
        Dim form As New FrmXFGL
        form.Show()
        Dim save = Function(kh As String, je As String)
                       form.txtHYKH.Text = kh
                       form.txtJE.Text = je
                       Return Answer(AddressOf form.tsbSave.PerformClick)
                   End Function
        ' Gives BZZH then GRZH as decimals, in that order.
        Dim balances = Function(kh As String) db.GetTable("SELECT BZZH, GRZH FROM 会员 WHERE HYKH = @p0", kh).Rows(0).ItemArray.Select(Function(v) CDec(v))

        ' Spending 30 on card 1001 takes all 20 of the subsidy and then 10 of the personal
        ' balance, leaving 0 and 40.
        Assert.Equal({"保存成功"}, save("1001", "30"))
        Assert.Equal({"张三", "0", "40"}, {form.txtXM.Text, form.txtBZZH_Y.Text, form.txtGRZH_Y.Text})
        Assert.Equal({0D, 40D}, balances("1001"))
        ' For card 1002, the subsidy of 100 covers all 30, so it drops to 70 and the personal
        ' balance stays at 50.
        Assert.Equal({"保存成功"}, save("1002", "30"))
        Assert.Equal({70D, 50D}, balances("1002"))

        Assert.Equal({"请输入会员卡号"}, save(" ", "5"))
        Assert.Equal({"没有此会员卡"}, save("9999", "5"))
        Assert.Equal({"消费金额必须是正数"}, save("1001", "0"))
        ' 40.01 exceeds the 0 + 40 left on card 1001, so it is refused and the balances are
        ' unchanged.
        Assert.Equal({"余额不足"}, save("1001", "40.01"))
        Assert.Equal({0D, 40D}, balances("1001"))
        ' Only the two successful saves wrote a record, each of 30.
        Assert.Equal({30D, 30D}, db.GetTable("SELECT JE FROM 消费记录").Rows.Cast(Of DataRow).Select(Function(r) CDec(r!JE)))
        form.Close()
    End Sub

    <Fact>
    Sub FormulaScreenShowsSalaryItemsIn序号Order()
        ' 序号 2 is inserted first, so the expected order shows the grid sorts by 序号, not by
        ' insertion order.
        NewDatabase().Execute("INSERT INTO 薪酬项目 (序号, 代码, 名称, 简称) VALUES (2, 'JJ', '奖金', 'JJ'), (1, 'JBGZ', '基本工资', 'JB')")
        Dim form As New FrmGSSZ
        form.Show()
        ' Skips the grid's empty new-row placeholder.
        Assert.Equal({"基本工资", "奖金"}, form.dgvXM.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("名称").Value)))
        form.Close()
    End Sub

    <Fact>
    Sub DictionaryKeepsWhatIsAddedRemovedAndSaved()
        Dim db = NewDatabase()
        Dim form As New FrmSJZD
        form.Show()
        form.cboLX.Text = "科室"
        For Each name In {"内科", "外科"}
            form.txtZDMC.Text = name
            form.tsbAdd.PerformClick()
        Next
        form.txtZDMC.Text = " "
        Assert.Equal({"请输入名称"}, Answer(AddressOf form.tsbAdd.PerformClick))
        ' Makes 内科, the first added row, current, so tsbDel removes it.
        form.dgvInfo.CurrentCell = form.dgvInfo.Rows(0).Cells(2)
        form.tsbDel.PerformClick()
        Assert.Equal({"保存成功"}, Answer(AddressOf form.tsbSave.PerformClick))
        form.Close()

        form = New FrmSJZD
        form.Show()
        ' A new form reloads from the database; Skip(1) leaves out the first cell, and the
        ' remaining cells show type 科室 and name 外科.
        Assert.Equal({"科室", "外科"}, form.dgvInfo.Rows(0).Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) CStr(c.Value)))
        Assert.Equal(1, form.dgvInfo.Rows.Count)
        form.tsbDel.PerformClick()
        ' The reply is not checked; only the emptied table counts.
        Answer(AddressOf form.tsbSave.PerformClick)
        Assert.Equal(0, db.GetTable("SELECT * FROM 数据字典").Rows.Count)
        form.Close()
    End Sub

    <Fact>
    Sub PrintFormsHandTheirReportTheRowsOfDtPrint()
        ' The shared dtPrint is filled before either print form is created.
        FrmPBCX.dtPrint = New DataTable
        For Each column In {"日期", "科室", "班次", "姓名"}
            FrmPBCX.dtPrint.Columns.Add(column)
        Next
        For Each name In {"张三", "李四", "王五"}
            FrmPBCX.dtPrint.Rows.Add("2026-12-01", "内科", "白班", name)
        Next
        For Each form As Form In {New FrmPrintPBB, New FrmPrintPBB_A5}
            form.Show()
            Dim report = form.Controls.OfType(Of ReportViewer).Single().LocalReport
            Dim source = report.DataSources.Single()
            ' The source name joins the data set name and the table name.
            Assert.Equal("dsPrint_排班表", source.Name)
            Assert.Equal({"张三", "李四", "王五"}, CType(source.Value, BindingSource).Cast(Of DataRowView).Select(Function(r) CStr(r!姓名)))
            ' The report's embedded resource name must resolve in the form's own assembly.
            Assert.NotNull(form.GetType().Assembly.GetManifestResourceStream(report.ReportEmbeddedResource))
            form.Close()
        Next
    End Sub
End Class
