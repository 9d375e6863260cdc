Imports System.Data.OleDb
Imports System.Globalization

Module Module1
    ' The one connection that every form queries through; ConnectDatabase opens it once.
    Public _conn As OleDbConnection

    ' Set by Fmlogin on a good login and shown by the main screen and the menus.
    Public usertype As String
    Public username As String
    Public userid As String
    Public userfullname As String

    Public Sub ConnectDatabase()
        If _conn Is Nothing Then
            _conn = New OleDbConnection
            _conn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\banOII.accdb;"
            _conn.Open()
        End If
    End Sub

    ' A date as text as the date pickers show it, so that it reads back as the same date in the
    ' current culture, through CDate and through a picker's Text alike.
    Public Function dateInsql(ByVal d As Date) As String
        Return d.ToLongDateString()
    End Function

    ' The body of an Access date literal #month/day/year#.
    Public Function dateInsqlSH(ByVal d As Date) As String
        Return d.ToString("MM\/dd\/yyyy", CultureInfo.InvariantCulture)
    End Function
End Module
