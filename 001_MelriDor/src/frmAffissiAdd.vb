Public Class frmAffissiAdd
    Inherits frmModello
End Class
