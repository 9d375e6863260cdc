''' <summary>
''' Drives the program's forms end to end on a fresh database per test: rows are seeded or typed
''' into controls, buttons are clicked with PerformClick, message boxes are closed through Confirm
''' and grid columns are read back with Column. Covers the main screen's member search, clock and
''' menus, the data menu's hiding of owner and staff items from staff, and owners, staff and members
''' being added, changed and removed.
''' </summary>
Public Class DataTests
    Inherits FormTest

    <Fact>
    Public Sub MainScreenSearchesMembersRunsItsClockAndOpensTheMenus()
        Seed("INSERT INTO member (mem_id2, mem_f_name) VALUES (?, ?)", "M001", "Anan")
        Seed("INSERT INTO member (mem_id2, mem_f_name) VALUES (?, ?)", "M002", "Boon")
        ' admin/admin is the owner account the new database already holds from its schema.
        LogIn("admin", "admin")
        Dim main = Forms.Main_from

        ' "boo" finds Boon, so the search ignores case; "M00" then matches both ids, and empty
        ' text lists every member.
        main.serahc.Text = "boo"
        main.ToolStripButton1.PerformClick()
        Assert.Equal({"M002"}, Column(main.DataGridView1, "mem_id2"))
        main.serahc.Text = "M00"
        main.ToolStripButton1.PerformClick()
        Assert.Equal({"M001", "M002"}, Column(main.DataGridView1, "mem_id2"))
        main.serahc.Text = ""
        main.ToolStripButton1.PerformClick()
        Assert.Equal(2, Column(main.DataGridView1, "mem_id2").Length)

        ' A second of event pumping lets the main screen's timer set the clock label.
        Pump(1)
        Assert.Matches("^\d\d:\d\d:\d\d$", main.lbl_time.Text)

        ' Each menu item hides the main screen and shows its submenu, and each back button shows
        ' the main screen again, so every click here starts from a visible main screen.
        main.menu_data.PerformClick()
        Assert.True(Forms.fmmenudata.Visible)
        Assert.False(main.Visible)
        Forms.fmmenudata.backmenu.PerformClick()
        Assert.True(main.Visible)
        main.menu_fitness.PerformClick()
        Assert.True(Forms.fmmenuservice.Visible)
        Forms.fmmenuservice.backmenu.PerformClick()
        main.menu_exm.PerformClick()
        Assert.True(Forms.fmmeunexrcise.Visible)
        Forms.fmmeunexrcise.backmenu.PerformClick()
        main.menu_report.PerformClick()
        Assert.True(Forms.fmmenureport.Visible)
        Forms.fmmenureport.backmenu4.PerformClick()
        main.ToolStripButton6.PerformClick()
        Assert.True(Forms.fmlogout.Visible)
        Assert.False(main.Visible)
        Forms.fmlogout.longout.PerformClick()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub DataMenuOpensItsFormsAndHidesOwnersAndStaffFromStaff()
        Dim menu = Forms.fmmenudata
        menu.Show()
        menu.menu_owner.PerformClick()
        menu.menu_staff.PerformClick()
        menu.menu_member.PerformClick()
        Assert.True(Forms.Fmowner.Visible And Forms.fmstaff.Visible And Forms.Fmmember.Visible)
        ' Setting the default instance to Nothing makes the later menu click build a new
        ' fmmenudata, whose labels then reflect the staff login.
        Forms.fmmenudata = Nothing

        ' The staff password is seeded as plain "pw"; keepPassword compares such unhashed values
        ' as they are, so this login still succeeds.
        Seed("INSERT INTO staff (staf_user, staff_pass, staff_f_name, staff_l_name) VALUES (?, ?, ?, ?)", "somchai", "pw", "Somchai", "Dee")
        LogIn("somchai", "pw")
        Forms.Main_from.menu_data.PerformClick()
        Assert.Equal("Somchai Dee", Forms.fmmenudata.lbl_fullname.Text)
        ' Available is read rather than Visible, since Visible is false for any item whose menu is
        ' not on screen.
        Assert.False(Forms.fmmenudata.menu_owner.Available Or Forms.fmmenudata.menu_staff.Available)
        Assert.True(Forms.fmmenudata.menu_member.Available)
    End Sub

    <Fact>
    Public Sub OwnersAreAddedChangedAndRemoved()
        Dim owners = Forms.Fmowner
        owners.Show()
        owners.Textownerusername.Text = "nid"
        owners.Textownerpass.Text = "pw"
        owners.Textowner_f_name.Text = "Nid"
        owners.Textowner_l_name.Text = "Noi"
        Assert.Equal(1, Confirm(AddressOf owners.btsave1.PerformClick))
        Assert.Equal({"Owner", "Nid"}, Column(owners.Gdowner, "owner_f_name"))
        Assert.False(owners.Textownerpass.Multiline)
        ' Every kept owner password, the new one included, is in the PBKDF2 form.
        Assert.All(Column(owners.Gdowner, "owner_pass"), Sub(kept) Assert.StartsWith("PBKDF2$", kept))

        ' After row 1 is clicked, the save changes Nid's row instead of adding one, and the id box
        ' is empty afterwards.
        ClickRow(owners.Gdowner, 1)
        Assert.Equal("nid", owners.Textownerusername.Text)
        owners.Textowner_l_name.Text = "Yai"
        Confirm(AddressOf owners.btsave1.PerformClick)
        Assert.Equal({"Admin", "Yai"}, Column(owners.Gdowner, "owner_l_name"))
        Assert.Equal("", owners.Textowner_id.Text)

        ' After the second save the kept password must still match "pw", whether the box held the
        ' typed text or a kept hash, which hashPassword passes through unchanged.
        LogIn("nid", "pw")
        Assert.Equal("Nid Yai", Forms.Main_from.lbl_fullname.Text)

        ' Add clears the boxes, yet Remove still deletes the row clicked before it, the schema's
        ' owner, leaving only Nid.
        ClickRow(owners.Gdowner, 0)
        owners.btadd1.PerformClick()
        Assert.Equal("", owners.Textowner_id.Text & owners.Textownerusername.Text)
        owners.btremove1.PerformClick()
        Assert.Equal({"Nid"}, Column(owners.Gdowner, "owner_f_name"))
    End Sub

    <Fact>
    Public Sub StaffAreAddedChangedRemovedAndLogInAsStaff()
        Dim staff = Forms.fmstaff
        staff.Show()
        ' Remove on an empty staff grid must not fail.
        staff.Btremove2.PerformClick()
        staff.Texts_user.Text = "mali"
        staff.Texts_pass.Text = "pw"
        staff.Textsname.Text = "Mali"
        staff.Textslname.Text = "Suk"
        ' Thai text must survive the round trip into the database and back into the combo box.
        staff.Combogen.Text = "หญิง"
        staff.Textsaddress.Text = "Bangkok"
        staff.Textstell.Text = "0812345678"
        staff.Textidsaff.Text = "S01"
        Confirm(AddressOf staff.saves2.PerformClick)
        staff.Texts_user.Text = "dang"
        staff.Textsname.Text = "Dang"
        staff.Textidsaff.Text = "S02"
        Confirm(AddressOf staff.saves2.PerformClick)
        Assert.Equal({"S01", "S02"}, Column(staff.GDst, "id_staff"))
        Assert.DoesNotContain("pw", Column(staff.GDst, "staff_pass"))

        ClickRow(staff.GDst, 0)
        Assert.Equal({"mali", "Suk", "หญิง", "0812345678", "S01"}, {staff.Texts_user.Text, staff.Textslname.Text, staff.Combogen.Text, staff.Textstell.Text, staff.Textidsaff.Text})
        staff.Textsname.Text = "Malee"
        Confirm(AddressOf staff.saves2.PerformClick)
        Assert.Equal({"Malee", "Dang"}, Column(staff.GDst, "staff_f_name"))

        ' mali's login is checked against the hashed row, and her type shows as staff.
        LogIn("mali", "pw")
        Assert.Equal("staff", Forms.Main_from.lbl_tyes.Text)

        ClickRow(staff.GDst, 1)
        staff.Btremove2.PerformClick()
        Assert.Equal({"S01"}, Column(staff.GDst, "id_staff"))
        staff.Btadd2.PerformClick()
        Assert.Equal("", staff.Texts_id.Text & staff.Texts_user.Text & staff.Textidsaff.Text)
    End Sub

    <Fact>
    Public Sub MembersAreAddedChangedSearchedAndRemoved()
        Dim members = Forms.Fmmember
        members.Show()
        members.Textmname.Text = "Anan"
        members.Textmlname.Text = "Dee"
        members.Textwing.Text = "60"
        members.Texttall.Text = "170"
        members.Textpppid.Text = "1100"
        members.Combogen.Text = "ชาย"
        members.Textmaddress.Text = "Chiang Mai"
        members.Textmtell.Text = "0899"
        ' A leap day checks that the birth date is stored and read back as the same day.
        members.Datebay.Value = New Date(2000, 2, 29)
        members.TextBoxemail.Text = "anan@example.com"
        members.Datesta.Value = New Date(2026, 12, 1)
        members.Textmemid.Text = "M001"
        Confirm(AddressOf members.Bsaver3.PerformClick)
        members.Textmname.Text = "Boon"
        members.Textmlname.Text = "Dee"
        members.Textmemid.Text = "M002"
        Confirm(AddressOf members.Bsaver3.PerformClick)

        ClickRow(members.Dmem, 0)
        Assert.Equal({"Anan", "M001", "anan@example.com"}, {members.Textmname.Text, members.Textmemid.Text, members.TextBoxemail.Text})
        ' Only the date part is compared, since a picker's Value may carry a time.
        Assert.Equal(New Date(2000, 2, 29), members.Datebay.Value.Date)
        Assert.Equal(New Date(2026, 12, 1), members.Datesta.Value.Date)
        members.Textmlname.Text = "Ngam"
        Confirm(AddressOf members.Bsaver3.PerformClick)
        Assert.Equal({"Ngam", "Dee"}, Column(members.Dmem, "mem_l_name"))

        ' Search finds a member by id and by part of a first name.
        members.Textsacrh.Text = "M002"
        members.Buttonsacerh.PerformClick()
        Assert.Equal({"Boon"}, Column(members.Dmem, "mem_f_name"))
        members.Textsacrh.Text = "an"
        members.Buttonsacerh.PerformClick()
        Assert.Equal({"Anan"}, Column(members.Dmem, "mem_f_name"))
        ClickRow(members.Dmem, 0)
        members.Badd3.PerformClick()
        Assert.Equal(2, Column(members.Dmem, "mem_f_name").Length)
        Assert.Equal("", members.Textmid.Text & members.Textmname.Text)

        ClickRow(members.Dmem, 0)
        members.Bremove3.PerformClick()
        Assert.Equal({"Boon"}, Column(members.Dmem, "mem_f_name"))
    End Sub
End Class
