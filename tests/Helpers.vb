' What the tests share: a small SQLite database (the Access stand-in's file) and answers to the
' modal windows that the programs open.
Module Helpers
    Public Function MakeDatabase() As String
        Dim FileName = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
        Using Connection As New SqliteConnection("Data Source=" & FileName)
            Connection.Open()
            Dim Command As New SqliteCommand("CREATE TABLE Clients (Id INTEGER PRIMARY KEY, Nom TEXT); CREATE TABLE Produits (Id INTEGER PRIMARY KEY, Libelle TEXT); INSERT INTO Clients (Nom) VALUES (@Premier), (@Second)", Connection)
            Command.Parameters.AddWithValue("@Premier", "Dupont")
            Command.Parameters.AddWithValue("@Second", "Martin")
            Command.ExecuteNonQuery()
        End Using
        Return FileName
    End Function

    Public Function Names(ByVal FileName As String) As List(Of String)
        Names = New List(Of String)
        Using Connection As New SqliteConnection("Data Source=" & FileName)
            Connection.Open()
            Using Reader = New SqliteCommand("SELECT Nom FROM Clients ORDER BY Id", Connection).ExecuteReader()
                While Reader.Read()
                    Names.Add(Reader.GetString(0))
                End While
            End Using
        End Using
    End Function

    ' A change, a deletion and an addition, as a user makes them in the grid.
    Public Sub Edit(ByVal Table As DataTable)
        Table.Rows(0)("Nom") = "Durand"
        Table.Rows(1).Delete()
        Table.Rows.Add(Nothing, "Bernard")
    End Sub

    ' Runs Action and answers each modal window that it opens in turn, with its accept button
    ' (True, and for any window past those expected) or its cancel button (False); returns the
    ' windows' titles.
    Public Function Answering(ByVal Action As Action, ByVal ParamArray Accept() As Boolean) As List(Of String)
        Dim Titles As New List(Of String)
        Dim Answered As New List(Of Form)
        Using Timer As New Timer With {.Interval = 200}
            AddHandler Timer.Tick, Sub()
                                       For Each Dialog As Form In Application.OpenForms
                                           If Dialog.Modal AndAlso Dialog.Visible AndAlso Not Answered.Contains(Dialog) Then
                                               Answered.Add(Dialog)
                                               Titles.Add(Dialog.Text)
                                               If Titles.Count > Accept.Length OrElse Accept(Titles.Count - 1) Then Dialog.AcceptButton.PerformClick() Else Dialog.CancelButton.PerformClick()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            Timer.Start()
            Action()
        End Using
        Return Titles
    End Function

    ' Runs a program's Main and closes the main form once it shows; returns that form.
    Public Function Started(ByVal Main As Action) As Form
        Started = Nothing
        Using Timer As New Timer With {.Interval = 200}
            AddHandler Timer.Tick, Sub()
                                       Timer.Stop()
                                       Started = Application.OpenForms(Application.OpenForms.Count - 1)
                                       Started.Close()
                                   End Sub
            Timer.Start()
            Main()
        End Using
    End Function
End Module
