<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmmenuservice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmmenuservice))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menu_service = New System.Windows.Forms.ToolStripButton()
        Me.menu_pay = New System.Windows.Forms.ToolStripButton()
        Me.menu_count = New System.Windows.Forms.ToolStripButton()
        Me.backmenu = New System.Windows.Forms.ToolStripButton()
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_service, Me.menu_pay, Me.menu_count, Me.backmenu})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1924, 103)
        Me.ToolStrip1.TabIndex = 50
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menu_service
        '
        Me.menu_service.AutoSize = False
        Me.menu_service.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_service.Image = CType(resources.GetObject("menu_service.Image"), System.Drawing.Image)
        Me.menu_service.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_service.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_service.Name = "menu_service"
        Me.menu_service.Size = New System.Drawing.Size(150, 100)
        Me.menu_service.Text = "สมัครบริการ"
        Me.menu_service.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_pay
        '
        Me.menu_pay.AutoSize = False
        Me.menu_pay.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_pay.Image = CType(resources.GetObject("menu_pay.Image"), System.Drawing.Image)
        Me.menu_pay.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_pay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_pay.Name = "menu_pay"
        Me.menu_pay.Size = New System.Drawing.Size(150, 100)
        Me.menu_pay.Text = "ชำระเงิน"
        Me.menu_pay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_count
        '
        Me.menu_count.AutoSize = False
        Me.menu_count.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_count.Image = CType(resources.GetObject("menu_count.Image"), System.Drawing.Image)
        Me.menu_count.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_count.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_count.Name = "menu_count"
        Me.menu_count.Size = New System.Drawing.Size(150, 100)
        Me.menu_count.Text = "เข้าใช้บริการ"
        Me.menu_count.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'backmenu
        '
        Me.backmenu.AutoSize = False
        Me.backmenu.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backmenu.Image = CType(resources.GetObject("backmenu.Image"), System.Drawing.Image)
        Me.backmenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.backmenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.backmenu.Name = "backmenu"
        Me.backmenu.Size = New System.Drawing.Size(100, 100)
        Me.backmenu.Text = "หน้าหลัก"
        Me.backmenu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'fmmenuservice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1924, 1175)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fmmenuservice"
        Me.Text = "fmmenuservice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents menu_service As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_pay As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_count As System.Windows.Forms.ToolStripButton
    Friend WithEvents backmenu As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_fullname As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_tyes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
