''' <summary>
''' The TableAdapters of hadi1 and cyvoro1 read data\hadi1.db and data\cyvoro1.db beside belvivel.exe.
''' SQLite does not see MONO_IOMAP, so the path is built with IO.Path.Combine. Values go in as
''' parameters @p0, @p1, ... in the order given.
''' </summary>
Friend Module sqlite_data
    Function command(ByVal db As String, ByVal sql As String, ByVal values() As Object) As Mono.Data.Sqlite.SqliteCommand
        Dim c As New Mono.Data.Sqlite.SqliteCommand(sql, New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(My.Application.Info.DirectoryPath, "data", db & ".db")))
        For i As Integer = 0 To values.Length - 1
            c.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return c
    End Function

    Function fill(ByVal table As DataTable, ByVal clear_before As Boolean, ByVal db As String, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        If clear_before Then table.Clear()
        Using c = command(db, sql, values), a As New Mono.Data.Sqlite.SqliteDataAdapter(c)
            Return a.Fill(table)
        End Using
    End Function

    Function scalar(ByVal db As String, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using c = command(db, sql, values), cn = c.Connection
            cn.Open()
            Return c.ExecuteScalar()
        End Using
    End Function

    Sub add_columns(ByVal table As DataTable, ByVal ParamArray names() As String)
        For Each n As String In names
            table.Columns.Add(n)
        Next
    End Sub
End Module

''' <summary>
''' The TableAdapters' common part: ClearBeforeFill True empties the table before a fill.
''' </summary>
Public Class table_adapter
    Inherits ComponentModel.Component
    Public Property ClearBeforeFill As Boolean = True
End Class
