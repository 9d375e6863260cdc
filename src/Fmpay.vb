' Maintains payment records in the Pay_of_fitness table of an Access database through a single
' form. A grid lists the rows, and clicking a row copies that record into the edit fields, where
' the save, remove and add buttons write it back or clear it. Save inserts a new row when TextBox5
' is empty and otherwise updates the row with that pay_id, so the id box decides which action
' runs. After each save or delete the code reruns Fmpay_Load, which reconnects, rebinds the staff
' list, lists every row and rebuilds the year list. Filtering goes through listdata, which turns a
' Thai month name into a number and a Buddhist-era year into a Gregorian one.
Imports System.Data.OleDb
Public Class Fmpay

    Private Sub Fmpay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        staffnames()
        listdata("", "")
        listyear()
    End Sub

    Private Sub backmenu2_Click(sender As Object, e As EventArgs)
        fmmenuservice.Show()
        Me.Hide()
    End Sub

    Private Sub saves_Click(sender As Object, e As EventArgs) Handles saves.Click
        Dim id As String = TextBox5.Text
        Dim staffname As String = TextBox2.Text
        Dim fnam As String = TextBox3.Text
        Dim dat As String = DateTimePicker1.Text
        Dim pri As String = TextBox1.Text
        Dim cmd As OleDbCommand
        ' An empty id means a new record; clicking a grid row leaves its pay_id in TextBox5, which
        ' turns this save into an update of that row.
        If String.IsNullOrEmpty(id) Then
            Dim sql As String = "insert into Pay_of_fitness(staff_mane,mem_mane,pay_date,pay_price)"
            sql += "values (@staff_mane,@mem_mane,@pay_date,@pay_price)"
            cmd = New OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE Pay_of_fitness SET staff_mane=@staff_mane,mem_mane=@mem_mane,pay_date=@pay_date,pay_price=@pay_price"
            sql += " WHERE pay_id=@pay_id"
            cmd = New OleDbCommand(sql, _conn)
        End If
        ' OleDb binds these placeholders by position, not by name, so the values are added in the
        ' order they appear in the SQL, with pay_id last to match the WHERE clause of the update.
        cmd.Parameters.AddWithValue("@staff_mane", staffname)
        cmd.Parameters.AddWithValue("@mem_mane", fnam)
        cmd.Parameters.AddWithValue("@pay_date", dat)
        cmd.Parameters.AddWithValue("@pay_price", pri)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@pay_id", id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Rerunning the load sequence refreshes the grid without filters so the saved row appears.
        Fmpay_Load(Me, New System.EventArgs()) 'เรียกใช้งงงงง

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' The record is fetched again by pay_id rather than read from the grid cells, so the
        ' fields receive the values stored in the database.
        Dim idrow As Integer = DataGridView1.CurrentRow.Index
        Dim id As Object = DataGridView1.Item("pay_id", idrow).Value
        Dim sql As String = "SELECT * FROM Pay_of_fitness WHERE pay_id=@pay_id"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@pay_id", id)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            Me.TextBox5.Text = dt.Rows(0)("pay_id")
            Me.TextBox2.Text = dt.Rows(0)("staff_mane")
            Me.TextBox3.Text = dt.Rows(0)("mem_mane")
            Me.DateTimePicker1.Text = dt.Rows(0)("pay_date")
            Me.TextBox1.Text = dt.Rows(0)("pay_price")

        End If
    End Sub

    Private Sub listdata(ByVal month As String, ByVal year As String)
        ' The 1=1 condition lets each optional filter be appended with a leading "and", whichever
        ' filters are present; when both arguments are empty, every row is returned.
        Dim sql As String = "SELECT * FROM Pay_of_fitness where 1=1 "
        If Not String.IsNullOrEmpty(month) Then
            sql = sql + " and month(pay_date) = '" & getmonth(month) & "'"
        End If
        If Not String.IsNullOrEmpty(year) Then
            ' The year list holds Buddhist-era years, so 543 is subtracted first; for example,
            ' 2567 becomes 2024 before it is compared with year(pay_date).
            sql = sql + " and year(pay_date) = '" & (Val(year) - 543) & "'"
        End If
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        DataGridView1.DataSource = dt
    End Sub


    ''' <summary>
    ''' Clears only the TextBox controls placed directly in Panel1; if TextBox5 is among them, the
    ''' next save inserts instead of updating.
    ''' </summary>
    Private Sub resetForm()
        For Each ctrl As Control In Panel1.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Text = Nothing
        Next
    End Sub

    Private Sub remove_Click(sender As Object, e As EventArgs) Handles remove.Click
        ' With no selected row there is no pay_id to delete, so the handler stops here.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim idrow As Integer = DataGridView1.CurrentRow.Index
        Dim id As Object = DataGridView1.Item("pay_id", idrow).Value
        Dim cmd As OleDbCommand
        Dim sql As String = "DELETE * FROM Pay_of_fitness WHERE pay_id=@pay_id"
        cmd = New OleDbCommand(sql, _conn)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@pay_id", id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        Fmpay_Load(Me, New System.EventArgs())

    End Sub

    Private Sub add_Click(sender As Object, e As EventArgs) Handles add.Click
        resetForm()
        Dim sql As String = "SELECT * FROM Pay_of_fitness"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        Dim dt As New DataTable
        da.Fill(dt)

        DataGridView1.DataSource = dt
    End Sub

    ''' <summary>
    ''' Reads the staff table over its own connection, which is closed before binding, then binds it
    ''' to TextBox2 so the control shows staff_f_name and carries staff_id as its value; saves_Click
    ''' stores the displayed text, not the id.
    ''' </summary>
    Private Sub staffnames()

        Dim objConnection As New OleDbConnection
        Dim objDataAdapter As New OleDbDataAdapter
        Dim objDataSet As New DataSet
        Dim strConnection As String
        Dim StrSQL As String
        Dim objCommand As OleDbCommand
        Dim objDataTable As DataTable

        strConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        objConnection.ConnectionString = strConnection
        objConnection.Open()

        StrSQL = "SELECT * FROM staff"

        objCommand = New OleDbCommand()
        With objCommand
            .Connection = objConnection
            .CommandText = StrSQL
            .CommandType = CommandType.Text
        End With
        objDataAdapter.SelectCommand = objCommand
        objDataAdapter.Fill(objDataSet)
        objDataTable = objDataSet.Tables(0)
        objDataAdapter = Nothing
        objConnection.Close()
        objConnection = Nothing

        Me.TextBox2.DataSource = objDataTable
        Me.TextBox2.DisplayMember = "staff_f_name"
        Me.TextBox2.ValueMember = "staff_id"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The month text is trimmed so that getmonth's exact string comparison still matches when
        ' the text has stray spaces.
        Dim monthname As String = Trim(cbxm.Text)
        Dim yearname As String = cmxy.Text
        listdata(monthname, yearname)
    End Sub

    ''' <summary>
    ''' Maps each of the twelve month names offered in the filter to its number from 1 to 12; any
    ''' other text returns an empty string.
    ''' </summary>
    Private Function getmonth(ByVal monthname As String) As String
        Dim monthnum As String = ""
        If monthname = "มกราคม" Then
            monthnum = "1"
        ElseIf monthname = "กุมภาพันธ์" Then
            monthnum = "2"
        ElseIf monthname = "มีนาคม" Then
            monthnum = "3"
        ElseIf monthname = "เมษายน" Then
            monthnum = "4"
        ElseIf monthname = "พฤษภาคม" Then
            monthnum = "5"
        ElseIf monthname = "มิถุนายน" Then
            monthnum = "6"
        ElseIf monthname = "กรกฎาคม" Then
            monthnum = "7"
        ElseIf monthname = "สิงหาคม" Then
            monthnum = "8"
        ElseIf monthname = "กันยายน" Then
            monthnum = "9"
        ElseIf monthname = "ตุลาคม" Then
            monthnum = "10"
        ElseIf monthname = "พฤศจิกายน" Then
            monthnum = "11"
        ElseIf monthname = "ธันวาคม" Then
            monthnum = "12"
        End If
        Return monthnum
    End Function

    ''' <summary>
    ''' Fills the year filter with every year from 2560 up to the current year plus 543, inclusive;
    ''' in 2024 that gives 2560 to 2567, which is eight entries.
    ''' </summary>
    Private Sub listyear()
        Dim min As Integer = 2560
        cmxy.Items.Clear()
        Dim nextyear As Integer = Now.Year + 543
        For i As Integer = min To nextyear
            cmxy.Items.Add(i)
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        bbin2.Show()
    End Sub
End Class
