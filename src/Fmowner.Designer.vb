<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmowner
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
        Me.btremove1 = New System.Windows.Forms.Button()
        Me.btsave1 = New System.Windows.Forms.Button()
        Me.btadd1 = New System.Windows.Forms.Button()
        Me.Textowner_l_name = New System.Windows.Forms.TextBox()
        Me.Textowner_f_name = New System.Windows.Forms.TextBox()
        Me.Textownerusername = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Textowner_id = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Textownerpass = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Gdowner = New System.Windows.Forms.DataGridView()
        Me.owner_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.owner_f_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.owner_l_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Gdowner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btremove1
        '
        Me.btremove1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btremove1.BackColor = System.Drawing.Color.PaleGreen
        Me.btremove1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btremove1.Location = New System.Drawing.Point(826, 138)
        Me.btremove1.Name = "btremove1"
        Me.btremove1.Size = New System.Drawing.Size(147, 45)
        Me.btremove1.TabIndex = 43
        Me.btremove1.Text = "ลบ"
        Me.btremove1.UseVisualStyleBackColor = False
        '
        'btsave1
        '
        Me.btsave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btsave1.BackColor = System.Drawing.Color.PaleGreen
        Me.btsave1.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btsave1.Location = New System.Drawing.Point(655, 138)
        Me.btsave1.Name = "btsave1"
        Me.btsave1.Size = New System.Drawing.Size(147, 45)
        Me.btsave1.TabIndex = 42
        Me.btsave1.Text = "บันทึก"
        Me.btsave1.UseVisualStyleBackColor = False
        '
        'btadd1
        '
        Me.btadd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btadd1.BackColor = System.Drawing.Color.PaleGreen
        Me.btadd1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btadd1.Location = New System.Drawing.Point(469, 138)
        Me.btadd1.Name = "btadd1"
        Me.btadd1.Size = New System.Drawing.Size(147, 45)
        Me.btadd1.TabIndex = 41
        Me.btadd1.Text = "เพิ่ม"
        Me.btadd1.UseVisualStyleBackColor = False
        '
        'Textowner_l_name
        '
        Me.Textowner_l_name.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Textowner_l_name.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textowner_l_name.Location = New System.Drawing.Point(756, 89)
        Me.Textowner_l_name.Multiline = True
        Me.Textowner_l_name.Name = "Textowner_l_name"
        Me.Textowner_l_name.Size = New System.Drawing.Size(217, 28)
        Me.Textowner_l_name.TabIndex = 40
        '
        'Textowner_f_name
        '
        Me.Textowner_f_name.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Textowner_f_name.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textowner_f_name.Location = New System.Drawing.Point(403, 90)
        Me.Textowner_f_name.Multiline = True
        Me.Textowner_f_name.Name = "Textowner_f_name"
        Me.Textowner_f_name.Size = New System.Drawing.Size(195, 27)
        Me.Textowner_f_name.TabIndex = 39
        '
        'Textownerusername
        '
        Me.Textownerusername.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Textownerusername.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textownerusername.Location = New System.Drawing.Point(403, 37)
        Me.Textownerusername.Multiline = True
        Me.Textownerusername.Name = "Textownerusername"
        Me.Textownerusername.Size = New System.Drawing.Size(196, 28)
        Me.Textownerusername.TabIndex = 37
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(619, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 44)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "นามสกุล :"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(304, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 44)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "ชื่อ :"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(622, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 44)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "รหัสผ่าน :"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Angsana New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(273, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 45)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "ชื่อเข้าใช้ :"
        '
        'Textowner_id
        '
        Me.Textowner_id.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Textowner_id.Location = New System.Drawing.Point(326, 152)
        Me.Textowner_id.Name = "Textowner_id"
        Me.Textowner_id.Size = New System.Drawing.Size(107, 22)
        Me.Textowner_id.TabIndex = 44
        Me.Textowner_id.Visible = False
        Me.Textowner_id.WordWrap = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1338, 222)
        Me.Panel1.TabIndex = 46
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.Textowner_f_name)
        Me.GroupBox1.Controls.Add(Me.Textownerpass)
        Me.GroupBox1.Controls.Add(Me.btremove1)
        Me.GroupBox1.Controls.Add(Me.Textowner_id)
        Me.GroupBox1.Controls.Add(Me.btsave1)
        Me.GroupBox1.Controls.Add(Me.btadd1)
        Me.GroupBox1.Controls.Add(Me.Textownerusername)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Textowner_l_name)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1305, 199)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        '
        'Textownerpass
        '
        Me.Textownerpass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Textownerpass.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textownerpass.Location = New System.Drawing.Point(756, 38)
        Me.Textownerpass.Name = "Textownerpass"
        Me.Textownerpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Textownerpass.Size = New System.Drawing.Size(217, 27)
        Me.Textownerpass.TabIndex = 38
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
        'Gdowner
        '
        Me.Gdowner.AllowUserToAddRows = False
        Me.Gdowner.AllowUserToDeleteRows = False
        Me.Gdowner.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Gdowner.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Gdowner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Gdowner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.owner_id, Me.owner_f_name, Me.owner_l_name})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Gdowner.DefaultCellStyle = DataGridViewCellStyle2
        Me.Gdowner.Location = New System.Drawing.Point(2, 247)
        Me.Gdowner.Name = "Gdowner"
        Me.Gdowner.ReadOnly = True
        Me.Gdowner.RowTemplate.Height = 24
        Me.Gdowner.Size = New System.Drawing.Size(1338, 462)
        Me.Gdowner.TabIndex = 48
        '
        'owner_id
        '
        Me.owner_id.DataPropertyName = "owner_id"
        Me.owner_id.HeaderText = "ID"
        Me.owner_id.Name = "owner_id"
        Me.owner_id.ReadOnly = True
        '
        'owner_f_name
        '
        Me.owner_f_name.DataPropertyName = "owner_f_name"
        Me.owner_f_name.HeaderText = "ชื่อ"
        Me.owner_f_name.Name = "owner_f_name"
        Me.owner_f_name.ReadOnly = True
        Me.owner_f_name.ToolTipText = "ชื่อ"
        '
        'owner_l_name
        '
        Me.owner_l_name.DataPropertyName = "owner_l_name"
        Me.owner_l_name.HeaderText = "นามสกุล"
        Me.owner_l_name.Name = "owner_l_name"
        Me.owner_l_name.ReadOnly = True
        Me.owner_l_name.ToolTipText = "นามสกุล"
        '
        'Fmowner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Gdowner)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Fmowner"
        Me.Text = "Fmowner"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Gdowner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btremove1 As System.Windows.Forms.Button
    Friend WithEvents btsave1 As System.Windows.Forms.Button
    Friend WithEvents btadd1 As System.Windows.Forms.Button
    Friend WithEvents Textowner_l_name As System.Windows.Forms.TextBox
    Friend WithEvents Textowner_f_name As System.Windows.Forms.TextBox
    Friend WithEvents Textownerusername As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Textowner_id As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Textownerpass As System.Windows.Forms.TextBox
    Friend WithEvents Gdowner As System.Windows.Forms.DataGridView
    Friend WithEvents owner_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents owner_f_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents owner_l_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
