''' <summary>
''' Exercises the membership forms for sign-ups, renewals, receipts, payments and check-ins, along
''' with the receipt report and the service menu. SeedService writes a full monthly service row, so
''' forms that copy fields from a chosen service have known values to show. Edits click a grid row
''' through ClickRow, change fields and save again; that save is expected to change the row in place
''' rather than add one. Every save runs through Confirm rather than a plain click. Month and year
''' filters use the same month indexes and Buddhist-era years as the reports.
''' </summary>
Public Class ServiceTests
    Inherits FormTest

    ''' <summary>
    ''' One long date string serves as the start and pay date of every seeded service. The check-in
    ''' grid's start column is compared against it directly.
    ''' </summary>
    Private Shared ReadOnly Started As String = New Date(2026, 1, 1).ToLongDateString()

    ' Picks a list item as a user does, so that the list's SelectedIndexChanged runs.
    Private Shared Sub Choose(ByVal box As ComboBox, ByVal index As Integer)
        ' SelectedIndexChanged is raised only when the index changes, so clearing to -1 first
        ' makes re-picking the current item still fire it.
        box.SelectedIndex = -1
        box.SelectedIndex = index
    End Sub

    ''' <summary>
    ''' Only the member id, first name and end date vary. The staff, last name, monthly type and
    ''' both prices of 500 are fixed, and the receipt and check-in tests expect those values to
    ''' reappear in their fields.
    ''' </summary>
    Private Sub SeedService(ByVal memberId As String, ByVal name As String, ByVal ends As Date)
        Seed("INSERT INTO Service (staff_name, mem_id, mem_name, mem_lname, ser_tye, ser_price, ser_sdate, ser_edate, pay_date, price) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
             "Somchai", memberId, name, "Dee", "รายเดือน", "500", Started, ends.ToLongDateString(), Started, 500)
    End Sub

    <Fact>
    Public Sub ServiceMenuShowsTheUserAndOpensItsForms()
        LogIn("admin", "admin")
        Forms.Main_from.menu_fitness.PerformClick()
        Dim menu = Forms.fmmenuservice
        Pump(0.5)
        ' The admin login is expected to fill the menu's name and type labels.
        Assert.Equal({"Owner Admin", "onwer"}, {menu.lbl_fullname.Text, menu.lbl_tyes.Text})
        Assert.Matches("^\d\d:\d\d:\d\d$", menu.lbl_time.Text)
        menu.menu_service.PerformClick()
        menu.menu_pay.PerformClick()
        menu.menu_count.PerformClick()
        Assert.True(Forms.Fmservice.Visible And Forms.Fmpay.Visible And Forms.fmcount.Visible)
        menu.backmenu.PerformClick()
        Assert.True(Forms.Main_from.Visible)
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Public Sub ServiceSignUpsAreAddedChangedSearchedAndRemoved()
        Seed("INSERT INTO staff (staff_f_name) VALUES (?)", "Somchai")
        Seed("INSERT INTO staff (staff_f_name) VALUES (?)", "Mali")
        Seed("INSERT INTO member (mem_id2, mem_f_name, mem_l_name, mem_start) VALUES (?, ?, ?, ?)", "M001", "Anan", "Dee", "1/2/2026")
        Seed("INSERT INTO member (mem_id2, mem_f_name, mem_l_name, mem_start) VALUES (?, ?, ?, ?)", "M002", "Boon", "Ngam", "3/4/2026")
        Dim service = Forms.Fmservice
        service.Show()
        service.Buttonremove.PerformClick()
        ' Both lists follow insertion order, and the member list shows mem_id2 values.
        Assert.Equal({"Somchai", "Mali"}, Items(service.Combostaff))
        Assert.Equal({"M001", "M002"}, Items(service.Combomember))

        ' Choosing M002 copies its first name, last name and start date from the member table.
        Choose(service.Combomember, 1)
        Assert.Equal({"Boon", "Ngam", "3/4/2026"}, {service.TextBoxname.Text, service.lmane.Text, service.Datesta.Text})
        service.Combostaff.SelectedIndex = 1
        service.Combotye.Text = "รายเดือน"
        service.ComboBox2.Text = "500"
        service.TextBox2.Text = "500"
        Confirm(AddressOf service.Buttonsave.PerformClick)
        ' Only the member changes, so the second sign-up reuses the staff, type and prices still
        ' set from the first.
        Choose(service.Combomember, 0)
        Confirm(AddressOf service.Buttonsave.PerformClick)
        ' The grid lists rows in save order, M002 first. Staff index 1 stored the second seeded
        ' staff name.
        Assert.Equal({"M002", "M001"}, Column(service.Datasre, "mem_id"))
        Assert.Equal("Mali", Column(service.Datasre, "staff_name")(0))

        ' Clicking a row loads it into the editor, so the next save updates it: two rows remain,
        ' with M002 now yearly.
        ClickRow(service.Datasre, 0)
        Assert.Equal({"Boon", "M002"}, {service.TextBoxname.Text, service.Combomember.Text})
        service.Combotye.Text = "รายปี"
        Confirm(AddressOf service.Buttonsave.PerformClick)
        Assert.Equal({"รายปี", "รายเดือน"}, Column(service.Datasre, "ser_tye"))

        ' A lowercase fragment of a name finds Boon, and a full id finds M001, so the search looks
        ' at both name and id.
        service.Textsh.Text = "boo"
        service.Button2.PerformClick()
        Assert.Equal({"M002"}, Column(service.Datasre, "mem_id"))
        service.Textsh.Text = "M001"
        service.Button2.PerformClick()
        Assert.Equal({"Anan"}, Column(service.Datasre, "mem_name"))
        ClickRow(service.Datasre, 0)
        ' Buttoncar empties the editor fields and reloads every row, even after a search had
        ' narrowed them.
        service.Buttoncar.PerformClick()
        Assert.Equal(2, Column(service.Datasre, "mem_id").Length)
        Assert.Equal("", service.Tid.Text & service.TextBoxname.Text)

        ' Row 1 of the reloaded list is M001, so M002 alone is left.
        ClickRow(service.Datasre, 1)
        service.Buttonremove.PerformClick()
        Assert.Equal({"M002"}, Column(service.Datasre, "mem_id"))
        service.Button1.PerformClick()
        ' Button1 is expected to open the receipt form and Button3 the renewal form.
        service.Button3.PerformClick()
        Assert.True(Forms.fmbin.Visible And Forms.fmupdatefit.Visible)
    End Sub

    <Fact>
    Public Sub RenewalsExtendTheExpiryByAMonthOrAYear()
        Dim renewal = Forms.fmupdatefit
        renewal.Show()
        renewal.Buttonremove.PerformClick()
        SeedService("M001", "Anan", New Date(2026, 1, 31))
        SeedService("M002", "Boon", New Date(2026, 6, 1))
        ' The rows are seeded after the form is shown, so Buttoncar reloads the grid before any
        ' row is clicked.
        renewal.Buttoncar.PerformClick()

        ClickRow(renewal.Datasre, 0)
        Assert.Equal(New Date(2026, 1, 31), renewal.TextBoxup.Value.Date)
        ' Button1 renews by a month: from 31 January the expected expiry is 28 February, the last
        ' day of that month, not a date in March.
        Confirm(AddressOf renewal.Button1.PerformClick)
        ClickRow(renewal.Datasre, 0)
        Assert.Equal(New Date(2026, 2, 28), renewal.TextBoxup.Value.Date)
        Assert.Equal({"รายเดือน", "500", "500"}, {renewal.Combotye.Text, CStr(renewal.Datasre("price", 0).Value), CStr(renewal.Datasre("ser_price", 0).Value)})

        ' Button3 renews by a year from the new expiry, giving 28 February 2027. It also sets the
        ' type to yearly and the price to 6000, while the row count stays at two.
        Confirm(AddressOf renewal.Button3.PerformClick)
        ClickRow(renewal.Datasre, 0)
        Assert.Equal(New Date(2027, 2, 28), renewal.TextBoxup.Value.Date)
        Assert.Equal({"รายปี", "6000"}, {renewal.Combotye.Text, CStr(renewal.Datasre("price", 0).Value)})
        Assert.Equal(2, Column(renewal.Datasre, "ser_id").Length)
        ' The service form reads the same Service row, so it shows the renewed end date.
        Forms.Fmservice.Show()
        ClickRow(Forms.Fmservice.Datasre, 0)
        Assert.Equal(New Date(2027, 2, 28), Forms.Fmservice.Dateend.Value.Date)

        renewal.Textsh.Text = "Boon"
        renewal.Button2.PerformClick()
        Assert.Equal({"M002"}, Column(renewal.Datasre, "mem_id"))
        renewal.Buttoncar.PerformClick()
        Assert.Equal("", renewal.Tid.Text)
        ' After the reload, row 1 is M002, and Confirm is expected to report 1 for this removal.
        ClickRow(renewal.Datasre, 1)
        Assert.Equal(1, Confirm(AddressOf renewal.Buttonremove.PerformClick))
        Assert.Equal({"M001"}, Column(renewal.Datasre, "mem_id"))
    End Sub

    <Fact>
    Public Sub ReceiptsAreFilledFromAServiceSavedChangedAndRemoved()
        SeedService("M001", "Anan", New Date(2026, 1, 31))
        SeedService("M002", "Boon", New Date(2026, 6, 1))
        Dim receipt = Forms.fmbin
        receipt.Show()
        receipt.Buttonremove.PerformClick()
        ' Index 1 copies M002's service fields: Textname gets the member id and Textlname the
        ' first name.
        Choose(receipt.Combomem, 1)
        Assert.Equal({"M002", "Boon", "Dee", "รายเดือน", "500", "Somchai", "500"},
                     {receipt.Textname.Text, receipt.Textlname.Text, receipt.TextBoxl.Text, receipt.Texttye.Text, receipt.Textpice.Text, receipt.TextBox1.Text, receipt.TextBox2.Text})
        Confirm(AddressOf receipt.Buttonsave.PerformClick)
        Choose(receipt.Combomem, 0)
        Confirm(AddressOf receipt.Buttonsave.PerformClick)
        ' Receipts are listed in save order, Boon first.
        Assert.Equal({"Boon", "Anan"}, Column(receipt.DataGridView1, "memlname"))

        ClickRow(receipt.DataGridView1, 0)
        receipt.TextBox2.Text = "450"
        ' Saving after a row click changes that receipt's amount rather than adding a third
        ' receipt.
        Confirm(AddressOf receipt.Buttonsave.PerformClick)
        Assert.Equal({"450", "500"}, Column(receipt.DataGridView1, "payl"))
        ClickRow(receipt.DataGridView1, 0)
        receipt.Buttoncar.PerformClick()
        Assert.Equal("", receipt.tid.Text & receipt.Textname.Text)
        ClickRow(receipt.DataGridView1, 0)
        receipt.Buttonremove.PerformClick()
        Assert.Equal({"Anan"}, Column(receipt.DataGridView1, "memlname"))

        receipt.Button1.PerformClick()
        ' The receipt report opened by Button1 lists only the receipt left after the removal.
        Assert.Equal({"Anan"}, ReportRows(Forms.Formbin.ReportViewer1, "memlname"))
    End Sub

    <Fact>
    Public Sub ReceiptReportSearchesByName()
        ' memname holds the member id and memlname the name. The search matches either, as "boo"
        ' and "M001" show below.
        Seed("INSERT INTO bin_pay (memname, memlname, pay) VALUES (?, ?, ?)", "M001", "Anan", 500)
        Seed("INSERT INTO bin_pay (memname, memlname, pay) VALUES (?, ?, ?)", "M002", "Boon", 6000)
        Dim report = Forms.Formbin
        report.Show()
        Assert.Equal({"Anan", "Boon"}, ReportRows(report.ReportViewer1, "memlname"))
        report.Textsracrh.Text = "boo"
        report.batton.PerformClick()
        Assert.Equal({"Boon"}, ReportRows(report.ReportViewer1, "memlname"))
        report.Textsracrh.Text = "M001"
        report.batton.PerformClick()
        Assert.Equal({"Anan"}, ReportRows(report.ReportViewer1, "memlname"))
    End Sub

    <Fact>
    Public Sub PaymentsAreSavedChangedFilteredByMonthAndYearAndPrinted()
        Seed("INSERT INTO staff (staff_f_name) VALUES (?)", "Somchai")
        Seed("INSERT INTO staff (staff_f_name) VALUES (?)", "Mali")
        Dim pay = Forms.Fmpay
        pay.Show()
        pay.remove.PerformClick()
        Assert.Equal({"Somchai", "Mali"}, Items(pay.TextBox2))
        ' Each pass starts a fresh entry with add. The payer's name carries the month number, so
        ' two rows read Anan 4.
        For Each day As Date In {New Date(2026, 4, 5), New Date(2026, 12, 15), New Date(2025, 4, 9)}
            pay.add.PerformClick()
            pay.TextBox2.SelectedIndex = 1
            pay.TextBox3.Text = "Anan " & day.Month
            pay.DateTimePicker1.Value = day
            pay.TextBox1.Text = "500"
            Confirm(AddressOf pay.saves.PerformClick)
        Next
        Assert.Equal({"Anan 4", "Anan 12", "Anan 4"}, Column(pay.DataGridView1, "mem_mane"))
        ' One entry is expected per Buddhist-era year from 2560 to the current one; in 2026,
        ' Now.Year + 543 - 2559 gives 10.
        Assert.Equal(Now.Year + 543 - 2559, pay.cmxy.Items.Count)
        Assert.Equal("Mali", Column(pay.DataGridView1, "staff_mane")(0))

        ' Row 1, the December payment, is edited in place to 6000.
        ClickRow(pay.DataGridView1, 1)
        pay.TextBox1.Text = "6000"
        Confirm(AddressOf pay.saves.PerformClick)
        Assert.Equal({"500", "6000", "500"}, Column(pay.DataGridView1, "pay_price"))

        ' Index 3 keeps the two April payments. Adding year 2569 then leaves only pay_id 1 from
        ' 2026, and clearing the month leaves the year filter, so payments 1 and 2 remain.
        pay.cbxm.SelectedIndex = 3
        pay.Button1.PerformClick()
        Assert.Equal(2, Column(pay.DataGridView1, "pay_id").Length)
        pay.cmxy.Text = "2569"
        pay.Button1.PerformClick()
        Assert.Equal({"1"}, Column(pay.DataGridView1, "pay_id"))
        pay.cbxm.Text = ""
        pay.Button1.PerformClick()
        Assert.Equal({"1", "2"}, Column(pay.DataGridView1, "pay_id"))

        ClickRow(pay.DataGridView1, 0)
        pay.remove.PerformClick()
        ' After pay_id 1 is removed, add empties the id and name boxes while the grid shows the
        ' remaining payments 2 and 3.
        pay.add.PerformClick()
        Assert.Equal({"2", "3"}, Column(pay.DataGridView1, "pay_id"))
        Assert.Equal("", pay.TextBox5.Text & pay.TextBox3.Text)
        ' Button2 opens the payment print report, listing the payments still stored.
        pay.Button2.PerformClick()
        Assert.Equal({"Anan 12", "Anan 4"}, ReportRows(Forms.bbin2.ReportViewer1, "mem_mane"))
    End Sub

    <Fact>
    Public Sub CheckInsAreFilledFromAServiceSavedChangedAndSearched()
        SeedService("M001", "Anan", New Date(2026, 1, 31))
        SeedService("M002", "Boon", New Date(2026, 6, 1))
        Dim count = Forms.fmcount
        count.Show()
        count.Buttonremove.PerformClick()
        Pump(0.5)
        Assert.Matches("^\d\d:\d\d:\d\d$", count.Texttime.Text)
        For Each day As Date In {New Date(2026, 4, 5), New Date(2026, 12, 15)}
            ' April picks member index 1 and December index 0, so Boon checks in on 5 April and
            ' Anan on 15 December, in that save order.
            Choose(count.Combomem, If(day.Month = 4, 1, 0))
            count.Datecount.Value = day
            Confirm(AddressOf count.Buttonsave.PerformClick)
        Next
        Assert.Equal({"Boon", "Anan"}, Column(count.DataGridView1, "mem_name"))
        Assert.Equal(Now.Year + 543 - 2559, count.cmxy.Items.Count)
        ' The check-in row copies the id, last name, type, start date and end date from the chosen
        ' member's service.
        Assert.Equal({"M002", "Dee", "รายเดือน", Started, New Date(2026, 6, 1).ToLongDateString()},
                     {CStr(count.DataGridView1("mem_id", 0).Value), CStr(count.DataGridView1("mem_lname", 0).Value), CStr(count.DataGridView1("tye_mem", 0).Value), CStr(count.DataGridView1("stdate1", 0).Value), CStr(count.DataGridView1("enddate1", 0).Value)})

        ClickRow(count.DataGridView1, 0)
        count.Textname12.Text = "Boonma"
        Confirm(AddressOf count.Buttonsave.PerformClick)
        Assert.Equal({"Boonma", "Anan"}, Column(count.DataGridView1, "mem_name"))

        count.Textsracrh.Text = "M00"
        ' Index 11 is December, so "M00" with that month leaves only Anan's check-in.
        count.cbxm.SelectedIndex = 11
        count.Button1.PerformClick()
        Assert.Equal({"Anan"}, Column(count.DataGridView1, "mem_name"))
        count.cbxm.Text = ""
        ' Year 2569 with lowercase "boon" finds the renamed Boonma row.
        count.cmxy.Text = "2569"
        count.Textsracrh.Text = "boon"
        count.Button1.PerformClick()
        Assert.Equal({"Boonma"}, Column(count.DataGridView1, "mem_name"))
        count.Buttoncar.PerformClick()
        ' Buttoncar reloads both check-ins before one is removed.
        Assert.Equal(2, Column(count.DataGridView1, "co_id").Length)
        ClickRow(count.DataGridView1, 0)
        count.Buttonremove.PerformClick()
        Assert.Equal({"Anan"}, Column(count.DataGridView1, "mem_name"))

        ' A row seeded with only a name still loads into the editor, leaving the id box empty.
        Seed("INSERT INTO count_member (mem_name) VALUES (?)", "Chai")
        count.Buttoncar.PerformClick()
        ClickRow(count.DataGridView1, 1)
        Assert.Equal({"Chai", ""}, {count.Textname12.Text, count.TextBoxid.Text})
    End Sub
End Class
