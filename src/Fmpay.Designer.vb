<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmpay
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.remove = New System.Windows.Forms.Button()
        Me.saves = New System.Windows.Forms.Button()
        Me.add = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.pay_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_mane = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mem_mane = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pay_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pay_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmxy = New System.Windows.Forms.ComboBox()
        Me.cbxm = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(259, 136)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 39)
        Me.DateTimePicker1.TabIndex = 86
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(260, 76)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(107, 39)
        Me.TextBox3.TabIndex = 83
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(258, 199)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(123, 39)
        Me.TextBox1.TabIndex = 81
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(96, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 39)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "วันที่ชำระเงิน : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(173, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 39)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "ชื่อ :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 39)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "ชื่อพนักงาน :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(112, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 39)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "จำนวนเงิน :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(420, 76)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(123, 22)
        Me.TextBox5.TabIndex = 93
        Me.TextBox5.Visible = False
        Me.TextBox5.WordWrap = False
        '
        'remove
        '
        Me.remove.BackColor = System.Drawing.Color.YellowGreen
        Me.remove.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.remove.Location = New System.Drawing.Point(443, 287)
        Me.remove.Name = "remove"
        Me.remove.Size = New System.Drawing.Size(168, 63)
        Me.remove.TabIndex = 96
        Me.remove.Text = "ลบ"
        Me.remove.UseVisualStyleBackColor = False
        '
        'saves
        '
        Me.saves.BackColor = System.Drawing.Color.YellowGreen
        Me.saves.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.saves.Location = New System.Drawing.Point(230, 286)
        Me.saves.Name = "saves"
        Me.saves.Size = New System.Drawing.Size(168, 63)
        Me.saves.TabIndex = 95
        Me.saves.Text = "บันทึก"
        Me.saves.UseVisualStyleBackColor = False
        '
        'add
        '
        Me.add.BackColor = System.Drawing.Color.YellowGreen
        Me.add.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.add.Location = New System.Drawing.Point(25, 286)
        Me.add.Name = "add"
        Me.add.Size = New System.Drawing.Size(168, 63)
        Me.add.TabIndex = 94
        Me.add.Text = "เพิ่ม"
        Me.add.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pay_id, Me.staff_mane, Me.mem_mane, Me.pay_date, Me.pay_price})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Location = New System.Drawing.Point(658, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(681, 719)
        Me.DataGridView1.TabIndex = 97
        '
        'pay_id
        '
        Me.pay_id.DataPropertyName = "pay_id"
        Me.pay_id.HeaderText = "รหัสชำระเงิน"
        Me.pay_id.Name = "pay_id"
        Me.pay_id.ReadOnly = True
        Me.pay_id.ToolTipText = "รหัสชำระเงิน"
        '
        'staff_mane
        '
        Me.staff_mane.DataPropertyName = "staff_mane"
        Me.staff_mane.HeaderText = "ชื่อพนักงาน"
        Me.staff_mane.Name = "staff_mane"
        Me.staff_mane.ReadOnly = True
        Me.staff_mane.ToolTipText = "รหัสพนักงาน"
        '
        'mem_mane
        '
        Me.mem_mane.DataPropertyName = "mem_mane"
        Me.mem_mane.HeaderText = "ชื่อ"
        Me.mem_mane.Name = "mem_mane"
        Me.mem_mane.ReadOnly = True
        Me.mem_mane.ToolTipText = "ชื่อ"
        '
        'pay_date
        '
        Me.pay_date.DataPropertyName = "pay_date"
        Me.pay_date.HeaderText = "วันที่ชำระเงิน"
        Me.pay_date.Name = "pay_date"
        Me.pay_date.ReadOnly = True
        Me.pay_date.ToolTipText = "วันที่ชำระเงิน"
        '
        'pay_price
        '
        Me.pay_price.DataPropertyName = "pay_price"
        Me.pay_price.HeaderText = "ชำระเงิน"
        Me.pay_price.Name = "pay_price"
        Me.pay_price.ReadOnly = True
        Me.pay_price.ToolTipText = "ชำระเงิน"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.remove)
        Me.Panel1.Controls.Add(Me.saves)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.add)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(649, 603)
        Me.Panel1.TabIndex = 98
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.YellowGreen
        Me.Button2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button2.Location = New System.Drawing.Point(230, 375)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 63)
        Me.Button2.TabIndex = 104
        Me.Button2.Text = "พิมพ์ใบเสร็จ"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmxy)
        Me.GroupBox1.Controls.Add(Me.cbxm)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 444)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(586, 110)
        Me.GroupBox1.TabIndex = 103
        Me.GroupBox1.TabStop = False
        '
        'cmxy
        '
        Me.cmxy.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmxy.FormattingEnabled = True
        Me.cmxy.Location = New System.Drawing.Point(229, 33)
        Me.cmxy.Name = "cmxy"
        Me.cmxy.Size = New System.Drawing.Size(121, 44)
        Me.cmxy.TabIndex = 10
        '
        'cbxm
        '
        Me.cbxm.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cbxm.FormattingEnabled = True
        Me.cbxm.Items.AddRange(New Object() {"มกราคม", "กุมภาพันธ์", "มีนาคม", "เมษายน   ", "พฤษภาคม", "มิถุนายน", "กรกฎาคม", "สิงหาคม", "กันยายน  ", "ตุลาคม   ", "พฤศจิกายน", "ธันวาคม   "})
        Me.cbxm.Location = New System.Drawing.Point(68, 33)
        Me.cbxm.Name = "cbxm"
        Me.cbxm.Size = New System.Drawing.Size(121, 44)
        Me.cbxm.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.YellowGreen
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(384, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 44)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "ค้นหา"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox2.FormattingEnabled = True
        Me.TextBox2.Location = New System.Drawing.Point(259, 14)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(121, 44)
        Me.TextBox2.TabIndex = 102
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(388, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 39)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "บาท"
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
        'Fmpay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Fmpay"
        Me.Text = "Fmpay"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents remove As System.Windows.Forms.Button
    Friend WithEvents saves As System.Windows.Forms.Button
    Friend WithEvents add As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents pay_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_mane As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mem_mane As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pay_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pay_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmxy As System.Windows.Forms.ComboBox
    Friend WithEvents cbxm As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
