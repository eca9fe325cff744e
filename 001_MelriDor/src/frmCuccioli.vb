Public Class frmCuccioli
    Inherits frmModello
End Class
