''' <summary>
''' Windows form for keeping records in the Service table. On load it runs ConnectDatabase, clears
''' the text boxes, fills the grid and binds the staff and member combo boxes. Clicking a grid row
''' copies that record into the editing controls, and Save then either inserts a new row or updates
''' that one, depending on whether Tid is blank. Grid queries and save/delete commands go through
''' the shared _conn. The two combo loaders open their own short-lived connection. Every save or
''' delete calls the load routine again, so the grid and combos are refreshed.
''' </summary>
Public Class Fmservice

    Private Sub Fmservice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ConnectDatabase runs before listdata because listdata and the later handlers query
        ' through _conn rather than opening their own connection.
        ConnectDatabase()
        resetForm()
        listdata("")
        staffnames()
        membernames()
    End Sub
    ''' <summary>
    ''' Only TextBox children of GroupBox1 are cleared; combo boxes and date pickers keep their
    ''' values. If Tid is one of those text boxes, clearing it is what makes the next Save an insert
    ''' instead of an update.
    ''' </summary>
    Private Sub resetForm()
        For Each k As Control In GroupBox1.Controls
            If TypeOf k Is TextBox Then
                k.Text = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' OleDb binds the ? placeholders by position, so the two parameters must be added in the order
    ''' mem_name then mem_id. Their names are ignored. For keyword "12", both get "%12%" and a row
    ''' matches if either column contains "12". A Nothing or empty keyword leaves only "where 1=1"
    ''' and returns every row.
    ''' </summary>
    Private Sub listdata(ByVal keyword)
        Dim str As String
        str = "SELECT * FROM Service where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            str &= " and (mem_name like ? or mem_id like ?) "
        End If
        Dim da As New OleDb.OleDbDataAdapter(str, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            da.SelectCommand.Parameters.AddWithValue("@mem_name", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@mem_id", "%" & keyword & "%")
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        Datasre.DataSource = dt
    End Sub

    Private Sub backmenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fmmenuservice.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A blank Tid means a new record (insert). Otherwise the record whose ser_id equals Tid is
    ''' updated. All values are passed as the controls' text.
    ''' </summary>
    Private Sub Buttonsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonsave.Click
        '"ser_id"Tid".text"
        '"staff_name"Combostaff.text
        '"mem_id"Combomember.text
        '"mem_name"TextBoxname.text
        '"mem_lname"lmane .text
        '"ser_tye"Combotye.text
        '"ser_sdate"Datesta.text
        '"ser_edate"Dateend.text
        '"ser_price"ComboBox2.text
        '"pay_date"Datepay.text
        '"price"TextBox2.text

        Dim id As String = Tid.Text
        Dim staffname As String = Combostaff.Text
        Dim memid As String = Combomember.Text
        Dim mname As String = TextBoxname.Text
        Dim mlname As String = lmane.Text
        Dim sertype As String = Combotye.Text
        Dim startdate As String = Datesta.Text
        Dim enddate As String = Dateend.Text
        Dim serprice As String = ComboBox2.Text
        Dim paydate As String = Datepay.Text
        Dim price As String = TextBox2.Text
        Dim com As OleDb.OleDbCommand
        If String.IsNullOrEmpty(id) Then
            Dim sql As String = "insert into Service(staff_name,mem_id,mem_name,mem_lname,ser_tye,ser_sdate,ser_edate,ser_price,pay_date,price)"
            sql &= "values (@staff_name,@mem_id,@mem_name,@mem_lname,@ser_tye,@ser_sdate,@ser_edate,@ser_price,@pay_date,@price)"
            com = New OleDb.OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE Service SET staff_name=@staff_name,mem_id=@mem_id,mem_name=@mem_name,mem_lname=@mem_lname,ser_tye=@ser_tye,ser_sdate=@ser_sdate,ser_edate=@ser_edate,ser_price=@ser_price,pay_date=@pay_date,price=@price"
            sql &= " WHERE ser_id=@ser_id"
            com = New OleDb.OleDbCommand(sql, _conn)
        End If
        ' These parameters are matched positionally, so their order must stay exactly that of the
        ' column list in both SQL strings.
        com.Parameters.AddWithValue("@staff_name", staffname)
        com.Parameters.AddWithValue("@mem_id", memid)
        com.Parameters.AddWithValue("@mem_name", mname)
        com.Parameters.AddWithValue("@mem_lname", mlname)
        com.Parameters.AddWithValue("@ser_tye", sertype)
        com.Parameters.AddWithValue("@ser_sdate", startdate)
        com.Parameters.AddWithValue("@ser_edate", enddate)
        com.Parameters.AddWithValue("@ser_price", serprice)
        com.Parameters.AddWithValue("@pay_date", paydate)
        com.Parameters.AddWithValue("@price", price)
        ' ser_id is added last because in the UPDATE its placeholder is the final one, in the
        ' WHERE clause.
        Dim param As OleDb.OleDbParameter = com.Parameters.AddWithValue("@ser_id", id)
        param.SourceVersion = DataRowVersion.Original
        com.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Calling the load handler again reconnects, clears the text boxes, reloads the grid and
        ' rebinds both combos, so the saved row shows up.
        Fmservice_Load(Me, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens a separate connection, copies the whole staff table into a DataSet and closes the
    ''' connection before binding. The filled DataTable stays usable after the close. The combo
    ''' shows staff_f_name, and its SelectedValue is staff_id.
    ''' </summary>
    Private Sub staffnames()
        Dim strConnection As String
        Dim objConn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim objAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim objTable As DataTable
        Dim strSQL As String
        Dim objCmd As OleDb.OleDbCommand

        strConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        objConn.ConnectionString = strConnection
        objConn.Open()

        strSQL = "SELECT * FROM staff"
        objCmd = New OleDb.OleDbCommand
        With objCmd

            .Connection = objConn
            .CommandText = strSQL
            .CommandType = CommandType.Text

        End With

        objAdapter.SelectCommand = objCmd
        objAdapter.Fill(objDS)
        objTable = objDS.Tables(0)
        objAdapter = Nothing
        objConn.Close()
        objConn = Nothing
        Combostaff.DataSource = objTable
        Combostaff.DisplayMember = "staff_f_name"
        Combostaff.ValueMember = "staff_id"
    End Sub
    ''' <summary>
    ''' Same pattern as staffnames, for the member table. Setting DataSource before ValueMember
    ''' fires Combomember_SelectedIndexChanged while SelectedValue is still a row object, not an id,
    ''' which is why that handler checks IsNumeric first.
    ''' </summary>
    Private Sub membernames()
        Dim strConnection As String
        Dim objConn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim objAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim objTable As DataTable
        Dim strSQL As String
        Dim objCmd As OleDb.OleDbCommand

        strConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        objConn.ConnectionString = strConnection
        objConn.Open()

        strSQL = "SELECT * FROM member"
        objCmd = New OleDb.OleDbCommand
        With objCmd

            .Connection = objConn
            .CommandText = strSQL
            .CommandType = CommandType.Text

        End With

        objAdapter.SelectCommand = objCmd
        objAdapter.Fill(objDS)
        objTable = objDS.Tables(0)
        objAdapter = Nothing
        objConn.Close()
        objConn = Nothing
        Combomember.DataSource = objTable
        Combomember.DisplayMember = "mem_id2"
        Combomember.ValueMember = "mem_id"
    End Sub

    ''' <summary>
    ''' The clicked row only supplies ser_id. The record is read again from the database, so the
    ''' editing fields get the stored values rather than what the grid shows.
    ''' </summary>
    Private Sub Datasre_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datasre.CellClick
        Dim i As Integer = Datasre.CurrentRow.Index
        Dim id As Object = Datasre("ser_id", i).Value
        Dim str As String
        str = "SELECT * FROM Service WHERE ser_id=?"
        Dim da As New OleDb.OleDbDataAdapter(str, _conn)
        da.SelectCommand.Parameters.AddWithValue("@ser_id", id)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            ' Filling Tid switches the next Save to an update of this record.
            Tid.Text = dt.Rows(0).Item("ser_id")
            Combostaff.Text = dt.Rows(0).Item("staff_name")
            ' Setting the member combo's text can change its selection, which refills the name and
            ' start date fields from the member table. The assignments that follow then overwrite
            ' those fields with the values saved in the service record.
            Combomember.Text = dt.Rows(0).Item("mem_id")
            TextBoxname.Text = dt.Rows(0).Item("mem_name")
            lmane.Text = dt.Rows(0).Item("mem_lname")
            Combotye.Text = dt.Rows(0).Item("ser_tye")
            Datesta.Text = dt.Rows(0).Item("ser_sdate")
            Dateend.Text = dt.Rows(0).Item("ser_edate")
            ComboBox2.Text = dt.Rows(0).Item("ser_price")
            Datepay.Text = dt.Rows(0).Item("pay_date")
            TextBox2.Text = dt.Rows(0).Item("price")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row by its ser_id, with no confirmation, then reloads the form
    ''' the same way Save does.
    ''' </summary>
    Private Sub Buttonremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonremove.Click
        If Datasre.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = Datasre.CurrentRow.Index
        Dim id As Object = Datasre("ser_id", i).Value
        Dim com As OleDb.OleDbCommand

        Dim str As String
        str = "DELETE * FROM Service WHERE ser_id=?"
        com = New OleDb.OleDbCommand(str, _conn)
        Dim param As OleDb.OleDbParameter = com.Parameters.AddWithValue("@ser_id", id)
        param.SourceVersion = DataRowVersion.Original
        com.ExecuteNonQuery()
        Fmservice_Load(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Shows every service row again, like listdata(""), and clears the text boxes without
    ''' reconnecting or rebinding the combos.
    ''' </summary>
    Private Sub Buttoncar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoncar.Click
        Dim str As String
        str = "SELECT * FROM Service"
        Dim da As New OleDb.OleDbDataAdapter(str, _conn)
        Dim dt As New DataTable
        da.Fill(dt)
        Datasre.DataSource = dt
        resetForm()
    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub


    ''' <summary>
    ''' When a member with mem_id 5 is selected, the query becomes WHERE mem_id=5. Its first name,
    ''' last name and mem_start then go into the name fields and the start date. If no row matches,
    ''' the fields are left unchanged.
    ''' </summary>
    Private Sub Combomember_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combomember.SelectedIndexChanged
        If IsNumeric(Combomember.SelectedValue) Then
            Dim id As String = Combomember.SelectedValue.ToString()
            Dim sql As String = "SELECT * FROM member WHERE mem_id=" & id & "  "
            Dim da As New OleDb.OleDbDataAdapter(sql, _conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                TextBoxname.Text = dt.Rows(0).Item("mem_f_name")
                lmane.Text = dt.Rows(0).Item("mem_l_name")
                Datesta.Text = dt.Rows(0).Item("mem_start")
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fmbin.Show()
    End Sub

    ''' <summary>
    ''' The search text is trimmed, so an all-blank entry becomes empty and listdata returns every
    ''' row.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim keyword As String = Textsh.Text.Trim

        listdata(keyword)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        fmupdatefit.Show()
    End Sub
End Class
