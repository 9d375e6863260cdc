<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmbin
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
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxl = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Textpice = New System.Windows.Forms.TextBox()
        Me.Textname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.date1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Texttye = New System.Windows.Forms.TextBox()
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
        Me.bin_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.memname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.memlname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.memlsname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tyeserviec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datastr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.payl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datebin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staffname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBoxl)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Textpice)
        Me.Panel1.Controls.Add(Me.Textname)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.date1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Texttye)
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
        Me.Panel1.Location = New System.Drawing.Point(3, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1340, 248)
        Me.Panel1.TabIndex = 81
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(105, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 39)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "ชำระเงิน :"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(222, 125)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(163, 39)
        Me.TextBox2.TabIndex = 99
        '
        'TextBoxl
        '
        Me.TextBoxl.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxl.Location = New System.Drawing.Point(953, 18)
        Me.TextBoxl.Name = "TextBoxl"
        Me.TextBoxl.Size = New System.Drawing.Size(223, 39)
        Me.TextBoxl.TabIndex = 98
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(823, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 39)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "นามสกุล  :"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.IndianRed
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(873, 174)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 57)
        Me.Button1.TabIndex = 96
        Me.Button1.Text = "พิมใบเสร็จ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(783, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 39)
        Me.Label7.TabIndex = 95
        Me.Label7.Text = "ออกใบเสร็จโดย  :"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(953, 129)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(223, 39)
        Me.TextBox1.TabIndex = 94
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(904, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 39)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "ค่าใช้จ่าย :"
        '
        'Textpice
        '
        Me.Textpice.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textpice.Location = New System.Drawing.Point(1027, 73)
        Me.Textpice.Name = "Textpice"
        Me.Textpice.Size = New System.Drawing.Size(149, 39)
        Me.Textpice.TabIndex = 92
        '
        'Textname
        '
        Me.Textname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textname.Location = New System.Drawing.Point(341, 18)
        Me.Textname.Name = "Textname"
        Me.Textname.Size = New System.Drawing.Size(86, 39)
        Me.Textname.TabIndex = 91
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(493, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 39)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "วันที่ชำระเงิน :"
        '
        'date1
        '
        Me.date1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.date1.Location = New System.Drawing.Point(641, 74)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(223, 39)
        Me.date1.TabIndex = 85
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(156, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 39)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "ประเภทบริการ  :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(433, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 39)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "ชื่อสมาชิก :"
        '
        'Texttye
        '
        Me.Texttye.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Texttye.Location = New System.Drawing.Point(316, 73)
        Me.Texttye.Name = "Texttye"
        Me.Texttye.Size = New System.Drawing.Size(159, 39)
        Me.Texttye.TabIndex = 82
        '
        'Textlname
        '
        Me.Textlname.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textlname.Location = New System.Drawing.Point(534, 18)
        Me.Textlname.Name = "Textlname"
        Me.Textlname.Size = New System.Drawing.Size(223, 39)
        Me.Textlname.TabIndex = 81
        '
        'tid
        '
        Me.tid.Location = New System.Drawing.Point(294, 194)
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
        Me.Combomem.Location = New System.Drawing.Point(112, 17)
        Me.Combomem.Name = "Combomem"
        Me.Combomem.Size = New System.Drawing.Size(109, 39)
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
        Me.Buttonremove.Location = New System.Drawing.Point(722, 174)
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
        Me.Buttoncar.Location = New System.Drawing.Point(429, 174)
        Me.Buttoncar.Name = "Buttoncar"
        Me.Buttoncar.Size = New System.Drawing.Size(137, 57)
        Me.Buttoncar.TabIndex = 73
        Me.Buttoncar.Text = "เพิ่ม"
        Me.Buttoncar.UseVisualStyleBackColor = False
        '
        'Buttonsave
        '
        Me.Buttonsave.BackColor = System.Drawing.Color.IndianRed
        Me.Buttonsave.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Buttonsave.Location = New System.Drawing.Point(572, 174)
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
        Me.Label3.Location = New System.Drawing.Point(215, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 39)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "รหัสสมาชิก :"
        '
        'Datecount
        '
        Me.Datecount.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Datecount.Location = New System.Drawing.Point(540, 126)
        Me.Datecount.Name = "Datecount"
        Me.Datecount.Size = New System.Drawing.Size(223, 39)
        Me.Datecount.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(414, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 39)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "วันที่ออกบิล :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bin_id, Me.memname, Me.memlname, Me.memlsname, Me.tyeserviec, Me.datastr, Me.pice, Me.payl, Me.datebin, Me.staffname})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView1.Location = New System.Drawing.Point(3, 257)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1340, 452)
        Me.DataGridView1.TabIndex = 82
        '
        'bin_id
        '
        Me.bin_id.DataPropertyName = "bin_id"
        Me.bin_id.HeaderText = "ID"
        Me.bin_id.Name = "bin_id"
        Me.bin_id.ReadOnly = True
        '
        'memname
        '
        Me.memname.DataPropertyName = "memname"
        Me.memname.HeaderText = "รหัสสมาชิก"
        Me.memname.Name = "memname"
        Me.memname.ReadOnly = True
        '
        'memlname
        '
        Me.memlname.DataPropertyName = "memlname"
        Me.memlname.HeaderText = "ชื่อสมาชิก"
        Me.memlname.Name = "memlname"
        Me.memlname.ReadOnly = True
        '
        'memlsname
        '
        Me.memlsname.DataPropertyName = "memlsname"
        Me.memlsname.HeaderText = "นามสกุล"
        Me.memlsname.Name = "memlsname"
        Me.memlsname.ReadOnly = True
        '
        'tyeserviec
        '
        Me.tyeserviec.DataPropertyName = "tyeserviec"
        Me.tyeserviec.HeaderText = "บริการที่ใช้"
        Me.tyeserviec.Name = "tyeserviec"
        Me.tyeserviec.ReadOnly = True
        '
        'datastr
        '
        Me.datastr.DataPropertyName = "datastr"
        Me.datastr.HeaderText = "วันที่สมัคร"
        Me.datastr.Name = "datastr"
        Me.datastr.ReadOnly = True
        '
        'pice
        '
        Me.pice.DataPropertyName = "pice"
        Me.pice.HeaderText = "ค่าใช้จ่าย"
        Me.pice.Name = "pice"
        Me.pice.ReadOnly = True
        '
        'payl
        '
        Me.payl.DataPropertyName = "pay"
        Me.payl.HeaderText = "ชำระเงิน"
        Me.payl.Name = "payl"
        Me.payl.ReadOnly = True
        '
        'datebin
        '
        Me.datebin.DataPropertyName = "datebin"
        Me.datebin.HeaderText = "วันที่ออกใบเสร็จ"
        Me.datebin.Name = "datebin"
        Me.datebin.ReadOnly = True
        '
        'staffname
        '
        Me.staffname.DataPropertyName = "staffname"
        Me.staffname.HeaderText = "ออกใบเสร็จโดย"
        Me.staffname.Name = "staffname"
        Me.staffname.ReadOnly = True
        '
        'fmbin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmbin"
        Me.Text = "fmbin"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Textname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Texttye As System.Windows.Forms.TextBox
    Friend WithEvents Textlname As System.Windows.Forms.TextBox
    Friend WithEvents tid As System.Windows.Forms.TextBox
    Friend WithEvents Combomem As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Buttonremove As System.Windows.Forms.Button
    Friend WithEvents Buttoncar As System.Windows.Forms.Button
    Friend WithEvents Buttonsave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Datecount As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Textpice As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxl As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents bin_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents memname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents memlname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents memlsname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tyeserviec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datastr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents payl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datebin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staffname As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
