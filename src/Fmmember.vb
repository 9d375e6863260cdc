' Manages member records in an OleDb database from one form: a grid lists rows, clicking a row
' fills the edit fields, and buttons save, delete, search or list and clear. Every query runs over
' the shared connection _conn, which Fmmember_Load sets up through ConnectDatabase before listing.
' Whether a save inserts or updates depends only on whether the id text box is empty. After each
' save or delete the load handler runs again, so ConnectDatabase is called again, the text boxes
' are cleared and the grid shows every member.
Imports System.Data.OleDb

Public Class Fmmember
    ''' <summary>
    ''' The order matters: the connection must be set up before listdata fills the grid, and the
    ''' empty keyword makes listdata return every member.
    ''' </summary>
    Private Sub Fmmember_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        listdata("")
    End Sub
    ''' <summary>
    ''' Fills the edit fields from the first row of the unfiltered member table, so which member
    ''' appears depends on the row order the database returns.
    ''' </summary>
    Private Sub searcdata()
        Dim sql As String = "SELECT * FROM member"
        Dim da As New OleDbDataAdapter(sql, _conn)
        Dim dt As New DataTable()
        da.Fill(dt)
        If (dt.Rows.Count > 0) Then
            Textmid.Text = dt.Rows(0).Item("mem_id")
            Textmname.Text = dt.Rows(0).Item("mem_f_name")
            Textmlname.Text = dt.Rows(0).Item("mem_l_name")
            Textwing.Text = dt.Rows(0).Item("mem_weight")
            Texttall.Text = dt.Rows(0).Item("mem_height")
            Textpppid.Text = dt.Rows(0).Item("mem_id_card")
            Combogen.Text = dt.Rows(0).Item("mem_gender")
            Textmaddress.Text = dt.Rows(0).Item("mem_address")
            Textmtell.Text = dt.Rows(0).Item("mem_tel")
        End If
    End Sub

    Private Sub Bsaver3_Click(sender As Object, e As EventArgs) Handles Bsaver3.Click
        Dim id = Textmid.Text
        Dim f_name = Textmname.Text
        Dim l_name = Textmlname.Text
        Dim weight = Textwing.Text
        Dim height = Texttall.Text
        Dim id_card = Textpppid.Text
        Dim gender = Combogen.Text
        Dim address = Textmaddress.Text
        Dim tel = Textmtell.Text
        Dim bday = Datebay.Text
        Dim email = TextBoxemail.Text
        Dim start = Datesta.Text
        Dim memid = Textmemid.Text
        Dim cmd As OleDbCommand

        ' An empty id means a new record, so the INSERT leaves mem_id out of its column list;
        ' otherwise the shown id picks the row to update.
        If String.IsNullOrEmpty(id) Then
            Dim sql As String = "insert into member(mem_f_name,mem_l_name,mem_weight,mem_height,mem_id_card,mem_gender,mem_address,mem_tel,mem_bday,mem_email,mem_start,mem_id2)"
            sql &= "values (@mem_f_name,@mem_l_name,@mem_weight,@mem_height,@mem_id_card,@mem_gender,@mem_address,@mem_tel,@mem_bday,@mem_email,@mem_start,@mem_id2)"
            cmd = New OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE member SET mem_f_name=@mem_f_name,mem_l_name=@mem_l_name,mem_weight=@mem_weight,mem_height=@mem_height,mem_id_card=@mem_id_card,mem_gender=@mem_gender,mem_address=@mem_address,mem_tel=@mem_tel,mem_bday=@mem_bday,mem_email=@mem_email,mem_start=@mem_start,mem_id2=@mem_id2"
            sql &= " WHERE mem_id=@mem_id"
            cmd = New OleDbCommand(sql, _conn)
        End If
        ' OleDb binds parameters by position rather than by name, so values must be added in the
        ' order their placeholders appear; for the UPDATE, @mem_id comes last to match the WHERE
        ' clause at the end of the SQL.
        cmd.Parameters.AddWithValue("@mem_f_name", f_name)
        cmd.Parameters.AddWithValue("@mem_l_name", l_name)
        cmd.Parameters.AddWithValue("@mem_weight", weight)
        cmd.Parameters.AddWithValue("@mem_height", height)
        cmd.Parameters.AddWithValue("@mem_id_card", id_card)
        cmd.Parameters.AddWithValue("@mem_gender", gender)
        cmd.Parameters.AddWithValue("@mem_address", address)
        cmd.Parameters.AddWithValue("@mem_tel", tel)
        cmd.Parameters.AddWithValue("@mem_bday", bday)
        cmd.Parameters.AddWithValue("@mem_email", email)
        cmd.Parameters.AddWithValue("@mem_start", start)
        cmd.Parameters.AddWithValue("@mem_id2", memid)
        With cmd.Parameters.AddWithValue("@mem_id", id)
            .SourceVersion = DataRowVersion.Original
        End With

        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว",
                        "ยืนยันข้อมูล",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.None)

        ' Reruns the load handler to clear the text boxes and refresh the grid with the saved
        ' change.
        Fmmember_Load(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' Clears only TextBox controls directly inside GroupBox1; a ComboBox or any other control type
    ''' keeps its value.
    ''' </summary>
    Private Sub resetForm()
        For Each ctr As Control In Me.GroupBox1.Controls
            If TypeOf ctr Is TextBox Then ctr.Text = vbNullString
        Next
    End Sub
    Private Sub listdata(keyword)
        ' The always-true 1=1 lets the optional keyword filter be appended with a plain AND.
        Dim sql As String = "SELECT * FROM member where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            sql = sql & " and (mem_f_name like @kw1 or mem_id2 like @kw2) "
        End If
        Dim da As New OleDbDataAdapter(sql, _conn)
        ' Both placeholders get the same wrapped value, because positional binding needs one value
        ' per placeholder; for keyword "ab" each becomes "%ab%", matching first names or mem_id2
        ' values that contain "ab".
        If Not String.IsNullOrEmpty(keyword) Then
            da.SelectCommand.Parameters.AddWithValue("@kw1", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@kw2", "%" & keyword & "%")
        End If
        Dim dt As New DataTable()

        da.Fill(dt)
        Dmem.DataSource = dt
    End Sub

    ''' <summary>
    ''' Reads only the mem_id from the clicked grid row and reloads that member's full record from
    ''' the database, so the fields show stored values rather than the grid's copy.
    ''' </summary>
    Private Sub Dmem_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dmem.CellClick
        If Dmem.CurrentRow Is Nothing Then Exit Sub
        Dim line_number As Integer
        line_number = Dmem.CurrentRow.Index
        Dim id = Dmem.Item("mem_id", line_number).Value
        Dim sql As String = "SELECT * FROM member WHERE mem_id=@mem_id"
        Dim da As New OleDbDataAdapter(sql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@mem_id", id)
        Dim dt As New DataTable()
        da.Fill(dt)
        If (dt.Rows.Count > 0) Then
            Textmid.Text = dt.Rows(0).Item("mem_id")
            Textmname.Text = dt.Rows(0).Item("mem_f_name")
            Textmlname.Text = dt.Rows(0).Item("mem_l_name")
            Textwing.Text = dt.Rows(0).Item("mem_weight")
            Texttall.Text = dt.Rows(0).Item("mem_height")
            Textpppid.Text = dt.Rows(0).Item("mem_id_card")
            Combogen.Text = dt.Rows(0).Item("mem_gender")
            Textmaddress.Text = dt.Rows(0).Item("mem_address")
            Textmtell.Text = dt.Rows(0).Item("mem_tel")
            Datebay.Text = dt.Rows(0).Item("mem_bday")
            TextBoxemail.Text = dt.Rows(0).Item("mem_email")
            Datesta.Text = dt.Rows(0).Item("mem_start")
            Textmemid.Text = dt.Rows(0).Item("mem_id2")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the member whose row is currently selected in the grid, with no confirmation, then
    ''' reloads the form.
    ''' </summary>
    Private Sub Bremove3_Click(sender As Object, e As EventArgs) Handles Bremove3.Click
        If Dmem.CurrentRow Is Nothing Then Exit Sub
        Dim line_number As Integer
        line_number = Dmem.CurrentRow.Index
        Dim id = Dmem.Item("mem_id", line_number).Value
        Dim cmd As OleDbCommand
        Dim sql As String = "DELETE * FROM member WHERE mem_id=@mem_id"
        cmd = New OleDbCommand(sql, _conn)
        With cmd.Parameters.AddWithValue("@mem_id", id)
            .SourceVersion = DataRowVersion.Original
        End With
        cmd.ExecuteNonQuery()
        Fmmember_Load(Me, New System.EventArgs)
    End Sub

    Private Sub Dmem_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dmem.CellContentClick

    End Sub

    ''' <summary>
    ''' Relists every member and clears the text boxes, so an id box inside GroupBox1 is blanked and
    ''' the next save inserts.
    ''' </summary>
    Private Sub Badd3_Click(sender As Object, e As EventArgs) Handles Badd3.Click

        Dim sql As String = "SELECT * FROM member"
        Dim da As New OleDbDataAdapter(sql, _conn)
        Dim dt As New DataTable()

        da.Fill(dt)
        Dmem.DataSource = dt
        resetForm()
    End Sub

    Private Sub backmenudata_Click(sender As Object, e As EventArgs)
        My.Forms.fmmenudata.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The keyword is trimmed, so a blank or space-only search lists all members.
    ''' </summary>
    Private Sub Buttonsacerh_Click(sender As Object, e As EventArgs) Handles Buttonsacerh.Click
        Dim keyword = Textsacrh.Text.Trim
        listdata(keyword)
    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
    End Sub
End Class
