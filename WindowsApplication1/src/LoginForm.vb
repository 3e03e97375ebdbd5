''' <summary>
''' Shown at start for a licensed copy. The user name and password are checked against the users
''' database, and the user's access level goes to mainForm.userTypeLabel.
''' </summary>
Public Class LoginForm

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim bcf As New briterioCommonFunctions
        Dim pwd As String = bcf.getPassword(UsernameTextBox.Text)
        If pwd <> "" AndAlso pwd = PasswordTextBox.Text Then
            mainForm.userTypeLabel.Text = bcf.getUserAccessLevel(UsernameTextBox.Text)
            Me.Close()
        Else
            MsgBox("Invalid User Name or Password", MsgBoxStyle.Critical, "Login")
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub

End Class
