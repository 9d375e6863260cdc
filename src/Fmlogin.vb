Imports System.Data.OleDb
''' <summary>
''' Logs a user in by looking the trimmed user name up in the Owner table and, failing that, in
''' staff, through parameterized OleDb queries on the shared connection _conn opened at load. A
''' match sets the shared usertype, username, userid and userfullname, shows Main_from and hides
''' this form.
''' </summary>
Public Class Fmlogin

    '(!)load function
    Private Sub Fmlogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
    End Sub

    '(!)login send button
    Private Sub Blogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blogin.Click
        Dim inputuser As String = Textues.Text.Trim()
        Dim userpassword As String = Textpass.Text.Trim()
        Dim sql As String = "SELECT * FROM Owner WHERE owner_user=?"
        Dim da As New OleDbDataAdapter(sql, _conn)
        ' OleDb binds "?" placeholders by position, so the parameter name given here is ignored.
        da.SelectCommand.Parameters.AddWithValue("?", inputuser)
        Dim dt As New DataTable
        da.Fill(dt)
        ' Success is judged by the rows keepPassword leaves in dt after it is given the password
        ' column and the typed password.
        keepPassword(dt, "owner_pass", userpassword)
        If dt.Rows.Count > 0 Then
            usertype = "onwer"
            username = dt.Rows(0).Item("owner_user")
            userid = dt.Rows(0).Item("owner_id")
            ' For example, "Ann" and "Lee" give "Ann Lee".
            userfullname = dt.Rows(0).Item("owner_f_name") & " " & dt.Rows(0).Item("owner_l_name")
            Main_from.Show()
            Me.Hide()
        Else
            ' Runs only when no owner row remains, so owners take precedence over staff with the
            ' same user name.
            sql = "SELECT * FROM staff WHERE staf_user=?"
            da = New OleDbDataAdapter(sql, _conn)
            da.SelectCommand.Parameters.AddWithValue("?", inputuser)
            dt = New DataTable
            da.Fill(dt)
            keepPassword(dt, "staff_pass", userpassword)
            If dt.Rows.Count > 0 Then
                usertype = "staff"
                username = dt.Rows(0).Item("staf_user")
                userid = dt.Rows(0).Item("staff_id")
                userfullname = dt.Rows(0).Item("staff_f_name") & " " & dt.Rows(0).Item("staff_l_name")
                Main_from.Show()
                Me.Hide()
            Else
                MsgBox("กรุณากรอกใหม่นะจ่ะ ")
            End If
        End If
    End Sub

    '(!)Function เคลียค่าหน้าแบบฟอร์ม ให้เป็นค่าเริ่มต้น
    Private Sub resetForm()
        ' Clears only TextBoxes directly inside Panel1; nested containers aren't walked.
        For Each t As Control In Panel1.Controls
            If TypeOf t Is TextBox Then
                t.Text = Nothing

            End If
        Next
    End Sub
    '(!)Function เอาส่งเคลียค่า 2
    Private Sub Bre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bre.Click
        resetForm()
        Textues.Clear()
        Textpass.Clear()
    End Sub
    '(!)button ออก
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub
End Class
