' Shows a payment report filtered by month, year or a single day. The month and year come from two
' combo boxes and the day from a date picker. searchdata builds an OleDb query from them, fills a
' typed data set and binds it to a local report. On load, the form connects to the database, fills
' the year list, hides the date, and shows every row.
Imports System.Data.OleDb
Public Class repay

    Private Sub repay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        listyear()
        dtshuch.Format = DateTimePickerFormat.Custom
        ' A blank custom format marks "no day chosen", so searchdata skips the day filter until
        ' CloseUp sets a real format.
        dtshuch.CustomFormat = " "
        searchdata("", "")
    End Sub
    ''' <summary>
    ''' "where 1=1" lets each filter be appended with " and", whichever ones are present.
    ''' </summary>
    Private Sub searchdata(month As String, year As String)

        Dim sql As String = "SELECT * FROM Pay_of_fitness where 1=1 "

        If Not String.IsNullOrEmpty(month) Then
            sql = sql + " and month(pay_date) = '" + getmonth(Trim(month)) + "'"
        End If

        If Not String.IsNullOrEmpty(year) Then
            ' The year list uses Buddhist-era years, so 543 is subtracted; for example, 2567
            ' becomes 2024.
            sql = sql + " and year(pay_date) = '" + CStr(Val(year) - 543) + "'"
        End If

        ' These two conditions keep only rows strictly between the day before and the day after
        ' the picked date; picking 15 March gives the range from 14 to 16 March.
        If Not dtshuch.Format = DateTimePickerFormat.Custom Then
            sql = sql + " and (pay_date) > #" & dateInsqlSH(DateAdd(DateInterval.Day, -1, dtshuch.Value)) & "#"
        End If

        If Not dtshuch.Format = DateTimePickerFormat.Custom Then
            sql = sql + " and (pay_date) <#" & dateInsqlSH(DateAdd(DateInterval.Day, 1, dtshuch.Value)) & "#"
        End If

        Dim da As New OleDbDataAdapter(sql, _conn)
        Dim ds As New DataSet1
        da.Fill(ds.Tables("Pay_of_fitness"))

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

        ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\Reportpay.rdlc"
        ReportViewer1.LocalReport.DataSources.Clear()
        ' The name "DataSet1" must match the data source name inside the report.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("Pay_of_fitness")))
        ReportViewer1.RefreshReport()

    End Sub
    Private Sub listyear()
        Dim start As Integer = 2560
        Dim nowyear As Integer = Now.Year + 543
        ' Lists 2560 up to the current Buddhist year; in 2024 that is 2560 to 2567.
        For i As Integer = start To nowyear
            cmxy.Items.Add(i)
        Next
    End Sub
    ''' <summary>
    ''' Maps a month name to "1" through "12"; any other text returns "".
    ''' </summary>
    Private Function getmonth(monthname As String) As String
        Dim res As String = ""
        If monthname = "มกราคม" Then
            res = "1"
        ElseIf monthname = "กุมภาพันธ์" Then
            res = "2"
        ElseIf monthname = "มีนาคม" Then
            res = "3"
        ElseIf monthname = "เมษายน" Then
            res = "4"
        ElseIf monthname = "พฤษภาคม" Then
            res = "5"
        ElseIf monthname = "มิถุนายน" Then
            res = "6"
        ElseIf monthname = "กรกฎาคม" Then
            res = "7"
        ElseIf monthname = "สิงหาคม" Then
            res = "8"
        ElseIf monthname = "กันยายน" Then
            res = "9"
        ElseIf monthname = "ตุลาคม" Then
            res = "10"
        ElseIf monthname = "พฤศจิกายน" Then
            res = "11"
        ElseIf monthname = "ธันวาคม" Then
            res = "12"
        End If
        Return res
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim month As String = cbxm.Text
        Dim year As String = cmxy.Text
        searchdata(month, year)
    End Sub

    Private Sub dtshuch_CloseUp(sender As Object, e As EventArgs) Handles dtshuch.CloseUp
        ' Choosing a day switches the format away from Custom, which turns the day filter on.
        dtshuch.Format = DateTimePickerFormat.Long
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        reser.Show()
        Me.Hide()
    End Sub

End Class
