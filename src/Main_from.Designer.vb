<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_from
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_from))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.menu_data = New System.Windows.Forms.ToolStripButton()
        Me.Dmem = New System.Windows.Forms.ToolStrip()
        Me.menu_fitness = New System.Windows.Forms.ToolStripButton()
        Me.menu_exm = New System.Windows.Forms.ToolStripButton()
        Me.menu_report = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.serahc = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_fullname = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_tyes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.Dmem.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'menu_data
        '
        Me.menu_data.AutoSize = False
        Me.menu_data.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_data.Image = CType(resources.GetObject("menu_data.Image"), System.Drawing.Image)
        Me.menu_data.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_data.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_data.Name = "menu_data"
        Me.menu_data.Size = New System.Drawing.Size(100, 100)
        Me.menu_data.Text = "ข้อมูลพื้นฐาน"
        Me.menu_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Dmem
        '
        Me.Dmem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Dmem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_data, Me.menu_fitness, Me.menu_exm, Me.menu_report, Me.ToolStripButton6, Me.ToolStripStatusLabel1, Me.ToolStripLabel1, Me.serahc, Me.ToolStripButton1})
        Me.Dmem.Location = New System.Drawing.Point(0, 0)
        Me.Dmem.Name = "Dmem"
        Me.Dmem.Size = New System.Drawing.Size(1858, 103)
        Me.Dmem.TabIndex = 3
        Me.Dmem.Text = "ToolStrip1"
        '
        'menu_fitness
        '
        Me.menu_fitness.AutoSize = False
        Me.menu_fitness.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_fitness.Image = CType(resources.GetObject("menu_fitness.Image"), System.Drawing.Image)
        Me.menu_fitness.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_fitness.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_fitness.Name = "menu_fitness"
        Me.menu_fitness.Size = New System.Drawing.Size(120, 100)
        Me.menu_fitness.Text = "บริการฟิตเนต"
        Me.menu_fitness.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_exm
        '
        Me.menu_exm.AutoSize = False
        Me.menu_exm.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_exm.Image = CType(resources.GetObject("menu_exm.Image"), System.Drawing.Image)
        Me.menu_exm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_exm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_exm.Name = "menu_exm"
        Me.menu_exm.Size = New System.Drawing.Size(150, 100)
        Me.menu_exm.Text = "เครื่องออกกำลังกาย"
        Me.menu_exm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_report
        '
        Me.menu_report.AutoSize = False
        Me.menu_report.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_report.Image = CType(resources.GetObject("menu_report.Image"), System.Drawing.Image)
        Me.menu_report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_report.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_report.Name = "menu_report"
        Me.menu_report.Size = New System.Drawing.Size(100, 100)
        Me.menu_report.Text = "รายงาน"
        Me.menu_report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(150, 100)
        Me.ToolStripButton6.Text = "ออกจากโปรแกรม"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("AngsanaUPC", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(67, 98)
        Me.ToolStripStatusLabel1.Text = "xxx"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(123, 100)
        Me.ToolStripLabel1.Text = "ค้าหาสมาชิก :"
        '
        'serahc
        '
        Me.serahc.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serahc.Name = "serahc"
        Me.serahc.Size = New System.Drawing.Size(150, 103)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(100, 100)
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbl, Me.lbl_fullname, Me.ToolStripStatusLabel5, Me.lbl_tyes, Me.ToolStripStatusLabel9, Me.lbl_time})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 978)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1858, 25)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lbl
        '
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(33, 20)
        Me.lbl.Text = "ชื่อ :"
        '
        'lbl_fullname
        '
        Me.lbl_fullname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fullname.ForeColor = System.Drawing.Color.Green
        Me.lbl_fullname.Name = "lbl_fullname"
        Me.lbl_fullname.Size = New System.Drawing.Size(33, 20)
        Me.lbl_fullname.Text = "xxx"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripStatusLabel5.Text = "สถานะ"
        '
        'lbl_tyes
        '
        Me.lbl_tyes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tyes.ForeColor = System.Drawing.Color.Green
        Me.lbl_tyes.Name = "lbl_tyes"
        Me.lbl_tyes.Size = New System.Drawing.Size(33, 20)
        Me.lbl_tyes.Text = "xxx"
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripStatusLabel9.Text = "เวลา"
        '
        'lbl_time
        '
        Me.lbl_time.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time.ForeColor = System.Drawing.Color.Green
        Me.lbl_time.Name = "lbl_time"
        Me.lbl_time.Size = New System.Drawing.Size(33, 20)
        Me.lbl_time.Text = "xxx"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mem_id, Me.mem_id2, Me.mem_f_name, Me.mem_l_name, Me.mem_weight, Me.mem_height, Me.mem_id_card, Me.mem_bday, Me.mem_gender, Me.mem_address, Me.mem_tel, Me.mem_email, Me.mem_start})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Angsana New", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView1.Location = New System.Drawing.Point(1198, 143)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(648, 869)
        Me.DataGridView1.TabIndex = 87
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
        Me.mem_weight.Visible = False
        '
        'mem_height
        '
        Me.mem_height.DataPropertyName = "mem_height"
        Me.mem_height.HeaderText = "ส่วนสูง"
        Me.mem_height.Name = "mem_height"
        Me.mem_height.ReadOnly = True
        Me.mem_height.ToolTipText = "ส่วนสูง"
        Me.mem_height.Visible = False
        '
        'mem_id_card
        '
        Me.mem_id_card.DataPropertyName = "mem_id_card"
        Me.mem_id_card.HeaderText = "รหัสบัตรประชาชน"
        Me.mem_id_card.Name = "mem_id_card"
        Me.mem_id_card.ReadOnly = True
        Me.mem_id_card.ToolTipText = "รหัสบัตรประชาชน"
        Me.mem_id_card.Visible = False
        '
        'mem_bday
        '
        Me.mem_bday.DataPropertyName = "mem_bday"
        Me.mem_bday.HeaderText = "วันเกิด"
        Me.mem_bday.Name = "mem_bday"
        Me.mem_bday.ReadOnly = True
        Me.mem_bday.Visible = False
        '
        'mem_gender
        '
        Me.mem_gender.DataPropertyName = "mem_gender"
        Me.mem_gender.HeaderText = "เพศ"
        Me.mem_gender.Name = "mem_gender"
        Me.mem_gender.ReadOnly = True
        Me.mem_gender.ToolTipText = "เพศ"
        Me.mem_gender.Visible = False
        '
        'mem_address
        '
        Me.mem_address.DataPropertyName = "mem_address"
        Me.mem_address.HeaderText = "ที่อยู่"
        Me.mem_address.Name = "mem_address"
        Me.mem_address.ReadOnly = True
        Me.mem_address.ToolTipText = "ที่อยู่"
        Me.mem_address.Visible = False
        '
        'mem_tel
        '
        Me.mem_tel.DataPropertyName = "mem_tel"
        Me.mem_tel.HeaderText = "เบอร์โทรศัพท์"
        Me.mem_tel.Name = "mem_tel"
        Me.mem_tel.ReadOnly = True
        Me.mem_tel.ToolTipText = "เบอร์โทรศัพท์"
        Me.mem_tel.Visible = False
        '
        'mem_email
        '
        Me.mem_email.DataPropertyName = "mem_email"
        Me.mem_email.HeaderText = "อีเมลล์"
        Me.mem_email.Name = "mem_email"
        Me.mem_email.ReadOnly = True
        Me.mem_email.Visible = False
        '
        'mem_start
        '
        Me.mem_start.DataPropertyName = "mem_start"
        Me.mem_start.HeaderText = "วันที่สมัคร"
        Me.mem_start.Name = "mem_start"
        Me.mem_start.ReadOnly = True
        Me.mem_start.Visible = False
        '
        'Main_from
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1858, 1003)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Dmem)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Main_from"
        Me.Text = "Main_from"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Dmem.ResumeLayout(False)
        Me.Dmem.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menu_data As System.Windows.Forms.ToolStripButton
    Friend WithEvents Dmem As System.Windows.Forms.ToolStrip
    Friend WithEvents menu_fitness As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_exm As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_report As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_fullname As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_tyes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents serahc As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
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
