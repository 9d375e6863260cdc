' Replacement for the Access database engine behind System.Data.OleDb, which Mono does not
' implement and Linux cannot host: only the members that the forms call. It hands storage and
' queries to SQLite (Mono.Data.Sqlite) and does what the Access engine did for the forms' SQL:
' |DataDirectory|, positional ? and @name parameters, DELETE *, month(), year() and #date#
' literals. A missing database file is made from the schema that ships beside the program.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Database As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(MonthFunction))
            SqliteFunction.RegisterFunction(GetType(YearFunction))
            SqliteFunction.RegisterFunction(GetType(DateValueFunction))
        End Sub

        Public Sub Open()
            Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
            Dim source As String = Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim file As String = source.Replace("|DataDirectory|", CStr(folder)).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Database = New SqliteConnection("Data Source=" & file)
            Database.Open()
            If isNew Then
                Dim schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), IO.Path.GetFileNameWithoutExtension(file) & ".sql")
                Using cmd As New SqliteCommand(IO.File.ReadAllText(schema), Database)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
        Public Property SourceVersion As DataRowVersion
    End Class

    Public Class OleDbParameterCollection
        Inherits ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ' Rewrites the Access SQL for SQLite; each ? or @name outside a quoted string takes the
        ' next parameter in the order added, and parameters past the last placeholder are ignored.
        Friend Function ToSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(Connection.Database)
            Dim sql As String = Regex.Replace(CommandText, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "(\(\s*\w+\s*\)|\b\w+)\s*(<=|>=|<>|<|>|=)\s*#([^#]*)#",
                Function(m) "datevalue(" & m.Groups(1).Value & ") " & m.Groups(2).Value & " '" &
                    Date.Parse(m.Groups(3).Value, CultureInfo.InvariantCulture).ToString("yyyy-MM-dd HH:mm:ss") & "'")
            sql = Regex.Replace(sql, "'[^']*'|\?|@\w+",
                Function(m)
                    If m.Value.StartsWith("'") Then Return m.Value
                    Dim name As String = "@p" & cmd.Parameters.Count
                    cmd.Parameters.Add(New SqliteParameter(name, Parameters(cmd.Parameters.Count).Value))
                    Return name
                End Function)
            cmd.CommandText = sql
            Return cmd
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ' A DataSet gets the rows as its Tables(0).
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataSet)
            End Using
        End Function
    End Class

    ' Access reads a date held as text by the regional settings: these SQL functions read it in
    ' the current culture, month() and year() as the text that the forms compare with ('12',
    ' '2026'), datevalue() as sortable text for comparing with a #date# literal.
    Friend MustInherit Class DateTextFunction
        Inherits SqliteFunction

        Protected MustOverride Function FromDate(ByVal d As Date) As String

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As Date
            If Date.TryParse(Convert.ToString(args(0)), d) Then Return FromDate(d)
            Return DBNull.Value
        End Function
    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class MonthFunction
        Inherits DateTextFunction
        Protected Overrides Function FromDate(ByVal d As Date) As String
            Return CStr(d.Month)
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class YearFunction
        Inherits DateTextFunction
        Protected Overrides Function FromDate(ByVal d As Date) As String
            Return CStr(d.Year)
        End Function
    End Class

    <SqliteFunction(Name:="datevalue", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class DateValueFunction
        Inherits DateTextFunction
        Protected Overrides Function FromDate(ByVal d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
