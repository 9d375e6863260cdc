<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmExercise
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
        Me.DateTimee = New System.Windows.Forms.DateTimePicker()
        Me.Textename = New System.Windows.Forms.TextBox()
        Me.Texteid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bre = New System.Windows.Forms.Button()
        Me.Bsavee = New System.Windows.Forms.Button()
        Me.Baddd = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Textsacrh = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Textexid = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combosta = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Dex = New System.Windows.Forms.DataGridView()
        Me.ex_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.exre_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ex_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ex_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ex_imdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimee
        '
        Me.DateTimee.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateTimee.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimee.Location = New System.Drawing.Point(296, 212)
        Me.DateTimee.Name = "DateTimee"
        Me.DateTimee.Size = New System.Drawing.Size(190, 39)
        Me.DateTimee.TabIndex = 70
        '
        'Textename
        '
        Me.Textename.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textename.Location = New System.Drawing.Point(296, 89)
        Me.Textename.Multiline = True
        Me.Textename.Name = "Textename"
        Me.Textename.Size = New System.Drawing.Size(194, 39)
        Me.Textename.TabIndex = 65
        '
        'Texteid
        '
        Me.Texteid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Texteid.Location = New System.Drawing.Point(33, 214)
        Me.Texteid.Name = "Texteid"
        Me.Texteid.Size = New System.Drawing.Size(133, 39)
        Me.Texteid.TabIndex = 64
        Me.Texteid.Visible = False
        Me.Texteid.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(162, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 33)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "วันที่นำเข้า :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(229, 39)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "สถานะเครื่องออกกำลังกาย :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 39)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "ชื่อเครื่องออกกำลังกาย :"
        '
        'Bre
        '
        Me.Bre.BackColor = System.Drawing.Color.LightYellow
        Me.Bre.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bre.Location = New System.Drawing.Point(352, 315)
        Me.Bre.Name = "Bre"
        Me.Bre.Size = New System.Drawing.Size(124, 46)
        Me.Bre.TabIndex = 73
        Me.Bre.Text = "ลบ"
        Me.Bre.UseVisualStyleBackColor = False
        '
        'Bsavee
        '
        Me.Bsavee.BackColor = System.Drawing.Color.LightYellow
        Me.Bsavee.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsavee.Location = New System.Drawing.Point(203, 315)
        Me.Bsavee.Name = "Bsavee"
        Me.Bsavee.Size = New System.Drawing.Size(124, 46)
        Me.Bsavee.TabIndex = 72
        Me.Bsavee.Text = "บันทึก"
        Me.Bsavee.UseVisualStyleBackColor = False
        '
        'Baddd
        '
        Me.Baddd.BackColor = System.Drawing.Color.Beige
        Me.Baddd.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Baddd.Location = New System.Drawing.Point(58, 315)
        Me.Baddd.Name = "Baddd"
        Me.Baddd.Size = New System.Drawing.Size(124, 46)
        Me.Baddd.TabIndex = 71
        Me.Baddd.Text = "รีเซ็ต"
        Me.Baddd.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.LightCoral
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Bre)
        Me.Panel1.Controls.Add(Me.Baddd)
        Me.Panel1.Controls.Add(Me.Bsavee)
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 485)
        Me.Panel1.TabIndex = 74
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Textsacrh)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 380)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(524, 91)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightYellow
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(328, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 46)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "ค้นหา"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Textsacrh
        '
        Me.Textsacrh.Location = New System.Drawing.Point(59, 26)
        Me.Textsacrh.Multiline = True
        Me.Textsacrh.Name = "Textsacrh"
        Me.Textsacrh.Size = New System.Drawing.Size(235, 46)
        Me.Textsacrh.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Textexid)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Combosta)
        Me.GroupBox1.Controls.Add(Me.Texteid)
        Me.GroupBox1.Controls.Add(Me.Textename)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DateTimee)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 282)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        '
        'Textexid
        '
        Me.Textexid.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textexid.Location = New System.Drawing.Point(296, 31)
        Me.Textexid.Multiline = True
        Me.Textexid.Name = "Textexid"
        Me.Textexid.Size = New System.Drawing.Size(125, 39)
        Me.Textexid.TabIndex = 76
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(45, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 39)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "รหัสเครื่องออกกำลังกาย :"
        '
        'Combosta
        '
        Me.Combosta.Font = New System.Drawing.Font("AngsanaUPC", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combosta.FormattingEnabled = True
        Me.Combosta.Items.AddRange(New Object() {"พร้อม", "ซ่อม"})
        Me.Combosta.Location = New System.Drawing.Point(296, 151)
        Me.Combosta.Name = "Combosta"
        Me.Combosta.Size = New System.Drawing.Size(125, 39)
        Me.Combosta.TabIndex = 74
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
        'Dex
        '
        Me.Dex.AllowUserToAddRows = False
        Me.Dex.AllowUserToDeleteRows = False
        Me.Dex.Anchor = System.Windows.Forms.AnchorStyles.Top
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dex.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dex.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dex.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ex_id, Me.exre_id, Me.ex_name, Me.ex_status, Me.ex_imdate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("AngsanaUPC", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dex.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dex.Location = New System.Drawing.Point(559, 1)
        Me.Dex.Name = "Dex"
        Me.Dex.ReadOnly = True
        Me.Dex.RowTemplate.Height = 24
        Me.Dex.Size = New System.Drawing.Size(779, 708)
        Me.Dex.TabIndex = 76
        '
        'ex_id
        '
        Me.ex_id.DataPropertyName = "ex_id"
        Me.ex_id.HeaderText = "Num"
        Me.ex_id.Name = "ex_id"
        Me.ex_id.ReadOnly = True
        Me.ex_id.Visible = False
        '
        'exre_id
        '
        Me.exre_id.DataPropertyName = "exre_id"
        Me.exre_id.HeaderText = "รหัส"
        Me.exre_id.Name = "exre_id"
        Me.exre_id.ReadOnly = True
        '
        'ex_name
        '
        Me.ex_name.DataPropertyName = "ex_name"
        Me.ex_name.HeaderText = "ชื่อเครื่องออกกำลังกาย"
        Me.ex_name.Name = "ex_name"
        Me.ex_name.ReadOnly = True
        '
        'ex_status
        '
        Me.ex_status.DataPropertyName = "ex_status"
        Me.ex_status.HeaderText = "สถานะเครื่องออกกำลังกาย"
        Me.ex_status.Name = "ex_status"
        Me.ex_status.ReadOnly = True
        '
        'ex_imdate
        '
        Me.ex_imdate.DataPropertyName = "ex_imdate"
        Me.ex_imdate.HeaderText = "วันที่นำเข้า"
        Me.ex_imdate.Name = "ex_imdate"
        Me.ex_imdate.ReadOnly = True
        '
        'FmExercise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1342, 721)
        Me.Controls.Add(Me.Dex)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FmExercise"
        Me.Text = "FmExercise"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateTimee As System.Windows.Forms.DateTimePicker
    Friend WithEvents Textename As System.Windows.Forms.TextBox
    Friend WithEvents Texteid As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bre As System.Windows.Forms.Button
    Friend WithEvents Bsavee As System.Windows.Forms.Button
    Friend WithEvents Baddd As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Dex As System.Windows.Forms.DataGridView
    Friend WithEvents Combosta As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Textexid As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Textsacrh As System.Windows.Forms.TextBox
    Friend WithEvents ex_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents exre_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ex_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ex_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ex_imdate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
