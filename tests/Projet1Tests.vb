Imports Projet1

''' <summary>
''' xUnit builds a new instance for each test, so every test gets its own shown Fenêtre1, disposed
''' afterwards.
''' </summary>
Public Class Projet1Tests
    Implements IDisposable
    ReadOnly Fenêtre As New Fenêtre1()

    Sub New()
        Fenêtre.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Fenêtre.Dispose()
    End Sub

    ''' <summary>
    ''' Presets the dialog's file, runs button1_Click and answers each modal window with Accepter in
    ''' turn; returns their titles.
    ''' </summary>
    Function Ouvrir(ByVal Fichier As String, ByVal ParamArray Accepter() As Boolean) As List(Of String)
        Fenêtre.openFileDialog1.FileName = Fichier
        Return Answering(Sub() Fenêtre.button1_Click(Nothing, Nothing), Accepter)
    End Function

    <Fact>
    Sub Main_opens_Fenêtre1()
        Assert.IsType(Of Fenêtre1)(Started(AddressOf Fenêtre1.Main))
    End Sub

    <Fact>
    Sub Ouvrir_lists_the_tables_and_Cancel_keeps_them()
        Ouvrir(MakeDatabase(), True)
        Assert.Equal({"Clients", "Produits"}, Fenêtre.listBox1.Items.Cast(Of String)())
        ' Cancelling the dialog returns before anything is cleared, so the two tables from the
        ' first file stay.
        Ouvrir(MakeDatabase(), False)
        Assert.Equal(2, Fenêtre.listBox1.Items.Count)
    End Sub

    <Fact>
    Sub Ouvrir_a_file_that_is_not_a_database_shows_the_message()
        Dim Fichier = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Fichier, "pas une base de donnée")
        ' The file dialog titled Open, then the message titled Projet1 that a failed connection
        ' shows.
        Assert.Equal({"Open", "Projet1"}, Ouvrir(Fichier, True, True))
        Assert.Empty(Fenêtre.listBox1.Items)
    End Sub

    <Fact>
    Sub Double_click_shows_the_selected_table_only()
        Ouvrir(MakeDatabase(), True)
        ' With nothing selected listBox1.Text is empty, so button2 and the grid stay untouched.
        Fenêtre.listBox1_DoubleClick(Nothing, Nothing)
        Assert.False(Fenêtre.button2.Enabled)
        Assert.Null(Fenêtre.dataGridView1.DataSource)
        Fenêtre.listBox1.SelectedIndex = 0
        Fenêtre.listBox1_DoubleClick(Nothing, Nothing)
        Assert.True(Fenêtre.button2.Enabled)
        ' Clients holds two rows, Dupont and Martin.
        Assert.Equal(2, CType(Fenêtre.dataGridView1.DataSource, DataTable).Rows.Count)
        ' Opening another file clears the grid and disables button2 again.
        Ouvrir(MakeDatabase(), True)
        Assert.False(Fenêtre.button2.Enabled)
        Assert.Null(Fenêtre.dataGridView1.DataSource)
    End Sub

    <Fact>
    Sub Enregistrer_writes_the_changes_to_the_file()
        Dim Fichier = MakeDatabase()
        Ouvrir(Fichier, True)
        Fenêtre.listBox1.SelectedIndex = 0
        Fenêtre.listBox1_DoubleClick(Nothing, Nothing)
        Edit(Fenêtre.dataGridView1.DataSource)
        Fenêtre.button2_Click(Nothing, Nothing)
        Assert.Equal({"Durand", "Bernard"}, Names(Fichier))
    End Sub

    <Fact>
    Sub Afficher_Message_returns_the_button_clicked()
        Dim Résultat As Object = Nothing
        ' Only one window, the box titled Titre, is answered, with its accept button; the returned
        ' text names that button.
        Assert.Equal({"Titre"}, Answering(Sub() Résultat = Classe1.Afficher_Message("Message", "Titre"), True))
        Assert.Equal("Vous avez cliqué sur le bouton ""Retry""", Résultat)
    End Sub
End Class
