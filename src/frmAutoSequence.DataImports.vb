Imports System
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
