Public Class frmSanitariaDet
    Inherits frmModello
End Class
