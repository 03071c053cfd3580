' Plain forms that the files in the build name and that their own issues write; each holds just
' the members that the existing lines reach.
Public Class GridHealtRes
    Inherits System.Windows.Forms.Form
End Class
