' Stand-in for FTDI's managed D2XX library (FTD2XX_NET.dll), which no package registry serves.
' It holds only the members that FTDIinterface calls. The one device it lists is the DC590B
' stand-in (DC590BBoard.Board); put FTDI's own FTD2XX_NET.dll in its place to use a real board.

Public Class FTDI

    Public Enum FT_STATUS
        FT_OK = 0
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
    End Enum

    Public Class FT_DEVICE_INFO_NODE
        Public SerialNumber As String
        Public Description As String
    End Class

    Private Board As DC590BBoard

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return Board IsNot Nothing
        End Get
    End Property

    Public Function GetNumberOfDevices(ByRef devcount As UInteger) As FT_STATUS
        devcount = If(DC590BBoard.Board.Attached, 1UI, 0UI)
        Return FT_STATUS.FT_OK
    End Function

    Public Function GetDeviceList(ByVal devicelist As FT_DEVICE_INFO_NODE()) As FT_STATUS
        If Not DC590BBoard.Board.Attached Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        devicelist(0) = New FT_DEVICE_INFO_NODE With {.SerialNumber = DC590BBoard.SerialNumber, .Description = DC590BBoard.Description}
        Return FT_STATUS.FT_OK
    End Function

    Public Function OpenBySerialNumber(ByVal serialnumber As String) As FT_STATUS
        If Not DC590BBoard.Board.Attached OrElse serialnumber <> DC590BBoard.SerialNumber Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        Board = DC590BBoard.Board
        Return FT_STATUS.FT_OK
    End Function

    Public Function SetTimeouts(ByVal ReadTimeout As UInteger, ByVal WriteTimeout As UInteger) As FT_STATUS
        Return If(IsOpen, FT_STATUS.FT_OK, FT_STATUS.FT_DEVICE_NOT_OPENED)
    End Function

    Public Function Write(ByVal dataBuffer As String, ByVal numBytesToWrite As Integer, ByRef numBytesWritten As UInteger) As FT_STATUS
        numBytesWritten = 0
        If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
        Board.Receive(dataBuffer.Substring(0, numBytesToWrite))
        numBytesWritten = CUInt(numBytesToWrite)
        Return FT_STATUS.FT_OK
    End Function

    ' Returns at once with what the board has answered, at most numBytesToRead characters: the
    ' stand-in answers every command as it is written, so waiting longer would bring no more.
    Public Function Read(ByRef dataBuffer As String, ByVal numBytesToRead As UInteger, ByRef numBytesRead As UInteger) As FT_STATUS
        dataBuffer = ""
        numBytesRead = 0
        If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
        dataBuffer = Board.Take(CInt(numBytesToRead))
        numBytesRead = CUInt(dataBuffer.Length)
        Return FT_STATUS.FT_OK
    End Function

End Class
