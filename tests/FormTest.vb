Imports Mono.Data.Sqlite
Imports SyneRix.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets a new database from the schema in a folder of its own, and the program's forms
' as the program itself makes them (My.Forms); what a test leaves open is closed after it.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        SyneRix.Module1._conn = Nothing
        SyneRix.Module1.ConnectDatabase()
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Protected Sub LogIn(ByVal user As String, ByVal password As String)
        Dim login = Forms.Fmlogin
        login.Show()
        login.Textues.Text = user
        login.Textpass.Text = password
        login.Blogin.PerformClick()
    End Sub

    ' Runs an action and closes each message box that it shows; returns how many it showed.
    Protected Shared Function Confirm(ByVal action As Action) As Integer
        Dim shown As Integer = 0
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           shown += 1
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ' Makes a grid row current and raises the grid's CellClick (or another cell event) for it.
    Protected Shared Sub ClickRow(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal handler As String = "OnCellClick")
        Dim cell As DataGridViewCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        grid.CurrentCell = cell
        GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(cell.ColumnIndex, row)})
    End Sub

    ' Lets the forms' timers run for a while.
    Protected Shared Sub Pump(ByVal seconds As Double)
        Dim until As Date = Now.AddSeconds(seconds)
        Do While Now < until
            Application.DoEvents()
        Loop
    End Sub

    Protected Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    ' What a list shows, item by item.
    Protected Shared Function Items(ByVal box As ComboBox) As String()
        Return box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)).ToArray()
    End Function

    ' The rows that a report form hands its report viewer.
    Protected Shared Function ReportRows(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal name As String) As String()
        Return CType(viewer.LocalReport.DataSources(0).Value, Data.DataTable).Rows.Cast(Of Data.DataRow)().Select(Function(r) CStr(r(name))).ToArray()
    End Function

    Protected Sub Seed(ByVal sql As String, ParamArray values() As Object)
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "banOII.accdb"))
            conn.Open()
            Using cmd As New SqliteCommand(sql, conn)
                For Each value As Object In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
