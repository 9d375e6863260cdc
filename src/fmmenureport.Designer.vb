<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmmenureport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmmenureport))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menu_restaff = New System.Windows.Forms.ToolStripButton()
        Me.menu_remember = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.menu_reowner = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.backmenu4 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_fullname = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_tyes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_restaff, Me.menu_remember, Me.ToolStripButton2, Me.menu_reowner, Me.ToolStripButton1, Me.backmenu4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1924, 103)
        Me.ToolStrip1.TabIndex = 50
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menu_restaff
        '
        Me.menu_restaff.AutoSize = False
        Me.menu_restaff.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_restaff.Image = CType(resources.GetObject("menu_restaff.Image"), System.Drawing.Image)
        Me.menu_restaff.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_restaff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_restaff.Name = "menu_restaff"
        Me.menu_restaff.Size = New System.Drawing.Size(150, 100)
        Me.menu_restaff.Text = "รายงานพนักงาน"
        Me.menu_restaff.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_remember
        '
        Me.menu_remember.AutoSize = False
        Me.menu_remember.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_remember.Image = CType(resources.GetObject("menu_remember.Image"), System.Drawing.Image)
        Me.menu_remember.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_remember.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_remember.Name = "menu_remember"
        Me.menu_remember.Size = New System.Drawing.Size(150, 100)
        Me.menu_remember.Text = "รายงานสมาชิก"
        Me.menu_remember.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(150, 100)
        Me.ToolStripButton2.Text = "รายงานบริการ"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_reowner
        '
        Me.menu_reowner.AutoSize = False
        Me.menu_reowner.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_reowner.Image = CType(resources.GetObject("menu_reowner.Image"), System.Drawing.Image)
        Me.menu_reowner.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_reowner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_reowner.Name = "menu_reowner"
        Me.menu_reowner.Size = New System.Drawing.Size(200, 100)
        Me.menu_reowner.Text = "รายงานเครื่องออกกำลังกาย"
        Me.menu_reowner.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(200, 100)
        Me.ToolStripButton1.Text = "รายงานสมาชิกเข้าใช้งาน"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'backmenu4
        '
        Me.backmenu4.AutoSize = False
        Me.backmenu4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backmenu4.Image = CType(resources.GetObject("backmenu4.Image"), System.Drawing.Image)
        Me.backmenu4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.backmenu4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.backmenu4.Name = "backmenu4"
        Me.backmenu4.Size = New System.Drawing.Size(100, 100)
        Me.backmenu4.Text = "หน้าหลัก"
        Me.backmenu4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbl, Me.lbl_fullname, Me.ToolStripStatusLabel5, Me.lbl_tyes, Me.ToolStripStatusLabel9, Me.lbl_time})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1150)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1924, 25)
        Me.StatusStrip1.TabIndex = 51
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
        'fmmenureport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1924, 1175)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fmmenureport"
        Me.Text = "fmmenureport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents menu_restaff As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_remember As System.Windows.Forms.ToolStripButton
    Friend WithEvents backmenu4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_fullname As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_tyes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_reowner As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
