Public Class Password

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = TextBox2.Text And TextBox1.Text <> String.Empty Then
            SkyButton1.Enabled = True
        Else
            SkyButton1.Enabled = False
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text = TextBox1.Text And TextBox2.Text <> String.Empty Then
            SkyButton1.Enabled = True
        Else
            SkyButton1.Enabled = False
        End If
    End Sub

    Private Sub SkyButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyButton1.Click
        ' Stored encrypted for the current user, so the settings file does not show it.
        My.Settings.password = Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(TextBox1.Text), Nothing, DataProtectionScope.CurrentUser))
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The stored password; one saved as plain text, before Submit encrypted it, is read as it is.
    ''' </summary>
    Friend Shared Function Stored() As String
        Try
            Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.password), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return My.Settings.password
        End Try
    End Function
End Class
