' Stand-in for the maker's Access plugin (Microsoft's Jet engine, which Mono lacks): the same four
' calls, working on a SQLite database file through Mono.Data.Sqlite. The password is not used.
Public Class CyvoLio_AccessPlugin
    Private Shared Connection As SqliteConnection

    ' Returns 1 when the file opens and reads as a database, 0 when not.
    Public Shared Function Connect_Access(ByVal FileName As String, ByVal Password As String) As Integer
        Dim Opened As New SqliteConnection("Data Source=" & FileName & ";FailIfMissing=True")
        Try
            Opened.Open()
            Call New SqliteCommand("SELECT count(*) FROM sqlite_master", Opened).ExecuteScalar()
        Catch
            Opened.Dispose()
            Return 0
        End Try
        If Connection IsNot Nothing Then Connection.Dispose()
        Connection = Opened
        Return 1
    End Function

    Public Shared Function GetTableList_Access() As List(Of Object)
        Dim Tables As New List(Of Object)
        Using Reader = New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%' ORDER BY name", Connection).ExecuteReader()
            While Reader.Read()
                Tables.Add(Reader.GetString(0))
            End While
        End Using
        Return Tables
    End Function

    Public Shared Function GetDataTable_Access(ByVal Table As String) As DataTable
        Dim Data As New DataTable(Table)
        TableAdapter(Table).Fill(Data)
        Return Data
    End Function

    ' The command builder writes the changed, added and deleted rows with parameters.
    Public Shared Sub UpdateDataTable_Access(ByVal Data As DataTable, ByVal Table As String)
        Dim Adapter = TableAdapter(Table)
        Using Builder As New SqliteCommandBuilder(Adapter)
            Adapter.Update(Data)
        End Using
    End Sub

    Private Shared Function TableAdapter(ByVal Table As String) As SqliteDataAdapter
        Return New SqliteDataAdapter("SELECT * FROM """ & Table.Replace("""", """""") & """", Connection)
    End Function
End Class
