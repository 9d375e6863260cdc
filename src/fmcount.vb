' Maintains count_member records in an Access database through one form: a grid lists rows, a
' panel of inputs edits one, and buttons save, delete, filter or show all. Picking a Service id in
' the combo fills the name, type, date and member fields from the Service table, and the timer
' keeps the time box current so that its text is saved with the record. Clicking a grid row loads
' that record and puts its co_id into tid, and Save inserts when tid is empty or updates that
' co_id otherwise. After a save or delete the load routine runs again, which rebinds the combo,
' clears the text boxes and shows every row.
Imports System.Data.OleDb

Public Class fmcount
    ''' <summary>
    ''' ConnectDatabase runs first, ahead of listdata and every other step here that queries _conn.
    ''' </summary>
    Private Sub fmcount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        membernames()
        resetForm()
        listdata("", "", "")
        listyear()
        Timer1.Enabled = True
    End Sub
    Private Sub backmenu2_Click(sender As Object, e As EventArgs)
        fmmenuservice.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Loads every Service row over a separate connection and binds the combo, with ser_id as both
    ''' shown text and value. The filled DataTable stays usable after the connection closes.
    ''' </summary>
    Private Sub membernames()
        Dim conn As New OleDb.OleDbConnection()
        Dim da As New OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim provider As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        conn.ConnectionString = provider
        conn.Open()
        Dim sql As String = "SELECT * FROM Service"
        Dim cmd As New OleDb.OleDbCommand
        With cmd
            .Connection = conn
            .CommandText = sql
            .CommandType = CommandType.Text
        End With
        da.SelectCommand = cmd
        da.Fill(ds)
        Dim countTable As DataTable = ds.Tables(0)

        da = Nothing
        conn.Close()
        conn = Nothing

        Combomem.DataSource = countTable
        Combomem.DisplayMember = "ser_id"
        Combomem.ValueMember = "ser_id"
    End Sub

    ''' <summary>
    ''' Clears only TextBoxes placed directly in Panel1; combos, date pickers and boxes nested in
    ''' other containers keep their text.
    ''' </summary>
    Private Sub resetForm()
        For Each ctl As Control In Me.Panel1.Controls
            If TypeOf (ctl) Is TextBox Then
                ctl.Text = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every value is sent as the control's text, so conversion to the column types is left to the
    ''' database.
    ''' </summary>
    Private Sub Buttonsave_Click(sender As Object, e As EventArgs) Handles Buttonsave.Click
        Dim id As String = tid.Text
        Dim serve As String = Combomem.Text
        Dim namemer As String = Textname12.Text
        Dim lname As String = Textlname.Text
        Dim tserve As String = Textstname1.Text
        Dim dates As String = date1.Text
        Dim dates2 As String = date2.Text
        Dim dated As String = Datecount.Text

        Dim timen As String = Texttime.Text
        Dim numberid As String = TextBoxid.Text
        Dim strSql As String
        Dim cmd As OleDbCommand
        ' tid is filled only by a grid click and emptied by resetForm, so after a reset Save adds
        ' a new row.
        If String.IsNullOrEmpty(id) Then
            ' Insert new
            strSql = "insert into count_member(ser_id,mem_name,mem_lname,tye_mem,stdate1,enddate1,dayil_date,time_mem,mem_id)"
            strSql &= "values (@ser_id,@mem_name,@mem_lname,@tye_mem,@stdate1,@enddate1,@dayil_date,@time_mem,@mem_id)"
            cmd = New OleDbCommand(strSql, _conn)
        Else
            strSql = "UPDATE count_member SET ser_id=@ser_id,mem_name=@mem_name,mem_lname=@mem_lname,tye_mem=@tye_mem,stdate1=@stdate1,enddate1=@enddate1,dayil_date=@dayil_date,time_mem=@time_mem,mem_id=@mem_id"
            strSql &= " WHERE co_id=@co_id"
            cmd = New OleDbCommand(strSql, _conn)
        End If
        ' OleDb binds parameters by position, not name, so these calls must follow the placeholder
        ' order in the SQL. For the UPDATE, the nine SET values come first and co_id last,
        ' matching the WHERE clause.
        cmd.Parameters.AddWithValue("@ser_id", serve)
        cmd.Parameters.AddWithValue("@mem_name", namemer)
        cmd.Parameters.AddWithValue("@mem_lname", lname)
        cmd.Parameters.AddWithValue("@tye_mem", tserve)
        cmd.Parameters.AddWithValue("@stdate1", dates)
        cmd.Parameters.AddWithValue("@enddate1", dates2)
        cmd.Parameters.AddWithValue("@dayil_date", dated)

        cmd.Parameters.AddWithValue("@time_mem", timen)
        cmd.Parameters.AddWithValue("@mem_id", numberid)
        Dim paramco_id As OleDbParameter = cmd.Parameters.AddWithValue("@co_id", id)
        paramco_id.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Reloading clears the inputs and tid, so the next Save inserts instead of updating the
        ' same row.
        fmcount_Load(Me, New EventArgs)
    End Sub
    ''' <summary>
    ''' Re-reads the clicked row from the database by its co_id rather than copying the grid cells.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim row As Integer = DataGridView1.CurrentRow.Index
        Dim id As Object = DataGridView1.Item("co_id", row).Value
        Dim strSql As String = "SELECT * FROM count_member WHERE co_id=@co_id"
        Dim da As New OleDb.OleDbDataAdapter(strSql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@co_id", id)
        Dim dt As New DataTable()
        da.Fill(dt)
        If (dt.Rows.Count > 0) Then
            ' Convert.ToString gives an empty column as an empty string.
            tid.Text = Convert.ToString(dt.Rows(0)("co_id"))
            Combomem.Text = Convert.ToString(dt.Rows(0)("ser_id"))
            Textname12.Text = Convert.ToString(dt.Rows(0)("mem_name"))
            Textlname.Text = Convert.ToString(dt.Rows(0)("mem_lname"))
            Textstname1.Text = Convert.ToString(dt.Rows(0)("tye_mem"))
            date1.Text = Convert.ToString(dt.Rows(0)("stdate1"))
            date2.Text = Convert.ToString(dt.Rows(0)("enddate1"))
            Datecount.Text = Convert.ToString(dt.Rows(0)("dayil_date"))
            Texttime.Text = Convert.ToString(dt.Rows(0)("time_mem"))
            TextBoxid.Text = Convert.ToString(dt.Rows(0)("mem_id"))
        End If
    End Sub
    ''' <summary>
    ''' Starting from "where 1=1" lets each filter simply append " and ...". values holds the
    ''' arguments in the same order as the placeholders they fill, because "?" binding is
    ''' positional.
    ''' </summary>
    Private Sub listdata(month As String, year As String, keyword As String)
        Dim strSql As String = "SELECT * FROM count_member where 1=1 "
        Dim values As New List(Of Object)
        If Not String.IsNullOrEmpty(keyword) Then
            ' The keyword fills two placeholders, so it is added twice. For example, "ab" with a
            ' month and year adds "%ab%", "%ab%", the month number, then the year.
            strSql = strSql & " and (mem_name like @keyword1 or mem_id like @keyword2) "
            values.Add("%" & keyword & "%")
            values.Add("%" & keyword & "%")
        End If
        If Not String.IsNullOrEmpty(month) Then
            strSql = strSql & " and month(dayil_date) = @month"
            ' getmonth returns "" for a name it does not know.
            values.Add(getmonth(month))
        End If
        If Not String.IsNullOrEmpty(year) Then
            strSql = strSql & " and year(dayil_date) = @year"
            ' The year box holds Buddhist-era years; subtracting 543 gives the Gregorian year
            ' stored in dayil_date, e.g. 2567 becomes 2024. Text that is not a number finds no
            ' year.
            values.Add(CStr(Val(year) - 543))
        End If
        Dim da As New OleDb.OleDbDataAdapter(strSql, _conn)
        For Each value As Object In values
            da.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        Dim dt As New DataTable()
        da.Fill(dt)
        DataGridView1.DataSource = dt
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row by its co_id, with no confirmation, and then reloads the
    ''' whole form.
    ''' </summary>
    Private Sub Buttonremove_Click(sender As Object, e As EventArgs) Handles Buttonremove.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = DataGridView1.CurrentRow.Index
        Dim id As Object = DataGridView1.Item("co_id", row).Value
        Dim cmd As OleDbCommand
        Dim strSql As String = "DELETE * FROM count_member WHERE co_id=@co_id"
        cmd = New OleDbCommand(strSql, _conn)
        Dim paramco_id As OleDbParameter = cmd.Parameters.AddWithValue("@co_id", id)
        paramco_id.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        fmcount_Load(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Shows all records without any filter and empties the text boxes.
    ''' </summary>
    Private Sub Buttoncar_Click(sender As Object, e As EventArgs) Handles Buttoncar.Click
        Dim strSql As String = "SELECT * FROM count_member"
        Dim da As New OleDb.OleDbDataAdapter(strSql, _conn)
        Dim dt As New DataTable()
        da.Fill(dt)
        DataGridView1.DataSource = dt
        resetForm()
    End Sub

    ''' <summary>
    ''' Binding the DataSource before ValueMember in membernames can raise this event while
    ''' SelectedValue is still a whole row; the IsNumeric check skips those calls and any id that is
    ''' not numeric.
    ''' </summary>
    Private Sub Combomem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combomem.SelectedIndexChanged
        If IsNumeric(Combomem.SelectedValue) Then
            Dim sql As String = "SELECT * FROM Service WHERE ser_id=@ser_id"
            Dim da As New OleDb.OleDbDataAdapter(sql, _conn)
            da.SelectCommand.Parameters.AddWithValue("@ser_id", Combomem.SelectedValue)
            Dim dt As New DataTable
            da.Fill(dt)
            If (dt.Rows.Count > 0) Then
                ' CStr, unlike the Convert.ToString used on cell click, does not accept an empty
                ' (DBNull) column, so each of these six Service columns must hold a value.
                Textname12.Text = CStr(dt.Rows(0)("mem_name"))
                Textlname.Text = CStr(dt.Rows(0)("mem_lname"))
                Textstname1.Text = CStr(dt.Rows(0)("ser_tye"))
                date1.Text = CStr(dt.Rows(0)("ser_sdate"))
                date2.Text = CStr(dt.Rows(0)("ser_edate"))
                TextBoxid.Text = CStr(dt.Rows(0)("mem_id"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each tick switches the interval between 100 and 10 ms and writes the time as zero-padded
    ''' 24-hour text, e.g. 9:05:03 becomes "09:05:03". An interval other than these two leaves the
    ''' box unchanged.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Timer1.Interval = 100 Then
            Texttime.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Timer1.Interval = 10
        ElseIf Timer1.Interval = 10 Then
            Timer1.Interval = 100
            Texttime.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
        End If

    End Sub

    ''' <summary>
    ''' The month and keyword are trimmed but the year is not; an empty field drops its filter in
    ''' listdata.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim month As String = cbxm.Text.Trim
        Dim year As String = cmxy.Text
        Dim keyword As String = Textsracrh.Text.Trim

        listdata(month, year, keyword)
    End Sub

    ''' <summary>
    ''' Fills the year combo with Buddhist-era years from 2560 to now; in 2024 the current year is
    ''' 2567, giving eight entries. Clearing first keeps repeated loads from adding duplicates.
    ''' </summary>
    Private Sub listyear()
        cmxy.Items.Clear()
        Dim startyear As Integer = 2560
        Dim currentyear As Integer = Now.Year + 543
        For i As Integer = startyear To currentyear Step 1
            cmxy.Items.Add(i)
        Next

    End Sub

    ''' <summary>
    ''' Maps each of the twelve month names listed to "1" through "12" for the month() filter; any
    ''' other text, including an empty string, gives "".
    ''' </summary>
    Private Function getmonth(monthname As String) As String
        Dim month As String = ""
        If monthname = "มกราคม" Then
            month = "1"
        ElseIf monthname = "กุมภาพันธ์" Then
            month = "2"
        ElseIf monthname = "มีนาคม" Then
            month = "3"
        ElseIf monthname = "เมษายน" Then
            month = "4"
        ElseIf monthname = "พฤษภาคม" Then
            month = "5"
        ElseIf monthname = "มิถุนายน" Then
            month = "6"
        ElseIf monthname = "กรกฎาคม" Then
            month = "7"
        ElseIf monthname = "สิงหาคม" Then
            month = "8"
        ElseIf monthname = "กันยายน" Then
            month = "9"
        ElseIf monthname = "ตุลาคม" Then
            month = "10"
        ElseIf monthname = "พฤศจิกายน" Then
            month = "11"
        ElseIf monthname = "ธันวาคม" Then
            month = "12"
        End If
        Return month
    End Function

End Class
