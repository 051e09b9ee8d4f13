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
        My.Settings.password = TextBox1.Text
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
