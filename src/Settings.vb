''' <summary>
''' Edits two persisted user settings, a password-loading flag and a password length: they are
''' copied into the controls on load, written back and saved only by SkyButton1, and discarded by
''' SkyButton2.
''' </summary>
Public Class Settings

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load sets only RadioButton1, so RadioButton2 shows the opposite choice only if the two
        ' buttons share a group.
        Select Case My.Settings.loadpword
            Case False
                RadioButton1.Checked = False
            Case True
                RadioButton1.Checked = True
        End Select
        NumericUpDown1.Value = My.Settings.pwordlength
    End Sub

    Private Sub SkyButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyButton1.Click
        ' If neither button is checked, loadpword keeps its earlier value.
        If RadioButton1.Checked = True Then
            My.Settings.loadpword = True
        Else
            If RadioButton2.Checked = True Then
                My.Settings.loadpword = False
            End If
        End If
        My.Settings.pwordlength = NumericUpDown1.Value
        ' Without Save the new values would last only for this run.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub SkyButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyButton2.Click
        ' Closes without writing anything to My.Settings.
        Me.Close()
    End Sub
End Class
