<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmmember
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Textpppid = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Texttall = New System.Windows.Forms.TextBox()
        Me.Textwing = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Textmtell = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Textmaddress = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Textmlname = New System.Windows.Forms.TextBox()
        Me.Textmname = New System.Windows.Forms.TextBox()
        Me.Textmid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Bremove3 = New System.Windows.Forms.Button()
        Me.Bsaver3 = New System.Windows.Forms.Button()
        Me.Badd3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Buttonsacerh = New System.Windows.Forms.Button()
        Me.Textsacrh = New System.Windows.Forms.TextBox()
        Me.Textmemid = New System.Windows.Forms.TextBox()
        Me.Datebay = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxemail = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Datesta = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combogen = New System.Windows.Forms.ComboBox()
        Me.Dmem = New System.Windows.Forms.DataGridView()
        Me.mem_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_id2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_f_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_l_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_height = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_id_card = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_bday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dmem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Textpppid
        '
        Me.Textpppid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textpppid.Location = New System.Drawing.Point(979, 76)
        Me.Textpppid.Multiline = True
        Me.Textpppid.Name = "Textpppid"
        Me.Textpppid.Size = New System.Drawing.Size(192, 42)
        Me.Textpppid.TabIndex = 80
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(773, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 52)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "รหัสบัตรประชาชน :"
        '
        'Texttall
        '
        Me.Texttall.Location = New System.Drawing.Point(479, 75)
        Me.Texttall.Multiline = True
        Me.Texttall.Name = "Texttall"
        Me.Texttall.Size = New System.Drawing.Size(50, 40)
        Me.Texttall.TabIndex = 78
        '
        'Textwing
        '
        Me.Textwing.Location = New System.Drawing.Point(269, 76)
        Me.Textwing.Multiline = True
        Me.Textwing.Name = "Textwing"
        Me.Textwing.Size = New System.Drawing.Size(51, 40)
        Me.Textwing.TabIndex = 77
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(343, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 48)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "ส่วนสูง (cm) :"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(123, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 40)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "น้ำหนัก (kg) :"
        '
        'Textmtell
        '
        Me.Textmtell.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmtell.Location = New System.Drawing.Point(195, 195)
        Me.Textmtell.Multiline = True
        Me.Textmtell.Name = "Textmtell"
        Me.Textmtell.Size = New System.Drawing.Size(211, 43)
        Me.Textmtell.TabIndex = 74
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 43)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "เบอร์โทรศัพท์ :"
        '
        'Textmaddress
        '
        Me.Textmaddress.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmaddress.Location = New System.Drawing.Point(503, 138)
        Me.Textmaddress.Multiline = True
        Me.Textmaddress.Name = "Textmaddress"
        Me.Textmaddress.Size = New System.Drawing.Size(532, 41)
        Me.Textmaddress.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(394, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 40)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "ที่อยู่ :"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(546, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 38)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "เพศ :"
        '
        'Textmlname
        '
        Me.Textmlname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmlname.Location = New System.Drawing.Point(966, 19)
        Me.Textmlname.Multiline = True
        Me.Textmlname.Name = "Textmlname"
        Me.Textmlname.Size = New System.Drawing.Size(205, 40)
        Me.Textmlname.TabIndex = 68
        '
        'Textmname
        '
        Me.Textmname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmname.Location = New System.Drawing.Point(546, 19)
        Me.Textmname.Multiline = True
        Me.Textmname.Name = "Textmname"
        Me.Textmname.Size = New System.Drawing.Size(246, 40)
        Me.Textmname.TabIndex = 67
        '
        'Textmid
        '
        Me.Textmid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmid.Location = New System.Drawing.Point(98, 263)
        Me.Textmid.Name = "Textmid"
        Me.Textmid.Size = New System.Drawing.Size(137, 39)
        Me.Textmid.TabIndex = 65
        Me.Textmid.Visible = False
        Me.Textmid.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(853, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 48)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "นามสกุล :"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(453, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 30)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "ชื่อ :"
        '
        'Bremove3
        '
        Me.Bremove3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Bremove3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bremove3.Location = New System.Drawing.Point(636, 249)
        Me.Bremove3.Name = "Bremove3"
        Me.Bremove3.Size = New System.Drawing.Size(150, 57)
        Me.Bremove3.TabIndex = 83
        Me.Bremove3.Text = "ลบ"
        Me.Bremove3.UseVisualStyleBackColor = False
        '
        'Bsaver3
        '
        Me.Bsaver3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Bsaver3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsaver3.Location = New System.Drawing.Point(451, 249)
        Me.Bsaver3.Name = "Bsaver3"
        Me.Bsaver3.Size = New System.Drawing.Size(150, 57)
        Me.Bsaver3.TabIndex = 82
        Me.Bsaver3.Text = "บันทึก"
        Me.Bsaver3.UseVisualStyleBackColor = False
        '
        'Badd3
        '
        Me.Badd3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Badd3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd3.Location = New System.Drawing.Point(270, 252)
        Me.Badd3.Name = "Badd3"
        Me.Badd3.Size = New System.Drawing.Size(150, 57)
        Me.Badd3.TabIndex = 81
        Me.Badd3.Text = "รีเซ็ต"
        Me.Badd3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(3, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1339, 353)
        Me.Panel1.TabIndex = 84
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(-360, 95)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(124, 21)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "แสดง Password"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Buttonsacerh)
        Me.GroupBox1.Controls.Add(Me.Textsacrh)
        Me.GroupBox1.Controls.Add(Me.Textmemid)
        Me.GroupBox1.Controls.Add(Me.Bremove3)
        Me.GroupBox1.Controls.Add(Me.Datebay)
        Me.GroupBox1.Controls.Add(Me.Bsaver3)
        Me.GroupBox1.Controls.Add(Me.Textmaddress)
        Me.GroupBox1.Controls.Add(Me.Badd3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Textmtell)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxemail)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Textmlname)
        Me.GroupBox1.Controls.Add(Me.Textwing)
        Me.GroupBox1.Controls.Add(Me.Datesta)
        Me.GroupBox1.Controls.Add(Me.Textmname)
        Me.GroupBox1.Controls.Add(Me.Texttall)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Textmid)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Textpppid)
        Me.GroupBox1.Controls.Add(Me.Combogen)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1297, 318)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        '
        'Buttonsacerh
        '
        Me.Buttonsacerh.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Buttonsacerh.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonsacerh.Location = New System.Drawing.Point(1034, 245)
        Me.Buttonsacerh.Name = "Buttonsacerh"
        Me.Buttonsacerh.Size = New System.Drawing.Size(150, 57)
        Me.Buttonsacerh.TabIndex = 96
        Me.Buttonsacerh.Text = "ค้นหา"
        Me.Buttonsacerh.UseVisualStyleBackColor = False
        '
        'Textsacrh
        '
        Me.Textsacrh.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textsacrh.Location = New System.Drawing.Point(802, 256)
        Me.Textsacrh.Multiline = True
        Me.Textsacrh.Name = "Textsacrh"
        Me.Textsacrh.Size = New System.Drawing.Size(211, 43)
        Me.Textsacrh.TabIndex = 95
        '
        'Textmemid
        '
        Me.Textmemid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textmemid.Location = New System.Drawing.Point(251, 19)
        Me.Textmemid.Multiline = True
        Me.Textmemid.Name = "Textmemid"
        Me.Textmemid.Size = New System.Drawing.Size(169, 40)
        Me.Textmemid.TabIndex = 94
        '
        'Datebay
        '
        Me.Datebay.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datebay.Location = New System.Drawing.Point(165, 140)
        Me.Datebay.Name = "Datebay"
        Me.Datebay.Size = New System.Drawing.Size(200, 39)
        Me.Datebay.TabIndex = 86
        '
        'TextBoxemail
        '
        Me.TextBoxemail.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxemail.Location = New System.Drawing.Point(922, 196)
        Me.TextBoxemail.Multiline = True
        Me.TextBoxemail.Name = "TextBoxemail"
        Me.TextBoxemail.Size = New System.Drawing.Size(249, 43)
        Me.TextBoxemail.TabIndex = 93
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(826, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 43)
        Me.Label13.TabIndex = 92
        Me.Label13.Text = "อีเมลล์ :"
        '
        'Datesta
        '
        Me.Datesta.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datesta.Location = New System.Drawing.Point(546, 200)
        Me.Datesta.Name = "Datesta"
        Me.Datesta.Size = New System.Drawing.Size(200, 39)
        Me.Datesta.TabIndex = 90
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(420, 202)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 39)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "วันที่สมัคร :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(133, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 30)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "รหัสสมาชิก :"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(71, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 30)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "วันเกิด :"
        '
        'Combogen
        '
        Me.Combogen.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combogen.FormattingEnabled = True
        Me.Combogen.Items.AddRange(New Object() {"ชาย", "หญิง"})
        Me.Combogen.Location = New System.Drawing.Point(615, 76)
        Me.Combogen.Name = "Combogen"
        Me.Combogen.Size = New System.Drawing.Size(103, 39)
        Me.Combogen.TabIndex = 84
        '
        'Dmem
        '
        Me.Dmem.AllowUserToAddRows = False
        Me.Dmem.AllowUserToDeleteRows = False
        Me.Dmem.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dmem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Dmem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dmem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mem_id, Me.mem_id2, Me.mem_f_name, Me.mem_l_name, Me.mem_weight, Me.mem_height, Me.mem_id_card, Me.mem_bday, Me.mem_gender, Me.mem_address, Me.mem_tel, Me.mem_email, Me.mem_start})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dmem.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dmem.Location = New System.Drawing.Point(3, 361)
        Me.Dmem.Name = "Dmem"
        Me.Dmem.ReadOnly = True
        Me.Dmem.RowTemplate.Height = 24
        Me.Dmem.Size = New System.Drawing.Size(1339, 360)
        Me.Dmem.TabIndex = 86
        '
        'mem_id
        '
        Me.mem_id.DataPropertyName = "mem_id"
        Me.mem_id.HeaderText = "num"
        Me.mem_id.Name = "mem_id"
        Me.mem_id.ReadOnly = True
        Me.mem_id.Visible = False
        '
        'mem_id2
        '
        Me.mem_id2.DataPropertyName = "mem_id2"
        Me.mem_id2.HeaderText = "รหัส"
        Me.mem_id2.Name = "mem_id2"
        Me.mem_id2.ReadOnly = True
        '
        'mem_f_name
        '
        Me.mem_f_name.DataPropertyName = "mem_f_name"
        Me.mem_f_name.HeaderText = "ชื่อ"
        Me.mem_f_name.Name = "mem_f_name"
        Me.mem_f_name.ReadOnly = True
        Me.mem_f_name.ToolTipText = "ชื่อ"
        '
        'mem_l_name
        '
        Me.mem_l_name.DataPropertyName = "mem_l_name"
        Me.mem_l_name.HeaderText = "นาสกุล"
        Me.mem_l_name.Name = "mem_l_name"
        Me.mem_l_name.ReadOnly = True
        Me.mem_l_name.ToolTipText = "นาสกุล"
        '
        'mem_weight
        '
        Me.mem_weight.DataPropertyName = "mem_weight"
        Me.mem_weight.HeaderText = "น้ำหนัก"
        Me.mem_weight.Name = "mem_weight"
        Me.mem_weight.ReadOnly = True
        Me.mem_weight.ToolTipText = "น้ำหนัก"
        '
        'mem_height
        '
        Me.mem_height.DataPropertyName = "mem_height"
        Me.mem_height.HeaderText = "ส่วนสูง"
        Me.mem_height.Name = "mem_height"
        Me.mem_height.ReadOnly = True
        Me.mem_height.ToolTipText = "ส่วนสูง"
        '
        'mem_id_card
        '
        Me.mem_id_card.DataPropertyName = "mem_id_card"
        Me.mem_id_card.HeaderText = "รหัสบัตรประชาชน"
        Me.mem_id_card.Name = "mem_id_card"
        Me.mem_id_card.ReadOnly = True
        Me.mem_id_card.ToolTipText = "รหัสบัตรประชาชน"
        '
        'mem_bday
        '
        Me.mem_bday.DataPropertyName = "mem_bday"
        Me.mem_bday.HeaderText = "วันเกิด"
        Me.mem_bday.Name = "mem_bday"
        Me.mem_bday.ReadOnly = True
        '
        'mem_gender
        '
        Me.mem_gender.DataPropertyName = "mem_gender"
        Me.mem_gender.HeaderText = "เพศ"
        Me.mem_gender.Name = "mem_gender"
        Me.mem_gender.ReadOnly = True
        Me.mem_gender.ToolTipText = "เพศ"
        '
        'mem_address
        '
        Me.mem_address.DataPropertyName = "mem_address"
        Me.mem_address.HeaderText = "ที่อยู่"
        Me.mem_address.Name = "mem_address"
        Me.mem_address.ReadOnly = True
        Me.mem_address.ToolTipText = "ที่อยู่"
        '
        'mem_tel
        '
        Me.mem_tel.DataPropertyName = "mem_tel"
        Me.mem_tel.HeaderText = "เบอร์โทรศัพท์"
        Me.mem_tel.Name = "mem_tel"
        Me.mem_tel.ReadOnly = True
        Me.mem_tel.ToolTipText = "เบอร์โทรศัพท์"
        '
        'mem_email
        '
        Me.mem_email.DataPropertyName = "mem_email"
        Me.mem_email.HeaderText = "อีเมลล์"
        Me.mem_email.Name = "mem_email"
        Me.mem_email.ReadOnly = True
        '
        'mem_start
        '
        Me.mem_start.DataPropertyName = "mem_start"
        Me.mem_start.HeaderText = "วันที่สมัคร"
        Me.mem_start.Name = "mem_start"
        Me.mem_start.ReadOnly = True
        '
        'Fmmember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Dmem)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Fmmember"
        Me.Text = "Fmmember"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dmem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Textpppid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Texttall As System.Windows.Forms.TextBox
    Friend WithEvents Textwing As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Textmtell As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Textmaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Textmlname As System.Windows.Forms.TextBox
    Friend WithEvents Textmname As System.Windows.Forms.TextBox
    Friend WithEvents Textmid As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Bremove3 As System.Windows.Forms.Button
    Friend WithEvents Bsaver3 As System.Windows.Forms.Button
    Friend WithEvents Badd3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Dmem As System.Windows.Forms.DataGridView
    Friend WithEvents Combogen As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Datebay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxemail As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Datesta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Textmemid As System.Windows.Forms.TextBox
    Friend WithEvents Buttonsacerh As System.Windows.Forms.Button
    Friend WithEvents Textsacrh As System.Windows.Forms.TextBox
    Friend WithEvents mem_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_id2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_f_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_l_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_height As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_id_card As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_bday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_start As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
