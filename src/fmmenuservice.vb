''' <summary>
''' Menu screen that shows the logged-in user's full name and type from Module1's globals, opens the
''' service, pay and count forms as default instances, and returns to Main_from by hiding itself;
''' Timer1 keeps a clock label current.
''' </summary>
Public Class fmmenuservice

    Private Sub fmmenuservice_Load(sender As Object, e As EventArgs) Handles Me.Load
        lbl_fullname.Text = userfullname
        lbl_tyes.Text = usertype
        Timer1.Enabled = True
    End Sub

    Private Sub menu_service_Click(sender As Object, e As EventArgs) Handles menu_service.Click
        Fmservice.Show()
    End Sub

    Private Sub menu_pay_Click(sender As Object, e As EventArgs) Handles menu_pay.Click
        Fmpay.Show()
    End Sub

    Private Sub menu_count_Click(sender As Object, e As EventArgs) Handles menu_count.Click
        fmcount.Show()
    End Sub

    Private Sub backmenu_Click(sender As Object, e As EventArgs) Handles backmenu.Click
        Main_from.Show()
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Ticks alternate the interval between 100 and 10 ms, and any other interval leaves the
        ' clock unchanged.
        If Timer1.Interval = 100 Then
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Timer1.Interval = 10
        ElseIf Timer1.Interval = 10 Then
            Timer1.Interval = 100
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
        End If
    End Sub
End Class
