<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmFixExercisemachine
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.removee = New System.Windows.Forms.Button()
        Me.addd = New System.Windows.Forms.Button()
        Me.savee = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.combobox3 = New System.Windows.Forms.ComboBox()
        Me.Comboex1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.fe_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ex_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fe_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fe_fix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fe_data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fe_sname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fe_pay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(249, 310)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(127, 39)
        Me.TextBox6.TabIndex = 87
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(111, 307)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 39)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "ราคาซ่อม :"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(249, 253)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 39)
        Me.TextBox5.TabIndex = 85
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(109, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 39)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "ชื่ออะไหล่ :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 39)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "สถานะการซ่อม :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(249, 198)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 39)
        Me.DateTimePicker1.TabIndex = 81
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(27, 193)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(92, 39)
        Me.TextBox1.TabIndex = 78
        Me.TextBox1.Visible = False
        Me.TextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(116, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 39)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "วันที่ซ่อม :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 39)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "ชื่อเครื่องออกกำลังกาย :"
        '
        'removee
        '
        Me.removee.BackColor = System.Drawing.Color.Pink
        Me.removee.Location = New System.Drawing.Point(335, 426)
        Me.removee.Name = "removee"
        Me.removee.Size = New System.Drawing.Size(121, 47)
        Me.removee.TabIndex = 90
        Me.removee.Text = "ลบ"
        Me.removee.UseVisualStyleBackColor = False
        '
        'addd
        '
        Me.addd.BackColor = System.Drawing.Color.Pink
        Me.addd.Location = New System.Drawing.Point(58, 426)
        Me.addd.Name = "addd"
        Me.addd.Size = New System.Drawing.Size(121, 47)
        Me.addd.TabIndex = 88
        Me.addd.Text = "รีเซ็ต"
        Me.addd.UseVisualStyleBackColor = False
        '
        'savee
        '
        Me.savee.BackColor = System.Drawing.Color.Pink
        Me.savee.Location = New System.Drawing.Point(193, 426)
        Me.savee.Name = "savee"
        Me.savee.Size = New System.Drawing.Size(121, 47)
        Me.savee.TabIndex = 89
        Me.savee.Text = "บันทึก"
        Me.savee.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.IndianRed
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.removee)
        Me.Panel1.Controls.Add(Me.addd)
        Me.Panel1.Controls.Add(Me.savee)
        Me.Panel1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(505, 486)
        Me.Panel1.TabIndex = 91
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.combobox3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Comboex1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(466, 403)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(392, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 39)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "บาท"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(249, 84)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 39)
        Me.TextBox2.TabIndex = 94
        '
        'combobox3
        '
        Me.combobox3.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.combobox3.FormattingEnabled = True
        Me.combobox3.Items.AddRange(New Object() {"ส่งศูนย์ซ่อม", "ซื้ออะไหล่มาเปลี่ยน"})
        Me.combobox3.Location = New System.Drawing.Point(249, 145)
        Me.combobox3.Name = "combobox3"
        Me.combobox3.Size = New System.Drawing.Size(200, 39)
        Me.combobox3.TabIndex = 93
        '
        'Comboex1
        '
        Me.Comboex1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comboex1.FormattingEnabled = True
        Me.Comboex1.Location = New System.Drawing.Point(249, 33)
        Me.Comboex1.Name = "Comboex1"
        Me.Comboex1.Size = New System.Drawing.Size(107, 39)
        Me.Comboex1.TabIndex = 91
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(211, 39)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "รหัสเครื่องออกกำลังกาย :"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(-360, 95)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(161, 43)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "แสดง Password"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.fe_id, Me.ex_id, Me.fe_name, Me.fe_fix, Me.fe_data, Me.fe_sname, Me.fe_pay})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView.Location = New System.Drawing.Point(517, 5)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        Me.DataGridView.RowTemplate.Height = 24
        Me.DataGridView.Size = New System.Drawing.Size(813, 704)
        Me.DataGridView.TabIndex = 93
        '
        'fe_id
        '
        Me.fe_id.DataPropertyName = "fe_id"
        Me.fe_id.HeaderText = "ID"
        Me.fe_id.Name = "fe_id"
        Me.fe_id.ReadOnly = True
        Me.fe_id.ToolTipText = "ID"
        Me.fe_id.Visible = False
        '
        'ex_id
        '
        Me.ex_id.DataPropertyName = "ex_id"
        Me.ex_id.HeaderText = "รหัสเครื่องออกกำลังกาย"
        Me.ex_id.Name = "ex_id"
        Me.ex_id.ReadOnly = True
        Me.ex_id.ToolTipText = "รหัสเครื่องออกกำลังกาย"
        '
        'fe_name
        '
        Me.fe_name.DataPropertyName = "fe_name"
        Me.fe_name.HeaderText = "ชื่อเครื่องออกกำลังกาย"
        Me.fe_name.Name = "fe_name"
        Me.fe_name.ReadOnly = True
        Me.fe_name.ToolTipText = "ชื่อเครื่องออกกำลังกาย"
        '
        'fe_fix
        '
        Me.fe_fix.DataPropertyName = "fe_fix"
        Me.fe_fix.HeaderText = "สถานะการซ่อมเครื่องออกกำลังกาย"
        Me.fe_fix.Name = "fe_fix"
        Me.fe_fix.ReadOnly = True
        Me.fe_fix.ToolTipText = "สถานะการซ่อมเครื่องออกกำลังกาย"
        '
        'fe_data
        '
        Me.fe_data.DataPropertyName = "fe_data"
        Me.fe_data.HeaderText = "วันที่ซ่อม"
        Me.fe_data.Name = "fe_data"
        Me.fe_data.ReadOnly = True
        Me.fe_data.ToolTipText = "วันที่ซ่อม"
        '
        'fe_sname
        '
        Me.fe_sname.DataPropertyName = "fe_sname"
        Me.fe_sname.HeaderText = "ซื่ออะไหล่"
        Me.fe_sname.Name = "fe_sname"
        Me.fe_sname.ReadOnly = True
        Me.fe_sname.ToolTipText = "ซื่ออะไหล่"
        '
        'fe_pay
        '
        Me.fe_pay.DataPropertyName = "fe_pay"
        Me.fe_pay.HeaderText = "ค่าใช้จ่าย"
        Me.fe_pay.Name = "fe_pay"
        Me.fe_pay.ReadOnly = True
        Me.fe_pay.ToolTipText = "ค่าใช้จ่าย"
        '
        'fmFixExercisemachine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmFixExercisemachine"
        Me.Text = "fmFixExercisemachine"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents removee As System.Windows.Forms.Button
    Friend WithEvents addd As System.Windows.Forms.Button
    Friend WithEvents savee As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Comboex1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents combobox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fe_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ex_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fe_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fe_fix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fe_data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fe_sname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fe_pay As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
