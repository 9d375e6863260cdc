Imports Microsoft.Reporting.WinForms
Public Class remem

    Private Sub remem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        ' The refresh must follow searchdata: RefreshReport displays the first data source, and
        ' searchdata is what sets it.
        searchdata()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub searchdata()
        Dim strQuery As String = "SELECT * FROM member "
        Dim objAdapter = New OleDb.OleDbDataAdapter(strQuery, _conn)
        Dim objDS1 As New DataSet1

        ' All member rows, unfiltered, go into the typed dataset's member table.
        objAdapter.Fill(objDS1.Tables("member"))

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local

            ' Looked up in the current working directory, which may differ from the program
            ' folder.
            .LocalReport.ReportPath = System.Environment.CurrentDirectory & "\Reportmember.rdlc"
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", objDS1.Tables("member")))

        End With
    End Sub
End Class
