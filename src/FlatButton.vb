''' <summary>
''' Button subclass that declares no members, so it behaves as Button.
''' </summary>
Public Class FlatButton
    Inherits Button
End Class
