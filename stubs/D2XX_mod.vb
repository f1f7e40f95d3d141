' Stand-in for the FTDI D2XX driver module (D2XX_mod): the analyzer's measuring board is reached
' through it. Only the members the program uses.
Public Module D2XX_mod

    Public Enum FT_STATUS
        FT_OK = 0
        FT_INVALID_HANDLE
        FT_DEVICE_NOT_FOUND
        FT_DEVICE_NOT_OPENED
        FT_IO_ERROR
    End Enum

    Public Class D2XX_constants
        Public Const FT_PURGE_RX As Integer = 1
        Public Const FT_PURGE_TX As Integer = 2
    End Class

    Public Function FT_Open(ByVal index As Integer, ByRef ftHandle As Integer) As FT_STATUS
        Return FT_STATUS.FT_DEVICE_NOT_FOUND
    End Function

    Public Function FT_Purge(ByVal ftHandle As Integer, ByVal mask As Integer) As FT_STATUS
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Write(ByVal ftHandle As Integer, ByVal buffer As Byte(), ByVal bytesToWrite As Integer, ByRef bytesWritten As Integer) As FT_STATUS
        bytesWritten = bytesToWrite
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_GetStatus(ByVal ftHandle As Integer, ByRef rxQueue As Integer, ByRef txQueue As Integer, ByRef eventStatus As Integer) As FT_STATUS
        rxQueue = 0
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Read(ByVal ftHandle As Integer, ByVal buffer As Byte(), ByVal bytesToRead As Integer, ByRef bytesReturned As Integer) As FT_STATUS
        bytesReturned = 0
        Return FT_STATUS.FT_OK
    End Function

End Module
