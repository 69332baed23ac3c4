' Builds a tabbed web browser: loading the form and the new-tab menu item both call Add_Tab, which
' bumps the counter X, docks a new WebBrowser on the home page into a TabPage keyed "Tab" plus X,
' and selects that tab.
Namespace Project1
Public Class Fenêtre1

    <STAThread()> _
    Public Shared Sub Main()
        Variables._manager.Run(Environment.GetCommandLineArgs)
    End Sub

    Public Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Resetting X here makes the first tab's key "Tab1".
        X = 0
        Add_Tab()

    End Sub

    Public Sub newTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Add_Tab()

    End Sub

    Public Sub Add_Tab()
        ' Incrementing before building the key keeps each key unique, so the lookup by "Tab" & X
        ' finds the page just added.
        X += 1

        New_WebBrowser = New System.Windows.Forms.WebBrowser
        New_WebBrowser.Navigate("http://www.homepage.example")
        New_WebBrowser.Dock = DockStyle.Fill

        ' Ajout d'un TabPage
        tabControl1.TabPages.Add("Tab" & X, "Tab" & X)

        ' Ajout du WebBrowser dans un TabPage
        tabControl1.TabPages.Item("Tab" & X).Controls.Add(New_WebBrowser)

        Tabs_Count = tabControl1.TabPages.Count
        ' Pages are appended at the end, so Count - 1 is the new page; with three pages, index 2
        ' is selected.
        tabControl1.SelectedIndex = Tabs_Count - 1

    End Sub

End Class
End Namespace
