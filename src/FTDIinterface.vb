'   communication class responsible for translating messages to USB interface
'   It opens the DC590B through FTDI's managed D2XX library, sends the board's command text as it
'   is and reads its replies. Without a board it stays closed: sends go nowhere and receives fail.
Public Class FTDIinterface

    Public strReadBuffer As String = ""

    Private ReadOnly Device As New FTD2XX_NET.FTDI()

    Public Sub New()
        Dim DeviceCount As UInteger = 0
        If Device.GetNumberOfDevices(DeviceCount) <> FTD2XX_NET.FTDI.FT_STATUS.FT_OK OrElse DeviceCount = 0 Then Exit Sub
        Dim DeviceList(CInt(DeviceCount) - 1) As FTD2XX_NET.FTDI.FT_DEVICE_INFO_NODE
        If Device.GetDeviceList(DeviceList) <> FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then Exit Sub
        For Each Node As FTD2XX_NET.FTDI.FT_DEVICE_INFO_NODE In DeviceList
            If Node IsNot Nothing AndAlso InStr(Node.Description, "DC590") > 0 Then
                If Device.OpenBySerialNumber(Node.SerialNumber) = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
                    Device.SetTimeouts(500, 500)
                    Exit For
                End If
            End If
        Next
    End Sub

    Public Sub FTDIsend(ByVal Command As String)
        Dim Written As UInteger = 0
        If Device.IsOpen Then Device.Write(Command, Command.Length, Written)
    End Sub

    Public Function FTDIreceive(ByVal Count As Byte) As String
        Dim Received As UInteger = 0
        strReadBuffer = ""
        If Not Device.IsOpen Then Return "Device not open"
        Device.Read(strReadBuffer, Count, Received)
        If Received = Count Then Return "Read success"
        Return "Read timeout"
    End Function

End Class
