' Lets the user open an Access file, list its tables, show a double-clicked table in the grid and
' write grid edits back, all through CyvoLio_AccessPlugin. The handlers work in sequence: opening
' a file fills the table list, double-clicking a table loads it and enables saving, and saving
' uses the table chosen last.
Namespace Project1
Partial Public Class Window1
    Public Sub New()
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()
    End Sub

    <System.STAThread()> _
    Public Shared Sub Main()
        Call _manager.Run(System.Environment.GetCommandLineArgs())
    End Sub

    Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        openFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath
    End Sub

    Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowDialog returns a DialogResult whose text is "OK" when the user confirms the choice.
        Result = openFileDialog1.ShowDialog.ToString
        If Result = "OK" Then
            ' Cleared first, so a failed connection leaves the list and grid empty and saving disabled.
            listBox1.Items.Clear()
            button2.Enabled = False
            dataGridView1.DataSource = Nothing
            Full_File_Name = openFileDialog1.FileName
            ' A return value of 1 is treated as a successful connection; any other value shows the
            ' error message.
            Result = CyvoLio_AccessPlugin.Connect_Access(Full_File_Name, "")
            If Result = 1 Then
                Tables_List = CyvoLio_AccessPlugin.GetTableList_Access()
                X = 0
                Do While X < Tables_List.Count
                    listBox1.Items.Add(Tables_List(X))
                    X = X + 1
                Loop
            Else
                System.Windows.Forms.MessageBox.Show("Unable to connect to the database", "Project1", MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
        End If
    End Sub

    Sub listBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Selected_Item = listBox1.Text
        ' Text is empty when no item is selected, so a double-click on blank space loads nothing.
        If Selected_Item <> "" Then
            ' Saving stays disabled until a table of the open database has been loaded.
            button2.Enabled = True
            dataGridView1.DataSource = CyvoLio_AccessPlugin.GetDataTable_Access(Selected_Item)
        End If
    End Sub

    Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Writes the grid's current data back to the table named by the last double-click.
        CyvoLio_AccessPlugin.UpdateDataTable_Access(dataGridView1.DataSource, Selected_Item)
    End Sub

End Class
End Namespace
