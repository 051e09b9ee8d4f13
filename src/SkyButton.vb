''' <summary>
''' Button subclass that declares no members of its own at all.
''' </summary>
Public Class SkyButton
    Inherits Button
End Class
