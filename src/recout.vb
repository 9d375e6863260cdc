''' <summary>
''' Shows a local report of count_member records, filtered by month, year and keyword. On load it
''' connects, renders the unfiltered report, then fills the year list. The search button passes the
''' month box, the year box and the trimmed keyword to searchdata. searchdata builds the WHERE
''' clause, fills the count_member table of a typed dataset and binds it to the report as data
''' source "DataSet1". getmonth turns the month box text into a month number for the query.
''' </summary>
Public Class recout

    Private Sub recout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()

        searchdata("", "", "")
        listyear()
    End Sub
    Private Sub searchdata(month As String, year As String, keyword As String)

        ' "1=1" lets each optional filter begin with " and" whichever are set; with all three
        ' empty the whole table is loaded.
        Dim sql = "SELECT * FROM count_member where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            sql = sql + " and (mem_name like ? or mem_id like ?) "
        End If
        If Not String.IsNullOrEmpty(month) Then
            ' Month text that matches none of the twelve names becomes an empty string here.
            sql = sql & " and month(dayil_date) = '" & getmonth(month.Trim()) & "'"
        End If
        If Not String.IsNullOrEmpty(year) Then
            ' The year box holds a Buddhist-calendar year; subtracting 543 gives the Gregorian
            ' year stored in the data, e.g. 2567 becomes 2024. Text that is not a number finds
            ' no year.
            sql = sql & " and year(dayil_date) = '" & (Val(year) - 543) & "'"
        End If
        Dim da As New OleDb.OleDbDataAdapter(sql, _conn)
        ' OleDb parameters are matched by position, so these must be added in the same order as
        ' the two ? marks; each wraps the keyword in % for a contains-match, e.g. "12" matches
        ' "A123".
        If Not String.IsNullOrEmpty(keyword) Then
            da.SelectCommand.Parameters.AddWithValue("@mem_name", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@mem_id", "%" & keyword & "%")
        End If
        Dim ds As New DataSet1

        da.Fill(ds.Tables("count_member"))

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

        ReportViewer1.LocalReport.ReportPath = System.Environment.CurrentDirectory & "\recout2.rdlc"

        ' Clearing first keeps one data source per search instead of adding another each time.
        ReportViewer1.LocalReport.DataSources.Clear()
        Dim ReportDataSource2 As New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = ds.Tables("count_member")
        ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)

        ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim keyword As String
        Dim month As String = cbxm.Text
        Dim year As String = cmxy.Text
        keyword = Textsracrh.Text.Trim

        searchdata(month, year, keyword)

    End Sub
    Private Sub listyear()
        ' Buddhist years run from 2560 to the current year plus 543, matching the minus 543 in
        ' searchdata; in 2024 the list ends at 2567.
        For index = 2560 To Now.Year + 543
            cmxy.Items.Add(index)
        Next
    End Sub
    ''' <summary>
    ''' Returns "1" to "12" for an exact Thai month name and "" for anything else.
    ''' </summary>
    Private Function getmonth(monthname As String) As String
        Dim m As String = ""
        If (monthname = "มกราคม") Then

            m = "1"

        ElseIf (monthname = "กุมภาพันธ์") Then

            m = "2"
        ElseIf (monthname = "มีนาคม") Then

            m = "3"
        ElseIf (monthname = "เมษายน") Then

            m = "4"
        ElseIf (monthname = "พฤษภาคม") Then

            m = "5"
        ElseIf (monthname = "มิถุนายน") Then

            m = "6"
        ElseIf (monthname = "กรกฎาคม") Then

            m = "7"
        ElseIf (monthname = "สิงหาคม") Then

            m = "8"
        ElseIf (monthname = "กันยายน") Then

            m = "9"
        ElseIf (monthname = "ตุลาคม") Then

            m = "10"
        ElseIf (monthname = "พฤศจิกายน") Then

            m = "11"
        ElseIf (monthname = "ธันวาคม") Then

            m = "12"
        End If
        Return m
    End Function
End Class
