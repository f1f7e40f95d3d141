#Region " Imports "

Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

#End Region 'Imports

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region
End Class
