''' <summary>
''' Keeps records in the bin_pay table of an Access database. The grid lists the rows, clicking a
''' row loads it into the text boxes, and the save button inserts or updates a row from those boxes.
''' A combo box bound to the Service table copies a chosen service's details into the same boxes,
''' ready to save as a new record. Each save or delete reruns the Load handler, which reconnects,
''' refreshes the grid and combo, and clears the boxes. Most queries share _conn, so ConnectDatabase
''' must run first, while pay opens a connection of its own.
''' </summary>
Public Class fmbin

    Private Sub fmbin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConnectDatabase runs first because listdata and the later queries all go through _conn.
        Call ConnectDatabase()
        Call listdata()
        Call pay()
        ' resetForm runs last so the boxes start empty, even if binding the combo has just filled
        ' them through Combomem_SelectedIndexChanged.
        Call resetForm()

    End Sub

    Private Sub Buttonsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonsave.Click
        Dim cmd As OleDb.OleDbCommand
        Dim sid As String, mname, lname, dstr, tye, lsname, date2, price, staff, pay As String
        sid = tid.Text
        mname = Textname.Text
        lname = Textlname.Text
        tye = Texttye.Text
        dstr = date1.Text
        price = Textpice.Text
        date2 = Datecount.Text
        staff = TextBox1.Text
        lsname = TextBoxl.Text
        pay = TextBox2.Text
        ' An empty tid means no grid row was picked, so a new row is inserted; otherwise the row
        ' with that bin_id is updated.
        If String.IsNullOrEmpty(sid) Then
            Dim SqlA As String
            SqlA = "insert into bin_pay(memname,memlname,tyeserviec,datastr,pice,datebin,staffname,memlsname,pay)"
            SqlA &= "values (@memname,@memlname,@tyeserviec,@datastr,@pice,@datebin,@staffname,@memlsname,@pay)"
            cmd = New OleDb.OleDbCommand(SqlA, _conn)
        Else

            Dim SqlM As String
            SqlM = "UPDATE bin_pay SET memname=@memname,memlname=@memlname,tyeserviec=@tyeserviec,datastr=@datastr,pice=@pice,datebin=@datebin,staffname=@staffname,memlsname=@memlsname,pay=@pay"
            SqlM &= " WHERE bin_id=@bin_id"
            cmd = New OleDb.OleDbCommand(SqlM, _conn)

        End If
        ' OLE DB binds parameters by position, not by name, so these must be added in the same
        ' order as the placeholders in both SQL strings.
        cmd.Parameters.AddWithValue("@memname", mname)
        cmd.Parameters.AddWithValue("@memlname", lname)
        cmd.Parameters.AddWithValue("@tyeserviec", tye)
        cmd.Parameters.AddWithValue("@datastr", dstr)
        cmd.Parameters.AddWithValue("@pice", price)
        cmd.Parameters.AddWithValue("@datebin", date2)
        cmd.Parameters.AddWithValue("@staffname", staff)
        cmd.Parameters.AddWithValue("@memlsname", lsname)
        cmd.Parameters.AddWithValue("@pay", pay)
        Dim param As System.Data.OleDb.OleDbParameter
        ' @bin_id is added last to match the position of the WHERE placeholder at the end of the
        ' UPDATE.
        param = cmd.Parameters.AddWithValue("@bin_id", sid)
        param.SourceVersion = DataRowVersion.Original

        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Reruns the Load handler to reconnect, reload the grid and combo, and clear the boxes.
        Call fmbin_Load(Me, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Binds the combo to every Service row, both showing and returning ser_id. The connection can
    ''' be closed as soon as Fill returns because the DataTable keeps its rows.
    ''' </summary>
    Private Sub pay()
        Dim conn As New OleDb.OleDbConnection
        Dim da As New OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim cmd As OleDb.OleDbCommand
        Dim constr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        conn.ConnectionString = constr
        conn.Open()
        Dim sql As String = "SELECT * FROM Service"
        cmd = New OleDb.OleDbCommand
        With cmd
            .Connection = conn
            .CommandText = sql
            .CommandType = CommandType.Text
        End With
        da.SelectCommand = cmd
        da.Fill(ds)
        Dim dt As DataTable = ds.Tables(0)
        da = Nothing
        conn.Close()
        conn = Nothing
        Combomem.DataSource = dt
        Combomem.DisplayMember = "ser_id"
        Combomem.ValueMember = "ser_id"
    End Sub

    Private Sub Combomem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combomem.SelectedIndexChanged
        ' IsNumeric skips selected values that are not numbers, such as the DataRowView a combo
        ' can report while its binding is still being set up.
        If IsNumeric(Combomem.SelectedValue) Then
            Dim sqlSS = "SELECT * FROM Service WHERE ser_id=@ser_id"
            Dim da As New OleDb.OleDbDataAdapter(sqlSS, _conn)
            da.SelectCommand.Parameters.AddWithValue("@ser_id", Combomem.SelectedValue)
            Dim dt As New DataTable()
            da.Fill(dt)
            ' Datecount and tid are not touched here, so whether the next save inserts or updates
            ' depends on what tid already holds.
            If dt.Rows.Count > 0 Then

                Textname.Text = dt.Rows(0).Item("mem_id")
                Textlname.Text = dt.Rows(0).Item("mem_name")
                TextBoxl.Text = dt.Rows(0).Item("mem_lname")
                Texttye.Text = dt.Rows(0).Item("ser_tye")
                date1.Text = dt.Rows(0).Item("pay_date")
                Textpice.Text = dt.Rows(0).Item("ser_price")
                TextBox1.Text = dt.Rows(0).Item("staff_name")
                TextBox2.Text = dt.Rows(0).Item("price")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills a fresh table with all bin_pay rows and binds it to the grid, replacing the previous
    ''' source.
    ''' </summary>
    Private Sub listdata()
        Dim SqlT As String = "SELECT * FROM bin_pay"
        Dim da As New OleDb.OleDbDataAdapter(SqlT, _conn)
        Dim dt As New DataTable()

        da.Fill(dt)
        DataGridView1.DataSource = dt
    End Sub

    ''' <summary>
    ''' Only TextBox controls placed directly in Panel1 are cleared; boxes nested in other
    ''' containers, or outside the panel, keep their text.
    ''' </summary>
    Private Sub resetForm()
        Dim ctrl As Control
        For Each ctrl In Panel1.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = vbNullString
            End If
        Next
    End Sub

   
    ''' <summary>
    ''' Deletes the bin_pay row whose bin_id is in the grid's current row, with no confirmation,
    ''' then reloads everything.
    ''' </summary>
    Private Sub Buttonremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonremove.Click
        ' With an empty grid CurrentRow is Nothing, and there is nothing to remove.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim currentIndex As Integer = DataGridView1.CurrentRow.Index
        Dim cellValue As Object = DataGridView1.Item("bin_id", currentIndex).Value
        Dim cmd As OleDb.OleDbCommand
        Dim SqlD As String = "DELETE * FROM bin_pay WHERE bin_id=@bin_id"
        cmd = New OleDb.OleDbCommand(SqlD, _conn)
        Dim param As System.Data.OleDb.OleDbParameter
        param = cmd.Parameters.AddWithValue("@bin_id", cellValue)
        param.SourceVersion = DataRowVersion.Original

        cmd.ExecuteNonQuery()
        Call fmbin_Load(Me, New System.EventArgs)
    End Sub

    Private Sub Buttoncar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoncar.Click
        Call resetForm()
    End Sub

    ''' <summary>
    ''' Takes bin_id from the current row rather than from e, queries the database for that row
    ''' again, and fills every box including tid, so the next save becomes an update.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim currentIndex As Integer = DataGridView1.CurrentRow.Index
        Dim cellValue As Object = DataGridView1.Item("bin_id", currentIndex).Value
        Dim SqlG As String = "SELECT * FROM bin_pay WHERE bin_id=@bin_id"
        Dim da As New OleDb.OleDbDataAdapter(SqlG, _conn)
        da.SelectCommand.Parameters.AddWithValue("@bin_id", cellValue)
        Dim dt As New DataTable()

        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            tid.Text = dt.Rows(0).Item("bin_id")
            Textname.Text = dt.Rows(0).Item("memname")
            Textlname.Text = dt.Rows(0).Item("memlname")
            Texttye.Text = dt.Rows(0).Item("tyeserviec")
            date1.Text = dt.Rows(0).Item("datastr")
            Textpice.Text = dt.Rows(0).Item("pice")
            Datecount.Text = dt.Rows(0).Item("datebin")
            TextBox1.Text = dt.Rows(0).Item("staffname")
            TextBoxl.Text = dt.Rows(0).Item("memlsname")
            TextBox2.Text = dt.Rows(0).Item("pay")
        End If
    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Formbin.Show()
    End Sub

    Private Sub backmenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Hides this form rather than closing it, so its controls keep their contents.
        Fmservice.Show()
        Me.Hide()

    End Sub

    Private Sub tid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tid.TextChanged

    End Sub
End Class
