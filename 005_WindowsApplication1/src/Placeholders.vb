' Plain forms that the files in the build name and that their own issues write; each holds just
' the members that the existing lines reach.
Public Class HealtForm
    Inherits System.Windows.Forms.Form
    Friend lb_idper As New System.Windows.Forms.Label
    Friend lbf_name As New System.Windows.Forms.Label
    Friend lbl_name As New System.Windows.Forms.Label
End Class
Public Class GridHealtPP
    Inherits System.Windows.Forms.Form
End Class
Public Class GridHealtRes
    Inherits System.Windows.Forms.Form
End Class
Public Class GridImport
    Inherits System.Windows.Forms.Form
End Class
Public Class GridExport
    Inherits System.Windows.Forms.Form
End Class
Public Class Griditem
    Inherits System.Windows.Forms.Form
End Class
Public Class rersume
    Inherits System.Windows.Forms.Form
End Class
