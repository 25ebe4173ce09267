Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The resistor values, tolerances and follower flags of ResistorValuesform, as they are saved
    ''' between runs.
    ''' </summary>
    Public Class OBDEREN3375PersistentData
        ''' <summary>
        ''' Each buck from 1 to 8 has one Rup and one Rlo value here, stored as Single so fractional
        ''' resistances keep their decimals when saved and reloaded.
        ''' </summary>
        Public RupB1 As Single
        Public RloB1 As Single
        Public RupB2 As Single
        Public RloB2 As Single
        Public RupB3 As Single
        Public RloB3 As Single
        Public RupB4 As Single
        Public RloB4 As Single
        Public RupB5 As Single
        Public RloB5 As Single
        Public RupB6 As Single
        Public RloB6 As Single
        Public RupB7 As Single
        Public RloB7 As Single
        Public RupB8 As Single
        Public RloB8 As Single
        ''' <summary>
        ''' The trnc fields repeat the same layout as the sixteen fields above, one Rup and Rlo pair
        ''' per buck 1 to 8, so the two sets can be saved and restored side by side.
        ''' </summary>
        Public RupB1trnc As Single
        Public RloB1trnc As Single
        Public RupB2trnc As Single
        Public RloB2trnc As Single
        Public RupB3trnc As Single
        Public RloB3trnc As Single
        Public RupB4trnc As Single
        Public RloB4trnc As Single
        Public RupB5trnc As Single
        Public RloB5trnc As Single
        Public RupB6trnc As Single
        Public RloB6trnc As Single
        Public RupB7trnc As Single
        Public RloB7trnc As Single
        Public RupB8trnc As Single
        Public RloB8trnc As Single
        ''' <summary>
        ''' There are seven follower flags, for bucks 2 through 8 only; buck 1 has no flag in this
        ''' class.
        ''' </summary>
        Public Slave2 As Boolean
        Public Slave3 As Boolean
        Public Slave4 As Boolean
        Public Slave5 As Boolean
        Public Slave6 As Boolean
        Public Slave7 As Boolean
        Public Slave8 As Boolean
    End Class

    'Function that gets called after a Write with Stop whose read-back covers the knobs (Reset All or
    'Read Temp): copies each register's read-back value into its write box and sets the knobs from it,
    'so the display updates to temp 15 etc. A box that shows N/A was not read and is skipped.
    Private Sub Updateknobs()
        ' Each register is checked on its own, so a skipped register does not stop the rest:
        ' Global goes first, then bucks 1 to 8, then RSTB, IRQBPG and IRQBUV, each paired with its
        ' own update call. The test is an exact, case-sensitive match on "N/A", so an empty or
        ' differently written read box is still copied into its write box.
        If GlobalReadBox.Text <> "N/A" Then
            GlobalWriteBox.Text = GlobalReadBox.Text
            Update0Knobs()
        End If
        If Buck1ReadBox.Text <> "N/A" Then
            ' The write box is filled before the matching update call, so that call runs after the
            ' write box already holds the read-back text.
            Buck1WriteBox.Text = Buck1ReadBox.Text
            Update1Knobs()
        End If
        If Buck2ReadBox.Text <> "N/A" Then
            Buck2WriteBox.Text = Buck2ReadBox.Text
            Update2Knobs()
        End If
        If Buck3ReadBox.Text <> "N/A" Then
            Buck3WriteBox.Text = Buck3ReadBox.Text
            Update3Knobs()
        End If
        If Buck4ReadBox.Text <> "N/A" Then
            Buck4WriteBox.Text = Buck4ReadBox.Text
            Update4Knobs()
        End If
        If Buck5ReadBox.Text <> "N/A" Then
            Buck5WriteBox.Text = Buck5ReadBox.Text
            Update5Knobs()
        End If
        If Buck6ReadBox.Text <> "N/A" Then
            Buck6WriteBox.Text = Buck6ReadBox.Text
            Update6Knobs()
        End If
        If Buck7ReadBox.Text <> "N/A" Then
            Buck7WriteBox.Text = Buck7ReadBox.Text
            Update7Knobs()
        End If
        If Buck8ReadBox.Text <> "N/A" Then
            Buck8WriteBox.Text = Buck8ReadBox.Text
            Update8Knobs()
        End If
        If RSTBReadBox.Text <> "N/A" Then
            RSTBWriteBox.Text = RSTBReadBox.Text
            Update9Knobs()
        End If
        If IRQBPGReadBox.Text <> "N/A" Then
            IRQBPGWriteBox.Text = IRQBPGReadBox.Text
            UpdateAKnobs()
        End If
        If IRQBUVReadBox.Text <> "N/A" Then
            IRQBUVWriteBox.Text = IRQBUVReadBox.Text
            UpdateBKnobs()
        End If
    End Sub

    'Function that gets called when the Read Status button is clicked (and by Update All)
    Private Sub ReadStatButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadStatButton.Click
        ' Each register arrives as two hex characters and is parsed into an Integer from 0 to 255
        ' for the bit tests below.
        Dim PGOODByte As Integer
        Dim UVLOByte As Integer
        Dim TempByte As Integer
        Dim InterruptByte As Integer

        ' ReadBusy stays True for the whole exchange and is cleared on both exits, the early one
        ' for no answer and the normal one at the end.
        ReadBusy = True

        ' The four status registers are read in one exchange, as Read Selected reads: PGOOD (0C),
        ' UVLO (0D), temperature (0E) and interrupt status (0F), two characters each.
        DC590B.FTDIsend("sS68S0CsS69Q")
        DC590B.FTDIsend("sS68S0DsS69Q")
        DC590B.FTDIsend("sS68S0EsS69Q")
        DC590B.FTDIsend("sS68S0FsS69Q")
        ' Eight characters are expected: four registers times two hex characters each, in the
        ' order the four reads were sent.
        DC590B.FTDIreceive(8)

        ' An "N" first means the chip did not answer, and no box shows data.
        If Mid(DC590B.strReadBuffer, 1, 1) = "N" Then
            PGOODStatBox.Text = "N/A"
            UVLOStatBox.Text = "N/A"
            TempWarnReadBox.Text = "N/A"
            TempWarnBox.Text = "N/A"
            ReadBusy = False
            Exit Sub
        End If

        ' For example, a buffer of "3F00..." puts "3F" in PGOODStatBox and "00" in UVLOStatBox.
        ' "3F" parses to 63, bits 0 to 5, so PG1 to PG6 show HI and PG7 and PG8 show LO.
        PGOODStatBox.Text = Mid(DC590B.strReadBuffer, 1, 2)
        UVLOStatBox.Text = Mid(DC590B.strReadBuffer, 3, 2)
        TempWarnReadBox.Text = Mid(DC590B.strReadBuffer, 5, 2)
        ' Val reads "&H" text as hex and stops at the first character it cannot use, so malformed
        ' text gives 0 or just its leading hex part rather than an error.
        PGOODByte = Val("&H" & PGOODStatBox.Text)
        UVLOByte = Val("&H" & UVLOStatBox.Text)
        TempByte = Val("&H" & TempWarnReadBox.Text)
        ' The interrupt byte is parsed straight from the buffer; no box shows its raw value, and
        ' it only drives the flag further down.
        InterruptByte = Val("&H" & Mid(DC590B.strReadBuffer, 7, 2))

        ' PGOOD bit n-1 is buck n's power good: HI is good.
        If (PGOODByte And &H1) = &H1 Then
            LabelPG1.Text = "PG1 HI"
            LabelPG1.BackColor = Color.LightGreen
        Else
            LabelPG1.Text = "PG1 LO"
            LabelPG1.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H2) = &H2 Then
            LabelPG2.Text = "PG2 HI"
            LabelPG2.BackColor = Color.LightGreen
        Else
            LabelPG2.Text = "PG2 LO"
            LabelPG2.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H4) = &H4 Then
            LabelPG3.Text = "PG3 HI"
            LabelPG3.BackColor = Color.LightGreen
        Else
            LabelPG3.Text = "PG3 LO"
            LabelPG3.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H8) = &H8 Then
            LabelPG4.Text = "PG4 HI"
            LabelPG4.BackColor = Color.LightGreen
        Else
            LabelPG4.Text = "PG4 LO"
            LabelPG4.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H10) = &H10 Then
            LabelPG5.Text = "PG5 HI"
            LabelPG5.BackColor = Color.LightGreen
        Else
            LabelPG5.Text = "PG5 LO"
            LabelPG5.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H20) = &H20 Then
            LabelPG6.Text = "PG6 HI"
            LabelPG6.BackColor = Color.LightGreen
        Else
            LabelPG6.Text = "PG6 LO"
            LabelPG6.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H40) = &H40 Then
            LabelPG7.Text = "PG7 HI"
            LabelPG7.BackColor = Color.LightGreen
        Else
            LabelPG7.Text = "PG7 LO"
            LabelPG7.BackColor = Color.Salmon
        End If
        If (PGOODByte And &H80) = &H80 Then
            LabelPG8.Text = "PG8 HI"
            LabelPG8.BackColor = Color.LightGreen
        Else
            LabelPG8.Text = "PG8 LO"
            LabelPG8.BackColor = Color.Salmon
        End If

        ' UVLO bit n-1 is buck n's undervoltage lockout: HI is a fault.
        If (UVLOByte And &H1) = &H1 Then
            LabelUV1.Text = "UV1 HI"
            LabelUV1.BackColor = Color.Salmon
        Else
            LabelUV1.Text = "UV1 LO"
            LabelUV1.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H2) = &H2 Then
            LabelUV2.Text = "UV2 HI"
            LabelUV2.BackColor = Color.Salmon
        Else
            LabelUV2.Text = "UV2 LO"
            LabelUV2.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H4) = &H4 Then
            LabelUV3.Text = "UV3 HI"
            LabelUV3.BackColor = Color.Salmon
        Else
            LabelUV3.Text = "UV3 LO"
            LabelUV3.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H8) = &H8 Then
            LabelUV4.Text = "UV4 HI"
            LabelUV4.BackColor = Color.Salmon
        Else
            LabelUV4.Text = "UV4 LO"
            LabelUV4.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H10) = &H10 Then
            LabelUV5.Text = "UV5 HI"
            LabelUV5.BackColor = Color.Salmon
        Else
            LabelUV5.Text = "UV5 LO"
            LabelUV5.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H20) = &H20 Then
            LabelUV6.Text = "UV6 HI"
            LabelUV6.BackColor = Color.Salmon
        Else
            LabelUV6.Text = "UV6 LO"
            LabelUV6.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H40) = &H40 Then
            LabelUV7.Text = "UV7 HI"
            LabelUV7.BackColor = Color.Salmon
        Else
            LabelUV7.Text = "UV7 LO"
            LabelUV7.BackColor = Color.LightGreen
        End If
        If (UVLOByte And &H80) = &H80 Then
            LabelUV8.Text = "UV8 HI"
            LabelUV8.BackColor = Color.Salmon
        Else
            LabelUV8.Text = "UV8 LO"
            LabelUV8.BackColor = Color.LightGreen
        End If

        ' TempWarnBox shows the masked temperature field in decimal through CStr, while
        ' TempWarnReadBox keeps the raw two-character hex value.
        TempWarnBox.Text = CStr(TempByte And TempMask)
        ' The warning shows only when every bit of OT_WarnMask is set in the byte; the bits
        ' outside the mask are ignored here.
        If (TempByte And OT_WarnMask) = OT_WarnMask Then
            LabelOTWarn.Text = "WARN"
            LabelOTWarn.BackColor = Color.Salmon
        Else
            LabelOTWarn.Text = "OK"
            LabelOTWarn.BackColor = Color.LightGreen
        End If

        ' Any set bit raises the single flag. Which source caused the interrupt is not decoded
        ' here, so the flag shows only whether some interrupt bit is set.
        If InterruptByte <> 0 Then
            InterruptFlag.Text = "INTERRUPT"
            InterruptFlag.BackColor = Color.Salmon
        Else
            InterruptFlag.Text = "NO INTERRUPT"
            InterruptFlag.BackColor = Color.LightGreen
        End If

        ' ReadBusy is cleared only after every label has been updated, so it is not released while
        ' the display is partly refreshed.
        ReadBusy = False
    End Sub

End Class
