' Translates between the hex register text boxes and the form's controls for a set of eight-bit
' registers: a global register, eight buck registers, and three registers whose eight bits each
' map to one checkbox. The UpdateNKnobs methods go from text to controls. They parse a write box
' as hex, set the checkboxes, phase radios, DAC slider and the derived reference and output boxes,
' then call the matching colors routine. The UpdateRegN methods go the other way, summing the mask
' constant of each checked control into a byte, storing its two-digit hex in a shared field such
' as Buck1New and showing it in the write box. UpdateButton_Click runs every UpdateRegN under
' WriteBusy and then hands off to the write routine.
Imports System.Math
Imports System.Threading
Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes buck 5's write box into its controls so they match text typed or loaded into the
    ''' box: the enable and mode bits become single flags, the phase field one of four choices and
    ''' the DAC field the slider position.
    ''' </summary>
    Private Sub Update5Knobs()

        Dim Buck5Byte As Byte

        ' Val reads the text as hexadecimal and the result is narrowed to Byte, so the text has to
        ' stay within FF; a larger value such as 1FF gives 511, which cannot be converted to Byte
        ' and raises an overflow error.
        Buck5Byte = Val("&H" & Buck5WriteBox.Text)

        ' A flag counts as set only when every bit of its mask is present in the byte.
        If ((Buck5Byte And BuckENMask) = BuckENMask) Then
            CheckBoxEN5.Checked = True
        Else
            CheckBoxEN5.Checked = False
        End If

        If ((Buck5Byte And BuckModeMask) = BuckModeMask) Then
            CheckBoxMode5.Checked = True
        Else
            CheckBoxMode5.Checked = False
        End If

        ' BuckPhase270Mask serves here as the mask for the whole phase field, and the field's
        ' value is then compared with each phase mask in turn; a field that matches none of the
        ' 270, 180 or 90 patterns selects the 0 radio.
        If ((Buck5Byte And BuckPhase270Mask) = BuckPhase270Mask) Then
            RadioPhase5_270.Checked = True
        ElseIf ((Buck5Byte And BuckPhase270Mask) = BuckPhase180Mask) Then
            RadioPhase5_180.Checked = True
        ElseIf ((Buck5Byte And BuckPhase270Mask) = BuckPhase90Mask) Then
            RadioPhase5_90.Checked = True
        Else
            RadioPhase5_0.Checked = True
        End If

        ' The slider holds the DAC code as a negative number, so its range must reach minus the
        ' largest DAC field value; the encode side turns it back into the code with Abs.
        Buck5DACSlider.Value = -(Buck5Byte And BuckDACMask)

        ' The reference value is 425 plus 25 per DAC step: a code of 3 gives 3 * 25 + 425 = 500,
        ' and code 0 gives 425.
        Buck5RefBox.Text = (Abs(Buck5DACSlider.Value) * 25) + 425
        Dim Vout5 As Single
        ' The output value is the reference scaled by the multiplier kept on ResistorValuesform,
        ' then divided by 1000 and rounded to three places for display; with a multiplier of 2 and
        ' a reference of 500 the box shows 1.
        Vout5 = (ResistorValuesform.Vout5Mult * Val(Buck5RefBox.Text))
        Buck5VOUTBox.Text = Round(Vout5 / 1000, 3)

        ' Runs after every control is set so the color routine sees the decoded state.
        Buck5Colors()

    End Sub


    ''' <summary>
    ''' Same decode as Update5Knobs for buck 6, using its own controls and
    ''' ResistorValuesform.Vout6Mult.
    ''' </summary>
    Private Sub Update6Knobs()

        Dim Buck6Byte As Byte

        Buck6Byte = Val("&H" & Buck6WriteBox.Text)

        If ((Buck6Byte And BuckENMask) = BuckENMask) Then
            CheckBoxEN6.Checked = True
        Else
            CheckBoxEN6.Checked = False
        End If

        If ((Buck6Byte And BuckModeMask) = BuckModeMask) Then
            CheckBoxMode6.Checked = True
        Else
            CheckBoxMode6.Checked = False
        End If

        If ((Buck6Byte And BuckPhase270Mask) = BuckPhase270Mask) Then
            RadioPhase6_270.Checked = True
        ElseIf ((Buck6Byte And BuckPhase270Mask) = BuckPhase180Mask) Then
            RadioPhase6_180.Checked = True
        ElseIf ((Buck6Byte And BuckPhase270Mask) = BuckPhase90Mask) Then
            RadioPhase6_90.Checked = True
        Else
            RadioPhase6_0.Checked = True
        End If

        Buck6DACSlider.Value = -(Buck6Byte And BuckDACMask)

        Buck6RefBox.Text = (Abs(Buck6DACSlider.Value) * 25) + 425
        Dim Vout6 As Single
        Vout6 = (ResistorValuesform.Vout6Mult * Val(Buck6RefBox.Text))
        Buck6VOUTBox.Text = Round(Vout6 / 1000, 3)

        Buck6Colors()

    End Sub

    ''' <summary>
    ''' Same decode for buck 7, with Vout7Mult scaling the output value.
    ''' </summary>
    Private Sub Update7Knobs()

        Dim Buck7Byte As Byte

        Buck7Byte = Val("&H" & Buck7WriteBox.Text)

        If ((Buck7Byte And BuckENMask) = BuckENMask) Then
            CheckBoxEN7.Checked = True
        Else
            CheckBoxEN7.Checked = False
        End If

        If ((Buck7Byte And BuckModeMask) = BuckModeMask) Then
            CheckBoxMode7.Checked = True
        Else
            CheckBoxMode7.Checked = False
        End If

        If ((Buck7Byte And BuckPhase270Mask) = BuckPhase270Mask) Then
            RadioPhase7_270.Checked = True
        ElseIf ((Buck7Byte And BuckPhase270Mask) = BuckPhase180Mask) Then
            RadioPhase7_180.Checked = True
        ElseIf ((Buck7Byte And BuckPhase270Mask) = BuckPhase90Mask) Then
            RadioPhase7_90.Checked = True
        Else
            RadioPhase7_0.Checked = True
        End If

        Buck7DACSlider.Value = -(Buck7Byte And BuckDACMask)

        Buck7RefBox.Text = (Abs(Buck7DACSlider.Value) * 25) + 425
        Dim Vout7 As Single
        Vout7 = (ResistorValuesform.Vout7Mult * Val(Buck7RefBox.Text))
        Buck7VOUTBox.Text = Round(Vout7 / 1000, 3)

        Buck7Colors()

    End Sub

    ''' <summary>
    ''' Same decode for buck 8, with Vout8Mult scaling the output value.
    ''' </summary>
    Private Sub Update8Knobs()

        Dim Buck8Byte As Byte

        Buck8Byte = Val("&H" & Buck8WriteBox.Text)

        If ((Buck8Byte And BuckENMask) = BuckENMask) Then
            CheckBoxEN8.Checked = True
        Else
            CheckBoxEN8.Checked = False
        End If

        If ((Buck8Byte And BuckModeMask) = BuckModeMask) Then
            CheckBoxMode8.Checked = True
        Else
            CheckBoxMode8.Checked = False
        End If

        If ((Buck8Byte And BuckPhase270Mask) = BuckPhase270Mask) Then
            RadioPhase8_270.Checked = True
        ElseIf ((Buck8Byte And BuckPhase270Mask) = BuckPhase180Mask) Then
            RadioPhase8_180.Checked = True
        ElseIf ((Buck8Byte And BuckPhase270Mask) = BuckPhase90Mask) Then
            RadioPhase8_90.Checked = True
        Else
            RadioPhase8_0.Checked = True
        End If

        Buck8DACSlider.Value = -(Buck8Byte And BuckDACMask)

        Buck8RefBox.Text = (Abs(Buck8DACSlider.Value) * 25) + 425
        Dim Vout8 As Single
        Vout8 = (ResistorValuesform.Vout8Mult * Val(Buck8RefBox.Text))
        Buck8VOUTBox.Text = Round(Vout8 / 1000, 3)

        Buck8Colors()

    End Sub

    ''' <summary>
    ''' Decodes the RSTB write box bit by bit, from CheckRSTB8 on the top bit &amp;H80 down to
    ''' CheckRSTB1 on &amp;H1; the same hex parsing and FF limit as in the buck decoders apply.
    ''' </summary>
    Private Sub Update9Knobs()

        Dim RSTB As Byte

        RSTB = Val("&H" & RSTBWriteBox.Text)

        ' Each bit test either sets or clears its checkbox, so zero bits actively uncheck boxes
        ' rather than leaving their earlier state.
        If ((RSTB And &H80) = &H80) Then
            CheckRSTB8.Checked = True
        Else
            CheckRSTB8.Checked = False
        End If

        If ((RSTB And &H40) = &H40) Then
            CheckRSTB7.Checked = True
        Else
            CheckRSTB7.Checked = False
        End If

        If ((RSTB And &H20) = &H20) Then
            CheckRSTB6.Checked = True
        Else
            CheckRSTB6.Checked = False
        End If

        If ((RSTB And &H10) = &H10) Then
            CheckRSTB5.Checked = True
        Else
            CheckRSTB5.Checked = False
        End If

        If ((RSTB And &H8) = &H8) Then
            CheckRSTB4.Checked = True
        Else
            CheckRSTB4.Checked = False
        End If

        If ((RSTB And &H4) = &H4) Then
            CheckRSTB3.Checked = True
        Else
            CheckRSTB3.Checked = False
        End If

        If ((RSTB And &H2) = &H2) Then
            CheckRSTB2.Checked = True
        Else
            CheckRSTB2.Checked = False
        End If

        If ((RSTB And &H1) = &H1) Then
            CheckRSTB1.Checked = True
        Else
            CheckRSTB1.Checked = False
        End If

        ' Runs after all eight checkboxes are set so the colors reflect the decoded byte.
        RSTBColors()

    End Sub

    ''' <summary>
    ''' Decodes the IRQBPG write box with the same bit layout as Update9Knobs: CheckIRQBPG8 is
    ''' &amp;H80 and CheckIRQBPG1 is &amp;H1.
    ''' </summary>
    Private Sub UpdateAKnobs()

        Dim IRQBPG As Byte

        IRQBPG = Val("&H" & IRQBPGWriteBox.Text)

        If ((IRQBPG And &H80) = &H80) Then
            CheckIRQBPG8.Checked = True
        Else
            CheckIRQBPG8.Checked = False
        End If

        If ((IRQBPG And &H40) = &H40) Then
            CheckIRQBPG7.Checked = True
        Else
            CheckIRQBPG7.Checked = False
        End If

        If ((IRQBPG And &H20) = &H20) Then
            CheckIRQBPG6.Checked = True
        Else
            CheckIRQBPG6.Checked = False
        End If

        If ((IRQBPG And &H10) = &H10) Then
            CheckIRQBPG5.Checked = True
        Else
            CheckIRQBPG5.Checked = False
        End If

        If ((IRQBPG And &H8) = &H8) Then
            CheckIRQBPG4.Checked = True
        Else
            CheckIRQBPG4.Checked = False
        End If

        If ((IRQBPG And &H4) = &H4) Then
            CheckIRQBPG3.Checked = True
        Else
            CheckIRQBPG3.Checked = False
        End If

        If ((IRQBPG And &H2) = &H2) Then
            CheckIRQBPG2.Checked = True
        Else
            CheckIRQBPG2.Checked = False
        End If

        If ((IRQBPG And &H1) = &H1) Then
            CheckIRQBPG1.Checked = True
        Else
            CheckIRQBPG1.Checked = False
        End If

        IRQBPGColors()

    End Sub

    ''' <summary>
    ''' Decodes the IRQBUV write box the same way, from CheckIRQBUV8 on &amp;H80 down to
    ''' CheckIRQBUV1 on &amp;H1, then refreshes its colors.
    ''' </summary>
    Private Sub UpdateBKnobs()

        Dim IRQBUV As Byte

        IRQBUV = Val("&H" & IRQBUVWriteBox.Text)

        If ((IRQBUV And &H80) = &H80) Then
            CheckIRQBUV8.Checked = True
        Else
            CheckIRQBUV8.Checked = False
        End If

        If ((IRQBUV And &H40) = &H40) Then
            CheckIRQBUV7.Checked = True
        Else
            CheckIRQBUV7.Checked = False
        End If

        If ((IRQBUV And &H20) = &H20) Then
            CheckIRQBUV6.Checked = True
        Else
            CheckIRQBUV6.Checked = False
        End If

        If ((IRQBUV And &H10) = &H10) Then
            CheckIRQBUV5.Checked = True
        Else
            CheckIRQBUV5.Checked = False
        End If

        If ((IRQBUV And &H8) = &H8) Then
            CheckIRQBUV4.Checked = True
        Else
            CheckIRQBUV4.Checked = False
        End If

        If ((IRQBUV And &H4) = &H4) Then
            CheckIRQBUV3.Checked = True
        Else
            CheckIRQBUV3.Checked = False
        End If

        If ((IRQBUV And &H2) = &H2) Then
            CheckIRQBUV2.Checked = True
        Else
            CheckIRQBUV2.Checked = False
        End If

        If ((IRQBUV And &H1) = &H1) Then
            CheckIRQBUV1.Checked = True
        Else
            CheckIRQBUV1.Checked = False
        End If

        IRQBUVColors()

    End Sub

    ''' <summary>
    ''' Builds the global register from its controls: the reset-all, ignore-enable, 1k pull-down,
    ''' slow-edge and read-temperature flags plus one temperature choice, each adding its mask
    ''' constant to a running total.
    ''' </summary>
    Private Sub UpdateReg0()

        Dim GlobalByte As Integer

        ' The reset-all choice seeds the total, so this assignment has to come before any of the
        ' additions below.
        If CheckBoxResetAll.Checked Then
            GlobalByte = ResetAllMask
        Else
            GlobalByte = &H0
        End If

        If CheckIgnoreEN.Checked Then
            GlobalByte = GlobalByte + IgnoreENMask
        End If

        ' At most one temperature mask is added; when none of the 40, 55 or 65 radios is checked,
        ' the temperature bits stay zero.
        If RadioTemp40.Checked Then
            GlobalByte = GlobalByte + TMax_40Mask
        ElseIf RadioTemp55.Checked Then
            GlobalByte = GlobalByte + TMax_55Mask
        ElseIf RadioTemp65.Checked Then
            GlobalByte = GlobalByte + TMax_65Mask
        End If


        If Check1kPD.Checked Then
            GlobalByte = GlobalByte + SW1KPullDownMask
        End If

        If CheckSlowEdge.Checked Then
            GlobalByte = GlobalByte + SlowEdgeMask
        End If

        If CheckReadTemp.Checked Then
            GlobalByte = GlobalByte + ReadTempMask
        End If

        ' Hex drops leading zeros, so values below &H10 get a "0" prefix to keep two digits: 5
        ' becomes "05" while &H3C stays "3C".
        If (GlobalByte < &H10) Then
            GlobalNew = "0" & Hex(GlobalByte)
        Else
            GlobalNew = Hex(GlobalByte)
        End If


        ' The new text lands in GlobalNew as well as in the write box, and both the write and read
        ' boxes turn khaki together.
        GlobalWriteBox.BackColor = Color.Khaki
        GlobalWriteBox.Text = GlobalNew
        GlobalReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Encodes buck 1's controls into its register byte, the reverse of the UpdateNKnobs decoders:
    ''' the enable, mode, phase and DAC values are summed into one number.
    ''' </summary>
    Private Sub UpdateReg1()

        Dim Buck1Byte As Integer

        If CheckBoxEN1.Checked Then
            Buck1Byte = BuckENMask
        Else
            Buck1Byte = &H0
        End If

        If CheckBoxMode1.Checked Then
            Buck1Byte = Buck1Byte + BuckModeMask
        End If

        ' The 0 phase choice adds nothing, so it needs no branch; with none of the 90, 180 or 270
        ' radios checked, the phase field stays zero.
        If RadioPhase1_90.Checked Then
            Buck1Byte = Buck1Byte + BuckPhase90Mask
        ElseIf RadioPhase1_180.Checked Then
            Buck1Byte = Buck1Byte + BuckPhase180Mask
        ElseIf RadioPhase1_270.Checked Then
            Buck1Byte = Buck1Byte + BuckPhase270Mask
        End If

        ' The slider stores the DAC code as a negative value, so Abs recovers the code before it
        ' is added; a slider at -3 adds 3.
        Buck1Byte = Buck1Byte + Abs(Buck1DACSlider.Value)

        ' With enable and mode clear, phase 0 and a DAC code of 3, the byte is 3 and the text
        ' becomes "03".
        If (Buck1Byte < &H10) Then
            Buck1New = "0" & Hex(Buck1Byte)
        Else
            Buck1New = Hex(Buck1Byte)
        End If


        ' Khaki on both the write and read boxes marks the register as rebuilt from the controls.
        Buck1WriteBox.BackColor = Color.Khaki
        Buck1WriteBox.Text = Buck1New
        Buck1ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding as UpdateReg1 for buck 2, leaving its result in Buck2New.
    ''' </summary>
    Private Sub UpdateReg2()

        Dim Buck2Byte As Integer

        If CheckBoxEN2.Checked Then
            Buck2Byte = BuckENMask
        Else
            Buck2Byte = &H0
        End If

        If CheckBoxMode2.Checked Then
            Buck2Byte = Buck2Byte + BuckModeMask
        End If

        If RadioPhase2_90.Checked Then
            Buck2Byte = Buck2Byte + BuckPhase90Mask
        ElseIf RadioPhase2_180.Checked Then
            Buck2Byte = Buck2Byte + BuckPhase180Mask
        ElseIf RadioPhase2_270.Checked Then
            Buck2Byte = Buck2Byte + BuckPhase270Mask
        End If

        Buck2Byte = Buck2Byte + Abs(Buck2DACSlider.Value)

        If (Buck2Byte < &H10) Then
            Buck2New = "0" & Hex(Buck2Byte)
        Else
            Buck2New = Hex(Buck2Byte)
        End If


        Buck2WriteBox.BackColor = Color.Khaki
        Buck2WriteBox.Text = Buck2New
        Buck2ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding as UpdateReg1 for buck 3, leaving its result in Buck3New.
    ''' </summary>
    Private Sub UpdateReg3()

        Dim Buck3Byte As Integer

        If CheckBoxEN3.Checked Then
            Buck3Byte = BuckENMask
        Else
            Buck3Byte = &H0
        End If

        If CheckBoxMode3.Checked Then
            Buck3Byte = Buck3Byte + BuckModeMask
        End If

        If RadioPhase3_90.Checked Then
            Buck3Byte = Buck3Byte + BuckPhase90Mask
        ElseIf RadioPhase3_180.Checked Then
            Buck3Byte = Buck3Byte + BuckPhase180Mask
        ElseIf RadioPhase3_270.Checked Then
            Buck3Byte = Buck3Byte + BuckPhase270Mask
        End If

        Buck3Byte = Buck3Byte + Abs(Buck3DACSlider.Value)

        If (Buck3Byte < &H10) Then
            Buck3New = "0" & Hex(Buck3Byte)
        Else
            Buck3New = Hex(Buck3Byte)
        End If


        Buck3WriteBox.BackColor = Color.Khaki
        Buck3WriteBox.Text = Buck3New
        Buck3ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding as UpdateReg1 for buck 4, leaving its result in Buck4New.
    ''' </summary>
    Private Sub UpdateReg4()

        Dim Buck4Byte As Integer

        If CheckBoxEN4.Checked Then
            Buck4Byte = BuckENMask
        Else
            Buck4Byte = &H0
        End If

        If CheckBoxMode4.Checked Then
            Buck4Byte = Buck4Byte + BuckModeMask
        End If

        If RadioPhase4_90.Checked Then
            Buck4Byte = Buck4Byte + BuckPhase90Mask
        ElseIf RadioPhase4_180.Checked Then
            Buck4Byte = Buck4Byte + BuckPhase180Mask
        ElseIf RadioPhase4_270.Checked Then
            Buck4Byte = Buck4Byte + BuckPhase270Mask
        End If

        Buck4Byte = Buck4Byte + Abs(Buck4DACSlider.Value)

        If (Buck4Byte < &H10) Then
            Buck4New = "0" & Hex(Buck4Byte)
        Else
            Buck4New = Hex(Buck4Byte)
        End If


        Buck4WriteBox.BackColor = Color.Khaki
        Buck4WriteBox.Text = Buck4New
        Buck4ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding for buck 5; Update5Knobs performs the reverse conversion from the text written
    ''' here.
    ''' </summary>
    Private Sub UpdateReg5()

        Dim Buck5Byte As Integer

        If CheckBoxEN5.Checked Then
            Buck5Byte = BuckENMask
        Else
            Buck5Byte = &H0
        End If

        If CheckBoxMode5.Checked Then
            Buck5Byte = Buck5Byte + BuckModeMask
        End If

        If RadioPhase5_90.Checked Then
            Buck5Byte = Buck5Byte + BuckPhase90Mask
        ElseIf RadioPhase5_180.Checked Then
            Buck5Byte = Buck5Byte + BuckPhase180Mask
        ElseIf RadioPhase5_270.Checked Then
            Buck5Byte = Buck5Byte + BuckPhase270Mask
        End If

        Buck5Byte = Buck5Byte + Abs(Buck5DACSlider.Value)

        If (Buck5Byte < &H10) Then
            Buck5New = "0" & Hex(Buck5Byte)
        Else
            Buck5New = Hex(Buck5Byte)
        End If


        Buck5WriteBox.BackColor = Color.Khaki
        Buck5WriteBox.Text = Buck5New
        Buck5ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding for buck 6; Update6Knobs decodes the text written here back into these
    ''' controls.
    ''' </summary>
    Private Sub UpdateReg6()

        Dim Buck6Byte As Integer

        If CheckBoxEN6.Checked Then
            Buck6Byte = BuckENMask
        Else
            Buck6Byte = &H0
        End If

        If CheckBoxMode6.Checked Then
            Buck6Byte = Buck6Byte + BuckModeMask
        End If

        If RadioPhase6_90.Checked Then
            Buck6Byte = Buck6Byte + BuckPhase90Mask
        ElseIf RadioPhase6_180.Checked Then
            Buck6Byte = Buck6Byte + BuckPhase180Mask
        ElseIf RadioPhase6_270.Checked Then
            Buck6Byte = Buck6Byte + BuckPhase270Mask
        End If

        Buck6Byte = Buck6Byte + Abs(Buck6DACSlider.Value)

        If (Buck6Byte < &H10) Then
            Buck6New = "0" & Hex(Buck6Byte)
        Else
            Buck6New = Hex(Buck6Byte)
        End If


        Buck6WriteBox.BackColor = Color.Khaki
        Buck6WriteBox.Text = Buck6New
        Buck6ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding for buck 7; Update7Knobs is its reverse.
    ''' </summary>
    Private Sub UpdateReg7()

        Dim Buck7Byte As Integer

        If CheckBoxEN7.Checked Then
            Buck7Byte = BuckENMask
        Else
            Buck7Byte = &H0
        End If

        If CheckBoxMode7.Checked Then
            Buck7Byte = Buck7Byte + BuckModeMask
        End If

        If RadioPhase7_90.Checked Then
            Buck7Byte = Buck7Byte + BuckPhase90Mask
        ElseIf RadioPhase7_180.Checked Then
            Buck7Byte = Buck7Byte + BuckPhase180Mask
        ElseIf RadioPhase7_270.Checked Then
            Buck7Byte = Buck7Byte + BuckPhase270Mask
        End If

        Buck7Byte = Buck7Byte + Abs(Buck7DACSlider.Value)

        If (Buck7Byte < &H10) Then
            Buck7New = "0" & Hex(Buck7Byte)
        Else
            Buck7New = Hex(Buck7Byte)
        End If


        Buck7WriteBox.BackColor = Color.Khaki
        Buck7WriteBox.Text = Buck7New
        Buck7ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Same encoding for buck 8; Update8Knobs is its reverse.
    ''' </summary>
    Private Sub UpdateReg8()

        Dim Buck8Byte As Integer

        If CheckBoxEN8.Checked Then
            Buck8Byte = BuckENMask
        Else
            Buck8Byte = &H0
        End If

        If CheckBoxMode8.Checked Then
            Buck8Byte = Buck8Byte + BuckModeMask
        End If

        If RadioPhase8_90.Checked Then
            Buck8Byte = Buck8Byte + BuckPhase90Mask
        ElseIf RadioPhase8_180.Checked Then
            Buck8Byte = Buck8Byte + BuckPhase180Mask
        ElseIf RadioPhase8_270.Checked Then
            Buck8Byte = Buck8Byte + BuckPhase270Mask
        End If

        Buck8Byte = Buck8Byte + Abs(Buck8DACSlider.Value)

        If (Buck8Byte < &H10) Then
            Buck8New = "0" & Hex(Buck8Byte)
        Else
            Buck8New = Hex(Buck8Byte)
        End If


        Buck8WriteBox.BackColor = Color.Khaki
        Buck8WriteBox.Text = Buck8New
        Buck8ReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Encodes the eight RSTB checkboxes into one byte, from CheckRSTB8 giving &amp;H80 down to
    ''' CheckRSTB1 giving &amp;H1, the reverse of Update9Knobs.
    ''' </summary>
    Private Sub UpdateReg9()

        Dim RSTB As Integer

        ' The top bit seeds the total, so it must be handled before the other checkboxes add to
        ' it.
        If CheckRSTB8.Checked Then
            RSTB = &H80
        Else
            RSTB = &H0
        End If

        If CheckRSTB7.Checked Then
            RSTB = RSTB + &H40
        End If

        If CheckRSTB6.Checked Then
            RSTB = RSTB + &H20
        End If

        If CheckRSTB5.Checked Then
            RSTB = RSTB + &H10
        End If

        If CheckRSTB4.Checked Then
            RSTB = RSTB + &H8
        End If

        If CheckRSTB3.Checked Then
            RSTB = RSTB + &H4
        End If

        If CheckRSTB2.Checked Then
            RSTB = RSTB + &H2
        End If

        If CheckRSTB1.Checked Then
            RSTB = RSTB + &H1
        End If


        ' Checking only CheckRSTB8 and CheckRSTB1 gives &H80 + &H1 = &H81, shown as "81"; checking
        ' only CheckRSTB1 gives 1, shown as "01".
        If (RSTB < &H10) Then
            RSTBNew = "0" & Hex(RSTB)
        Else
            RSTBNew = Hex(RSTB)
        End If

        RSTBWriteBox.BackColor = Color.Khaki
        RSTBWriteBox.Text = RSTBNew
        RSTBReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Encodes the IRQBPG checkboxes with the same bit layout as UpdateReg9 and stores the text in
    ''' IRQBPGNew.
    ''' </summary>
    Private Sub UpdateRegA()

        Dim IRQBPG As Integer

        If CheckIRQBPG8.Checked Then
            IRQBPG = &H80
        Else
            IRQBPG = &H0
        End If

        If CheckIRQBPG7.Checked Then
            IRQBPG = IRQBPG + &H40
        End If

        If CheckIRQBPG6.Checked Then
            IRQBPG = IRQBPG + &H20
        End If

        If CheckIRQBPG5.Checked Then
            IRQBPG = IRQBPG + &H10
        End If

        If CheckIRQBPG4.Checked Then
            IRQBPG = IRQBPG + &H8
        End If

        If CheckIRQBPG3.Checked Then
            IRQBPG = IRQBPG + &H4
        End If

        If CheckIRQBPG2.Checked Then
            IRQBPG = IRQBPG + &H2
        End If

        If CheckIRQBPG1.Checked Then
            IRQBPG = IRQBPG + &H1
        End If


        If (IRQBPG < &H10) Then
            IRQBPGNew = "0" & Hex(IRQBPG)
        Else
            IRQBPGNew = Hex(IRQBPG)
        End If

        IRQBPGWriteBox.BackColor = Color.Khaki
        IRQBPGWriteBox.Text = IRQBPGNew
        IRQBPGReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Encodes the IRQBUV checkboxes with the same bit layout as UpdateReg9 and stores the text in
    ''' IRQBUVNew.
    ''' </summary>
    Private Sub UpdateRegB()

        Dim IRQBUV As Integer

        If CheckIRQBUV8.Checked Then
            IRQBUV = &H80
        Else
            IRQBUV = &H0
        End If

        If CheckIRQBUV7.Checked Then
            IRQBUV = IRQBUV + &H40
        End If

        If CheckIRQBUV6.Checked Then
            IRQBUV = IRQBUV + &H20
        End If

        If CheckIRQBUV5.Checked Then
            IRQBUV = IRQBUV + &H10
        End If

        If CheckIRQBUV4.Checked Then
            IRQBUV = IRQBUV + &H8
        End If

        If CheckIRQBUV3.Checked Then
            IRQBUV = IRQBUV + &H4
        End If

        If CheckIRQBUV2.Checked Then
            IRQBUV = IRQBUV + &H2
        End If

        If CheckIRQBUV1.Checked Then
            IRQBUV = IRQBUV + &H1
        End If

        If (IRQBUV < &H10) Then
            IRQBUVNew = "0" & Hex(IRQBUV)
        Else
            IRQBUVNew = Hex(IRQBUV)
        End If

        IRQBUVWriteBox.BackColor = Color.Khaki
        IRQBUVWriteBox.Text = IRQBUVNew
        IRQBUVReadBox.BackColor = Color.Khaki

    End Sub

    ''' <summary>
    ''' Rebuilds all twelve registers from the controls and then writes them, with WriteBusy raised
    ''' across the whole sequence.
    ''' </summary>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click

        ' WriteBusy stays True from before the first rebuild until after the pause that follows
        ' the write.
        WriteBusy = True

        ' Every register is rebuilt before the write call below, so that call sees current text in
        ' all twelve write boxes.
        UpdateReg0()
        UpdateReg1()
        UpdateReg2()
        UpdateReg3()
        UpdateReg4()
        UpdateReg5()
        UpdateReg6()
        UpdateReg7()
        UpdateReg8()
        UpdateReg9()
        UpdateRegA()
        UpdateRegB()

        ' Recolors all twelve write boxes together after the rebuild, matching the color each
        ' UpdateRegN has already set.
        GlobalWriteBox.BackColor = Color.Khaki
        Buck1WriteBox.BackColor = Color.Khaki
        Buck2WriteBox.BackColor = Color.Khaki
        Buck3WriteBox.BackColor = Color.Khaki
        Buck4WriteBox.BackColor = Color.Khaki
        Buck5WriteBox.BackColor = Color.Khaki
        Buck6WriteBox.BackColor = Color.Khaki
        Buck7WriteBox.BackColor = Color.Khaki
        Buck8WriteBox.BackColor = Color.Khaki
        RSTBWriteBox.BackColor = Color.Khaki
        IRQBPGWriteBox.BackColor = Color.Khaki
        IRQBUVWriteBox.BackColor = Color.Khaki

        ' Calls the write button's handler directly, passing the button as sender, so the same
        ' write path runs as for a click on that button.
        WriteStopButton_Click(WriteStopButton, New System.EventArgs())

        ' Blocks the UI thread for 300 ms after the write, before WriteBusy is cleared and any
        ' status read starts.
        Thread.Sleep(300)
        WriteBusy = False
        ' A status read runs from here only when CheckReadStatus (Auto Read Enabled) is checked.
        If CheckReadStatus.Checked Then ReadStatButton_Click(ReadStatButton, New System.EventArgs())

    End Sub

End Class
