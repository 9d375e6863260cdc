' Records repairs of exercise machines in an Access database, with a grid of repair rows and a
' form for editing one row. Loading the form connects the shared connection _conn, clears the text
' boxes, fills the machine combo box and reloads the grid. Clicking a grid row copies that record
' into the inputs, and saving either inserts or updates depending on whether TextBox1 holds an id.
' Save and delete both rerun the load handler, so the whole form is rebuilt and cleared
' afterwards.
Imports System.Data
Imports System.Data.OleDb

Public Class fmFixExercisemachine

    Private Sub fmFixExercisemachine_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        exid()
        listdata()

    End Sub

  
    Private Sub backmenu3_Click(sender As Object, e As EventArgs)
        fmmeunexrcise.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Clears only text boxes placed directly in GroupBox1; the combo boxes and date picker keep
    ''' their values.
    ''' </summary>
    Private Sub resetForm()
        For Each ctrl As Control In GroupBox1.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens its own connection instead of _conn and closes it before binding, because the filled
    ''' DataTable stays in memory once the connection is gone.
    ''' </summary>
    Private Sub exid()
        Dim conn As New OleDbConnection
        Dim sql As String
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim tbl As DataTable
        Dim cmd As OleDbCommand
        conn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
        conn.Open()
        sql = "SELECT * FROM Exercisemachine"
        cmd = New OleDbCommand
        With cmd
            .Connection = conn
            .CommandText = sql
            .CommandType = CommandType.Text
        End With

        da.SelectCommand = cmd
        da.Fill(ds)
        tbl = ds.Tables(0)
        cmd = Nothing
        conn.Close()
        conn = Nothing
        Comboex1.DataSource = tbl
        ' The list shows exre_id, while SelectedValue returns ex_id, which savee_Click stores.
        Comboex1.DisplayMember = "exre_id"
        Comboex1.ValueMember = "ex_id" 'ให้ค่าใน comboBox นี้เลือกว่าเป็นรหัสอะไร
    End Sub
   
    Private Sub savee_Click(ByVal sender As Object, ByVal e As EventArgs) Handles savee.Click
        Dim id As String = TextBox1.Text
        Dim ex_id As String = Comboex1.SelectedValue
        Dim fe_name As String = TextBox2.Text
        Dim fix As String = combobox3.Text
        Dim data As String = DateTimePicker1.Text
        Dim sname As String = TextBox5.Text
        Dim pay As String = TextBox6.Text


        Dim cmd As OleDbCommand
        ' An empty TextBox1 means no row was picked from the grid, so a new row is inserted;
        ' otherwise the row whose fe_id equals TextBox1 is updated.
        If String.IsNullOrEmpty(id) Then
            Dim strsql As String
            strsql = "insert into Fix_Exercise_machine(ex_id,fe_name,fe_fix,fe_data,fe_sname,fe_pay)"
            strsql += "values (@ex_id,@fe_name,@fe_fix,@fe_data,@fe_sname,@fe_pay)"
            cmd = New OleDbCommand(strsql, _conn)
        Else
            Dim strsql As String
            strsql = "UPDATE Fix_Exercise_machine SET ex_id=@ex_id,fe_name=@fe_name,fe_fix=@fe_fix,fe_data=@fe_data,fe_sname=@fe_sname,fe_pay=@fe_pay"
            strsql += " WHERE fe_id=@fe_id"
            cmd = New OleDbCommand(strsql, _conn)

        End If
        ' OLE DB binds parameters by position, not by name, so they must be added in the same
        ' order as the placeholders in the SQL; in the UPDATE, @fe_id comes last to match the
        ' WHERE clause.
        With cmd

            .Parameters.AddWithValue("@ex_id", ex_id)
            .Parameters.AddWithValue("@fe_name", fe_name)
            .Parameters.AddWithValue("@fe_fix", fix)
            .Parameters.AddWithValue("@fe_data", data)
            .Parameters.AddWithValue("@fe_sname", sname)
            .Parameters.AddWithValue("@fe_pay", pay)

            Dim p_id As OleDbParameter = .Parameters.AddWithValue("@fe_id", id)
            p_id.SourceVersion = DataRowVersion.Original
            .ExecuteNonQuery()
        End With
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Reruns the load steps so the grid shows the saved row and the inputs are cleared for the
        ' next entry.
        fmFixExercisemachine_Load(Me, New EventArgs())
    End Sub
    Private Sub listdata()
      
        Dim sql As String
        sql = "SELECT * FROM Fix_Exercise_machine"
        Dim da As New OleDbDataAdapter(sql, _conn)
        Dim dt As New DataTable
        da.Fill(dt)
        DataGridView.DataSource = dt
    End Sub
    ''' <summary>
    ''' Reads the row again from the database by its fe_id instead of using the grid cells.
    ''' </summary>
    Private Sub DataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellClick
        Dim r As Integer
        r = DataGridView.CurrentRow.Index
        Dim c_id As Object = DataGridView.Item("fe_id", r).Value
        Dim sql As String = "SELECT * FROM Fix_Exercise_machine WHERE fe_id=@fe_id"
        Dim da As New OleDbDataAdapter(sql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@fe_id", c_id)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then

            With dt.Rows(0)
                ' Setting SelectedValue raises Comboex1_SelectedIndexChanged, which writes the
                ' machine name into TextBox2. TextBox2 is assigned on the next line so the stored
                ' fe_name replaces that name.
                Comboex1.SelectedValue = .Item("ex_id")
                TextBox2.Text = .Item("fe_name")
                TextBox1.Text = .Item("fe_id")
                combobox3.Text = .Item("fe_fix")
                DateTimePicker1.Text = .Item("fe_data")
                TextBox5.Text = .Item("fe_sname")
                TextBox6.Text = .Item("fe_pay")

            End With
        End If
    End Sub

    Private Sub removee_Click(ByVal sender As Object, ByVal e As EventArgs) Handles removee.Click

        ' With no current row there is nothing to delete, so the handler returns before reading a
        ' cell.
        If DataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer
        r = DataGridView.CurrentRow.Index

        Dim c_id As Object = DataGridView.Item("fe_id", r).Value

        Dim cmd As OleDbCommand
        Dim sql As String = "DELETE * FROM Fix_Exercise_machine WHERE fe_id=@fe_id"

        cmd = New OleDbCommand(sql, _conn)

        With cmd
            Dim p_id As OleDbParameter = .Parameters.AddWithValue("@fe_id", c_id)
            p_id.SourceVersion = DataRowVersion.Original
            .ExecuteNonQuery()
        End With
        ' Reloads the form so the grid no longer shows the deleted row and the inputs are cleared.
        fmFixExercisemachine_Load(Me, New EventArgs())
    End Sub

   
 
    Private Sub Comboex1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comboex1.SelectedIndexChanged
        ' Non-numeric values are skipped, so the lookup runs only when SelectedValue holds a
        ' usable ex_id.
        If IsNumeric(Comboex1.SelectedValue) Then
            Dim sql As String
            sql = "SELECT * FROM Exercisemachine WHERE ex_id=@ex_id"

            Dim da As New OleDbDataAdapter(sql, _conn)
            da.SelectCommand.Parameters.AddWithValue("@ex_id", Comboex1.SelectedValue)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                ' Prefills TextBox2 with the machine's ex_name, which is then saved as fe_name
                ' unless the user edits it.
                TextBox2.Text = dt.Rows(0).Item("ex_name")
            End If
        End If
       
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
