Imports Microsoft.Reporting.WinForms
Public Class reex1

    Private Sub reex1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ConnectDatabase opens the shared connection only if no form has done so yet, and the
        ' report is refreshed only after searchdata has bound its table.
        ConnectDatabase()
        searchdata()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub searchdata()
        Dim strQuery As String = "SELECT * FROM Exercisemachine "
        Dim objAdapter = New OleDb.OleDbDataAdapter(strQuery, _conn)
        Dim objDS1 As New DataSet1

        ' Fills the typed table itself, the same object handed to the report below.
        objAdapter.Fill(objDS1.Tables("Exercisemachine"))

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local

            .LocalReport.ReportPath = System.Environment.CurrentDirectory & "\Reportex.rdlc"
            ' Leaves this table as the only source.
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", objDS1.Tables("Exercisemachine")))

        End With
    End Sub
End Class
