Public Class frmProprietariDet
    Inherits frmModello
End Class
