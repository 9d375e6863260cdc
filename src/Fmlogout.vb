''' <summary>
''' Lets the user go back to Main_from, hiding this form, or end the whole application at once with
''' the End statement.
''' </summary>
Public Class fmlogout

    Private Sub longout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles longout.Click
        Main_from.Show()
        Me.Hide()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        End

    End Sub

    Private Sub fmlogout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
