''' <summary>
''' 打印排班表用的数据集，表“排班表”供报表使用。
''' </summary>
Public Class dsPrint
    Inherits DataSet

    ''' <summary>
    ''' Field initializers run before New's body, so the columns go into an existing table.
    ''' </summary>
    Public ReadOnly 排班表 As DataTable = Tables.Add("排班表")

    Public Sub New()
        DataSetName = "dsPrint"
        For Each name In {"日期", "科室", "班次", "姓名"}
            排班表.Columns.Add(name)
        Next
    End Sub
End Class
