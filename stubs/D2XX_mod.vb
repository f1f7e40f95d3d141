' Stand-in for the FTDI D2XX driver module (D2XX_mod): the link to the analyzer's measuring board, here talking to the simulated board (AnalyzerBoard). Only the members the program uses.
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

    ' The one device on the link (index 0) and the handle it gets once opened.
    Private ReadOnly Board As New AnalyzerBoard
    Private Const BoardHandle As Integer = 1
    Private Opened As Boolean

    Public Function FT_Open(ByVal index As Integer, ByRef ftHandle As Integer) As FT_STATUS
        If index <> 0 Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        Opened = True
        ftHandle = BoardHandle
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Purge(ByVal ftHandle As Integer, ByVal mask As Integer) As FT_STATUS
        If Not Opened OrElse ftHandle <> BoardHandle Then Return FT_STATUS.FT_INVALID_HANDLE
        ' Bytes written reach the board at once, so only the receive side has anything to purge.
        If (mask And D2XX_constants.FT_PURGE_RX) <> 0 Then Board.PurgeReplies()
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Write(ByVal ftHandle As Integer, ByVal buffer As Byte(), ByVal bytesToWrite As Integer, ByRef bytesWritten As Integer) As FT_STATUS
        bytesWritten = 0
        If Not Opened OrElse ftHandle <> BoardHandle Then Return FT_STATUS.FT_INVALID_HANDLE
        bytesWritten = Math.Min(bytesToWrite, buffer.Length)
        Board.Receive(buffer, bytesWritten)
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_GetStatus(ByVal ftHandle As Integer, ByRef rxQueue As Integer, ByRef txQueue As Integer, ByRef eventStatus As Integer) As FT_STATUS
        rxQueue = 0
        txQueue = 0
        eventStatus = 0
        If Not Opened OrElse ftHandle <> BoardHandle Then Return FT_STATUS.FT_INVALID_HANDLE
        rxQueue = Board.Pending
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Read(ByVal ftHandle As Integer, ByVal buffer As Byte(), ByVal bytesToRead As Integer, ByRef bytesReturned As Integer) As FT_STATUS
        bytesReturned = 0
        If Not Opened OrElse ftHandle <> BoardHandle Then Return FT_STATUS.FT_INVALID_HANDLE
        bytesReturned = Board.Send(buffer, Math.Min(bytesToRead, buffer.Length))
        Return FT_STATUS.FT_OK
    End Function

End Module
