<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmmenudata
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmmenudata))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.menu_owner = New System.Windows.Forms.ToolStripButton()
        Me.menu_staff = New System.Windows.Forms.ToolStripButton()
        Me.menu_member = New System.Windows.Forms.ToolStripButton()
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_owner, Me.menu_staff, Me.menu_member, Me.backmenu})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1838, 103)
        Me.ToolStrip1.TabIndex = 46
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'menu_owner
        '
        Me.menu_owner.AutoSize = False
        Me.menu_owner.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_owner.Image = CType(resources.GetObject("menu_owner.Image"), System.Drawing.Image)
        Me.menu_owner.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_owner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_owner.Name = "menu_owner"
        Me.menu_owner.Size = New System.Drawing.Size(100, 100)
        Me.menu_owner.Text = "เจ้าของร้าน"
        Me.menu_owner.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_staff
        '
        Me.menu_staff.AutoSize = False
        Me.menu_staff.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_staff.Image = CType(resources.GetObject("menu_staff.Image"), System.Drawing.Image)
        Me.menu_staff.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_staff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_staff.Name = "menu_staff"
        Me.menu_staff.Size = New System.Drawing.Size(100, 100)
        Me.menu_staff.Text = "พนักงาน"
        Me.menu_staff.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'menu_member
        '
        Me.menu_member.AutoSize = False
        Me.menu_member.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu_member.Image = CType(resources.GetObject("menu_member.Image"), System.Drawing.Image)
        Me.menu_member.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu_member.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menu_member.Name = "menu_member"
        Me.menu_member.Size = New System.Drawing.Size(100, 100)
        Me.menu_member.Text = "สมาชิก"
        Me.menu_member.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 842)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1838, 25)
        Me.StatusStrip1.TabIndex = 47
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
        'Timer1
        '
        '
        'fmmenudata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1838, 867)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fmmenudata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "fmmenudata"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents menu_owner As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_staff As System.Windows.Forms.ToolStripButton
    Friend WithEvents menu_member As System.Windows.Forms.ToolStripButton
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
