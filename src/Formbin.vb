' Loads rows of the bin_pay table from the database and shows them in a local report, unfiltered
' when the form opens and filtered by the trimmed search text on button click.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class Formbin

    Private Sub Formbin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        searchdata("")
    End Sub
    Private Sub searchdata(ByVal keyword As String)
        ' The 1=1 condition lets the optional filter start with and.
        Dim SQL As String = "SELECT * FROM bin_pay where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            SQL = SQL & " and (memlname like ? or memname like ?) "
        End If
        Dim da As New OleDbDataAdapter(SQL, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' OleDb binds ? markers by position, so these two must stay in this order.
            da.SelectCommand.Parameters.AddWithValue("@memlname", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@memname", "%" & keyword & "%")
        End If
        Dim ds As New DataSet1()

        da.Fill(ds.Tables("bin_pay"))

        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ' The path is built from the current directory, which is not necessarily the executable's
        ' folder.
        ReportViewer1.LocalReport.ReportPath = System.Environment.CurrentDirectory & "\bin1.rdlc"


        ' Clearing first keeps repeated searches from stacking data sources.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables("bin_pay")))


        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles batton.Click
        Dim keyword As String = Textsracrh.Text.Trim()
        searchdata(keyword)
    End Sub
End Class
