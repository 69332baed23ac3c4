Namespace Project1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre1
    Inherits System.Windows.Forms.Form

    Public menuStrip1 As System.Windows.Forms.MenuStrip
    Public menuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public newTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public tabControl1 As System.Windows.Forms.TabControl

    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre1))
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip
        Me.menuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.newTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.menuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'menuStrip1
        '
        Me.menuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.menuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuToolStripMenuItem})
        Me.menuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(721, 24)
        Me.menuStrip1.TabIndex = 0
        Me.menuStrip1.Text = "menuStrip1"
        '
        'menuToolStripMenuItem
        '
        Me.menuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newTabToolStripMenuItem})
        Me.menuToolStripMenuItem.Name = "menuToolStripMenuItem"
        Me.menuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.menuToolStripMenuItem.Text = "Menu"
        '
        'newTabToolStripMenuItem
        '
        Me.newTabToolStripMenuItem.Name = "newTabToolStripMenuItem"
        Me.newTabToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.newTabToolStripMenuItem.Text = "New tab"
        '
        'tabControl1
        '
        Me.tabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tabControl1.Location = New System.Drawing.Point(0, 24)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(721, 262)
        Me.tabControl1.TabIndex = 1
        '
        'Fenêtre1
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(721, 286)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.menuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Name = "Fenêtre1"
        Me.Text = "Fenêtre1"
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf Form_Load
        AddHandler Me.newTabToolStripMenuItem.Click, AddressOf newTabToolStripMenuItem_Click

    End Sub

End Class
End Namespace
