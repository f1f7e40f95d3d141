Public Class frmMessage

End Class
