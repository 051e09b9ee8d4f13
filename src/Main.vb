''' <summary>
''' Main window of a text editor that encrypts and decrypts the contents of its text box with the
''' password typed in the password box, and loads and saves that text as files. The fields are
''' shared state across the handlers: loading or Save As records the path and sets loadedFile, which
''' plain Save then reuses. Any edit sets changesMade, and every successful load or save clears it.
''' Closing reads that flag to offer a save. The encrypt and decrypt buttons are enabled only while
''' the password box is non-empty.
''' </summary>
Public Class Main
    Dim saveFilePath As String = String.Empty
    Dim saveFileName As String = String.Empty
    Dim changesMade As Boolean = False
    Dim loadedFile As Boolean = False

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MenuStrip1.Renderer = New MyRenderer()
        ' The stored password is filled in only when the loadpword setting is on and a password
        ' has been saved; otherwise the box starts empty.
        If My.Settings.loadpword = True And My.Settings.password <> String.Empty Then
            pword.Text = Password.Stored()
        Else
            pword.Text = String.Empty
        End If
        ' Called directly so that the button state matches the starting text, even when assigning
        ' Text raised no change event (for example, empty text assigned to an already empty box).
        pword_TextChanged(pword, EventArgs.Empty)
    End Sub


    ''' <summary>
    ''' Closing is cancelled when the changes were to be saved and are still unsaved.
    ''' </summary>
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If changesMade = True Then
            Select Case MessageBox.Show("Save changes?", "Save changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' Save either writes to the known path or, with no file yet, opens Save As. A
                    ' failed or cancelled save leaves changesMade True.
                    Me.SaveFileToolStripMenuItem.PerformClick()
                    e.Cancel = changesMade
                Case DialogResult.No
                Case Else

            End Select
        End If
    End Sub

    Private Sub EncryptBTN_Click(sender As Object, e As EventArgs) Handles EncryptBTN.Click
        Try
            Dim enc As Encryption = New Encryption(pword.Text)
            tbox.Text = enc.Encrypt(tbox.Text)
        Catch ex As Exception
            ' The error kind is the seven characters starting two past the first "Type" in the
            ' exception text. If "Type" is absent, IndexOf gives -1, so the slice starts at index
            ' 1.
            Dim errorKind As String = ex.ToString().Substring(ex.ToString().IndexOf("Type") + 2, 7)
            errorKind = errorKind.ToLower
            Select Case errorKind
                Case "decrypt"
                    MsgBox("The password is incorrect.", MsgBoxStyle.Critical, "Error")
                Case Else
                    MsgBox("No data is present for encryption.", MsgBoxStyle.Critical, "Error")
            End Select


        End Try
    End Sub

    Private Sub DecryptBTN_Click(sender As Object, e As EventArgs) Handles DecryptBTN.Click
        Try
            Dim enc As Encryption = New Encryption(pword.Text)
            tbox.Text = enc.Decrypt(tbox.Text)
        Catch ex As Exception
            ' A CryptographicException on text that is not empty, as a wrong password gives, is
            ' reported as a wrong password or a different algorithm; anything else as no data.
            Dim errorKind As String = If(TypeOf ex Is CryptographicException And tbox.Text <> String.Empty, "decrypt", ex.Message)
            errorKind = errorKind.ToLower
            Select Case errorKind
                Case "decrypt"
                    MsgBox("The password is incorrect or the data has been encrypted with a different algorithm with the current one.", MsgBoxStyle.Critical, "Error")
                Case Else
                    MsgBox("No data is present for encryption.", MsgBoxStyle.Critical, "Error")
            End Select
        End Try

    End Sub

    Private Sub LoadFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadFileToolStripMenuItem.Click
        Try
            Dim openFile As New OpenFileDialog
            openFile.Title = "Load file"
            openFile.Filter = "Text file|*.txt|All files|*.*"
            If openFile.ShowDialog() = DialogResult.OK Then
                ' Assigning Text fires tbox_TextChanged, which sets changesMade, so the flag must
                ' be cleared after this line rather than before.
                tbox.Text = My.Computer.FileSystem.ReadAllText(openFile.FileName)
                changesMade = False
                loadedFile = True
                saveFilePath = openFile.FileName
                ' The display name is everything after the last backslash. For example,
                ' C:\docs\a.txt gives a.txt. With no backslash, LastIndexOf gives -1 and the whole
                ' path is kept.
                saveFileName = saveFilePath.Substring(saveFilePath.LastIndexOf("\") + 1)
                Me.Text = saveFileName & " - CryptoNet"
            End If
            openFile.Dispose()
        Catch ex As Exception
            MsgBox("Could not find or open file.", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub SaveFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveFileToolStripMenuItem.Click
        ' Only a file that was loaded or saved through Save As has a known path to overwrite.
        If loadedFile = True Then
            Try
                My.Computer.FileSystem.WriteAllText(saveFilePath, tbox.Text, False)
                changesMade = False
            Catch ex As Exception
                MsgBox("Could not save the file.", MsgBoxStyle.Critical, "Error")
            End Try
        Else
            ' Save As sets loadedFile and the path on success, so later saves write directly.
            SaveFileAsToolStripMenuItem.PerformClick()
        End If
    End Sub

    Private Sub SaveFileAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveFileAsToolStripMenuItem.Click
        Try
            Dim saveFile As New SaveFileDialog
            saveFile.Title = "Save file"
            saveFile.Filter = "Text file|*.txt|All files|*.*"
            If saveFile.ShowDialog() = DialogResult.OK Then
                ' The text is written before the fields change, so a failed write keeps the
                ' previous path and the unsaved flag.
                My.Computer.FileSystem.WriteAllText(saveFile.FileName, tbox.Text, False)
                changesMade = False
                loadedFile = True
                saveFilePath = saveFile.FileName
                saveFileName = saveFilePath.Substring(saveFilePath.LastIndexOf("\") + 1)
                Me.Text = saveFileName & " - CryptoNet"
            End If
            saveFile.Dispose()
        Catch ex As Exception
            MsgBox("Could not save the file.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub DefaultpWord_Click(sender As Object, e As EventArgs) Handles DefaultpWord.Click
        ' With no stored password, the Password form is opened so one can be set; otherwise the
        ' stored one is filled in.
        If My.Settings.password = String.Empty Then
            Password.Show()

        Else
            pword.Text = Password.Stored()
        End If
    End Sub

    Private Sub tbox_TextChanged(sender As Object, e As EventArgs) Handles tbox.TextChanged
        ' Every change marks the text unsaved, including results of encrypting, decrypting and
        ' loading. Load and save reset the flag afterwards.
        changesMade = True
    End Sub

    Private Sub pword_TextChanged(sender As Object, e As EventArgs) Handles pword.TextChanged
        ' An empty password disables both operations, so Encryption is never built from an empty
        ' password through these buttons.
        If pword.Text = String.Empty Then
            DecryptBTN.Enabled = False
            EncryptBTN.Enabled = False
        Else
            DecryptBTN.Enabled = True
            EncryptBTN.Enabled = True
        End If
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings.Show()
    End Sub

    Private Sub DefaultPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefaultPasswordToolStripMenuItem.Click
        Password.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.Show()
    End Sub

    Private Sub PasswordGeneratorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasswordGeneratorToolStripMenuItem.Click
        pwGen.Show()
    End Sub

End Class
