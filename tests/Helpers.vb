Imports System.Reflection

'窗体测试共用一个界面线程和一个数据库，不能并行
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    ''' <summary>
    ''' 按 schema.sql 新建空的测试数据库。
    ''' </summary>
    Function NewDatabase() As Database
        ' File.Delete does not throw when the file is missing, so the first run works too.
        IO.File.Delete("tests.db")
        NewDatabase = New Database
        ' The whole schema script runs as one Execute call, in one transaction.
        NewDatabase.Execute(IO.File.ReadAllText("schema.sql"))
    End Function

    ''' <summary>
    ''' 执行 click，关闭其间弹出的消息框，返回消息框的文字。
    ''' </summary>
    Function Answer(ByVal click As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            ' Ticks arrive on the UI thread while a message box's modal loop is running inside
            ' click, which lets the handler close the box.
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        ' Reads the box's text from a non-public field by reflection.
                        texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            ' Returns only after every box it raised has been closed.
            click()
        End Using
        Return texts
    End Function
End Module
