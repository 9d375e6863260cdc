<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmcount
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmxy = New System.Windows.Forms.ComboBox()
        Me.cbxm = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Textsracrh = New System.Windows.Forms.TextBox()
        Me.TextBoxid = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Textname12 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Texttime = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.date2 = New System.Windows.Forms.TextBox()
        Me.date1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Textstname1 = New System.Windows.Forms.TextBox()
        Me.Textlname = New System.Windows.Forms.TextBox()
        Me.tid = New System.Windows.Forms.TextBox()
        Me.Combomem = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Buttonremove = New System.Windows.Forms.Button()
        Me.Buttoncar = New System.Windows.Forms.Button()
        Me.Buttonsave = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Datecount = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.co_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ser_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_lname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tye_mem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stdate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.enddate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dayil_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_mem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Bisque
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.TextBoxid)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Textname12)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Texttime)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.date2)
        Me.Panel1.Controls.Add(Me.date1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Textstname1)
        Me.Panel1.Controls.Add(Me.Textlname)
        Me.Panel1.Controls.Add(Me.tid)
        Me.Panel1.Controls.Add(Me.Combomem)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Buttonremove)
        Me.Panel1.Controls.Add(Me.Buttoncar)
        Me.Panel1.Controls.Add(Me.Buttonsave)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Datecount)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 3)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(498, 664)
        Me.Panel1.TabIndex = 78
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cmxy)
        Me.GroupBox1.Controls.Add(Me.cbxm)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Textsracrh)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 501)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(457, 138)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.IndianRed
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(292, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 47)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "ค้นหา"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(246, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 37)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "ปี :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 37)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "เดือน :"
        '
        'cmxy
        '
        Me.cmxy.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmxy.FormattingEnabled = True
        Me.cmxy.Location = New System.Drawing.Point(313, 81)
        Me.cmxy.Name = "cmxy"
        Me.cmxy.Size = New System.Drawing.Size(121, 44)
        Me.cmxy.TabIndex = 20
        '
        'cbxm
        '
        Me.cbxm.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cbxm.FormattingEnabled = True
        Me.cbxm.Items.AddRange(New Object() {"มกราคม", "กุมภาพันธ์", "มีนาคม", "เมษายน   ", "พฤษภาคม", "มิถุนายน", "กรกฎาคม", "สิงหาคม", "กันยายน  ", "ตุลาคม   ", "พฤศจิกายน", "ธันวาคม   "})
        Me.cbxm.Location = New System.Drawing.Point(104, 81)
        Me.cbxm.Name = "cbxm"
        Me.cbxm.Size = New System.Drawing.Size(121, 44)
        Me.cbxm.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 37)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "ชื่อ/รหัส :"
        '
        'Textsracrh
        '
        Me.Textsracrh.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textsracrh.Location = New System.Drawing.Point(104, 21)
        Me.Textsracrh.Name = "Textsracrh"
        Me.Textsracrh.Size = New System.Drawing.Size(154, 44)
        Me.Textsracrh.TabIndex = 17
        '
        'TextBoxid
        '
        Me.TextBoxid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxid.Location = New System.Drawing.Point(205, 55)
        Me.TextBoxid.Name = "TextBoxid"
        Me.TextBoxid.Size = New System.Drawing.Size(223, 39)
        Me.TextBoxid.TabIndex = 93
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(50, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 39)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "รหัสสมาชิก :"
        '
        'Textname12
        '
        Me.Textname12.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textname12.Location = New System.Drawing.Point(205, 101)
        Me.Textname12.Name = "Textname12"
        Me.Textname12.Size = New System.Drawing.Size(223, 39)
        Me.Textname12.TabIndex = 91
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(101, 377)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 39)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "เวลา :"
        '
        'Texttime
        '
        Me.Texttime.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Texttime.Location = New System.Drawing.Point(205, 381)
        Me.Texttime.Name = "Texttime"
        Me.Texttime.Size = New System.Drawing.Size(223, 39)
        Me.Texttime.TabIndex = 89
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 284)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 39)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "วันหมดอายุ :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(57, 239)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 39)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "วันที่สมัคร :"
        '
        'date2
        '
        Me.date2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.date2.Location = New System.Drawing.Point(205, 286)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(223, 39)
        Me.date2.TabIndex = 86
        '
        'date1
        '
        Me.date1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.date1.Location = New System.Drawing.Point(205, 239)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(223, 39)
        Me.date1.TabIndex = 85
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 39)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "ประเภทบริการ  :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(71, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 39)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "นามสกุล :"
        '
        'Textstname1
        '
        Me.Textstname1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textstname1.Location = New System.Drawing.Point(205, 193)
        Me.Textstname1.Name = "Textstname1"
        Me.Textstname1.Size = New System.Drawing.Size(223, 39)
        Me.Textstname1.TabIndex = 82
        '
        'Textlname
        '
        Me.Textlname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textlname.Location = New System.Drawing.Point(205, 148)
        Me.Textlname.Name = "Textlname"
        Me.Textlname.Size = New System.Drawing.Size(223, 39)
        Me.Textlname.TabIndex = 81
        '
        'tid
        '
        Me.tid.Location = New System.Drawing.Point(55, 18)
        Me.tid.Name = "tid"
        Me.tid.Size = New System.Drawing.Size(100, 22)
        Me.tid.TabIndex = 80
        Me.tid.Visible = False
        Me.tid.WordWrap = False
        '
        'Combomem
        '
        Me.Combomem.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combomem.FormattingEnabled = True
        Me.Combomem.Location = New System.Drawing.Point(205, 9)
        Me.Combomem.Name = "Combomem"
        Me.Combomem.Size = New System.Drawing.Size(223, 39)
        Me.Combomem.TabIndex = 79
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
        'Buttonremove
        '
        Me.Buttonremove.BackColor = System.Drawing.Color.IndianRed
        Me.Buttonremove.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonremove.Location = New System.Drawing.Point(344, 438)
        Me.Buttonremove.Name = "Buttonremove"
        Me.Buttonremove.Size = New System.Drawing.Size(131, 57)
        Me.Buttonremove.TabIndex = 75
        Me.Buttonremove.Text = "ลบ"
        Me.Buttonremove.UseVisualStyleBackColor = False
        '
        'Buttoncar
        '
        Me.Buttoncar.BackColor = System.Drawing.Color.IndianRed
        Me.Buttoncar.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttoncar.Location = New System.Drawing.Point(40, 438)
        Me.Buttoncar.Name = "Buttoncar"
        Me.Buttoncar.Size = New System.Drawing.Size(137, 57)
        Me.Buttoncar.TabIndex = 73
        Me.Buttoncar.Text = "รีเซ็ต"
        Me.Buttoncar.UseVisualStyleBackColor = False
        '
        'Buttonsave
        '
        Me.Buttonsave.BackColor = System.Drawing.Color.IndianRed
        Me.Buttonsave.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonsave.Location = New System.Drawing.Point(194, 438)
        Me.Buttonsave.Name = "Buttonsave"
        Me.Buttonsave.Size = New System.Drawing.Size(128, 57)
        Me.Buttonsave.TabIndex = 74
        Me.Buttonsave.Text = "บันทึก"
        Me.Buttonsave.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(59, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 39)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "ชื่อสมาชิก :"
        '
        'Datecount
        '
        Me.Datecount.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datecount.Location = New System.Drawing.Point(205, 336)
        Me.Datecount.Name = "Datecount"
        Me.Datecount.Size = New System.Drawing.Size(223, 39)
        Me.Datecount.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(57, 335)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 39)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "วันที่เข้าใช้ :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.co_id, Me.ser_id, Me.mem_id, Me.mem_name, Me.mem_lname, Me.tye_mem, Me.stdate1, Me.enddate1, Me.dayil_date, Me.time_mem})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(506, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(833, 718)
        Me.DataGridView1.TabIndex = 80
        '
        'co_id
        '
        Me.co_id.DataPropertyName = "co_id"
        Me.co_id.HeaderText = "ID"
        Me.co_id.Name = "co_id"
        Me.co_id.ReadOnly = True
        Me.co_id.Visible = False
        '
        'ser_id
        '
        Me.ser_id.DataPropertyName = "ser_id"
        Me.ser_id.HeaderText = "ID บริการ"
        Me.ser_id.Name = "ser_id"
        Me.ser_id.ReadOnly = True
        Me.ser_id.Visible = False
        '
        'mem_id
        '
        Me.mem_id.DataPropertyName = "mem_id"
        Me.mem_id.HeaderText = "รหัสสมาชิก"
        Me.mem_id.Name = "mem_id"
        Me.mem_id.ReadOnly = True
        '
        'mem_name
        '
        Me.mem_name.DataPropertyName = "mem_name"
        Me.mem_name.HeaderText = "ชือสมาชิก"
        Me.mem_name.Name = "mem_name"
        Me.mem_name.ReadOnly = True
        '
        'mem_lname
        '
        Me.mem_lname.DataPropertyName = "mem_lname"
        Me.mem_lname.HeaderText = "นามสกุล"
        Me.mem_lname.Name = "mem_lname"
        Me.mem_lname.ReadOnly = True
        '
        'tye_mem
        '
        Me.tye_mem.DataPropertyName = "tye_mem"
        Me.tye_mem.HeaderText = "ประเภทบริการ"
        Me.tye_mem.Name = "tye_mem"
        Me.tye_mem.ReadOnly = True
        '
        'stdate1
        '
        Me.stdate1.DataPropertyName = "stdate1"
        Me.stdate1.HeaderText = "วันที่สมัคร"
        Me.stdate1.Name = "stdate1"
        Me.stdate1.ReadOnly = True
        '
        'enddate1
        '
        Me.enddate1.DataPropertyName = "enddate1"
        Me.enddate1.HeaderText = "วันหมดอายุ"
        Me.enddate1.Name = "enddate1"
        Me.enddate1.ReadOnly = True
        '
        'dayil_date
        '
        Me.dayil_date.DataPropertyName = "dayil_date"
        Me.dayil_date.HeaderText = "วันที่เข้าใช้บริการ"
        Me.dayil_date.Name = "dayil_date"
        Me.dayil_date.ReadOnly = True
        '
        'time_mem
        '
        Me.time_mem.DataPropertyName = "time_mem"
        Me.time_mem.HeaderText = "เวลา"
        Me.time_mem.Name = "time_mem"
        Me.time_mem.ReadOnly = True
        '
        'fmcount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmcount"
        Me.Text = "fmcount"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Combomem As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Buttonremove As System.Windows.Forms.Button
    Friend WithEvents Buttoncar As System.Windows.Forms.Button
    Friend WithEvents Buttonsave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Datecount As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tid As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Textstname1 As System.Windows.Forms.TextBox
    Friend WithEvents Textlname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents date2 As System.Windows.Forms.TextBox
    Friend WithEvents date1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Texttime As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Textname12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxid As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Textsracrh As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmxy As System.Windows.Forms.ComboBox
    Friend WithEvents cbxm As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents co_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ser_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_lname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tye_mem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stdate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents enddate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dayil_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents time_mem As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
