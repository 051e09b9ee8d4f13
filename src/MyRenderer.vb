''' <summary>
''' ToolStripProfessionalRenderer subclass with no members, so it renders like its base.
''' </summary>
Public Class MyRenderer
    Inherits ToolStripProfessionalRenderer
End Class
