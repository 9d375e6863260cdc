''' <summary>
''' Menu form that shows userfullname and usertype, runs a clock label, and opens other forms or
''' returns to Main_from.
''' </summary>
Public Class fmmeunexrcise

    Private Sub fmmeunexrcise_Load(sender As Object, e As EventArgs) Handles Me.Load
        lbl_fullname.Text = userfullname

        lbl_tyes.Text = usertype
        Timer1.Enabled = True
    End Sub

    Private Sub menu_ex_Click(sender As Object, e As EventArgs) Handles menu_ex.Click
        FmExercise.Show()
    End Sub

    Private Sub backmenu_Click(sender As Object, e As EventArgs) Handles backmenu.Click
        Main_from.Show()
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick swaps Interval between 100 and 10 ms and writes the time as HH:mm:ss, so
        ' 9:05:03 shows 09:05:03; any other Interval matches neither branch and the label stays
        ' unchanged.
        If Timer1.Interval = 100 Then
            lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            Timer1.Interval = 10
        Else
            If Timer1.Interval = 10 Then
                Timer1.Interval = 100
                lbl_time.Text = String.Format("{0:00}:{1:00}:{2:00}", Now.Hour, Now.Minute, Now.Second)
            End If
        End If
    End Sub

    Private Sub menu_fix_Click(sender As Object, e As EventArgs) Handles menu_fix.Click
        fmFixExercisemachine.Show()
    End Sub
End Class
