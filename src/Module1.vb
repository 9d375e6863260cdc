Imports System.Data.OleDb
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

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

    ' How the Owner and staff tables keep a password: "PBKDF2$", a random salt, "$" and the
    ' password's PBKDF2-SHA256 hash with that salt, both in Base64.
    Private ReadOnly keptPassword As New Regex("^PBKDF2\$[A-Za-z0-9+/]{22}==\$[A-Za-z0-9+/]{43}=$")

    ' A password as the tables keep it. A value kept so already (a password box filled from a
    ' row) stays as it is.
    Public Function hashPassword(ByVal password As String) As String
        If keptPassword.IsMatch(password) Then Return password
        Dim salt(15) As Byte
        Using random As RandomNumberGenerator = RandomNumberGenerator.Create()
            random.GetBytes(salt)
        End Using
        Return hashPassword(password, salt)
    End Function

    Private Function hashPassword(ByVal password As String, ByVal salt() As Byte) As String
        Using kdf As New Rfc2898DeriveBytes(password, salt, 100000, HashAlgorithmName.SHA256)
            Return "PBKDF2$" & Convert.ToBase64String(salt) & "$" & Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

    ' Leaves in a table of accounts only those whose kept password is the typed one; a password
    ' kept before passwords were hashed is compared as it is.
    Public Sub keepPassword(ByVal accounts As DataTable, ByVal column As String, ByVal password As String)
        For Each account As DataRow In accounts.Select()
            Dim kept As String = Convert.ToString(account(column))
            Dim typed As String = If(keptPassword.IsMatch(kept), hashPassword(password, Convert.FromBase64String(kept.Split("$"c)(1))), password)
            If typed <> kept Then accounts.Rows.Remove(account)
        Next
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
