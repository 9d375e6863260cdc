''' <summary>
''' Drives the report forms through Forms, seeding rows with Seed and reading the values each
''' ReportViewer would print through ReportRows. The menu test clicks each toolbar entry, then logs
''' in as a seeded staff account to check which entries stay available. The filter tests store dates
''' as long date strings and set name, month and year controls before pressing the search button.
''' The results after each press show that the filters set at that moment are combined. Years are
''' typed in the Buddhist era, so "2569" selects 2026.
''' </summary>
Public Class ReportTests
    Inherits FormTest

    ''' <summary>
    ''' Two April dates in different years and two December dates a day apart. The check-in test
    ''' uses the first three, and the payment test uses all four, so its day filter must tell the
    ''' 15th from the 16th.
    ''' </summary>
    Private Shared ReadOnly Days As Date() = {New Date(2026, 4, 5), New Date(2026, 12, 15), New Date(2025, 4, 9), New Date(2026, 12, 16)}

    <Fact>
    Public Sub ReportMenuOpensTheReportsAndHidesStaffAndMachinesFromStaff()
        Dim menu = Forms.fmmenureport
        menu.Show()
        Pump(0.5)
        ' The label is read only after Pump(0.5), so by then it must already hold an hh:mm:ss
        ' clock value.
        Assert.Matches("^\d\d:\d\d:\d\d$", menu.lbl_time.Text)
        menu.menu_restaff.PerformClick()
        menu.menu_remember.PerformClick()
        menu.ToolStripButton1.PerformClick()
        menu.menu_reowner.PerformClick()
        menu.ToolStripButton2.PerformClick()
        Assert.True(Forms.restaff.Visible And Forms.remem.Visible And Forms.recout.Visible And Forms.reex1.Visible And Forms.reser.Visible)
        menu.backmenu4.PerformClick()
        Assert.True(Forms.Main_from.Visible)
        Forms.fmmenureport = Nothing

        Seed("INSERT INTO staff (staf_user, staff_pass, staff_f_name, staff_l_name) VALUES (?, ?, ?, ?)", "somchai", "pw", "Somchai", "Dee")
        LogIn("somchai", "pw")
        Forms.Main_from.menu_report.PerformClick()
        ' The staff account's first and last names are expected joined by a space, with its type
        ' shown as staff.
        Assert.Equal({"Somchai Dee", "staff"}, {Forms.fmmenureport.lbl_fullname.Text, Forms.fmmenureport.lbl_tyes.Text})
        ' Available is checked because ToolStripItem.Visible reads False whenever the strip itself
        ' is not displayed, so it could not tell a hidden item from an unshown menu.
        Assert.False(Forms.fmmenureport.menu_restaff.Available Or Forms.fmmenureport.menu_reowner.Available)
        Assert.True(Forms.fmmenureport.menu_remember.Available)
    End Sub

    <Fact>
    Public Sub StaffMemberAndMachineReportsShowAllTheirRows()
        Seed("INSERT INTO staff (staff_f_name) VALUES (?)", "Somchai")
        Seed("INSERT INTO member (mem_f_name) VALUES (?)", "Anan")
        Seed("INSERT INTO member (mem_f_name) VALUES (?)", "Boon")
        Seed("INSERT INTO Exercisemachine (ex_name) VALUES (?)", "Bike")
        Forms.restaff.Show()
        Forms.remem.Show()
        Forms.reex1.Show()
        Assert.Equal({"Somchai"}, ReportRows(Forms.restaff.ReportViewer1, "staff_f_name"))
        Assert.Equal({"Anan", "Boon"}, ReportRows(Forms.remem.ReportViewer1, "mem_f_name"))
        Assert.Equal({"Bike"}, ReportRows(Forms.reex1.ReportViewer1, "ex_name"))
    End Sub

    <Fact>
    Public Sub CheckInReportFiltersByNameMonthAndYear()
        For i As Integer = 0 To 2
            ' Row i gets id "M00" & i: M000 is Anan on 5 April 2026, M001 is Boon on 15 December
            ' 2026, and M002 is Anan on 9 April 2025.
            Seed("INSERT INTO count_member (mem_name, mem_id, dayil_date) VALUES (?, ?, ?)", {"Anan", "Boon", "Anan"}(i), "M00" & i, Days(i).ToLongDateString())
        Next
        Dim report = Forms.recout
        report.Show()
        Assert.Equal({"M000", "M001", "M002"}, ReportRows(report.ReportViewer1, "mem_id"))
        ' Lowercase "anan" still matches both Anan rows, so the name search ignores case.
        report.Textsracrh.Text = "anan"
        report.Button1.PerformClick()
        Assert.Equal({"M000", "M002"}, ReportRows(report.ReportViewer1, "mem_id"))
        ' The name stays set, so adding year 2569 leaves only Anan's 2026 check-in.
        report.cmxy.Text = "2569"
        report.Button1.PerformClick()
        Assert.Equal({"M000"}, ReportRows(report.ReportViewer1, "mem_id"))
        report.Textsracrh.Text = ""
        report.cmxy.Text = ""
        ' Index 3 is expected to keep both April rows, M000 and M002, across both years.
        report.cbxm.SelectedIndex = 3
        report.Button1.PerformClick()
        Assert.Equal({"M000", "M002"}, ReportRows(report.ReportViewer1, "mem_id"))
        ' With April still chosen, searching for the December check-in's id gives an empty report,
        ' so the text and month filters combine.
        report.Textsracrh.Text = "M001"
        report.Button1.PerformClick()
        Assert.Empty(ReportRows(report.ReportViewer1, "mem_id"))
    End Sub

    <Fact>
    Public Sub ServiceReportFiltersByNameAndTypeAndOpensThePaymentReport()
        ' The type strings are Thai for monthly and yearly.
        Seed("INSERT INTO Service (mem_id, mem_name, ser_tye) VALUES (?, ?, ?)", "M001", "Anan", "รายเดือน")
        Seed("INSERT INTO Service (mem_id, mem_name, ser_tye) VALUES (?, ?, ?)", "M002", "Boon", "รายปี")
        Seed("INSERT INTO Service (mem_id, mem_name, ser_tye) VALUES (?, ?, ?)", "M003", "Anan", "รายปี")
        Dim report = Forms.reser
        report.Show()
        Assert.Equal({"M001", "M002", "M003"}, ReportRows(report.ReportViewer1, "mem_id"))
        report.Textsracrh.Text = "anan"
        report.Button1.PerformClick()
        Assert.Equal({"M001", "M003"}, ReportRows(report.ReportViewer1, "mem_id"))
        ' The name is still set, so choosing the yearly type leaves only M003.
        report.ComboBox1.Text = "รายปี"
        report.Button1.PerformClick()
        Assert.Equal({"M003"}, ReportRows(report.ReportViewer1, "mem_id"))
        ' Clearing the name keeps the type filter, which gives both yearly rows.
        report.Textsracrh.Text = ""
        report.Button1.PerformClick()
        Assert.Equal({"M002", "M003"}, ReportRows(report.ReportViewer1, "mem_id"))

        report.Button2.PerformClick()
        Assert.True(Forms.repay.Visible)
        Assert.False(report.Visible)
    End Sub

    <Fact>
    Public Sub PaymentReportFiltersByMonthYearAndDay()
        For Each day As Date In Days
            ' Each name carries its day of the month, giving Anan 5, Anan 15, Anan 9 and Anan 16
            ' in Days order.
            Seed("INSERT INTO Pay_of_fitness (mem_mane, pay_date, pay_price) VALUES (?, ?, ?)", "Anan " & day.Day, day.ToLongDateString(), 500)
        Next
        Dim report = Forms.repay
        report.Show()
        Assert.Equal(4, ReportRows(report.ReportViewer1, "mem_mane").Length)
        report.cbxm.SelectedIndex = 3
        report.Button1.PerformClick()
        Assert.Equal({"Anan 5", "Anan 9"}, ReportRows(report.ReportViewer1, "mem_mane"))
        ' Emptying the month text is enough to drop the month filter, so the year alone keeps the
        ' three 2026 rows.
        report.cbxm.Text = ""
        report.cmxy.Text = "2569"
        report.Button1.PerformClick()
        Assert.Equal({"Anan 5", "Anan 15", "Anan 16"}, ReportRows(report.ReportViewer1, "mem_mane"))

        report.cmxy.Text = ""
        report.dtshuch.Value = New Date(2026, 12, 15, 14, 30, 0)
        ' Setting Value does not raise CloseUp, so the protected OnCloseUp is called through
        ' reflection, as if the calendar were closed. Despite the 14:30 time, only the row stored
        ' for 15 December matches, not the 16th.
        GetType(DateTimePicker).GetMethod("OnCloseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(report.dtshuch, {EventArgs.Empty})
        report.Button1.PerformClick()
        Assert.Equal({"Anan 15"}, ReportRows(report.ReportViewer1, "mem_mane"))

        ' Button2 is expected to lead back to the service report.
        report.Button2.PerformClick()
        Assert.True(Forms.reser.Visible)
    End Sub
End Class
