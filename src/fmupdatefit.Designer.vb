<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmupdatefit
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Datesta = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxup = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.TextBox()
        Me.Combotye = New System.Windows.Forms.TextBox()
        Me.Combostaff = New System.Windows.Forms.TextBox()
        Me.Combomember = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Datepay = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Textsh = New System.Windows.Forms.TextBox()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Buttonremove = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Buttoncar = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxname = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lmane = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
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
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(3, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1340, 360)
        Me.Panel1.TabIndex = 77
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.Datesta)
        Me.GroupBox1.Controls.Add(Me.TextBoxup)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Combotye)
        Me.GroupBox1.Controls.Add(Me.Combostaff)
        Me.GroupBox1.Controls.Add(Me.Combomember)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Datepay)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Tid)
        Me.GroupBox1.Controls.Add(Me.Buttonremove)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Buttoncar)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxname)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lmane)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1298, 322)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'Datesta
        '
        Me.Datesta.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datesta.Location = New System.Drawing.Point(514, 119)
        Me.Datesta.Name = "Datesta"
        Me.Datesta.Size = New System.Drawing.Size(223, 39)
        Me.Datesta.TabIndex = 129
        '
        'TextBoxup
        '
        Me.TextBoxup.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxup.Location = New System.Drawing.Point(903, 117)
        Me.TextBoxup.Name = "TextBoxup"
        Me.TextBoxup.Size = New System.Drawing.Size(223, 39)
        Me.TextBoxup.TabIndex = 128
        Me.TextBoxup.Value = New Date(2018, 1, 24, 0, 0, 0, 0)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 17)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "6000"
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(245, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 17)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "500"
        Me.Label12.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(133, 154)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(140, 39)
        Me.ComboBox2.TabIndex = 119
        Me.ComboBox2.Visible = False
        '
        'Combotye
        '
        Me.Combotye.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combotye.Location = New System.Drawing.Point(133, 100)
        Me.Combotye.Name = "Combotye"
        Me.Combotye.Size = New System.Drawing.Size(140, 39)
        Me.Combotye.TabIndex = 118
        Me.Combotye.Visible = False
        '
        'Combostaff
        '
        Me.Combostaff.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combostaff.Location = New System.Drawing.Point(509, 27)
        Me.Combostaff.Name = "Combostaff"
        Me.Combostaff.Size = New System.Drawing.Size(223, 39)
        Me.Combostaff.TabIndex = 117
        '
        'Combomember
        '
        Me.Combomember.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combomember.Location = New System.Drawing.Point(903, 27)
        Me.Combomember.Name = "Combomember"
        Me.Combomember.Size = New System.Drawing.Size(223, 39)
        Me.Combomember.TabIndex = 116
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(280, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 39)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "วันที่ชำระเงิน : "
        '
        'Datepay
        '
        Me.Datepay.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datepay.Location = New System.Drawing.Point(428, 182)
        Me.Datepay.Name = "Datepay"
        Me.Datepay.Size = New System.Drawing.Size(223, 39)
        Me.Datepay.TabIndex = 107
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(196, 230)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 17)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "6000"
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(196, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 17)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "500"
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(134, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 17)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "รายปี"
        Me.Label8.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(134, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "รายเดือน"
        Me.Label4.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(519, 244)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 63)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "ต่ออายุรายเดือน"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightCoral
        Me.Button3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button3.Location = New System.Drawing.Point(705, 245)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(168, 63)
        Me.Button3.TabIndex = 109
        Me.Button3.Text = "ต่ออายุรายปี"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Textsh)
        Me.GroupBox2.Location = New System.Drawing.Point(671, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(473, 80)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightCoral
        Me.Button2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button2.Location = New System.Drawing.Point(282, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 50)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "ค้นหา"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Textsh
        '
        Me.Textsh.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textsh.Location = New System.Drawing.Point(9, 20)
        Me.Textsh.Multiline = True
        Me.Textsh.Name = "Textsh"
        Me.Textsh.Size = New System.Drawing.Size(237, 43)
        Me.Textsh.TabIndex = 0
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(181, 268)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(92, 22)
        Me.Tid.TabIndex = 66
        Me.Tid.Visible = False
        Me.Tid.WordWrap = False
        '
        'Buttonremove
        '
        Me.Buttonremove.BackColor = System.Drawing.Color.LightCoral
        Me.Buttonremove.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonremove.Location = New System.Drawing.Point(903, 245)
        Me.Buttonremove.Name = "Buttonremove"
        Me.Buttonremove.Size = New System.Drawing.Size(168, 63)
        Me.Buttonremove.TabIndex = 75
        Me.Buttonremove.Text = "ลบ"
        Me.Buttonremove.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(382, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 39)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "ชื่อพนักงาน :"
        '
        'Buttoncar
        '
        Me.Buttoncar.BackColor = System.Drawing.Color.LightCoral
        Me.Buttoncar.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttoncar.Location = New System.Drawing.Point(327, 245)
        Me.Buttoncar.Name = "Buttoncar"
        Me.Buttoncar.Size = New System.Drawing.Size(168, 63)
        Me.Buttoncar.TabIndex = 73
        Me.Buttoncar.Text = "รีเซ็ต"
        Me.Buttoncar.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(769, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 39)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "รหัสสมาชิก :"
        '
        'TextBoxname
        '
        Me.TextBoxname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxname.Location = New System.Drawing.Point(508, 71)
        Me.TextBoxname.Name = "TextBoxname"
        Me.TextBoxname.Size = New System.Drawing.Size(223, 39)
        Me.TextBoxname.TabIndex = 86
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(389, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 39)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "ชื่อสมาชิก :"
        '
        'lmane
        '
        Me.lmane.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lmane.Location = New System.Drawing.Point(903, 72)
        Me.lmane.Name = "lmane"
        Me.lmane.Size = New System.Drawing.Size(223, 39)
        Me.lmane.TabIndex = 81
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(766, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 39)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "วันหมดอายุ :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(788, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 39)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "นามสกุล :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(386, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 39)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "วันที่สมัคร :"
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
        'Datasre
        '
        Me.Datasre.AllowUserToAddRows = False
        Me.Datasre.AllowUserToDeleteRows = False
        Me.Datasre.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datasre.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Datasre.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datasre.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ser_id, Me.staff_name, Me.mem_id, Me.mem_name, Me.mem_lname, Me.ser_tye, Me.ser_price, Me.ser_sdate, Me.ser_edate, Me.pay_date, Me.price})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datasre.DefaultCellStyle = DataGridViewCellStyle2
        Me.Datasre.Location = New System.Drawing.Point(3, 368)
        Me.Datasre.Name = "Datasre"
        Me.Datasre.ReadOnly = True
        Me.Datasre.RowTemplate.Height = 24
        Me.Datasre.Size = New System.Drawing.Size(1340, 341)
        Me.Datasre.TabIndex = 79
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
        'fmupdatefit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Datasre)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmupdatefit"
        Me.Text = "fmupdatefit"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Datasre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Textsh As System.Windows.Forms.TextBox
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Buttonremove As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Buttoncar As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxname As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lmane As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Datasre As System.Windows.Forms.DataGridView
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
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Combomember As System.Windows.Forms.TextBox
    Friend WithEvents Combostaff As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Combotye As System.Windows.Forms.TextBox
    Friend WithEvents Datepay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Datesta As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxup As System.Windows.Forms.DateTimePicker
End Class
