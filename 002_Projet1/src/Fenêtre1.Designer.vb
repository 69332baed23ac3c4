<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fenêtre1
    Inherits System.Windows.Forms.Form

    Public button1 As System.Windows.Forms.Button
    Public openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public groupBox1 As System.Windows.Forms.GroupBox
    Public listBox1 As System.Windows.Forms.ListBox
    Public dataGridView1 As System.Windows.Forms.DataGridView
    Public button2 As System.Windows.Forms.Button
    Public Sub InitializeComponent()
     Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
     Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
     Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
     Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre1))
     Me.button1 = New System.Windows.Forms.Button
     Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
     Me.groupBox1 = New System.Windows.Forms.GroupBox
     Me.listBox1 = New System.Windows.Forms.ListBox
     Me.dataGridView1 = New System.Windows.Forms.DataGridView
     Me.button2 = New System.Windows.Forms.Button
     Me.groupBox1.SuspendLayout
     CType(Me.dataGridView1,System.ComponentModel.ISupportInitialize).BeginInit
     Me.SuspendLayout
     '
     'button1
     '
     Me.button1.Cursor = System.Windows.Forms.Cursors.Default
     Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.button1.ImeMode = System.Windows.Forms.ImeMode.Disable
     Me.button1.Location = New System.Drawing.Point(12, 12)
     Me.button1.Name = "button1"
     Me.button1.Size = New System.Drawing.Size(249, 23)
     Me.button1.TabIndex = 0
     Me.button1.Text = "Ouvrir une base de donnée Microsoft Access"
     Me.button1.UseVisualStyleBackColor = true
     '
     'openFileDialog1
     '
     Me.openFileDialog1.Filter = "Fichier Microsoft Access (*.mdb)|*.mdb"
     '
     'groupBox1
     '
     Me.groupBox1.Controls.Add(Me.listBox1)
     Me.groupBox1.Cursor = System.Windows.Forms.Cursors.Default
     Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.groupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
     Me.groupBox1.Location = New System.Drawing.Point(12, 41)
     Me.groupBox1.Name = "groupBox1"
     Me.groupBox1.Size = New System.Drawing.Size(249, 241)
     Me.groupBox1.TabIndex = 1
     Me.groupBox1.TabStop = false
     Me.groupBox1.Text = "Liste des tables :"
     '
     'listBox1
     '
     Me.listBox1.Cursor = System.Windows.Forms.Cursors.Default
     Me.listBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.listBox1.FormattingEnabled = true
     Me.listBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
     Me.listBox1.Location = New System.Drawing.Point(6, 19)
     Me.listBox1.Name = "listBox1"
     Me.listBox1.Size = New System.Drawing.Size(237, 212)
     Me.listBox1.TabIndex = 0
     '
     'dataGridView1
     '
     DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
     DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
     DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
     DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
     DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
     DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.True
     Me.dataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
     Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
     Me.dataGridView1.Cursor = System.Windows.Forms.Cursors.Default
     DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
     DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
     DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
     DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
     DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
     DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.False
     Me.dataGridView1.DefaultCellStyle = DataGridViewCellStyle8
     Me.dataGridView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.dataGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
     Me.dataGridView1.Location = New System.Drawing.Point(267, 41)
     Me.dataGridView1.Name = "dataGridView1"
     DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
     DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
     DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
     DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
     DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
     DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.True
     Me.dataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
     Me.dataGridView1.Size = New System.Drawing.Size(413, 241)
     Me.dataGridView1.TabIndex = 2
     '
     'button2
     '
     Me.button2.Cursor = System.Windows.Forms.Cursors.Default
     Me.button2.Enabled = false
     Me.button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.button2.ImeMode = System.Windows.Forms.ImeMode.Disable
     Me.button2.Location = New System.Drawing.Point(431, 12)
     Me.button2.Name = "button2"
     Me.button2.Size = New System.Drawing.Size(249, 23)
     Me.button2.TabIndex = 3
     Me.button2.Text = "Enregistrer les modifications de la table"
     Me.button2.UseVisualStyleBackColor = true
     '
     'Fenêtre1
     '
     Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
     Me.ClientSize = New System.Drawing.Size(692, 294)
     Me.Controls.Add(Me.dataGridView1)
     Me.Controls.Add(Me.groupBox1)
     Me.Controls.Add(Me.button1)
     Me.Controls.Add(Me.button2)
     Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
     Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
     Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
     Me.MaximizeBox = false
     Me.Name = "Fenêtre1"
     Me.Text = "Fenêtre1"
     Me.groupBox1.ResumeLayout(false)
     CType(Me.dataGridView1,System.ComponentModel.ISupportInitialize).EndInit
     Me.ResumeLayout(false)

     AddHandler Load,AddressOf Me.Form_Load
     AddHandler button1.Click,AddressOf Me.button1_Click
     AddHandler listBox1.DoubleClick,AddressOf Me.listBox1_DoubleClick
     AddHandler button2.Click,AddressOf Me.button2_Click
    End Sub
End Class
