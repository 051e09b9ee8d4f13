' The forms share My.Settings and My.Forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainTests

    Friend Shared Function OpenMain() As Main
        Dim form As New Main()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartFillsStoredPasswordOnlyWhenLoadpwordIsOn()
        My.Settings.password = "stored secret"
        My.Settings.loadpword = True
        Assert.Equal("stored secret", OpenMain().pword.Text)
        My.Settings.loadpword = False
        Assert.Equal(String.Empty, OpenMain().pword.Text)
    End Sub

    <Fact>
    Public Sub EncryptThenDecryptGivesTheTextBack()
        Dim form As Main = OpenMain()
        Dim original As String = "Première ligne" & vbCrLf & "second line: ключ €"
        form.tbox.Text = original
        form.pword.Text = "hunter2"
        form.EncryptBTN.PerformClick()
        Assert.NotEqual(original, form.tbox.Text)
        form.DecryptBTN.PerformClick()
        Assert.Equal(original, form.tbox.Text)
    End Sub

    <Fact>
    Public Sub DecryptFailsWithWrongPasswordOrPlainText()
        Dim cipher As String = New Encryption("right").Encrypt("some text")
        Assert.Throws(Of Security.Cryptography.CryptographicException)(Function() New Encryption("wrong").Decrypt(cipher))
        Assert.Throws(Of FormatException)(Function() New Encryption("right").Decrypt("not encrypted!"))
    End Sub

    <Fact>
    Public Sub ButtonsAreEnabledOnlyWithPassword()
        Dim form As Main = OpenMain()
        form.pword.Text = "x"
        form.pword.Text = String.Empty
        Assert.False(form.EncryptBTN.Enabled)
        Assert.False(form.DecryptBTN.Enabled)
        form.pword.Text = "y"
        Assert.True(form.EncryptBTN.Enabled)
        Assert.True(form.DecryptBTN.Enabled)
    End Sub
End Class
