Namespace Project1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Window1
    Inherits System.Windows.Forms.Form
    Public button1 As System.Windows.Forms.Button
    Public button2 As System.Windows.Forms.Button
    Public groupBox1 As System.Windows.Forms.GroupBox
    Public listBox1 As System.Windows.Forms.ListBox
    Public openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public dataGridView1 As System.Windows.Forms.DataGridView

#Region "Windows Forms Designer generated code"
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    Public Sub InitializeComponent()
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Window1))
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.groupBox1.SuspendLayout()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'button1
        Me.button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.button1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.button1.Location = New System.Drawing.Point(12, 12)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(191, 23)
        Me.button1.TabIndex = 0
        Me.button1.Text = "Open a Microsoft Access database"
        Me.button1.UseVisualStyleBackColor = True
        'button2
        Me.button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.button2.Enabled = False
        Me.button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.button2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.button2.Location = New System.Drawing.Point(462, 12)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(191, 23)
        Me.button2.TabIndex = 1
        Me.button2.Text = "Save the current table"
        Me.button2.UseVisualStyleBackColor = True
        'groupBox1
        Me.groupBox1.Controls.Add(Me.listBox1)
        Me.groupBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.groupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox1.Location = New System.Drawing.Point(12, 41)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(191, 254)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Tables list :"
        'listBox1
        Me.listBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.listBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.listBox1.Location = New System.Drawing.Point(6, 19)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(179, 225)
        Me.listBox1.TabIndex = 0
        'dataGridView1
        dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataGridView1.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle1
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Cursor = System.Windows.Forms.Cursors.Default
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        dataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataGridView1.DefaultCellStyle = dataGridViewCellStyle2
        Me.dataGridView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dataGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dataGridView1.Location = New System.Drawing.Point(209, 41)
        Me.dataGridView1.Name = "dataGridView1"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataGridView1.RowHeadersDefaultCellStyle = dataGridViewCellStyle3
        Me.dataGridView1.Size = New System.Drawing.Size(444, 254)
        Me.dataGridView1.TabIndex = 3
        'openFileDialog1
        Me.openFileDialog1.Filter = "Microsoft Access (*.mdb)|*.mdb"
        'Window1
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(665, 307)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.button2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Window1"
        Me.Text = "Window1"
        Me.groupBox1.ResumeLayout(False)
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.Form_Load
        AddHandler Me.button1.Click, AddressOf Me.button1_Click
        AddHandler Me.listBox1.DoubleClick, AddressOf Me.listBox1_DoubleClick
        AddHandler Me.button2.Click, AddressOf Me.button2_Click
    End Sub
#End Region

End Class
End Namespace
