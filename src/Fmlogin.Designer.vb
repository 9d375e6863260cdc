<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmlogin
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Bre = New System.Windows.Forms.Button()
        Me.Textues = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Blogin = New System.Windows.Forms.Button()
        Me.Textpass = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.Color.LightCoral
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Bre)
        Me.Panel1.Controls.Add(Me.Textues)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Blogin)
        Me.Panel1.Controls.Add(Me.Textpass)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(611, 365)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(771, 470)
        Me.Panel1.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.IndianRed
        Me.Button1.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(641, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 69)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Bre
        '
        Me.Bre.BackColor = System.Drawing.Color.Salmon
        Me.Bre.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bre.Location = New System.Drawing.Point(416, 283)
        Me.Bre.Name = "Bre"
        Me.Bre.Size = New System.Drawing.Size(201, 90)
        Me.Bre.TabIndex = 5
        Me.Bre.Text = "Remove"
        Me.Bre.UseVisualStyleBackColor = False
        '
        'Textues
        '
        Me.Textues.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textues.Location = New System.Drawing.Point(324, 87)
        Me.Textues.Name = "Textues"
        Me.Textues.Size = New System.Drawing.Size(282, 62)
        Me.Textues.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.MistyRose
        Me.Label2.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 54)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Password :"
        '
        'Blogin
        '
        Me.Blogin.BackColor = System.Drawing.Color.Salmon
        Me.Blogin.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blogin.Location = New System.Drawing.Point(153, 283)
        Me.Blogin.Name = "Blogin"
        Me.Blogin.Size = New System.Drawing.Size(201, 90)
        Me.Blogin.TabIndex = 4
        Me.Blogin.Text = "Login"
        Me.Blogin.UseVisualStyleBackColor = False
        '
        'Textpass
        '
        Me.Textpass.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textpass.Location = New System.Drawing.Point(324, 171)
        Me.Textpass.Name = "Textpass"
        Me.Textpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Textpass.Size = New System.Drawing.Size(282, 62)
        Me.Textpass.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.MistyRose
        Me.Label1.Font = New System.Drawing.Font("AngsanaUPC", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(156, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 54)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Username :"
        '
        'Fmlogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = My.Resources.Resources.eee
        Me.ClientSize = New System.Drawing.Size(1924, 1175)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Fmlogin"
        Me.Text = "Fmlogin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bre As System.Windows.Forms.Button
    Friend WithEvents Textues As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Blogin As System.Windows.Forms.Button
    Friend WithEvents Textpass As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
