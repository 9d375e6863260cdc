<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmservice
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Dateend = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Buttonremove = New System.Windows.Forms.Button()
        Me.Buttonsave = New System.Windows.Forms.Button()
        Me.Buttoncar = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Textsh = New System.Windows.Forms.TextBox()
        Me.Combostaff = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Combomember = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxname = New System.Windows.Forms.TextBox()
        Me.Datepay = New System.Windows.Forms.DateTimePicker()
        Me.Datesta = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lmane = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combotye = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Datasre = New System.Windows.Forms.DataGridView()
        Me.ser_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_lname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ser_tye = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ser_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ser_sdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ser_edate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pay_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Datasre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dateend
        '
        Me.Dateend.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Dateend.Location = New System.Drawing.Point(1081, 121)
        Me.Dateend.Name = "Dateend"
        Me.Dateend.Size = New System.Drawing.Size(200, 39)
        Me.Dateend.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(944, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 39)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "วันหมดอายุ :"
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(103, 255)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(92, 22)
        Me.Tid.TabIndex = 66
        Me.Tid.Visible = False
        Me.Tid.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(564, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 39)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "วันที่สมัคร :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(950, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 39)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "บริการที่ใช้ :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(203, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 39)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "ชื่อสมาชิก :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(186, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 39)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "ชื่อพนักงาน :"
        '
        'Buttonremove
        '
        Me.Buttonremove.BackColor = System.Drawing.Color.LightCoral
        Me.Buttonremove.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonremove.Location = New System.Drawing.Point(614, 232)
        Me.Buttonremove.Name = "Buttonremove"
        Me.Buttonremove.Size = New System.Drawing.Size(168, 63)
        Me.Buttonremove.TabIndex = 75
        Me.Buttonremove.Text = "ลบ"
        Me.Buttonremove.UseVisualStyleBackColor = False
        '
        'Buttonsave
        '
        Me.Buttonsave.BackColor = System.Drawing.Color.LightCoral
        Me.Buttonsave.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonsave.Location = New System.Drawing.Point(412, 232)
        Me.Buttonsave.Name = "Buttonsave"
        Me.Buttonsave.Size = New System.Drawing.Size(168, 63)
        Me.Buttonsave.TabIndex = 74
        Me.Buttonsave.Text = "บันทึก"
        Me.Buttonsave.UseVisualStyleBackColor = False
        '
        'Buttoncar
        '
        Me.Buttoncar.BackColor = System.Drawing.Color.LightCoral
        Me.Buttoncar.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttoncar.Location = New System.Drawing.Point(216, 232)
        Me.Buttoncar.Name = "Buttoncar"
        Me.Buttoncar.Size = New System.Drawing.Size(168, 63)
        Me.Buttoncar.TabIndex = 73
        Me.Buttoncar.Text = "รีเซ็ต"
        Me.Buttoncar.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(-8, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1350, 343)
        Me.Panel1.TabIndex = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Combostaff)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Tid)
        Me.GroupBox1.Controls.Add(Me.Buttonremove)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Combomember)
        Me.GroupBox1.Controls.Add(Me.Buttonsave)
        Me.GroupBox1.Controls.Add(Me.Buttoncar)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxname)
        Me.GroupBox1.Controls.Add(Me.Datepay)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Datesta)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lmane)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Dateend)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Combotye)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1314, 312)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightCoral
        Me.Button3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button3.Location = New System.Drawing.Point(1001, 232)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(168, 63)
        Me.Button3.TabIndex = 109
        Me.Button3.Text = "ต่ออายุสมาชิก"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Textsh)
        Me.GroupBox2.Location = New System.Drawing.Point(804, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(490, 68)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightCoral
        Me.Button2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button2.Location = New System.Drawing.Point(309, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 44)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "ค้นหา"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Textsh
        '
        Me.Textsh.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textsh.Location = New System.Drawing.Point(29, 17)
        Me.Textsh.Multiline = True
        Me.Textsh.Name = "Textsh"
        Me.Textsh.Size = New System.Drawing.Size(237, 40)
        Me.Textsh.TabIndex = 0
        '
        'Combostaff
        '
        Me.Combostaff.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combostaff.FormattingEnabled = True
        Me.Combostaff.Location = New System.Drawing.Point(323, 18)
        Me.Combostaff.Name = "Combostaff"
        Me.Combostaff.Size = New System.Drawing.Size(200, 39)
        Me.Combostaff.TabIndex = 78
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(804, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 63)
        Me.Button1.TabIndex = 107
        Me.Button1.Text = "ใบเสร็จ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(502, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 39)
        Me.Label10.TabIndex = 106
        Me.Label10.Text = "จำนวนเงิน :"
        '
        'Combomember
        '
        Me.Combomember.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combomember.FormattingEnabled = True
        Me.Combomember.Location = New System.Drawing.Point(692, 18)
        Me.Combomember.Name = "Combomember"
        Me.Combomember.Size = New System.Drawing.Size(223, 39)
        Me.Combomember.TabIndex = 79
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(635, 175)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(123, 39)
        Me.TextBox2.TabIndex = 104
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(137, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 39)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "วันที่ชำระเงิน : "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(558, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 39)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "รหัสสมาชิก :"
        '
        'TextBoxname
        '
        Me.TextBoxname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxname.Location = New System.Drawing.Point(323, 71)
        Me.TextBoxname.Name = "TextBoxname"
        Me.TextBoxname.Size = New System.Drawing.Size(223, 39)
        Me.TextBoxname.TabIndex = 86
        '
        'Datepay
        '
        Me.Datepay.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datepay.Location = New System.Drawing.Point(285, 179)
        Me.Datepay.Name = "Datepay"
        Me.Datepay.Size = New System.Drawing.Size(200, 39)
        Me.Datepay.TabIndex = 105
        '
        'Datesta
        '
        Me.Datesta.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datesta.Location = New System.Drawing.Point(692, 121)
        Me.Datesta.Name = "Datesta"
        Me.Datesta.Size = New System.Drawing.Size(223, 39)
        Me.Datesta.TabIndex = 85
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(453, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 39)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "บาท"
        '
        'lmane
        '
        Me.lmane.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lmane.Location = New System.Drawing.Point(692, 71)
        Me.lmane.Name = "lmane"
        Me.lmane.Size = New System.Drawing.Size(223, 39)
        Me.lmane.TabIndex = 81
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"500", "6000"})
        Me.ComboBox2.Location = New System.Drawing.Point(323, 123)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 39)
        Me.ComboBox2.TabIndex = 101
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(135, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 39)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "จำนวนเงินที่ชำระ :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(570, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 39)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "นามสกุล :"
        '
        'Combotye
        '
        Me.Combotye.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combotye.FormattingEnabled = True
        Me.Combotye.Items.AddRange(New Object() {"รายเดือน", "รายปี"})
        Me.Combotye.Location = New System.Drawing.Point(1081, 68)
        Me.Combotye.Name = "Combotye"
        Me.Combotye.Size = New System.Drawing.Size(121, 44)
        Me.Combotye.TabIndex = 91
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
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(724, 69)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(92, 22)
        Me.TextBox1.TabIndex = 66
        Me.TextBox1.Visible = False
        Me.TextBox1.WordWrap = False
        '
        'Datasre
        '
        Me.Datasre.AllowUserToAddRows = False
        Me.Datasre.AllowUserToDeleteRows = False
        Me.Datasre.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datasre.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Datasre.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datasre.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ser_id, Me.staff_name, Me.mem_id, Me.mem_name, Me.mem_lname, Me.ser_tye, Me.ser_price, Me.ser_sdate, Me.ser_edate, Me.pay_date, Me.price})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datasre.DefaultCellStyle = DataGridViewCellStyle5
        Me.Datasre.Location = New System.Drawing.Point(2, 351)
        Me.Datasre.Name = "Datasre"
        Me.Datasre.ReadOnly = True
        Me.Datasre.RowTemplate.Height = 24
        Me.Datasre.Size = New System.Drawing.Size(1340, 361)
        Me.Datasre.TabIndex = 78
        '
        'ser_id
        '
        Me.ser_id.DataPropertyName = "ser_id"
        Me.ser_id.HeaderText = "ID"
        Me.ser_id.Name = "ser_id"
        Me.ser_id.ReadOnly = True
        '
        'staff_name
        '
        Me.staff_name.DataPropertyName = "staff_name"
        Me.staff_name.HeaderText = "ชื่อพนักงาน"
        Me.staff_name.Name = "staff_name"
        Me.staff_name.ReadOnly = True
        Me.staff_name.ToolTipText = "ชื่อพนักงาน"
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
        Me.mem_name.HeaderText = "ชื่อสมาชิก"
        Me.mem_name.Name = "mem_name"
        Me.mem_name.ReadOnly = True
        Me.mem_name.ToolTipText = "ชื่อสมาชิก"
        '
        'mem_lname
        '
        Me.mem_lname.DataPropertyName = "mem_lname"
        Me.mem_lname.HeaderText = "นามสกุล"
        Me.mem_lname.Name = "mem_lname"
        Me.mem_lname.ReadOnly = True
        '
        'ser_tye
        '
        Me.ser_tye.DataPropertyName = "ser_tye"
        Me.ser_tye.HeaderText = "รายเดือน/รายปี"
        Me.ser_tye.Name = "ser_tye"
        Me.ser_tye.ReadOnly = True
        Me.ser_tye.ToolTipText = "รายเดือน/รายปี"
        '
        'ser_price
        '
        Me.ser_price.DataPropertyName = "ser_price"
        Me.ser_price.HeaderText = "ค่าบริการ"
        Me.ser_price.Name = "ser_price"
        Me.ser_price.ReadOnly = True
        '
        'ser_sdate
        '
        Me.ser_sdate.DataPropertyName = "ser_sdate"
        Me.ser_sdate.HeaderText = "วันที่สมัคร"
        Me.ser_sdate.Name = "ser_sdate"
        Me.ser_sdate.ReadOnly = True
        Me.ser_sdate.ToolTipText = "วันที่สมัคร"
        '
        'ser_edate
        '
        Me.ser_edate.DataPropertyName = "ser_edate"
        Me.ser_edate.HeaderText = "วันหมดอายุ"
        Me.ser_edate.Name = "ser_edate"
        Me.ser_edate.ReadOnly = True
        Me.ser_edate.ToolTipText = "วันหมดอายุ"
        '
        'pay_date
        '
        Me.pay_date.DataPropertyName = "pay_date"
        Me.pay_date.HeaderText = "วันที่ชำระเงิน"
        Me.pay_date.Name = "pay_date"
        Me.pay_date.ReadOnly = True
        '
        'price
        '
        Me.price.DataPropertyName = "price"
        Me.price.HeaderText = "ชำระเงิน"
        Me.price.Name = "price"
        Me.price.ReadOnly = True
        '
        'Fmservice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Datasre)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Fmservice"
        Me.Text = "Fmservice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Datasre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dateend As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Buttonremove As System.Windows.Forms.Button
    Friend WithEvents Buttonsave As System.Windows.Forms.Button
    Friend WithEvents Buttoncar As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Combomember As System.Windows.Forms.ComboBox
    Friend WithEvents Combostaff As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Datasre As System.Windows.Forms.DataGridView
    Friend WithEvents lmane As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Datesta As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxname As System.Windows.Forms.TextBox
    Friend WithEvents Combotye As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Datepay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ser_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_lname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ser_tye As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ser_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ser_sdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ser_edate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pay_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Textsh As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
