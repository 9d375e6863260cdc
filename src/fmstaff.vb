Imports System.Data.OleDb

Public Class fmstaff
    ''' <summary>
    ''' Runs connect, clear and list in that order. The save and delete handlers also call it
    ''' directly to refresh the screen.
    ''' </summary>
    Private Sub fmstaff_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        listdata()
    End Sub

    ''' <summary>
    ''' Reads every staff row into a new DataTable and binds it to the grid, replacing whatever the
    ''' grid showed before.
    ''' </summary>
    Private Sub listdata()

        Dim strSQL As String

        strSQL = "SELECT * FROM staff"

        Dim da As New OleDbDataAdapter(strSQL, _conn)
        Dim dt As New DataTable
        da.Fill(dt)

        GDst.DataSource = dt

    End Sub

    ''' <summary>
    ''' Loads all staff rows but copies only the first row's fields into the edit boxes. Nothing is
    ''' copied when the table is empty, and id_staff is not filled here.
    ''' </summary>
    Private Sub searcdata()
        Dim strsql As String
        strsql = "SELECT * FROM staff"
        Dim da As New OleDbDataAdapter(strsql, _conn)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            Texts_id.Text = dt.Rows(0).Item("staff_id")
            Texts_user.Text = dt.Rows(0).Item("staf_user")
            Texts_pass.Text = dt.Rows(0).Item("staff_pass")
            Textsname.Text = dt.Rows(0).Item("staff_f_name")
            Textslname.Text = dt.Rows(0).Item("staff_l_name")
            Combogen.Text = dt.Rows(0).Item("staff_gender")
            Textsaddress.Text = dt.Rows(0).Item("staff_address")
            Textstell.Text = dt.Rows(0).Item("staff_tel")
        End If

    End Sub

    ''' <summary>
    ''' An empty Texts_id means a new record, so an INSERT runs. Any other value, say "5", runs an
    ''' UPDATE limited to WHERE staff_id=5.
    ''' </summary>
    Private Sub saves2_Click(sender As Object, e As EventArgs) Handles saves2.Click

        Dim id As String
        id = Texts_id.Text
        Dim suser As String = Texts_user.Text
        Dim spass As String = Texts_pass.Text
        Dim sname As String = Textsname.Text
        Dim slname As String = Textslname.Text
        Dim sgender As String = Combogen.Text
        Dim saddress As String = Textsaddress.Text
        Dim stel As String = Textstell.Text
        Dim sidstaff As String = Textidsaff.Text
        Dim param As OleDbParameter
        Dim cmd As OleDbCommand
        Dim strsql As String
        If String.IsNullOrEmpty(id) Then
            strsql = "insert into staff(staf_user,staff_pass,staff_f_name,staff_l_name,staff_gender,staff_address,staff_tel,id_staff)"
            strsql += "values (@staf_user,@staff_pass,@staff_f_name,@staff_l_name,@staff_gender,@staff_address,@staff_tel,@id_staff)"
            cmd = New OleDbCommand(strsql, _conn)
        Else
            strsql = "UPDATE staff SET staf_user=@staf_user,staff_pass=@staff_pass,staff_f_name=@staff_f_name,staff_l_name=@staff_l_name,staff_gender=@staff_gender,staff_address=@staff_address,staff_tel=@staff_tel,id_staff=@id_staff"
            strsql += " WHERE staff_id=@staff_id"
            cmd = New OleDbCommand(strsql, _conn)
        End If

        ' OLE DB binds parameters by position, not by name, so these calls must stay in the same
        ' order as the placeholders in the SQL text. The update puts @staff_id last to match its
        ' WHERE clause.
        cmd.Parameters.AddWithValue("@staf_user", suser)
        ' The password is stored as the result of hashPassword, not as typed.
        cmd.Parameters.AddWithValue("@staff_pass", hashPassword(spass))
        cmd.Parameters.AddWithValue("@staff_f_name", sname)
        cmd.Parameters.AddWithValue("@staff_l_name", slname)
        cmd.Parameters.AddWithValue("@staff_gender", sgender)
        cmd.Parameters.AddWithValue("@staff_address", saddress)
        cmd.Parameters.AddWithValue("@staff_tel", stel)
        cmd.Parameters.AddWithValue("@id_staff", sidstaff)
        param = cmd.Parameters.AddWithValue("@staff_id", id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Rerunning the load handler reconnects, clears the text boxes and reloads the grid, so
        ' the saved row appears in the list.
        fmstaff_Load(Me, New System.EventArgs)


    End Sub

    ''' <summary>
    ''' Blanks only TextBox controls placed directly in GroupBox1. Other control types, and controls
    ''' nested in inner containers, keep their values.
    ''' </summary>
    Private Sub resetForm()
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf (ctl) Is TextBox Then
                ctl.Text = Nothing
            End If
        Next
    End Sub

    Private Sub Btremove2_Click(sender As Object, e As EventArgs) Handles Btremove2.Click

        'variable
        Dim Currdr As Integer
        Dim getid As Object
        Dim cmd As OleDbCommand
        Dim param As OleDbParameter

        ' Nothing is deleted when the grid has no current row.
        If GDst.CurrentRow Is Nothing Then Exit Sub
        Currdr = GDst.CurrentRow.Index
        ' The key comes from the staff_id column of the selected grid row, so the grid must keep
        ' that column.
        getid = GDst.Item("staff_id", Currdr).Value
        Dim strsql As String
        strsql = "DELETE * FROM staff WHERE staff_id=@staff_id"
        cmd = New OleDbCommand(strsql, _conn)

        param = cmd.Parameters.AddWithValue("@staff_id", getid)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        ' Reloads the grid so the deleted row disappears from the list.
        fmstaff_Load(Me, New System.EventArgs)


    End Sub

    ''' <summary>
    ''' If Texts_id is among the cleared boxes, the next save takes the insert path rather than the
    ''' update path.
    ''' </summary>
    Private Sub Btadd2_Click(sender As Object, e As EventArgs) Handles Btadd2.Click
        resetForm()
    End Sub

    Private Sub GDst_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GDst.CellClick
        Dim Currdr As Integer
        Dim getid As Object

        ' Takes the grid's current row rather than e.RowIndex, reads its staff_id and queries the
        ' database again for that one row. This way the boxes, including Textidsaff, get the
        ' stored values.
        Currdr = GDst.CurrentRow.Index
        getid = GDst.Item("staff_id", Currdr).Value

        Dim strsql As String
        strsql = "SELECT * FROM staff WHERE staff_id=@staff_id"
        Dim da As New OleDbDataAdapter(strsql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@staff_id", getid)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            Texts_id.Text = dt.Rows(0).Item("staff_id")
            Texts_user.Text = dt.Rows(0).Item("staf_user")
            ' The password box receives the stored column value, which is the output of
            ' hashPassword written by the save handler.
            Texts_pass.Text = dt.Rows(0).Item("staff_pass")
            Textsname.Text = dt.Rows(0).Item("staff_f_name")
            Textslname.Text = dt.Rows(0).Item("staff_l_name")
            Combogen.Text = dt.Rows(0).Item("staff_gender")
            Textsaddress.Text = dt.Rows(0).Item("staff_address")
            Textstell.Text = dt.Rows(0).Item("staff_tel")
            Textidsaff.Text = dt.Rows(0).Item("id_staff")
        End If

    End Sub

    ''' <summary>
    ''' Shows the menu form and hides this one instead of closing it, so this form keeps its current
    ''' contents.
    ''' </summary>
    Private Sub backmenudata_Click(sender As Object, e As EventArgs)
        fmmenudata.Show()
        Me.Hide()
    End Sub
End Class
