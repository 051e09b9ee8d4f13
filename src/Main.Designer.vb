<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.pword = New System.Windows.Forms.TextBox()
        Me.tbox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultpWord = New System.Windows.Forms.LinkLabel()
        Me.DecryptBTN = New Global.CryptoNet.FlatButton()
        Me.EncryptBTN = New Global.CryptoNet.FlatButton()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pword
        '
        Me.pword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pword.Location = New System.Drawing.Point(12, 408)
        Me.pword.Name = "pword"
        Me.pword.Size = New System.Drawing.Size(251, 23)
        Me.pword.TabIndex = 2
        Me.pword.UseSystemPasswordChar = True
        '
        'tbox
        '
        Me.tbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbox.Location = New System.Drawing.Point(12, 43)
        Me.tbox.Multiline = True
        Me.tbox.Name = "tbox"
        Me.tbox.Size = New System.Drawing.Size(413, 359)
        Me.tbox.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(437, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadFileToolStripMenuItem, Me.SaveFileToolStripMenuItem, Me.SaveFileAsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'LoadFileToolStripMenuItem
        '
        Me.LoadFileToolStripMenuItem.Image = CType(resources.GetObject("LoadFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadFileToolStripMenuItem.Name = "LoadFileToolStripMenuItem"
        Me.LoadFileToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.LoadFileToolStripMenuItem.Text = "Load file"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.Image = CType(resources.GetObject("SaveFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SaveFileToolStripMenuItem.Text = "Save file"
        '
        'SaveFileAsToolStripMenuItem
        '
        Me.SaveFileAsToolStripMenuItem.Name = "SaveFileAsToolStripMenuItem"
        Me.SaveFileAsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SaveFileAsToolStripMenuItem.Text = "Save file as"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultPasswordToolStripMenuItem, Me.PasswordGeneratorToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'DefaultPasswordToolStripMenuItem
        '
        Me.DefaultPasswordToolStripMenuItem.Image = CType(resources.GetObject("DefaultPasswordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DefaultPasswordToolStripMenuItem.Name = "DefaultPasswordToolStripMenuItem"
        Me.DefaultPasswordToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DefaultPasswordToolStripMenuItem.Text = "Default password"
        '
        'PasswordGeneratorToolStripMenuItem
        '
        Me.PasswordGeneratorToolStripMenuItem.Name = "PasswordGeneratorToolStripMenuItem"
        Me.PasswordGeneratorToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.PasswordGeneratorToolStripMenuItem.Text = "Password generator"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DefaultpWord
        '
        Me.DefaultpWord.ActiveLinkColor = System.Drawing.SystemColors.Highlight
        Me.DefaultpWord.AutoSize = True
        Me.DefaultpWord.LinkColor = System.Drawing.SystemColors.Highlight
        Me.DefaultpWord.Location = New System.Drawing.Point(12, 434)
        Me.DefaultpWord.Name = "DefaultpWord"
        Me.DefaultpWord.Size = New System.Drawing.Size(109, 13)
        Me.DefaultpWord.TabIndex = 7
        Me.DefaultpWord.TabStop = True
        Me.DefaultpWord.Text = "Get default password"
        '
        'DecryptBTN
        '
        Me.DecryptBTN.BackgroundImage = CType(resources.GetObject("DecryptBTN.BackgroundImage"), System.Drawing.Image)
        Me.DecryptBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DecryptBTN.FlatAppearance.BorderSize = 0
        Me.DecryptBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DecryptBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DecryptBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecryptBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DecryptBTN.ForeColor = System.Drawing.Color.White
        Me.DecryptBTN.Location = New System.Drawing.Point(350, 408)
        Me.DecryptBTN.Name = "DecryptBTN"
        Me.DecryptBTN.Size = New System.Drawing.Size(75, 23)
        Me.DecryptBTN.TabIndex = 6
        Me.DecryptBTN.Text = "Decrypt"
        Me.DecryptBTN.UseVisualStyleBackColor = True
        '
        'EncryptBTN
        '
        Me.EncryptBTN.BackgroundImage = CType(resources.GetObject("EncryptBTN.BackgroundImage"), System.Drawing.Image)
        Me.EncryptBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EncryptBTN.FlatAppearance.BorderSize = 0
        Me.EncryptBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EncryptBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.EncryptBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EncryptBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EncryptBTN.ForeColor = System.Drawing.Color.White
        Me.EncryptBTN.Location = New System.Drawing.Point(269, 408)
        Me.EncryptBTN.Name = "EncryptBTN"
        Me.EncryptBTN.Size = New System.Drawing.Size(75, 23)
        Me.EncryptBTN.TabIndex = 5
        Me.EncryptBTN.Text = "Encrypt"
        Me.EncryptBTN.UseVisualStyleBackColor = True
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(437, 452)
        Me.Controls.Add(Me.DefaultpWord)
        Me.Controls.Add(Me.DecryptBTN)
        Me.Controls.Add(Me.EncryptBTN)
        Me.Controls.Add(Me.tbox)
        Me.Controls.Add(Me.pword)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CryptoNet"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pword As System.Windows.Forms.TextBox
    Friend WithEvents tbox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncryptBTN As Global.CryptoNet.FlatButton
    Friend WithEvents DecryptBTN As Global.CryptoNet.FlatButton
    Friend WithEvents DefaultpWord As System.Windows.Forms.LinkLabel
    Friend WithEvents SaveFileAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
