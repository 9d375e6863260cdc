''' <summary>
''' Logs in through Fmlogin three ways, with a wrong owner password, the schema's admin owner and a
''' seeded staff row, checking which screen is left visible and what the main screen shows for each.
''' </summary>
Public Class LoginTests
    Inherits FormTest

    <Fact>
    Public Sub OwnerAndStaffLogInAndAWrongPasswordStaysOnTheLoginScreen()
        Seed("INSERT INTO staff (staf_user, staff_pass, staff_f_name, staff_l_name) VALUES (?, ?, ?, ?)", "somchai", "pw", "Somchai", "Dee")
        Dim login = Forms.Fmlogin
        login.Show()

        login.Textues.Text = "admin"
        login.Textpass.Text = "wrong"
        ' A wrong password raises exactly one message box and keeps the main screen hidden.
        Assert.Equal(1, Confirm(AddressOf login.Blogin.PerformClick))
        Assert.True(login.Visible)
        Assert.False(Forms.Main_from.Visible)
        login.Bre.PerformClick()
        Assert.Equal("", login.Textues.Text & login.Textpass.Text)

        login.Textues.Text = "admin"
        login.Textpass.Text = "admin"
        login.Blogin.PerformClick()
        Assert.False(login.Visible)
        Assert.Equal("Owner Admin", Forms.Main_from.lbl_fullname.Text)
        Assert.Equal("onwer", Forms.Main_from.lbl_tyes.Text)
        Assert.True(Forms.Main_from.menu_exm.Available)

        ' Dropping the default Main_from makes the staff login build a fresh one.
        Forms.Main_from = Nothing
        login.Show()
        login.Textues.Text = "somchai"
        login.Textpass.Text = "pw"
        login.Blogin.PerformClick()
        Assert.Equal("Somchai Dee", Forms.Main_from.lbl_fullname.Text)
        Assert.Equal("staff", Forms.Main_from.lbl_tyes.Text)
        Assert.False(Forms.Main_from.menu_exm.Available)
    End Sub
End Class
