<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formbin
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
        Me.DataSet1 = New SyneRix.DataSet1()
        Me.bin_payBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Textsracrh = New System.Windows.Forms.TextBox()
        Me.batton = New System.Windows.Forms.Button()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin_payBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bin_payBindingSource
        '
        Me.bin_payBindingSource.DataMember = "bin_pay"
        Me.bin_payBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(13, 74)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1370, 683)
        Me.ReportViewer1.TabIndex = 0
        '
        'Textsracrh
        '
        Me.Textsracrh.Font = New System.Drawing.Font("AngsanaUPC", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textsracrh.Location = New System.Drawing.Point(13, 12)
        Me.Textsracrh.Name = "Textsracrh"
        Me.Textsracrh.Size = New System.Drawing.Size(190, 44)
        Me.Textsracrh.TabIndex = 1
        '
        'batton
        '
        Me.batton.Location = New System.Drawing.Point(209, 12)
        Me.batton.Name = "batton"
        Me.batton.Size = New System.Drawing.Size(142, 44)
        Me.batton.TabIndex = 2
        Me.batton.Text = "ค้นหา"
        Me.batton.UseVisualStyleBackColor = True
        '
        'Formbin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1395, 769)
        Me.Controls.Add(Me.batton)
        Me.Controls.Add(Me.Textsracrh)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Formbin"
        Me.Text = "Formbin"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin_payBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bin_payBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As SyneRix.DataSet1
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Textsracrh As System.Windows.Forms.TextBox
    Friend WithEvents batton As System.Windows.Forms.Button
End Class
