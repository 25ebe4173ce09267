Imports System.Text

' Stand-in for the DC590B USB board: it takes the command text that the program writes through
' FTDI and works the I2C bus it stands for, on which the only device is the 3375 chip stand-in.
'   s        start (or repeated start); the next S byte is a device address
'   Sxx      send byte xx (two hex digits); an address that no device answers puts N in the reply,
'            and the rest of that transaction, up to the next start or stop, is dropped
'   Q        read a byte from the addressed device; the reply is its two hex digits
'   p        stop
' Its state is shared, as one board on one USB port, so tests can reach it as DC590BBoard.Board.

Public Class DC590BBoard

    Public Const SerialNumber As String = "STANDIN1"
    Public Const Description As String = "DC590B stand-in"

    Public Shared ReadOnly Board As New DC590BBoard()

    Public Attached As Boolean = True
    Public ReadOnly Chip As New Chip3375()

    Private ReadOnly Reply As New StringBuilder()
    Private AddressNext As Boolean
    Private Addressed As Boolean
    Private Reading As Boolean
    Private SubAddress As Integer = -1

    Public Sub Receive(ByVal Commands As String)
        Dim i As Integer = 0
        While i < Commands.Length
            Select Case Commands(i)
                Case "s"c
                    AddressNext = True
                Case "p"c
                    AddressNext = False
                    Addressed = False
                Case "S"c
                    SendByte(Convert.ToByte(Commands.Substring(i + 1, 2), 16))
                    i += 2
                Case "Q"c
                    If Addressed AndAlso Reading Then Reply.Append(Chip.ReadRegister(Chip.Pointer).ToString("X2"))
            End Select
            i += 1
        End While
    End Sub

    Private Sub SendByte(ByVal Value As Byte)
        If AddressNext Then
            AddressNext = False
            Addressed = Chip.Answers AndAlso (Value = Chip3375.WriteAddress OrElse Value = Chip3375.ReadAddress)
            Reading = (Value = Chip3375.ReadAddress)
            SubAddress = -1
            If Not Addressed Then Reply.Append("N")
        ElseIf Addressed AndAlso Not Reading Then
            ' After the write address the bytes come in pairs: a sub-address, then its data.
            If SubAddress < 0 Then
                SubAddress = Value
                Chip.Pointer = Value
            Else
                Chip.WriteRegister(SubAddress, Value)
                SubAddress = -1
            End If
        End If
    End Sub

    ' Hands over up to Count characters of the reply, oldest first.
    Public Function Take(ByVal Count As Integer) As String
        Dim Part As String = Reply.ToString(0, Math.Min(Count, Reply.Length))
        Reply.Remove(0, Part.Length)
        Return Part
    End Function

End Class
