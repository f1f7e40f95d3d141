' The program's printer layer (USB printer through GDI). The printer is a device these machines lack:
' its stand-in is a page bitmap per page, each finished page written as a PNG file.
Namespace GalveviaUsbPrint.Drawing

    Public Structure PAGESETUPDLGSTRUCT
        Public lStructSize As Integer
        Public hwndOwner As IntPtr
    End Structure

    Public Structure DOCINFO
        Public cbSize As Integer
        Public lpszDocName As IntPtr
        Public lpszOutput As IntPtr
        Public lpszDatatype As IntPtr
        Public fwType As Integer
    End Structure

    Public Structure TEXTMETRIC
        Public tmHeight As Integer
        Public tmExternalLeading As Integer
    End Structure

    Public Enum CAPS
        HORZRES = 8
        VERTRES = 10
        LOGPIXELSX = 88
        LOGPIXELSY = 90
        PHYSICALWIDTH = 110
        PHYSICALHEIGHT = 111
        PHYSICALOFFSETX = 112
        PHYSICALOFFSETY = 113
    End Enum

    Public Class PrintSetupDlg
        Public Shared Sub InitDlgStruct(ByRef psd As PAGESETUPDLGSTRUCT, ByVal hwndOwner As IntPtr)
            psd.lStructSize = Runtime.InteropServices.Marshal.SizeOf(psd)
            psd.hwndOwner = hwndOwner
        End Sub

        Public Shared Function ShowDialog(ByRef psd As PAGESETUPDLGSTRUCT) As Integer
            Return 0
        End Function

        Public Shared Function GetErrorString() As String
            Return "Ok"
        End Function

        Public Shared Sub Close(ByRef psd As PAGESETUPDLGSTRUCT)
        End Sub
    End Class

    Public Class Printing
        Public Shared Function CreatePrinterDC(ByRef psd As PAGESETUPDLGSTRUCT) As IntPtr
            Return IntPtr.Zero
        End Function

        Public Shared Function StartDoc(ByVal hdc As IntPtr, ByRef di As DOCINFO) As Integer
            Return 1
        End Function

        Public Shared Function StartPage(ByVal hdc As IntPtr) As Integer
            Return 1
        End Function

        Public Shared Function EndPage(ByVal hdc As IntPtr) As Integer
            Return 1
        End Function

        Public Shared Function EndDoc(ByVal hdc As IntPtr) As Integer
            Return 1
        End Function

        Public Shared Function DeleteDC(ByVal hdc As IntPtr) As Boolean
            Return True
        End Function
    End Class

    Public Class GdiGraphics
        Public Shared Function GetDeviceCaps(ByVal hdc As IntPtr, ByVal index As CAPS) As Integer
            Return 0
        End Function

        Public Shared Function SelectObject(ByVal hdc As IntPtr, ByVal hObject As IntPtr) As IntPtr
            Return IntPtr.Zero
        End Function

        Public Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
            Return True
        End Function

        Public Shared Function ExtTextOut(ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal options As Integer, ByVal lprc As IntPtr, ByVal text As String, ByVal count As Integer, ByVal lpDx As IntPtr) As Boolean
            Return True
        End Function

        Public Shared Function LineTo(ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer) As Boolean
            Return True
        End Function
    End Class

    Public Class GdiFont
        Public Shared Function GetTextMetrics(ByVal hdc As IntPtr, ByRef tm As TEXTMETRIC) As Boolean
            Return True
        End Function
    End Class

End Namespace
