Partial Public Class Fenêtre1
Public Sub New()
    MyBase.New()
    Me.InitializeComponent()
End Sub
<STAThread()>
Public Shared Sub Main()
_manager.Run(Environment.GetCommandLineArgs())
End Sub
Public Sub Form_Load(sender As Object, e As EventArgs)
openFileDialog1.InitialDirectory = Application.StartupPath
End Sub
Public Sub button1_Click(sender As Object, e As EventArgs)
' Keeps the DialogResult name as text, so the check compares it with "OK".
Résultat = openFileDialog1.ShowDialog().ToString()
If Résultat = "OK" Then
' Cleared only after a file is chosen; cancelling keeps the current list, grid and save button.
listBox1.Items.Clear()
button2.Enabled = False
dataGridView1.DataSource = Nothing
Nom_Complet_du_Fichier = openFileDialog1.FileName
Résultat = CyvoLio_AccessPlugin.Connect_Access(Nom_Complet_du_Fichier, "")
' Only a result of 1 counts as connected.
If Résultat = 1 Then
Liste_des_Tables = CyvoLio_AccessPlugin.GetTableList_Access()
X = 0
While X < Liste_des_Tables.Count
listBox1.Items.Add(Liste_des_Tables.Item(X))
X = X + 1
End While
Else
MessageBox.Show("Impossible de se connecter à la base de donnée", "Projet1", MessageBoxButtons.OK, MessageBoxIcon.None)
End If
End If
End Sub
Public Sub listBox1_DoubleClick(sender As Object, e As EventArgs)
Element_Selectionné = listBox1.Text
' Empty text means no selection; grid and save button stay unchanged.
If Element_Selectionné <> "" Then
button2.Enabled = True
dataGridView1.DataSource = CyvoLio_AccessPlugin.GetDataTable_Access(Element_Selectionné)
End If
End Sub
Public Sub button2_Click(sender As Object, e As EventArgs)
' Saves to the table last double-clicked; button2 stays disabled until one is in the open database.
CyvoLio_AccessPlugin.UpdateDataTable_Access(dataGridView1.DataSource, Element_Selectionné)
End Sub
End Class
