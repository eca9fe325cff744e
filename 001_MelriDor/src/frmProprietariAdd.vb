Public Class frmProprietariAdd
    Inherits frmModello
End Class
