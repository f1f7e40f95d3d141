Public Class frmTransferFiles

End Class
