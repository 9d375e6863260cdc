' Lists every row of the staff table in a local RDLC report when the form opens, after connecting.
Imports Microsoft.Reporting.WinForms
Public Class restaff

    Private Sub restaff_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        searchdata()
        ' searchdata binds the data source without refreshing, so the report is rendered here.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub searchdata()
        Dim strQuery As String = "SELECT * FROM staff "
        Dim objAdapter = New OleDb.OleDbDataAdapter(strQuery, _conn)
        Dim objDS1 As New DataSet1

        objAdapter.Fill(objDS1.Tables("staff"))

        ' call ReportViewer
        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local

            ' The report path depends on the current working directory.
            .LocalReport.ReportPath = System.Environment.CurrentDirectory & "\Reportstaff.rdlc"
            .LocalReport.DataSources.Clear()

            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", objDS1.Tables("staff")))

        End With
    End Sub
End Class
