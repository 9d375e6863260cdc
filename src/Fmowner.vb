Imports System.Data.OleDb

Public Class Fmowner

    ''' <summary>
    ''' Runs on first load and again after each save or delete, so the grid is reloaded from the
    ''' Owner table and the text boxes are cleared every time.
    ''' </summary>
    Private Sub Fmowner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()

        listdata()

    End Sub
    Private Sub searcdata()
    End Sub
    ''' <summary>
    ''' Binds the grid to a new DataTable of every Owner row, so edits made elsewhere show up after
    ''' each reload.
    ''' </summary>
    Private Sub listdata()

        Dim sql As String = "SELECT * FROM Owner"
        Dim adapter As New OleDbDataAdapter(sql, _conn)
        Dim dt As New DataTable
        adapter.Fill(dt)
        Gdowner.DataSource = dt

    End Sub
    ''' <summary>
    ''' An empty owner_id box means a new record and gives an INSERT. A filled one, set by clicking
    ''' a grid row, gives an UPDATE of that owner_id.
    ''' </summary>
    Private Sub btsave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btsave1.Click
        Dim owner_id As String
        owner_id = Textowner_id.Text
        Dim owner_user As String
        owner_user = Textownerusername.Text
        Dim owner_pass As String
        owner_pass = Textownerpass.Text
        Dim owner_f_name As String
        owner_f_name = Textowner_f_name.Text
        Dim owner_l_name As String
        owner_l_name = Textowner_l_name.Text

        Dim cmd As OleDbCommand
        If String.IsNullOrEmpty(owner_id) Then
            Dim sql As String = "insert into Owner(owner_user,owner_pass,owner_f_name,owner_l_name)"
            sql &= "values (@owner_user,@owner_pass,@owner_f_name,@owner_l_name)"

            cmd = New OleDbCommand(sql, _conn)
        Else
            Dim sql As String = "UPDATE Owner SET owner_user=@owner_user,owner_pass=@owner_pass,owner_f_name=@owner_f_name,owner_l_name=@owner_l_name"
            sql &= " WHERE owner_id=@owner_id"

            cmd = New OleDbCommand(sql, _conn)
        End If
        ' OLE DB binds parameters by position, not by name, so they are added in the same order as
        ' their placeholders in the SQL. @owner_id comes last to match the WHERE clause of the
        ' UPDATE.
        cmd.Parameters.AddWithValue("@owner_user", owner_user)
        ' The password is passed through hashPassword before it is stored, so the column never
        ' receives the typed text.
        cmd.Parameters.AddWithValue("@owner_pass", hashPassword(owner_pass))
        cmd.Parameters.AddWithValue("@owner_f_name", owner_f_name)
        cmd.Parameters.AddWithValue("@owner_l_name", owner_l_name)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@owner_id", owner_id)
        param.SourceVersion = DataRowVersion.Original

        cmd.ExecuteNonQuery()

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)

        ' Reruns the load steps to refresh the grid and clear the form. Because owner_id is
        ' cleared too, the next save becomes an insert.
        Fmowner_Load(Me, New System.EventArgs)
    End Sub
    ''' <summary>
    ''' Only text boxes placed directly in GroupBox1 are cleared. Controls inside nested containers
    ''' keep their text.
    ''' </summary>
    Private Sub resetForm()
        For Each T As Control In GroupBox1.Controls
            If TypeOf T Is TextBox Then
                T.Text = Nothing
            End If
        Next
    End Sub

    Private Sub Gdowner_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Gdowner.CellClick

        Dim index As Integer

        index = Gdowner.CurrentRow.Index

        ' The owner_id is read from the clicked row. The record is then fetched again from the
        ' database rather than copied from the grid cells.
        Dim owner_id = Gdowner.Item("owner_id", index).Value

        Dim sqlstr As String = "SELECT * FROM Owner WHERE owner_id=@owner_id"
        Dim adapter As New OleDbDataAdapter(sqlstr, _conn)
        adapter.SelectCommand.Parameters.AddWithValue("@owner_id", owner_id)
        Dim dt As New DataTable
        adapter.Fill(dt)
        ' If no row matches, the text boxes keep their previous contents.
        If dt.Rows.Count > 0 Then
            Textowner_f_name.Text = dt.Rows(0)("owner_f_name")
            Textowner_l_name.Text = dt.Rows(0)("owner_l_name")
            Textowner_id.Text = dt.Rows(0)("owner_id")
            Textownerusername.Text = dt.Rows(0)("owner_user")
            ' The password box receives the value stored in the column, not what the user
            ' originally typed.
            Textownerpass.Text = dt.Rows(0)("owner_pass")

        End If

    End Sub

    Private Sub btremove1_Click(sender As System.Object, e As System.EventArgs) Handles btremove1.Click

        ' Stops here when no row is selected, so no DELETE runs without a key.
        If Gdowner.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim index As Integer

        index = Gdowner.CurrentRow.Index

        Dim owner_id = Gdowner.Item("owner_id", index).Value

        Dim cmd As OleDbCommand

        Dim sql As String = "DELETE * FROM Owner WHERE owner_id=@owner_id"
        cmd = New OleDbCommand(sql, _conn)
        Dim param As OleDbParameter = cmd.Parameters.AddWithValue("@owner_id", owner_id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()


        Fmowner_Load(Me, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clearing owner_id switches the next save to an insert.
    ''' </summary>
    Private Sub btadd1_Click(sender As System.Object, e As System.EventArgs) Handles btadd1.Click

        resetForm()
    End Sub

    ''' <summary>
    ''' The other form is shown and this one is only hidden, so this instance and its data stay in
    ''' memory.
    ''' </summary>
    Private Sub backmenudata_Click(sender As System.Object, e As System.EventArgs)
        fmmenudata.Show()
        Me.Hide()
    End Sub

    Private Sub backmenudata_Click_1(sender As System.Object, e As System.EventArgs)
        Main_from.Show()
        Me.Hide()
    End Sub
End Class
