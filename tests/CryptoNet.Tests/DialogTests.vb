''' <summary>
''' Drives the secondary forms through their controls and checks what they leave on screen and in
''' My.Settings. Each test first sets the settings it depends on, because settings persist from test
''' to test. Forms opened from Main are read back through their My.Forms default instances.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub DefaultPasswordIsCreatedThenFilledInByTheLink()
        My.Settings.password = String.Empty
        My.Settings.loadpword = False
        Dim form As Main = MainTests.OpenMain()
        ' Raises the link's Click event, as a click on "Get default password" does.
        Dim onClick As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onClick.Invoke(form.DefaultpWord, {EventArgs.Empty})
        Dim dialog As Password = My.Forms.Password
        Assert.True(dialog.Visible)
        dialog.TextBox1.Text = "new secret"
        ' The two entries differ only in the case of the last letter, so the button must stay
        ' disabled.
        dialog.TextBox2.Text = "new secreT"
        Assert.False(dialog.SkyButton1.Enabled)
        dialog.TextBox2.Text = "new secret"
        Assert.True(dialog.SkyButton1.Enabled)
        dialog.SkyButton1.PerformClick()
        ' The stored setting must not hold the password as plain text.
        Assert.DoesNotContain("new secret", My.Settings.password)
        Assert.True(dialog.IsDisposed)
        ' Now that a password is stored, the link is expected to fill the box with it.
        onClick.Invoke(form.DefaultpWord, {EventArgs.Empty})
        Assert.Equal("new secret", form.pword.Text)
    End Sub

    <Fact>
    Public Sub SettingsOkSavesAndCancelKeeps()
        My.Settings.loadpword = True
        My.Settings.pwordlength = 12
        Dim dialog As New Settings()
        dialog.Show()
        Assert.True(dialog.RadioButton1.Checked)
        ' NumericUpDown.Value is a Decimal, hence 12D.
        Assert.Equal(12D, dialog.NumericUpDown1.Value)
        dialog.RadioButton2.Checked = True
        dialog.NumericUpDown1.Value = 15
        dialog.SkyButton1.PerformClick()
        Assert.False(My.Settings.loadpword)
        Assert.Equal(15, My.Settings.pwordlength)

        dialog = New Settings()
        dialog.Show()
        dialog.RadioButton1.Checked = True
        dialog.NumericUpDown1.Value = 7
        ' SkyButton2 cancels, so the changed radio button and length must not reach the settings.
        dialog.SkyButton2.PerformClick()
        Assert.False(My.Settings.loadpword)
        Assert.Equal(15, My.Settings.pwordlength)
    End Sub

    <Fact>
    Public Sub PasswordGeneratorMakesPasswordsOfTheSetLength()
        My.Settings.pwordlength = 12
        MainTests.OpenMain().PasswordGeneratorToolStripMenuItem.PerformClick()
        Dim dialog As pwGen = My.Forms.pwGen
        Dim first As String = dialog.TextBox1.Text
        Assert.Matches("^[A-Za-z0-9]{12}$", first)
        dialog.SkyButton1.PerformClick()
        Assert.Matches("^[A-Za-z0-9]{12}$", dialog.TextBox1.Text)
        ' Each of the 12 characters is one of 62, so two equal draws are vanishingly unlikely.
        Assert.NotEqual(first, dialog.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        MainTests.OpenMain().AboutToolStripMenuItem.PerformClick()
        Dim dialog As AboutBox = My.Forms.AboutBox
        ' The assembly title is expected to be CryptoNet.
        Assert.Equal("CryptoNet", dialog.Label1.Text)
        Assert.Contains(My.Application.Info.Version.ToString(), dialog.Label2.Text)
    End Sub
End Class
