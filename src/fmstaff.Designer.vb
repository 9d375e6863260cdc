<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmstaff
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
        Me.Textstell = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Textsaddress = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Textslname = New System.Windows.Forms.TextBox()
        Me.Textsname = New System.Windows.Forms.TextBox()
        Me.Texts_pass = New System.Windows.Forms.TextBox()
        Me.Texts_user = New System.Windows.Forms.TextBox()
        Me.Texts_id = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btremove2 = New System.Windows.Forms.Button()
        Me.saves2 = New System.Windows.Forms.Button()
        Me.Btadd2 = New System.Windows.Forms.Button()
        Me.Textsgen = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Textidsaff = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combogen = New System.Windows.Forms.ComboBox()
        Me.GDst = New System.Windows.Forms.DataGridView()
        Me.staff_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_staff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staf_user = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_pass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_f_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_l_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.staff_tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GDst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Textstell
        '
        Me.Textstell.Location = New System.Drawing.Point(272, 207)
        Me.Textstell.Multiline = True
        Me.Textstell.Name = "Textstell"
        Me.Textstell.Size = New System.Drawing.Size(276, 46)
        Me.Textstell.TabIndex = 52
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 54)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "เบอร์โทรศัพท์ :"
        '
        'Textsaddress
        '
        Me.Textsaddress.Location = New System.Drawing.Point(451, 134)
        Me.Textsaddress.Multiline = True
        Me.Textsaddress.Name = "Textsaddress"
        Me.Textsaddress.Size = New System.Drawing.Size(584, 49)
        Me.Textsaddress.TabIndex = 50
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(356, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 56)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "ที่อยู่ :"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(99, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 56)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "เพศ :"
        '
        'Textslname
        '
        Me.Textslname.Location = New System.Drawing.Point(597, 78)
        Me.Textslname.Multiline = True
        Me.Textslname.Name = "Textslname"
        Me.Textslname.Size = New System.Drawing.Size(276, 42)
        Me.Textslname.TabIndex = 43
        '
        'Textsname
        '
        Me.Textsname.Location = New System.Drawing.Point(189, 78)
        Me.Textsname.Multiline = True
        Me.Textsname.Name = "Textsname"
        Me.Textsname.Size = New System.Drawing.Size(267, 40)
        Me.Textsname.TabIndex = 42
        '
        'Texts_pass
        '
        Me.Texts_pass.Location = New System.Drawing.Point(856, 30)
        Me.Texts_pass.Multiline = True
        Me.Texts_pass.Name = "Texts_pass"
        Me.Texts_pass.Size = New System.Drawing.Size(145, 40)
        Me.Texts_pass.TabIndex = 41
        '
        'Texts_user
        '
        Me.Texts_user.Location = New System.Drawing.Point(530, 28)
        Me.Texts_user.Multiline = True
        Me.Texts_user.Name = "Texts_user"
        Me.Texts_user.Size = New System.Drawing.Size(165, 40)
        Me.Texts_user.TabIndex = 40
        '
        'Texts_id
        '
        Me.Texts_id.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Texts_id.Location = New System.Drawing.Point(567, 211)
        Me.Texts_id.Name = "Texts_id"
        Me.Texts_id.Size = New System.Drawing.Size(39, 45)
        Me.Texts_id.TabIndex = 39
        Me.Texts_id.Visible = False
        Me.Texts_id.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(477, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 43)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "นามสกุล :"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(103, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 33)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "ชื่อ :"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(724, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 42)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "รหัสผ่าน :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(403, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 43)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "ชื่อเข้าใช้ :"
        '
        'Btremove2
        '
        Me.Btremove2.BackColor = System.Drawing.Color.Salmon
        Me.Btremove2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btremove2.Location = New System.Drawing.Point(911, 206)
        Me.Btremove2.Name = "Btremove2"
        Me.Btremove2.Size = New System.Drawing.Size(124, 50)
        Me.Btremove2.TabIndex = 55
        Me.Btremove2.Text = "ลบ"
        Me.Btremove2.UseVisualStyleBackColor = False
        '
        'saves2
        '
        Me.saves2.BackColor = System.Drawing.Color.Salmon
        Me.saves2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.saves2.Location = New System.Drawing.Point(763, 206)
        Me.saves2.Name = "saves2"
        Me.saves2.Size = New System.Drawing.Size(124, 50)
        Me.saves2.TabIndex = 54
        Me.saves2.Text = "บันทึก"
        Me.saves2.UseVisualStyleBackColor = False
        '
        'Btadd2
        '
        Me.Btadd2.BackColor = System.Drawing.Color.Salmon
        Me.Btadd2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btadd2.Location = New System.Drawing.Point(615, 206)
        Me.Btadd2.Name = "Btadd2"
        Me.Btadd2.Size = New System.Drawing.Size(124, 50)
        Me.Btadd2.TabIndex = 53
        Me.Btadd2.Text = "รีเซ็ต"
        Me.Btadd2.UseVisualStyleBackColor = False
        '
        'Textsgen
        '
        Me.Textsgen.AutoSize = True
        Me.Textsgen.BackColor = System.Drawing.Color.Transparent
        Me.Textsgen.Location = New System.Drawing.Point(-360, 95)
        Me.Textsgen.Margin = New System.Windows.Forms.Padding(4)
        Me.Textsgen.Name = "Textsgen"
        Me.Textsgen.Size = New System.Drawing.Size(161, 43)
        Me.Textsgen.TabIndex = 7
        Me.Textsgen.Text = "แสดง Password"
        Me.Textsgen.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.LightPink
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Textsgen)
        Me.Panel1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, -1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1350, 305)
        Me.Panel1.TabIndex = 56
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Textidsaff)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Combogen)
        Me.GroupBox1.Controls.Add(Me.Btremove2)
        Me.GroupBox1.Controls.Add(Me.saves2)
        Me.GroupBox1.Controls.Add(Me.Textsaddress)
        Me.GroupBox1.Controls.Add(Me.Btadd2)
        Me.GroupBox1.Controls.Add(Me.Textsname)
        Me.GroupBox1.Controls.Add(Me.Textslname)
        Me.GroupBox1.Controls.Add(Me.Texts_id)
        Me.GroupBox1.Controls.Add(Me.Texts_pass)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Texts_user)
        Me.GroupBox1.Controls.Add(Me.Textstell)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1297, 279)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        '
        'Textidsaff
        '
        Me.Textidsaff.Location = New System.Drawing.Point(189, 26)
        Me.Textidsaff.Multiline = True
        Me.Textidsaff.Name = "Textidsaff"
        Me.Textidsaff.Size = New System.Drawing.Size(165, 46)
        Me.Textidsaff.TabIndex = 58
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 43)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "รหัสพนักงาน :"
        '
        'Combogen
        '
        Me.Combogen.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combogen.FormattingEnabled = True
        Me.Combogen.Items.AddRange(New Object() {"ชาย", "หญิง"})
        Me.Combogen.Location = New System.Drawing.Point(189, 143)
        Me.Combogen.Name = "Combogen"
        Me.Combogen.Size = New System.Drawing.Size(144, 40)
        Me.Combogen.TabIndex = 56
        '
        'GDst
        '
        Me.GDst.AllowUserToAddRows = False
        Me.GDst.AllowUserToDeleteRows = False
        Me.GDst.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GDst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GDst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GDst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.staff_id, Me.id_staff, Me.staf_user, Me.staff_pass, Me.staff_f_name, Me.staff_l_name, Me.staff_gender, Me.staff_address, Me.staff_tel})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GDst.DefaultCellStyle = DataGridViewCellStyle4
        Me.GDst.Location = New System.Drawing.Point(-1, 319)
        Me.GDst.Name = "GDst"
        Me.GDst.ReadOnly = True
        Me.GDst.RowTemplate.Height = 24
        Me.GDst.Size = New System.Drawing.Size(1343, 401)
        Me.GDst.TabIndex = 58
        '
        'staff_id
        '
        Me.staff_id.DataPropertyName = "staff_id"
        Me.staff_id.HeaderText = "Num"
        Me.staff_id.Name = "staff_id"
        Me.staff_id.ReadOnly = True
        Me.staff_id.Visible = False
        '
        'id_staff
        '
        Me.id_staff.DataPropertyName = "id_staff"
        Me.id_staff.HeaderText = "รหัส"
        Me.id_staff.Name = "id_staff"
        Me.id_staff.ReadOnly = True
        '
        'staf_user
        '
        Me.staf_user.DataPropertyName = "staf_user"
        Me.staf_user.HeaderText = "ชื่อเข้าใช้"
        Me.staf_user.Name = "staf_user"
        Me.staf_user.ReadOnly = True
        Me.staf_user.ToolTipText = "ชื่อเข้าใช้"
        '
        'staff_pass
        '
        Me.staff_pass.DataPropertyName = "staff_pass"
        Me.staff_pass.HeaderText = "รหัสผ่าน"
        Me.staff_pass.Name = "staff_pass"
        Me.staff_pass.ReadOnly = True
        Me.staff_pass.ToolTipText = "รหัสผ่าน"
        '
        'staff_f_name
        '
        Me.staff_f_name.DataPropertyName = "staff_f_name"
        Me.staff_f_name.HeaderText = "ชื่อ"
        Me.staff_f_name.Name = "staff_f_name"
        Me.staff_f_name.ReadOnly = True
        Me.staff_f_name.ToolTipText = "ชื่อ"
        '
        'staff_l_name
        '
        Me.staff_l_name.DataPropertyName = "staff_l_name"
        Me.staff_l_name.HeaderText = "นามสกุล"
        Me.staff_l_name.Name = "staff_l_name"
        Me.staff_l_name.ReadOnly = True
        Me.staff_l_name.ToolTipText = "นามสกุล"
        '
        'staff_gender
        '
        Me.staff_gender.DataPropertyName = "staff_gender"
        Me.staff_gender.HeaderText = "เพศ"
        Me.staff_gender.Name = "staff_gender"
        Me.staff_gender.ReadOnly = True
        Me.staff_gender.ToolTipText = "เพศ"
        '
        'staff_address
        '
        Me.staff_address.DataPropertyName = "staff_address"
        Me.staff_address.HeaderText = "ที่อยู่"
        Me.staff_address.Name = "staff_address"
        Me.staff_address.ReadOnly = True
        Me.staff_address.ToolTipText = "ที่อยู่"
        '
        'staff_tel
        '
        Me.staff_tel.DataPropertyName = "staff_tel"
        Me.staff_tel.HeaderText = "เบอร์โทรศัพท์"
        Me.staff_tel.Name = "staff_tel"
        Me.staff_tel.ReadOnly = True
        Me.staff_tel.ToolTipText = "เบอร์โทรศัพท์"
        '
        'fmstaff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.GDst)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fmstaff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "fmstaff"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GDst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Textstell As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Textsaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Textslname As System.Windows.Forms.TextBox
    Friend WithEvents Textsname As System.Windows.Forms.TextBox
    Friend WithEvents Texts_pass As System.Windows.Forms.TextBox
    Friend WithEvents Texts_user As System.Windows.Forms.TextBox
    Friend WithEvents Texts_id As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btremove2 As System.Windows.Forms.Button
    Friend WithEvents saves2 As System.Windows.Forms.Button
    Friend WithEvents Btadd2 As System.Windows.Forms.Button
    Friend WithEvents Textsgen As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GDst As System.Windows.Forms.DataGridView
    Friend WithEvents Combogen As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Textidsaff As System.Windows.Forms.TextBox
    Friend WithEvents staff_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_staff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staf_user As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_pass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_f_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_l_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents staff_tel As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
