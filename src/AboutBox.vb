''' <summary>
''' Fills its three labels from the assembly's title, version and description when loaded; the
''' button closes it.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        ' DialogTests checks only that the version string appears somewhere in this label.
        Label2.Text = "Version " & My.Application.Info.Version.ToString()
        Label3.Text = My.Application.Info.Description
    End Sub

    Private Sub SkyButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyButton1.Click
        Me.Close()
    End Sub
End Class
