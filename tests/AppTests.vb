Imports Project1

Public Class AppTests
    <Fact>
    Sub Main_opens_Window1()
        ' Started closes the newest open form on the first timer tick so Main's Run returns, and
        ' hands that form back for the type check.
        Assert.IsType(Of Window1)(Started(AddressOf Window1.Main))
    End Sub

    <Fact>
    Sub Window1_opens_shows_and_saves_a_table()
        Dim FileName = MakeDatabase()
        Using Window As New Window1()
            Window.Show()
            ' Presetting FileName means accepting the file dialog opens the database MakeDatabase
            ' just built, with tables Clients and Produits.
            Window.openFileDialog1.FileName = FileName
            Answering(Sub() Window.button1_Click(Nothing, Nothing), True)
            Assert.Equal({"Clients", "Produits"}, Window.listBox1.Items.Cast(Of String)())
            Window.listBox1.SelectedIndex = 0
            Window.listBox1_DoubleClick(Nothing, Nothing)
            Assert.True(Window.button2.Enabled)
            ' Edit renames Dupont to Durand, deletes Martin and adds Bernard; button2 then writes
            ' all three changes to the file.
            Edit(Window.dataGridView1.DataSource)
            Window.button2_Click(Nothing, Nothing)
        End Using
        ' Read from the file after the window is disposed; ordered by Id, Bernard's new row
        ' follows Durand and Martin is gone.
        Assert.Equal({"Durand", "Bernard"}, Names(FileName))
    End Sub

    <Fact>
    Sub Window1_shows_a_message_for_a_file_that_is_not_a_database()
        Using Window As New Window1()
            Window.Show()
            Window.openFileDialog1.FileName = IO.Path.GetTempFileName()
            IO.File.WriteAllText(Window.openFileDialog1.FileName, "not a database")
            ' Two modal windows are accepted in turn: the file dialog titled Open, then the
            ' connection-failure message titled Project1.
            Assert.Equal({"Open", "Project1"}, Answering(Sub() Window.button1_Click(Nothing, Nothing), True, True))
            Assert.Empty(Window.listBox1.Items)
        End Using
    End Sub

    <Fact>
    Sub Fenêtre1_opens_Tab1_and_New_tab_adds_and_selects_the_next()
        Using Browser As New Fenêtre1()
            Browser.Show()
            ' Showing the window should add Tab1 holding a WebBrowser; each New tab click adds and
            ' selects the next TabN.
            Assert.IsType(Of WebBrowser)(Browser.tabControl1.SelectedTab.Controls(0))
            Assert.Equal("Tab1", Browser.tabControl1.SelectedTab.Text)
            Browser.newTabToolStripMenuItem.PerformClick()
            Assert.Equal("Tab2", Browser.tabControl1.SelectedTab.Text)
            Browser.newTabToolStripMenuItem.PerformClick()
            Assert.Equal("Tab3", Browser.tabControl1.SelectedTab.Text)
            Assert.Equal(3, Browser.tabControl1.TabPages.Count)
        End Using
    End Sub

    ''' <summary>
    ''' ShowDialog returns only after the box closes, so the click made from Shown decides the
    ''' result, and Visible being False confirms the close.
    ''' </summary>
    Function Clicked(ByVal Button As Func(Of AeroBox1, Button)) As DialogResult
        Using Box As New AeroBox1()
            AddHandler Box.Shown, Sub() Button(Box).PerformClick()
            Clicked = Box.ShowDialog()
            Assert.False(Box.Visible)
        End Using
    End Function

    <Fact>
    Sub AeroBox1_closes_with_OK_or_Cancel()
        Assert.Equal(DialogResult.OK, Clicked(Function(Box) Box.OK_Button))
        Assert.Equal(DialogResult.Cancel, Clicked(Function(Box) Box.Cancel_Button))
    End Sub

    <Fact>
    Sub Serialize_and_Deserialize_round_trip_refuse_an_existing_file_and_miss_a_missing_one()
        Dim FileName = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        ' A first Serialize to a fresh path succeeds; the second to the same path must fail and
        ' leave its bytes unchanged.
        Assert.True(CyvoLio_GeneralPlugin.Serialize(FileName, New VelvoRia.My_Data_Type With {.Name = "Ada", .Surname = "Lovelace", .Age = 36}, True))
        Dim Saved = IO.File.ReadAllBytes(FileName)
        Assert.False(CyvoLio_GeneralPlugin.Serialize(FileName, New VelvoRia.My_Data_Type, True))
        Assert.Equal(Saved, IO.File.ReadAllBytes(FileName))
        Dim Data As VelvoRia.My_Data_Type = CyvoLio_GeneralPlugin.Deserialize(FileName)
        Assert.Equal({"Ada", "Lovelace", 36}, {Data.Name, Data.Surname, Data.Age})
        Assert.Null(CyvoLio_GeneralPlugin.Deserialize(FileName & ".missing"))
    End Sub

    <Fact>
    Sub AddItemListView_fills_the_item()
        ' One index, 2, is expected in both ImageIndex and StateImageIndex.
        Dim Item = CyvoLio_GeneralPlugin.AddItemListView("Name", "Text", "Tooltip", 2, True)
        Assert.Equal({"Name", "Text", "Tooltip"}, {Item.Name, Item.Text, Item.ToolTipText})
        Assert.Equal({2, 2}, {Item.ImageIndex, Item.StateImageIndex})
        Assert.True(Item.Checked)
    End Sub
End Class
