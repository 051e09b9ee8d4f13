Public Class pwGen
    Private Const chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"

    ' A password of My.Settings.pwordlength letters and digits is made when the form loads and
    ' at every click on Generate.
    Private Sub Generate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, SkyButton1.Click
        Dim bytes(My.Settings.pwordlength - 1) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Dim pass As String = String.Empty
        For Each b As Byte In bytes
            pass &= chars(b Mod chars.Length)
        Next
        TextBox1.Text = pass
    End Sub
End Class
