Imports System.Configuration
Imports System.Data.Common

''' <summary>
''' The program's data access. The connection string "Database" in the program's config names its
''' ADO.NET provider (providerName): System.Data.SqlClient for SQL Server, Mono.Data.Sqlite for SQLite.
''' Values are passed as parameters @p0, @p1, ... in the order given.
''' </summary>
Public Class Database
    ''' <summary>
    ''' Read once per Database instance; if the config has no "Database" entry, setting is Nothing
    ''' and the next line throws when the instance is constructed.
    ''' </summary>
    Private ReadOnly setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Database")
    Private ReadOnly factory As DbProviderFactory = DbProviderFactories.GetFactory(setting.ProviderName)

    Private Function NewCommand(ByVal conn As DbConnection, ByVal sql As String, ByVal values() As Object) As DbCommand
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = sql
        ' Values bind by position: values(0) becomes @p0, values(1) becomes @p1. For example,
        ' GetTable("... WHERE HYKH = @p0", "1001") binds "1001" to @p0.
        For i = 0 To values.Length - 1
            Dim p = cmd.CreateParameter()
            p.ParameterName = "@p" & i
            p.Value = values(i)
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Each call opens a new connection, and every caller disposes it with Using.
    ''' </summary>
    Private Function Open() As DbConnection
        Dim conn = factory.CreateConnection()
        conn.ConnectionString = setting.ConnectionString
        conn.Open()
        Return conn
    End Function

    '返回查询结果
    Public Function GetTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using conn = Open(), adapter = factory.CreateDataAdapter()
            adapter.SelectCommand = NewCommand(conn, sql, values)
            ' Fill reads all rows before the connection is disposed, so the returned table has no
            ' link to the database.
            adapter.Fill(table)
        End Using
        Return table
    End Function

    '在一个事务中执行命令，返回受影响的行数
    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' If ExecuteNonQuery throws, Commit is never reached, and disposing tran rolls the work
        ' back.
        Using conn = Open(), tran = conn.BeginTransaction()
            Dim cmd = NewCommand(conn, sql, values)
            cmd.Transaction = tran
            Execute = cmd.ExecuteNonQuery()
            tran.Commit()
        End Using
    End Function

    '把表的增删改写回数据库，selectSql 为填充该表的查询
    Public Function Update(ByVal table As DataTable, ByVal selectSql As String) As Integer
        Using conn = Open(), adapter = factory.CreateDataAdapter(), builder = factory.CreateCommandBuilder()
            ' The command builder derives the insert, update and delete commands from this
            ' parameterless select. It needs the select to name a single table with a primary key.
            adapter.SelectCommand = NewCommand(conn, selectSql, {})
            builder.DataAdapter = adapter
            Return adapter.Update(table)
        End Using
    End Function
End Class
