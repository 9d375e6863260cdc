' Manages rows of the Service table from a Windows form. The grid lists the rows, and a cell click
' loads one row into the editing controls. Two save buttons either insert a new row or update the
' loaded one, moving the expiry forward by a month or a year. Every query runs on the shared _conn
' connection, which the load handler sets up through ConnectDatabase before the grid is filled.
' After a save or delete, the load handler is called again, which clears the textboxes and relists
' all rows without a search filter.
Imports System.Data.OleDb

Public Class fmupdatefit
    Private Sub fmupdatefit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        listdata("")
    End Sub
    ''' <summary>
    ''' Saves the form as a one-month service, taking the type and both prices from Label4, Label9
    ''' and Label12. An empty Tid means no row is loaded, so a new row is inserted; otherwise the
    ''' row with that ser_id is updated.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sid As String = Tid.Text
        Dim staffname As String = Combostaff.Text
        Dim mid As String = Combomember.Text
        Dim mname As String = TextBoxname.Text
        Dim mlname As String = lmane.Text
        Dim serdated As String = Datesta.Text
        Dim expiry As Date = TextBoxup.Value
        Dim ser_typex As String = Label4.Text
        Dim price As String = Label9.Text
        Dim serprice As String = Label12.Text
        Dim paydate As String = Datepay.Text
        ' DateAdd keeps the day of the month where it can and otherwise uses the month's last day,
        ' so the 31st followed by a 30-day month becomes the 30th.
        Dim newexpiry As Date = DateAdd("m", 1, expiry)

        Dim cmd As OleDbCommand
        If String.IsNullOrEmpty(sid) Then
            Dim sql As String
            sql = "insert into Service(staff_name,mem_id,mem_name,mem_lname,ser_tye,ser_sdate,ser_edate,ser_price,pay_date,price)"
            sql = sql & "values (@staff_name,@mem_id,@mem_name,@mem_lname,@ser_tye,@ser_sdate,@ser_edate,@ser_price,@pay_date,@price)"
            cmd = New OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE Service SET staff_name=@staff_name,mem_id=@mem_id,mem_name=@mem_name,mem_lname=@mem_lname,ser_tye=@ser_tye,ser_sdate=@ser_sdate,ser_edate=@ser_edate,ser_price=@ser_price,pay_date=@pay_date,price=@price"
            sql = sql & " WHERE ser_id=@ser_id"
            cmd = New OleDbCommand(sql, _conn)
        End If

        ' OleDb binds parameters by position, not by name, so they must be added in the same order
        ' as the placeholders appear in the SQL text.
        cmd.Parameters.AddWithValue("@staff_name", staffname)
        cmd.Parameters.AddWithValue("@mem_id", mid)
        cmd.Parameters.AddWithValue("@mem_name", mname)
        cmd.Parameters.AddWithValue("@mem_lname", mlname)
        cmd.Parameters.AddWithValue("@ser_tye", ser_typex)
        cmd.Parameters.AddWithValue("@ser_sdate", serdated)
        cmd.Parameters.AddWithValue("@ser_edate", dateInsql(newexpiry))
        cmd.Parameters.AddWithValue("@ser_price", serprice)
        cmd.Parameters.AddWithValue("@pay_date", paydate)
        cmd.Parameters.AddWithValue("@price", price)
        ' @ser_id is added last so that, in the UPDATE, it lines up with the WHERE placeholder
        ' that follows the ten SET values.
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@ser_id", sid)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Rerunning the load handler refreshes the grid with all rows and clears the textboxes.
        fmupdatefit_Load(Me, New EventArgs)
    End Sub
    ''' <summary>
    ''' Follows the same save path as Button1_Click but for the yearly service, with values from
    ''' Label8, Label10 and Label13. Any change to one handler's SQL or parameter order has to be
    ''' repeated in the other.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sid As String = Tid.Text
        Dim staffname As String = Combostaff.Text
        Dim mid As String = Combomember.Text
        Dim mname As String = TextBoxname.Text
        Dim mlname As String = lmane.Text
        Dim serdated As String = Datesta.Text
        Dim expiry As Date = TextBoxup.Value
        Dim ser_typex As String = Label8.Text
        Dim price As String = Label10.Text
        Dim serprice As String = Label13.Text
        Dim paydate As String = Datepay.Text
        ' Adding a year to the 29th of February gives the 28th of February of the next year,
        ' because DateAdd falls back to the last valid day.
        Dim newexpiry As Date = DateAdd("yyyy", 1, expiry)
        Dim cmd As OleDbCommand
        If String.IsNullOrEmpty(sid) Then
            Dim sql As String
            sql = "insert into Service(staff_name,mem_id,mem_name,mem_lname,ser_tye,ser_sdate,ser_edate,ser_price,pay_date,price)"
            sql = sql & "values (@staff_name,@mem_id,@mem_name,@mem_lname,@ser_tye,@ser_sdate,@ser_edate,@ser_price,@pay_date,@price)"
            cmd = New OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE Service SET staff_name=@staff_name,mem_id=@mem_id,mem_name=@mem_name,mem_lname=@mem_lname,ser_tye=@ser_tye,ser_sdate=@ser_sdate,ser_edate=@ser_edate,ser_price=@ser_price,pay_date=@pay_date,price=@price"
            sql = sql & " WHERE ser_id=@ser_id"
            cmd = New OleDbCommand(sql, _conn)
        End If

        cmd.Parameters.AddWithValue("@staff_name", staffname)
        cmd.Parameters.AddWithValue("@mem_id", mid)
        cmd.Parameters.AddWithValue("@mem_name", mname)
        cmd.Parameters.AddWithValue("@mem_lname", mlname)
        cmd.Parameters.AddWithValue("@ser_tye", ser_typex)
        cmd.Parameters.AddWithValue("@ser_sdate", serdated)
        cmd.Parameters.AddWithValue("@ser_edate", dateInsql(newexpiry))
        cmd.Parameters.AddWithValue("@ser_price", serprice)
        cmd.Parameters.AddWithValue("@pay_date", paydate)
        cmd.Parameters.AddWithValue("@price", price)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@ser_id", sid)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        fmupdatefit_Load(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' keyword is untyped, and an empty or Nothing value returns every row.
    ''' </summary>
    Private Sub listdata(ByVal keyword)
        ' The 1=1 condition gives a WHERE clause that is always valid, so the optional filter can
        ' be appended starting with "and".
        Dim sql As String = "SELECT * FROM Service where 1=1 "

        If Not String.IsNullOrEmpty(keyword) Then
            sql = sql & " and (mem_name like @keyword1 or mem_id like @keyword2) "
        End If
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' The keyword is bound twice because each positional placeholder needs its own
            ' parameter. The % wildcards make it a substring match on either field, so searching
            ' 12 matches any mem_id containing 12.
            da.SelectCommand.Parameters.AddWithValue("@keyword1", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@keyword2", "%" & keyword & "%")
        End If
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        Datasre.DataSource = dt
    End Sub
    ''' <summary>
    ''' Reads the clicked row's ser_id from the grid and queries the table again, instead of copying
    ''' the grid's cells. Filling Tid here is what sends the next save down the update branch.
    ''' </summary>
    Private Sub Datasre_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datasre.CellClick
        Dim row As Integer = Datasre.CurrentRow.Index
        Dim id = Datasre.Item("ser_id", row).Value
        Dim sql As String = "SELECT * FROM Service WHERE ser_id=@ser_id"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@ser_id", id)
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            Tid.Text = dt.Rows(0)("ser_id")
            Combostaff.Text = dt.Rows(0)("staff_name")
            Combomember.Text = dt.Rows(0)("mem_id")
            TextBoxname.Text = dt.Rows(0)("mem_name")
            lmane.Text = dt.Rows(0)("mem_lname")
            Combotye.Text = dt.Rows(0)("ser_tye")
            Datesta.Text = dt.Rows(0)("ser_sdate")
            ' TextBoxup receives the stored end date, which is the base date that both save
            ' buttons extend.
            TextBoxup.Value = dt.Rows(0)("ser_edate")
            ComboBox2.Text = dt.Rows(0)("ser_price")
            Datepay.Text = dt.Rows(0)("pay_date")
            ComboBox2.Text = dt.Rows(0)("price")

        End If
    End Sub
    ''' <summary>
    ''' Relists all rows and clears the textboxes without calling ConnectDatabase again.
    ''' </summary>
    Private Sub Buttoncar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoncar.Click
        Dim sql As String = "SELECT * FROM Service"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, _conn)
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        Datasre.DataSource = dt
        resetForm()
    End Sub
    Private Sub Buttonremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonremove.Click
        ' Exits when no grid row is selected, so nothing is deleted.
        If Datasre.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = Datasre.CurrentRow.Index
        Dim id As Object = Datasre.Item("ser_id", row).Value
        Dim cmd As OleDbCommand
        ' DELETE * FROM is the Access form of the statement. Only the row whose ser_id matches the
        ' selected grid row is removed.
        Dim sql As String = "DELETE * FROM Service WHERE ser_id=@ser_id"
        cmd = New OleDbCommand(sql, _conn)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@ser_id", id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()

        MessageBox.Show("ลบข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        fmupdatefit_Load(Me, New EventArgs)
    End Sub
    Private Sub resetForm()
        ' Only TextBox controls placed directly in GroupBox1 are cleared. Combo boxes, labels and
        ' date pickers keep their values, and controls nested inside other containers are not
        ' reached.
        For Each ctrl As Control In Me.GroupBox1.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Surrounding spaces are trimmed, so a blank search shows all rows.
        Dim keyword As String = Textsh.Text.Trim
        listdata(keyword)
    End Sub
End Class
