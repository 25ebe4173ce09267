' Stand-in for the 3375 chip on the DC590B's I2C bus, at 68 (write) and 69 (read).
'   00-0B  the global, Buck1-8, RSTB, IRQBPG and IRQBUV registers: each holds what is written;
'          writing 00 with bit 7 (Reset All) puts all of them back to their defaults
'   0C     PGOOD: bit n-1 follows buck n's enable bit (bit 7 of register n)
'   0D     UVLO status, 0E temperature (bit 7 over-temperature warning, bits 6-0 the reading),
'          0F interrupt status (nonzero while pending; any write clears it): set by tests
' A test sets Answers False for a chip that answers no address.

Public Class Chip3375

    Public Const WriteAddress As Byte = &H68
    Public Const ReadAddress As Byte = &H69

    Public Shared ReadOnly Defaults As Byte() = {&H0, &HC, &HC, &H1C, &H1C, &H2C, &H2C, &H3C, &H3C, &HFF, &H0, &H0}

    Public ReadOnly Registers(&HF) As Byte
    Public Answers As Boolean = True
    Public Pointer As Integer

    Public Sub New()
        Defaults.CopyTo(Registers, 0)
        Registers(&HE) = 25
    End Sub

    Public Function ReadRegister(ByVal SubAddress As Integer) As Byte
        If SubAddress <> &HC Then Return Registers(SubAddress)
        Dim PGood As Integer = 0
        For Buck As Integer = 1 To 8
            If (Registers(Buck) And &H80) <> 0 Then PGood = PGood Or (1 << (Buck - 1))
        Next
        Return CByte(PGood)
    End Function

    Public Sub WriteRegister(ByVal SubAddress As Integer, ByVal Value As Byte)
        If SubAddress = 0 AndAlso (Value And &H80) <> 0 Then
            Defaults.CopyTo(Registers, 0)
        ElseIf SubAddress <= &HB Then
            Registers(SubAddress) = Value
        ElseIf SubAddress = &HF Then
            Registers(&HF) = 0
        End If
    End Sub

End Class
