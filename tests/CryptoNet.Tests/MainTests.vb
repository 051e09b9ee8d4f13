' The forms share My.Settings and My.Forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainTests

    ''' <summary>
    ''' Show raises Load, so whatever Main does on loading has already happened when the form is
    ''' returned.
    ''' </summary>
    Friend Shared Function OpenMain() As Main
        Dim form As New Main()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Runs action while a timer answers the dialogs that it opens: a message box is answered
    ''' with Yes and its text kept, any other dialog is cancelled.
    ''' </summary>
    Friend Shared Function AnswerDialogs(action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer() With {.Interval = 100}
            ' Ticks run on the UI thread while action waits in a modal dialog's message loop,
            ' which is how a blocked call gets answered.
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms
                        If Not dialog.Modal Then Continue For
                        ' Only forms with the private field msgbox_text count as message boxes;
                        ' that field's value is the text shown.
                        Dim text As Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If text IsNot Nothing Then messages.Add(text.GetValue(dialog))
                        ' Setting DialogResult on a modal form closes it and ends its ShowDialog
                        ' call.
                        dialog.DialogResult = If(text IsNot Nothing, DialogResult.Yes, DialogResult.Cancel)
                        ' One dialog is answered per tick; a dialog that opens afterwards is
                        ' caught by a later tick.
                        Exit For
                    Next
                End Sub
            timer.Start()
            ' action runs to completion here; leaving Using disposes the timer, so nothing is
            ' answered afterwards.
            action()
        End Using
        Return messages
    End Function

    <Fact>
    Public Sub StartFillsStoredPasswordOnlyWhenLoadpwordIsOn()
        Dim dialog As New Password()
        dialog.Show()
        dialog.TextBox1.Text = "stored secret"
        dialog.TextBox2.Text = "stored secret"
        ' Saving through the Password dialog stores the password that Main may load at start.
        dialog.SkyButton1.PerformClick()
        My.Settings.loadpword = True
        Assert.Equal("stored secret", OpenMain().pword.Text)
        My.Settings.loadpword = False
        Assert.Equal(String.Empty, OpenMain().pword.Text)
    End Sub

    <Fact>
    Public Sub EncryptThenDecryptGivesTheTextBackOnlyWithThePassword()
        Dim form As Main = OpenMain()
        ' Accents, Cyrillic, the euro sign and a CRLF check that the text survives the UTF-8 round
        ' trip unchanged.
        Dim original As String = "Première ligne" & vbCrLf & "second line: ключ €"
        form.tbox.Text = original
        form.pword.Text = "hunter2"
        form.EncryptBTN.PerformClick()
        Assert.NotEqual(original, form.tbox.Text)
        form.DecryptBTN.PerformClick()
        Assert.Equal(original, form.tbox.Text)
        form.EncryptBTN.PerformClick()
        Dim cipher As String = form.tbox.Text
        form.pword.Text = "wrong"
        ' Decrypting with the wrong password must show exactly one message box and leave the
        ' ciphertext in place.
        Dim messages As List(Of String) = AnswerDialogs(Sub() form.DecryptBTN.PerformClick())
        Assert.StartsWith("The password is incorrect", Assert.Single(messages))
        Assert.Equal(cipher, form.tbox.Text)
    End Sub

    <Fact>
    Public Sub ClosingAsksToSaveAndStaysOpenWhenTheSaveIsCancelled()
        Dim form As Main = OpenMain()
        form.tbox.Text = "unsaved"
        ' The Save changes? box is answered Yes and the dialog that follows is cancelled, so the
        ' close must be abandoned.
        Assert.Equal({"Save changes?"}, AnswerDialogs(Sub() form.Close()))
        Assert.False(form.IsDisposed)
        Assert.Equal("unsaved", form.tbox.Text)
    End Sub

    <Fact>
    Public Sub DecryptFailsOnPlainText()
        ' '!' is not a Base64 character, so Convert.FromBase64String throws before any AES work
        ' starts.
        Assert.Throws(Of FormatException)(Function() New Encryption("right").Decrypt("not encrypted!"))
    End Sub

    <Fact>
    Public Sub ButtonsAreEnabledOnlyWithPassword()
        Dim form As Main = OpenMain()
        ' Passing through a non-empty value makes the empty text a real change, so the disabled
        ' state is tested after an edit.
        form.pword.Text = "x"
        form.pword.Text = String.Empty
        Assert.False(form.EncryptBTN.Enabled)
        Assert.False(form.DecryptBTN.Enabled)
        form.pword.Text = "y"
        Assert.True(form.EncryptBTN.Enabled)
        Assert.True(form.DecryptBTN.Enabled)
    End Sub
End Class
