' Stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which no registry here
' serves: only the members that the report forms call. It renders no .rdlc; RefreshReport shows
' the rows of its data source in a plain grid inside the control.
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly grid As New System.Windows.Forms.DataGridView With {.Dock = System.Windows.Forms.DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Sub RefreshReport()
            grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class
End Namespace
