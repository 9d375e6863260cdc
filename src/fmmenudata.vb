''' <summary>
''' Serves as a data menu that opens the owner, staff and member forms, shows the current user's
''' name and type, and runs a clock label. Loading the form reads the shared userfullname and
''' usertype values and starts the timer. Going back shows Main_from and hides this form.
''' </summary>
Public Class fmmenudata
    Private Sub menu_owner_Click(sender As System.Object, e As System.EventArgs) Handles menu_owner.Click
        Fmowner.Show()

    End Sub

    Private Sub menu_staff_Click(sender As System.Object, e As System.EventArgs) Handles menu_staff.Click
        fmstaff.Show()
    End Sub

    Private Sub menu_member_Click(sender As System.Object, e As System.EventArgs) Handles menu_member.Click
        Fmmember.Show()
    End Sub

    Private Sub backmenu_Click(sender As System.Object, e As System.EventArgs) Handles backmenu.Click

        Main_from.Show()
        Me.Hide()
    End Sub

    Private Sub fmmenudata_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lbl_fullname.Text = userfullname
        lbl_tyes.Text = usertype
        Timer1.Enabled = True

        ' Only an exact, case-sensitive "staff" hides the owner and staff items; any other type
        ' keeps every item.
        If usertype = "staff" Then
            menu_owner.Visible = False
            menu_staff.Visible = False
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick swaps the interval between 100 and 10 ms and rewrites the zero-padded clock,
        ' so 9:05:03 shows as "09:05:03".
        If Timer1.Interval = 100 Then
            Me.lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Me.Timer1.Interval = 10
        ElseIf Timer1.Interval = 10 Then
            Timer1.Interval = 100
            Me.lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)

        End If
    End Sub
End Class
