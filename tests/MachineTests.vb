''' <summary>
''' Drives the machine menu, the machine form and the repair form through their default instances on
''' a fresh database. The menu must show the logged-in owner and a running clock, and machines are
''' added, changed, searched and removed through Dex. Repairs pick a machine from Comboex1, which
''' lists the Exercisemachine ids and fills in the machine's name, and are then saved, changed and
''' removed.
''' </summary>
Public Class MachineTests
    Inherits FormTest

    <Fact>
    Public Sub MachineMenuShowsTheUserAndOpensItsForms()
        LogIn("admin", "admin")
        Forms.Main_from.menu_exm.PerformClick()
        Dim menu = Forms.fmmeunexrcise
        ' Half a second of pumping lets the menu's timer write the clock.
        Pump(0.5)
        Assert.Equal({"Owner Admin", "onwer"}, {menu.lbl_fullname.Text, menu.lbl_tyes.Text})
        Assert.Matches("^\d\d:\d\d:\d\d$", menu.lbl_time.Text)
        menu.menu_ex.PerformClick()
        menu.menu_fix.PerformClick()
        Assert.True(Forms.FmExercise.Visible And Forms.fmFixExercisemachine.Visible)
        menu.backmenu.PerformClick()
        Assert.True(Forms.Main_from.Visible)
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Public Sub MachinesAreAddedChangedSearchedAndRemoved()
        Dim machines = Forms.FmExercise
        machines.Show()
        ' Remove pressed before any machine exists must not fail.
        machines.Bre.PerformClick()
        For Each code As String In {"EX01", "EX02"}
            machines.Textename.Text = If(code = "EX01", "Treadmill", "Bike")
            machines.Combosta.Text = "พร้อม"
            machines.DateTimee.Value = New Date(2026, 3, 1)
            machines.Textexid.Text = code
            Confirm(AddressOf machines.Bsavee.PerformClick)
        Next
        Assert.Equal({"EX01", "EX02"}, Column(machines.Dex, "exre_id"))

        ' The machine grid loads a row on CellContentClick, so ClickRow raises that event instead
        ' of CellClick.
        ClickRow(machines.Dex, 1, "OnCellContentClick")
        Assert.Equal({"Bike", "EX02"}, {machines.Textename.Text, machines.Textexid.Text})
        Assert.Equal(New Date(2026, 3, 1), machines.DateTimee.Value.Date)
        machines.Combosta.Text = "ซ่อม"
        Confirm(AddressOf machines.Bsavee.PerformClick)
        ' Only EX02 changes: saving after a row click updates that row.
        Assert.Equal({"พร้อม", "ซ่อม"}, Column(machines.Dex, "ex_status"))

        ' A lowercase part of a name and a full id both find the machine.
        machines.Textsacrh.Text = "tread"
        machines.Button1.PerformClick()
        Assert.Equal({"EX01"}, Column(machines.Dex, "exre_id"))
        machines.Textsacrh.Text = "EX02"
        machines.Button1.PerformClick()
        Assert.Equal({"Bike"}, Column(machines.Dex, "ex_name"))
        ClickRow(machines.Dex, 0, "OnCellContentClick")
        machines.Baddd.PerformClick()
        Assert.Equal(2, Column(machines.Dex, "ex_name").Length)
        Assert.Equal("", machines.Texteid.Text & machines.Textename.Text)

        ' The plain CellClick here makes EX01 the current row, and Remove deletes it.
        ClickRow(machines.Dex, 0)
        machines.Bre.PerformClick()
        Assert.Equal({"EX02"}, Column(machines.Dex, "exre_id"))
    End Sub

    <Fact>
    Public Sub RepairsTakeTheMachineNameAndAreSavedChangedAndRemoved()
        Seed("INSERT INTO Exercisemachine (exre_id, ex_name) VALUES (?, ?)", "EX01", "Treadmill")
        Seed("INSERT INTO Exercisemachine (exre_id, ex_name) VALUES (?, ?)", "EX02", "Bike")
        Dim repairs = Forms.fmFixExercisemachine
        repairs.Show()
        repairs.removee.PerformClick()
        Assert.Equal({"EX01", "EX02"}, Items(repairs.Comboex1))
        ' Picking index 1 fills TextBox2 with that machine's name from the table.
        repairs.Comboex1.SelectedIndex = 1
        Assert.Equal("Bike", repairs.TextBox2.Text)
        repairs.combobox3.Text = "ส่งศูนย์ซ่อม"
        repairs.DateTimePicker1.Value = New Date(2026, 5, 2)
        repairs.TextBox5.Text = "Somchai"
        repairs.TextBox6.Text = "1500"
        Confirm(AddressOf repairs.savee.PerformClick)
        Assert.Equal({"2"}, Column(repairs.DataGridView, "ex_id"))

        ClickRow(repairs.DataGridView, 0)
        Assert.Equal({"EX02", "Bike", "ส่งศูนย์ซ่อม", "Somchai", "1500"}, {repairs.Comboex1.Text, repairs.TextBox2.Text, repairs.combobox3.Text, repairs.TextBox5.Text, repairs.TextBox6.Text})
        Assert.Equal(New Date(2026, 5, 2), repairs.DateTimePicker1.Value.Date)
        ' A new cost saved after a row click changes the repair rather than adding one.
        repairs.TextBox6.Text = "1800"
        Confirm(AddressOf repairs.savee.PerformClick)
        Assert.Equal({"1800"}, Column(repairs.DataGridView, "fe_pay"))

        ' With a different machine chosen, the save adds a second repair instead of updating the
        ' first.
        repairs.Comboex1.SelectedIndex = 0
        repairs.TextBox6.Text = "200"
        Confirm(AddressOf repairs.savee.PerformClick)
        Assert.Equal({"1800", "200"}, Column(repairs.DataGridView, "fe_pay"))
        ' Removing row 0, the Bike repair, leaves only Treadmill's, whose fe_name holds the
        ' machine name.
        ClickRow(repairs.DataGridView, 0)
        repairs.removee.PerformClick()
        Assert.Equal({"Treadmill"}, Column(repairs.DataGridView, "fe_name"))
    End Sub
End Class
