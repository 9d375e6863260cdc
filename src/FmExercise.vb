' Maintains the Exercisemachine table through an OleDb connection. The grid Dex lists the rows,
' and the controls in GroupBox1 hold one row for editing. Clicking a grid cell re-reads that row
' into the editors. Whether Save inserts or updates depends only on whether Texteid is empty.
' After a save or delete, the load handler runs again to reset the editors and reload the full
' list through the shared _conn.
Imports System.Data.OleDb
Public Class FmExercise

    ''' <summary>
    ''' Save and delete both run this handler again, so every reset connects, clears the text boxes
    ''' and lists all rows with an empty keyword.
    ''' </summary>
    Private Sub FmExercise_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        listdata("")
    End Sub
    Private Sub listdata(ByVal keyword)
        ' The always-true 1=1 lets the optional filter be appended with a plain "and", whether or
        ' not there is a keyword.
        Dim query As String = "SELECT * FROM Exercisemachine where 1=1 "

        If Not String.IsNullOrEmpty(keyword) Then
            query += " and (ex_name like @kw1 or exre_id like @kw2) "
        End If


        Dim adapter As New OleDbDataAdapter(query, _conn)
        ' OleDb binds parameters by position, not by name. A keyword of "run" becomes "%run%",
        ' which matches any ex_name or exre_id containing it.
        If Not String.IsNullOrEmpty(keyword) Then
            adapter.SelectCommand.Parameters.AddWithValue("@kw1", "%" & keyword & "%")
            adapter.SelectCommand.Parameters.AddWithValue("@kw2", "%" & keyword & "%")
        End If
        Dim table As New DataTable
        adapter.Fill(table)
        Me.Dex.DataSource = table
    End Sub


    Private Sub Bsavee_Click(sender As Object, e As EventArgs) Handles Bsavee.Click
        Dim ex_id As String = Me.Texteid.Text
        Dim ex_name As String = Me.Textename.Text
        Dim ex_status As String = Me.Combosta.Text
        Dim ex_imdate As String = Me.DateTimee.Text
        Dim exre_id As String = Me.Textexid.Text


        Dim cmd As OleDbCommand

        ' An empty Texteid means no grid row was picked, or the form was cleared, so a new row is
        ' inserted; otherwise the row with that ex_id is overwritten.
        If String.IsNullOrEmpty(ex_id) Then
            Dim addQuery As String = "insert into Exercisemachine(ex_name,ex_status,ex_imdate,exre_id)"
            addQuery += "values (@ex_name,@ex_status,@ex_imdate,@exre_id)"
            cmd = New OleDbCommand(addQuery, _conn)
        Else
            Dim updateQuery As String = "UPDATE Exercisemachine SET ex_name=@ex_name,ex_status=@ex_status,ex_imdate=@ex_imdate,exre_id=@exre_id"
            updateQuery += " WHERE ex_id=@ex_id"
            cmd = New OleDbCommand(updateQuery, _conn)
        End If

        ' These values bind in the order they are added. For the update, the four SET values come
        ' first and ex_id comes last, matching the WHERE placeholder.
        cmd.Parameters.AddWithValue("@ex_name", ex_name)
        cmd.Parameters.AddWithValue("@ex_status", ex_status)
        cmd.Parameters.AddWithValue("@ex_imdate", ex_imdate)
        cmd.Parameters.AddWithValue("@exre_id", exre_id)
        Dim param As OleDb.OleDbParameter = cmd.Parameters.AddWithValue("@ex_id ", ex_id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)

        ' Reloading empties Texteid, so the next save inserts a new row.
        FmExercise_Load(Me, New EventArgs())
    End Sub

    Private Sub Dex_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        Dim i As Integer = Me.Dex.CurrentRow.Index
        Dim ex_id As Object = Me.Dex.Item("ex_id", i).Value
        Dim query As String = "SELECT * FROM member WHERE ex_id=@ex_id"
        Dim adapter As New OleDbDataAdapter(query, _conn)
        adapter.SelectCommand.Parameters.AddWithValue("@ex_id", ex_id)
        Dim table As New DataTable
        adapter.Fill(table)

        If table.Rows.Count > 0 Then
            Me.Texteid.Text = table.Rows(0)("ex_id")
            Me.Textename.Text = table.Rows(0)("ex_name")
            Me.Combosta.Text = table.Rows(0)("ex_status")
            Me.DateTimee.Text = table.Rows(0)("ex_imdate")
            Me.Textexid.Text = table.Rows(0)("exre_id")
        End If
    End Sub

    Private Sub resetForm()
        ' Only TextBox children are cleared; the status combo and the date control keep their last
        ' values.
        For Each c As Control In Me.GroupBox1.Controls
            If TypeOf c Is TextBox Then
                c.Text = Nothing
            End If
        Next
    End Sub

    Private Sub backmenu3_Click(sender As Object, e As EventArgs)
        fmmeunexrcise.Show()
        Me.Hide()
    End Sub

    Private Sub Bre_Click(sender As Object, e As EventArgs) Handles Bre.Click

        ' With no current row in Dex there is nothing to remove.
        If Me.Dex.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = Me.Dex.CurrentRow.Index
        Dim ex_id As Object = Me.Dex.Item("ex_id", i).Value

        Dim cmd As OleDbCommand
        Dim delQuery As String = "DELETE * FROM Exercisemachine WHERE ex_id=@ex_id"


        cmd = New OleDbCommand(delQuery, _conn)
        ' Deletes the row whose ex_id is in the grid's current row, then reloads the list.
        Dim param As OleDb.OleDbParameter = cmd.Parameters.AddWithValue("ex_id", ex_id)
        param.SourceVersion = DataRowVersion.Original
        cmd.ExecuteNonQuery()
        FmExercise_Load(Me, New EventArgs())
    End Sub

    Private Sub Dex_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dex.CellContentClick
        ' Uses the grid's current row rather than e.RowIndex. Filling Texteid here puts Save into
        ' update mode.
        Dim i As Integer = Me.Dex.CurrentRow.Index
        Dim ex_id As Object = Me.Dex.Item("ex_id", i).Value
        Dim query As String = "SELECT * FROM Exercisemachine WHERE ex_id=@ex_id"
        Dim adapter As New OleDbDataAdapter(query, _conn)
        adapter.SelectCommand.Parameters.AddWithValue("@ex_id", ex_id)
        Dim table As New DataTable
        adapter.Fill(table)

        If table.Rows.Count > 0 Then
            Me.Texteid.Text = table.Rows(0)("ex_id")
            Me.Textename.Text = table.Rows(0)("ex_name")
            Me.Combosta.Text = table.Rows(0)("ex_status")
            Me.DateTimee.Text = table.Rows(0)("ex_imdate")
            Me.Textexid.Text = table.Rows(0)("exre_id")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty search after trimming lists every row.
        Dim keyword As String = Me.Textsacrh.Text.Trim
        listdata(keyword)
    End Sub

    Private Sub Baddd_Click(sender As Object, e As EventArgs) Handles Baddd.Click
        ' Clears the text boxes, so the next save inserts a new row.
        Dim query As String = "SELECT * FROM Exercisemachine"
        Dim adapter As New OleDbDataAdapter(query, _conn)
        Dim table As New DataTable
        adapter.Fill(table)
        Me.Dex.DataSource = table
        resetForm()
    End Sub
End Class
