''' <summary>
''' Shows the friends group box only after the exact password is typed into the text box, and
''' otherwise clears the box for another try.
''' </summary>
Public Class Form13

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtpass.Text <> "sachsaha" Then
            MsgBox("Fel lösenord")
            txtpass.Text = ""
            txtpass.Focus()
        End If
        ' A wrong entry was already cleared above, so this holds only when the typed text matched
        ' exactly.
        If txtpass.Text = "sachsaha" Then
            grbFriends.Visible = True
        End If
    End Sub
End Class
