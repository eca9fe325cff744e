Public Class frmCuccioliAllegati
    Inherits frmModello
End Class
