Imports System.Threading

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region

End Class
