''' <summary>
''' Main menu form: on load it shows the shared user values, hides the exercise menu for the exact,
''' case-sensitive type "staff", starts the clock timer, calls ConnectDatabase and clears Dmem's
''' textboxes. Each menu button shows another form and hides this one. The search button fills
''' DataGridView1 from the member table, filtered by the trimmed search text.
''' </summary>
Public Class Main_from

    Private Sub menu_data_Click(sender As Object, e As EventArgs) Handles menu_data.Click
        fmmenudata.Show()
        Me.Hide()
    End Sub

    Private Sub menu_fitness_Click(sender As Object, e As EventArgs) Handles menu_fitness.Click
        fmmenuservice.Show()
        Me.Hide()
    End Sub

    Private Sub menu_exm_Click(sender As Object, e As EventArgs) Handles menu_exm.Click
        fmmeunexrcise.Show()
        Me.Hide()
    End Sub

    Private Sub menu_report_Click(sender As Object, e As EventArgs) Handles menu_report.Click
        fmmenureport.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        fmlogout.Show()
        Me.Hide()
    End Sub

    Private Sub Main_from_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_fullname.Text = userfullname
        lbl_tyes.Text = usertype
        ToolStripStatusLabel1.Text = username

        If usertype = "staff" Then
            menu_exm.Visible = False
        End If

        Timer1.Enabled = True

        ConnectDatabase()
        resetForm()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The tick swaps Interval between 100 and 10 ms, and both branches write the time; any
        ' other Interval leaves the label unchanged.
        If Timer1.Interval = 100 Then
            ' The 00 format pads each part, so 9:05:03 becomes "09:05:03".
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Timer1.Interval = 10
        ElseIf Timer1.Interval = 10 Then
            Timer1.Interval = 100
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim keyword As String
        ' This call first loads every member, and then the second call replaces the grid with the
        ' filtered rows.
        listdata("")
        keyword = serahc.Text.Trim()

        listdata(keyword)
    End Sub

    Private Sub resetForm()
        Dim ctrl As Control
        ' Only direct child TextBoxes of Dmem are cleared, not those inside nested containers.
        For Each ctrl In Me.Dmem.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
    End Sub

    Private Sub listdata(ByVal keyword)
        Dim strSQL As String = "SELECT * FROM member where 1=1  "
        If Not String.IsNullOrEmpty(keyword) Then
            ' OleDb binds ? placeholders by position, so the two parameters must keep this order.
            ' A keyword "ab" becomes "%ab%", which matches anywhere in either column.
            strSQL &= " and (mem_f_name like ? or mem_id2 like ?) "
        End If
        Dim da As New OleDb.OleDbDataAdapter(strSQL, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            da.SelectCommand.Parameters.AddWithValue("@p1", "%" & keyword & "%")
            da.SelectCommand.Parameters.AddWithValue("@p2", "%" & keyword & "%")
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        DataGridView1.DataSource = dt
    End Sub
End Class
