''' <summary>
''' Report menu form: on load it shows the shared userfullname and usertype, starts a clock timer
''' and hides the staff and owner report buttons for staff users; the other buttons show report
''' forms, and back returns to Main_from.
''' </summary>
Public Class fmmenureport
    Private Sub backmenu4_Click(sender As Object, e As EventArgs) Handles backmenu4.Click
        Main_from.Show()
        ' Hiding keeps this instance alive, so Load does not run again and the name and type
        ' labels keep their first values when the form is shown later.
        Me.Hide()
    End Sub

    Private Sub fmmenureport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_fullname.Text = userfullname
        lbl_tyes.Text = usertype


        Timer1.Enabled = True

        If usertype = "staff" Then
            menu_restaff.Visible = False
            menu_reowner.Visible = False
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The interval flips between 100 and 10 on each tick, updating the clock both times; any
        ' other interval updates nothing.
        If Timer1.Interval = 100 Then
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Timer1.Interval = 10
        ElseIf Timer1.Interval = 10 Then
            Timer1.Interval = 100
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
        End If
    End Sub

    Private Sub menu_restaff_Click(sender As Object, e As EventArgs) Handles menu_restaff.Click
        restaff.Show()
    End Sub

    Private Sub menu_remember_Click(sender As Object, e As EventArgs) Handles menu_remember.Click
        remem.Show()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        recout.Show()
    End Sub

    Private Sub menu_reowner_Click(sender As Object, e As EventArgs) Handles menu_reowner.Click
        reex1.Show()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        reser.Show()
    End Sub
End Class
