Public Class frmSanitaria
    Inherits frmModello
End Class
