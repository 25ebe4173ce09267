<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ReadTempButton As System.Windows.Forms.Button
    Friend WithEvents CheckKill As System.Windows.Forms.CheckBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CheckPollIRQB As System.Windows.Forms.CheckBox

    ' I2C Control Codes Only for example
    Const Write3375Addr As String = "68"
    ''' <summary>
    ''' The read address is the write address with bit 0 set, which is the I2C read/write bit in the
    ''' 8-bit address form. The 7-bit address is 68 hex shifted right once, 34 hex. Both are hex
    ''' text, not numbers.
    ''' </summary>
    Const Read3375Addr As String = "69"
    Const SubAddress0 As String = "00"
    ''' <summary>
    ''' The sub-addresses run 00 to 0F, sixteen register addresses, all kept as two-digit hex text
    ''' in the same form as the device addresses.
    ''' </summary>
    Const SubAddress1 As String = "01"
    Const SubAddress2 As String = "02"
    Const SubAddress3 As String = "03"
    Const SubAddress4 As String = "04"
    Const SubAddress5 As String = "05"
    Const SubAddress6 As String = "06"
    Const SubAddress7 As String = "07"
    Const SubAddress8 As String = "08"
    Const SubAddress9 As String = "09"
    Const SubAddressA As String = "0A"
    Const SubAddressB As String = "0B"
    Const SubAddressC As String = "0C"
    Const SubAddressD As String = "0D"
    Const SubAddressE As String = "0E"
    Const SubAddressF As String = "0F"
    ' IO Expander
    Const GPIOWriteAddr As String = "C0"
    ''' <summary>
    ''' The IO expander uses the same pairing: C0 with bit 0 clear for writes, C1 with bit 0 set for
    ''' reads.
    ''' </summary>
    Const GPIOReadAddr As String = "C1"
    ' IO Expander Control Codes
    Const GPIO1DirMask As Byte = 64
    ''' <summary>
    ''' These pick single bits of an expander byte: 64 is bit 6 and 8 is bit 3.
    ''' </summary>
    Const GPIO1StatusMask As Byte = 8
    ' 3375 Global Control Word (left to be write only for simplicity
    ' all writes to global control register are clean sweep - other codes will not be read
    Const ResetAllMask As Byte = 128
    ''' <summary>
    ''' The TMax masks are codes in one two-bit field (bits 6 and 5), not separate flags: 65 is 11,
    ''' 55 is 10 and 40 is 01, and field value 00 has no constant here. Since 96 And 64 = 64,
    ''' testing a byte with And TMax_55Mask is also true for the 65 setting. Mask with TMax_65Mask
    ''' first and compare the result to each code. To change the setting, clear both bits before
    ''' Or-ing the new code, because 32 Or 64 = 96.
    ''' </summary>
    Const TMax_65Mask As Byte = 96
    Const TMax_55Mask As Byte = 64
    Const TMax_40Mask As Byte = 32
    ''' <summary>
    ''' The remaining global bits are single flags: IgnoreEN is bit 4, SW1KPullDown bit 3, SlowEdge
    ''' bit 2, ReadTemp bit 1 and ForceTemp bit 0. With ResetAll in bit 7 and the TMax field in bits
    ''' 6 and 5, they fill the whole global byte.
    ''' </summary>
    Const IgnoreENMask As Byte = 16
    Const SW1KPullDownMask As Byte = 8
    Const SlowEdgeMask As Byte = 4
    Const ReadTempMask As Byte = 2
    Const ForceTempMask As Byte = 1
    ' 3375 Buck Control Word (all bits are write/read)
    Const BuckENMask As Byte = 128
    ''' <summary>
    ''' Enable (bit 7) and mode (bit 6) are single-bit flags. With the phase field and the DAC field
    ''' they fill all eight bits of a buck control byte, so every bit of that byte has a meaning.
    ''' </summary>
    Const BuckModeMask As Byte = 64
    ''' <summary>
    ''' Phase is likewise a two-bit code in bits 5 and 4: 270 is 11, 180 is 10 and 90 is 01, and
    ''' field value 00 has no constant. 48 And 32 is nonzero, so a 270 setting also passes a test
    ''' against BuckPhase180Mask or BuckPhase90Mask. Clear the field with BuckPhase270Mask before
    ''' setting a new phase, because 16 Or 32 = 48.
    ''' </summary>
    Const BuckPhase270Mask As Byte = 48
    Const BuckPhase180Mask As Byte = 32
    Const BuckPhase90Mask As Byte = 16
    ''' <summary>
    ''' The reference DAC code is the low four bits, so it ranges 0 to 15. A larger value would
    ''' carry into the phase bits, so it has to be masked to this field. For example, 16 And 15 = 0.
    ''' </summary>
    Const BuckDACMask As Byte = 15

    ' 3375 Status Words
    Const OT_WarnMask As Byte = 128
    ''' <summary>
    ''' A status byte holds the over-temperature warning in bit 7 and the temperature reading in the
    ''' low seven bits, 0 to 127. Mask with TempMask before using the reading as a number. For
    ''' example, A5 hex (165) means the warning is set and the temperature field is 37.
    ''' </summary>
    Const TempMask As Byte = 127

    ' Default Values for all 3375 registers
    Const GlobalDef As String = "00"
    ''' <summary>
    ''' Each default byte splits into the fields above. For example, 0C is 0000 1100: enable and
    ''' mode are clear, the phase field is 00 and the DAC code is 12. Bucks 3 and 4 (1C) have phase
    ''' field 01, bucks 5 and 6 (2C) have 10 and bucks 7 and 8 (3C) have 11. So the defaults step
    ''' through the four phase codes in pairs, all disabled, with the same DAC code 12.
    ''' </summary>
    Const Buck1Def As String = "0C"
    Const Buck2Def As String = "0C"
    Const Buck3Def As String = "1C"
    Const Buck4Def As String = "1C"
    Const Buck5Def As String = "2C"
    Const Buck6Def As String = "2C"
    Const Buck7Def As String = "3C"
    Const Buck8Def As String = "3C"
    ''' <summary>
    ''' RSTBDef sets all eight bits, while GlobalDef, IRQBPGDef and IRQBUVDef clear all of theirs.
    ''' GlobalDef 00 therefore also leaves ResetAll and ForceTemp clear.
    ''' </summary>
    Const RSTBDef As String = "FF"
    Const IRQBPGDef As String = "00"
    Const IRQBUVDef As String = "00"

    ' Global Variables
    '  buffers for reading and writing device states
    Dim GlobalNew As String
    ''' <summary>
    ''' The New set, the Old set and the color set each hold one entry per register: global, eight
    ''' bucks, RSTB, IRQBPG and IRQBUV. They match the set of default constants, so a register added
    ''' to one set needs an entry in each of the others.
    ''' </summary>
    Dim Buck1New As String
    Dim Buck2New As String
    Dim Buck3New As String
    Dim Buck4New As String
    Dim Buck5New As String
    Dim Buck6New As String
    Dim Buck7New As String
    Dim Buck8New As String
    Dim RSTBNew As String
    Dim IRQBPGNew As String
    Dim IRQBUVNew As String

    ''' <summary>
    ''' The Old set is a second copy per register, in the same string form as the New set, so a New
    ''' value can be changed while the Old one stays as it was.
    ''' </summary>
    Dim GlobalOld As String
    Dim Buck1Old As String
    Dim Buck2Old As String
    Dim Buck3Old As String
    Dim Buck4Old As String
    Dim Buck5Old As String
    Dim Buck6Old As String
    Dim Buck7Old As String
    Dim Buck8Old As String
    Dim RSTBOld As String
    Dim IRQBPGOld As String
    Dim IRQBUVOld As String

    '   holds Updated status for consistent coloring of registers
    Dim GlobalColor As Color
    ''' <summary>
    ''' There is one color per register, matching the buffer sets above, so every box for the same
    ''' register can be given the same color.
    ''' </summary>
    Dim Buck1Color As Color
    Dim Buck2Color As Color
    Dim Buck3Color As Color
    Dim Buck4Color As Color
    Dim Buck5Color As Color
    Dim Buck6Color As Color
    Dim Buck7Color As Color
    Dim Buck8Color As Color
    Dim RSTBColor As Color
    Dim IRQBPGColor As Color
    Dim IRQBUVColor As Color

    '   Buffer while a Write sequence is currenly transmitting to I2C
    Dim WriteBusy As Boolean
    '   flag used to write without stop when a large blocks of registers need to be written
    Dim WriteNoStop As Boolean
    '   Buffer while a Read sequence is currenly transmitting to I2C
    Dim ReadBusy As Boolean
    '   communication class responsible for translating messages to USB interface
    Private DC590B As New FTDIinterface()
End Class
