Public Class frmAffissiDet
    Inherits frmModello
End Class
