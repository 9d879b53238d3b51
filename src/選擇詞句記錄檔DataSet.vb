' The typed DataSet and its table adapters, written by hand in place of the dataset designer's code,
' with only what Form1 and its bindings use. The phrase record file is the SQLite database
' 選擇詞句記錄檔.db beside the program, reached with Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Public Class 選擇詞句記錄檔DataSet
    Inherits DataSet

    Public ReadOnly Property 二字詞 As 詞句DataTable = New 詞句DataTable("二字詞")
    Public ReadOnly Property _三_四字詞 As 詞句DataTable = New 詞句DataTable("三、四字詞")

    Public Sub New()
        Tables.Add(二字詞)
        Tables.Add(_三_四字詞)
    End Sub

    ''' <summary>One phrase table: ID (the primary key), 詞句 and 編碼.</summary>
    Public Class 詞句DataTable
        Inherits DataTable

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            PrimaryKey = {Columns.Add("ID", GetType(Integer))}
            Columns.Add("詞句", GetType(String))
            Columns.Add("編碼", GetType(String))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

Namespace 選擇詞句記錄檔DataSetTableAdapters

    ''' <summary>Reads and writes one table of the phrase record file.</summary>
    Public Class 詞句TableAdapter
        Inherits System.ComponentModel.Component

        Private Const ConnectionString As String = "Data Source=|DataDirectory|選擇詞句記錄檔.db"
        Private ReadOnly tableName As String

        Public Property ClearBeforeFill As Boolean

        Protected Sub New(ByVal tableName As String)
            Me.tableName = "[" & tableName & "]"
        End Sub

        Public Function Fill(ByVal dataTable As 選擇詞句記錄檔DataSet.詞句DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using connection As New SqliteConnection(ConnectionString), adapter As New SqliteDataAdapter("SELECT ID, 詞句, 編碼 FROM " & tableName, connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Insert(ByVal ID As Integer, ByVal 詞句 As String, ByVal 編碼 As String) As Integer
            Return Execute("INSERT INTO " & tableName & " (ID, 詞句, 編碼) VALUES (?, ?, ?)", ID, 詞句, 編碼)
        End Function

        ''' <summary>Writes the rows changed in the table, found by their original ID.</summary>
        Public Function Update(ByVal dataTable As 選擇詞句記錄檔DataSet.詞句DataTable) As Integer
            Dim changed As Integer = 0
            For Each row As DataRow In dataTable.Rows
                If row.RowState = DataRowState.Modified Then
                    changed += Execute("UPDATE " & tableName & " SET ID = ?, 詞句 = ?, 編碼 = ? WHERE ID = ?", row("ID"), row("詞句"), row("編碼"), row("ID", DataRowVersion.Original))
                End If
            Next
            dataTable.AcceptChanges()
            Return changed
        End Function

        Public Function Delete(ByVal ID As Integer) As Integer
            Return Execute("DELETE FROM " & tableName & " WHERE ID = ?", ID)
        End Function

        Private Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using connection As New SqliteConnection(ConnectionString), command As New SqliteCommand(sql, connection)
                For Each value As Object In values
                    command.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                connection.Open()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class 二字詞TableAdapter
        Inherits 詞句TableAdapter

        Public Sub New()
            MyBase.New("二字詞")
        End Sub
    End Class

    Public Class 三_四字詞TableAdapter
        Inherits 詞句TableAdapter

        Public Sub New()
            MyBase.New("三、四字詞")
        End Sub
    End Class
End Namespace
