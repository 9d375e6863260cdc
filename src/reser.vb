' Lists Service rows in a local RDLC report, optionally filtered by a keyword against member name
' or id and by a service type. Loading connects and shows every row; the search button reruns the
' query with the trimmed textbox and combo texts.
Imports Microsoft.Reporting.WinForms
Public Class reser

    Private Sub reser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        searchdata("", "")
    End Sub

    Private Sub searchdata(keyword As String, tyes As String)
        ' The 1=1 condition lets each optional filter be appended with a leading and, whichever
        ' filters are present.
        Dim strQuery As String = "SELECT * FROM Service where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            strQuery = strQuery & " and (mem_name like ? or mem_id like ?)"
        End If
        If Not String.IsNullOrEmpty(tyes) Then
            strQuery = strQuery & " and ser_tye like ?"
        End If
        Dim objAdapter = New OleDb.OleDbDataAdapter(strQuery, _conn)
        ' OleDb binds ? placeholders by position, not by name, so parameters must follow the
        ' clause order; keyword "ab" adds "%ab%" twice, then the type value.
        If Not String.IsNullOrEmpty(keyword) Then
            objAdapter.SelectCommand.Parameters.AddWithValue("@name", "%" & keyword & "%")
            objAdapter.SelectCommand.Parameters.AddWithValue("@id", "%" & keyword & "%")
        End If
        If Not String.IsNullOrEmpty(tyes) Then
            objAdapter.SelectCommand.Parameters.AddWithValue("@tye", "%" & tyes & "%")
        End If
        Dim objDS1 As New DataSet1

        objAdapter.Fill(objDS1.Tables("Service"))

        ' call ReportViewer
        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local

            .LocalReport.ReportPath = System.Environment.CurrentDirectory & "\Reportservice.rdlc"
            ' Clearing first stops repeated searches from stacking extra data sources on the
            ' report.
            .LocalReport.DataSources.Clear()

            ' The name DataSet1 must match the dataset name declared in the .rdlc file.
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", objDS1.Tables("Service")))
            .RefreshReport()
        End With
       

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim keyword As String = Textsracrh.Text.Trim()
        Dim tyes As String = ComboBox1.Text.Trim()
        searchdata(keyword, tyes)
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        repay.Show()
        Me.Hide()
    End Sub
End Class
