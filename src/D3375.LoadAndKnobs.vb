Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The New and Old buffers start from the register defaults and the colour set from the write
    ''' boxes, so a first click on a write box shows a register value and its undo puts back the old
    ''' one. The resistor values in force are the saved ones when a save exists, else the defaults.
    ''' </summary>
    Private Sub D3375_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        GlobalNew = GlobalDef
        GlobalOld = GlobalDef
        Buck1New = Buck1Def
        Buck1Old = Buck1Def
        Buck2New = Buck2Def
        Buck2Old = Buck2Def
        Buck3New = Buck3Def
        Buck3Old = Buck3Def
        Buck4New = Buck4Def
        Buck4Old = Buck4Def
        Buck5New = Buck5Def
        Buck5Old = Buck5Def
        Buck6New = Buck6Def
        Buck6Old = Buck6Def
        Buck7New = Buck7Def
        Buck7Old = Buck7Def
        Buck8New = Buck8Def
        Buck8Old = Buck8Def
        RSTBNew = RSTBDef
        RSTBOld = RSTBDef
        IRQBPGNew = IRQBPGDef
        IRQBPGOld = IRQBPGDef
        IRQBUVNew = IRQBUVDef
        IRQBUVOld = IRQBUVDef
        ' Each colour field gets its write box's starting colour here, so it holds a value before
        ' any click. The middle branch of a write-box click overwrites it again just before
        ' painting Khaki.
        GlobalColor = GlobalWriteBox.BackColor
        Buck1Color = Buck1WriteBox.BackColor
        Buck2Color = Buck2WriteBox.BackColor
        Buck3Color = Buck3WriteBox.BackColor
        Buck4Color = Buck4WriteBox.BackColor
        Buck5Color = Buck5WriteBox.BackColor
        Buck6Color = Buck6WriteBox.BackColor
        Buck7Color = Buck7WriteBox.BackColor
        Buck8Color = Buck8WriteBox.BackColor
        RSTBColor = RSTBWriteBox.BackColor
        IRQBPGColor = IRQBPGWriteBox.BackColor
        IRQBUVColor = IRQBUVWriteBox.BackColor

        ' The settings file is named after the assembly, with ".xml" added, in the user's roaming
        ' application-data folder. The Save handler builds the same path on its own, so a change
        ' to the name or the folder must be made in both places.
        Dim SavedValues As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName & ".xml")
        ' Only a missing file falls back to the defaults. If the file exists but cannot be opened
        ' or deserialized, the exception leaves this handler, and the code after it in this
        ' handler does not run.
        If IO.File.Exists(SavedValues) Then
            ' The serializer is built for the same type the Save handler writes. Deserialize
            ' returns it as Object, and it is handed straight to LoadStoredResistorValues.
            Dim Serializer As New Xml.Serialization.XmlSerializer(GetType(OBDEREN3375PersistentData))
            ' The Using block closes the file even when Deserialize throws, so a failed load does
            ' not keep the file open against a later save.
            Using Reader As New IO.StreamReader(SavedValues)
                ResistorValuesform.LoadStoredResistorValues(Serializer.Deserialize(Reader))
            End Using
        Else
            ' Nothing is written to disk on this path, so the settings file first appears on the
            ' first Save click.
            ResistorValuesform.LoadDefaultResistorValues()
        End If
        ' The dialog's own code puts the values in force: its Shown fill writes them into its boxes,
        ' the follower boxes take their flags, and Apply sets the multipliers and the VOUT boxes.
        ResistorValuesform.ResistorValuesform_Shown(Me, New System.EventArgs)
        ' The follower boxes are set from the Slave flags for channels 2 to 8. Channel 1 has no
        ' such flag in this list.
        ResistorValuesform.CheckSlave2.Checked = ResistorValuesform.Slave2
        ResistorValuesform.CheckSlave3.Checked = ResistorValuesform.Slave3
        ResistorValuesform.CheckSlave4.Checked = ResistorValuesform.Slave4
        ResistorValuesform.CheckSlave5.Checked = ResistorValuesform.Slave5
        ResistorValuesform.CheckSlave6.Checked = ResistorValuesform.Slave6
        ResistorValuesform.CheckSlave7.Checked = ResistorValuesform.Slave7
        ResistorValuesform.CheckSlave8.Checked = ResistorValuesform.Slave8
        ' Apply is called last, after the Shown fill and the follower boxes, so it runs with the
        ' values just loaded in the dialog rather than with whatever its boxes held before.
        ResistorValuesform.cmdApply_Click(Me, New System.EventArgs)
    End Sub

    'Opens the resistor-values dialog, the default instance whose values the knobs use
    Private Sub cmdQSView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistorValuesButton.Click
        ' Show is modeless and returns at once, so the sliders and boxes on this form stay usable
        ' while the dialog is open.
        ResistorValuesform.Show()
    End Sub

    'Saves the resistor values in force as XML, where the next start reads them
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The save object starts empty and only the dialog fills it, so what is stored depends on
        ' StoreCurrentResistorValues and on no state of this form.
        Dim SaveData As New OBDEREN3375PersistentData
        ResistorValuesform.StoreCurrentResistorValues(SaveData)
        Dim Serializer As New Xml.Serialization.XmlSerializer(GetType(OBDEREN3375PersistentData))
        ' CreateDirectory does nothing when the folder exists, and otherwise creates it with any
        ' missing parents, so the writer below is not stopped by a missing folder.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
        ' A StreamWriter opened with only a path overwrites an existing file rather than
        ' appending, so each save replaces the previous one. The path must stay equal to the one
        ' D3375_Load reads.
        Using Writer As New IO.StreamWriter(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName & ".xml"))
            ' Leaving the Using block flushes and closes the writer. If Serialize throws, the file
            ' is still closed, but it keeps whatever part was written before the failure.
            Serializer.Serialize(Writer, SaveData)
        End Using
    End Sub

    'Clears the interrupt pending on the chip (a write to register 0F) and reads the status again
    Private Sub comClearInterrupt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comClearInterrupt.Click
        ' The command string goes to DC590B.FTDIsend unchanged, and no reply is checked before the
        ' status is read again.
        DC590B.FTDIsend("sS68S0FS00p")
        ' Calling the read handler directly, with the read button as sender, refreshes the status
        ' display straight after the clear without a second click.
        ReadStatButton_Click(ReadStatButton, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Every Scroll event recomputes channel 1's reference and output and rebuilds register 1. That
    ''' includes each tick of a drag. Unlike the enable and mode handlers, it has no WriteBusy test.
    ''' </summary>
    Private Sub Buck1DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck1DACSlider.Scroll
        Dim vout As Single
        ' The reference is always a whole number, 25 times a whole step plus 425, so its text has
        ' no decimal separator and Val reads it back exactly on any culture. Slider value -3 gives
        ' Abs 3, and 3 * 25 + 425 = 500.
        Buck1RefBox.Text = (Math.Abs(Buck1DACSlider.Value) * 25.0F) + 425.0F
        ' With a reference of 500 and Vout1Mult = 2.5, vout is 1250.
        vout = ResistorValuesform.Vout1Mult * Val(Buck1RefBox.Text)
        ' vout / 1000 is widened to Double for Math.Round, and rounding to three places also hides
        ' Single noise. A stored 1.35 can widen to about 1.3500000238, which shows as 1.35.
        Buck1VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg1()
        Buck1RefBox.BackColor = Color.Khaki
        Buck1VOUTBox.BackColor = Color.Khaki
    End Sub

    Private Sub Buck2DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck2DACSlider.Scroll
        Dim vout As Single
        ' Step 0 gives the lowest reference, 0 * 25 + 425 = 425. With Vout2Mult = 1 the output box
        ' then shows 0.425.
        Buck2RefBox.Text = (Math.Abs(Buck2DACSlider.Value) * 25.0F) + 425.0F
        vout = ResistorValuesform.Vout2Mult * Val(Buck2RefBox.Text)
        ' The rounded Double becomes text through the current culture, so the output box may show
        ' a comma as its decimal mark while the reference box never contains one.
        Buck2VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg2()
        Buck2RefBox.BackColor = Color.Khaki
        Buck2VOUTBox.BackColor = Color.Khaki
    End Sub

    Private Sub Buck3DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck3DACSlider.Scroll
        Dim vout As Single
        ' Step 12 gives 12 * 25 + 425 = 725. With Vout3Mult = 2 that is 1450, shown as 1.45.
        Buck3RefBox.Text = (Math.Abs(Buck3DACSlider.Value) * 25.0F) + 425.0F
        vout = ResistorValuesform.Vout3Mult * Val(Buck3RefBox.Text)
        Buck3VOUTBox.Text = Math.Round(vout / 1000, 3)
        ' The register is rebuilt before the boxes turn Khaki, so both the rebuilt register and
        ' the Khaki mark come from the same scroll.
        UpdateReg3()
        Buck3RefBox.BackColor = Color.Khaki
        Buck3VOUTBox.BackColor = Color.Khaki
    End Sub

    Private Sub Buck4DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck4DACSlider.Scroll
        Dim vout As Single
        ' Step 20 gives 20 * 25 + 425 = 925. Any step outside the slider's range cannot occur
        ' here, because Value always stays within the control's Minimum and Maximum.
        Buck4RefBox.Text = (Math.Abs(Buck4DACSlider.Value) * 25.0F) + 425.0F
        vout = ResistorValuesform.Vout4Mult * Val(Buck4RefBox.Text)
        Buck4VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg4()
        Buck4RefBox.BackColor = Color.Khaki
        Buck4VOUTBox.BackColor = Color.Khaki
    End Sub

    Private Sub Buck5DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck5DACSlider.Scroll
        Dim vout As Single
        Buck5RefBox.Text = (Math.Abs(Buck5DACSlider.Value) * 25.0F) + 425.0F
        vout = ResistorValuesform.Vout5Mult * Val(Buck5RefBox.Text)
        ' Rounding example: vout = 1234.5678 gives 1.2345678, which rounds to 1.235 at three
        ' places.
        Buck5VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg5()
        Buck5RefBox.BackColor = Color.Khaki
        Buck5VOUTBox.BackColor = Color.Khaki
    End Sub

    Private Sub Buck6DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck6DACSlider.Scroll
        Dim vout As Single
        ' Slider values of +6 and -6 both give 6 * 25 + 425 = 575, because of Math.Abs.
        Buck6RefBox.Text = (Math.Abs(Buck6DACSlider.Value) * 25.0F) + 425.0F
        vout = ResistorValuesform.Vout6Mult * Val(Buck6RefBox.Text)
        Buck6VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg6()
        Buck6RefBox.BackColor = Color.Khaki
        Buck6VOUTBox.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The label is updated even while WriteBusy skips the rebuild. The Khaki mark is also painted
    ''' in both cases, so a box set by code during a write loop still shows Khaki until Buck1Colors
    ''' repaints it.
    ''' </summary>
    Private Sub CheckBoxEN1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN1.CheckedChanged
        If CheckBoxEN1.Checked = True Then
            CheckBoxEN1.Text = "Enabled"
        Else
            CheckBoxEN1.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg1()
        CheckBoxEN1.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Checked shows "PWM" and unchecked "BURST". The WriteBusy guard and Khaki marking match the
    ''' enable box, and both feed UpdateReg1.
    ''' </summary>
    Private Sub CheckBoxMode1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode1.CheckedChanged
        If CheckBoxMode1.Checked = True Then
            CheckBoxMode1.Text = "PWM"
        Else
            CheckBoxMode1.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg1()
        CheckBoxMode1.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The four phase handlers of channel 1 call UpdateReg1 the same way and pass no phase. Which
    ''' button fired makes no difference to the call, so the rebuild has to take the choice from the
    ''' form.
    ''' </summary>
    Private Sub RadioPhase1_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase1_0.Click
        UpdateReg1()
        RadioPhase1_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase1_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase1_90.Click
        UpdateReg1()
        RadioPhase1_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase1_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase1_180.Click
        UpdateReg1()
        RadioPhase1_180.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Only the clicked radio turns Khaki. A radio that was selected before, and loses its
    ''' selection, keeps its colour until Buck1Colors resets all four to Silver.
    ''' </summary>
    Private Sub RadioPhase1_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase1_270.Click
        UpdateReg1()
        RadioPhase1_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Channels 2 to 7 repeat channel 1's enable, mode and phase handlers, each with its own
    ''' UpdateReg routine. A change to one channel's pattern has to be copied to the others, and to
    ''' channel 8's handlers.
    ''' </summary>
    Private Sub CheckBoxEN2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN2.CheckedChanged
        If CheckBoxEN2.Checked = True Then
            CheckBoxEN2.Text = "Enabled"
        Else
            CheckBoxEN2.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg2()
        CheckBoxEN2.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode2.CheckedChanged
        If CheckBoxMode2.Checked = True Then
            CheckBoxMode2.Text = "PWM"
        Else
            CheckBoxMode2.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg2()
        CheckBoxMode2.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Channel 2's phase radios work like channel 1's and rebuild register 2.
    ''' </summary>
    Private Sub RadioPhase2_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase2_0.Click
        UpdateReg2()
        RadioPhase2_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase2_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase2_90.Click
        UpdateReg2()
        RadioPhase2_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase2_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase2_180.Click
        UpdateReg2()
        RadioPhase2_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase2_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase2_270.Click
        UpdateReg2()
        RadioPhase2_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The channel 3 enable handler keeps the same WriteBusy guard, so a write loop can load it
    ''' from the read-back without rebuilding register 3 halfway.
    ''' </summary>
    Private Sub CheckBoxEN3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN3.CheckedChanged
        If CheckBoxEN3.Checked = True Then
            CheckBoxEN3.Text = "Enabled"
        Else
            CheckBoxEN3.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg3()
        CheckBoxEN3.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode3.CheckedChanged
        If CheckBoxMode3.Checked = True Then
            CheckBoxMode3.Text = "PWM"
        Else
            CheckBoxMode3.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg3()
        CheckBoxMode3.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase3_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase3_0.Click
        UpdateReg3()
        RadioPhase3_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase3_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase3_90.Click
        UpdateReg3()
        RadioPhase3_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase3_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase3_180.Click
        UpdateReg3()
        RadioPhase3_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase3_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase3_270.Click
        UpdateReg3()
        RadioPhase3_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The channel 4 handlers are wired to register 4 through UpdateReg4.
    ''' </summary>
    Private Sub CheckBoxEN4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN4.CheckedChanged
        If CheckBoxEN4.Checked = True Then
            CheckBoxEN4.Text = "Enabled"
        Else
            CheckBoxEN4.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg4()
        CheckBoxEN4.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode4.CheckedChanged
        If CheckBoxMode4.Checked = True Then
            CheckBoxMode4.Text = "PWM"
        Else
            CheckBoxMode4.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg4()
        CheckBoxMode4.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase4_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase4_0.Click
        UpdateReg4()
        RadioPhase4_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase4_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase4_90.Click
        UpdateReg4()
        RadioPhase4_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase4_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase4_180.Click
        UpdateReg4()
        RadioPhase4_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase4_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase4_270.Click
        UpdateReg4()
        RadioPhase4_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The channel 5 handlers are wired to register 5 through UpdateReg5.
    ''' </summary>
    Private Sub CheckBoxEN5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN5.CheckedChanged
        If CheckBoxEN5.Checked = True Then
            CheckBoxEN5.Text = "Enabled"
        Else
            CheckBoxEN5.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg5()
        CheckBoxEN5.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode5.CheckedChanged
        If CheckBoxMode5.Checked = True Then
            CheckBoxMode5.Text = "PWM"
        Else
            CheckBoxMode5.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg5()
        CheckBoxMode5.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase5_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase5_0.Click
        UpdateReg5()
        RadioPhase5_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase5_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase5_90.Click
        UpdateReg5()
        RadioPhase5_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase5_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase5_180.Click
        UpdateReg5()
        RadioPhase5_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase5_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase5_270.Click
        UpdateReg5()
        RadioPhase5_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The channel 6 handlers feed UpdateReg6. Its write box is handled by Buck6WriteBox_Click
    ''' further down.
    ''' </summary>
    Private Sub CheckBoxEN6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN6.CheckedChanged
        If CheckBoxEN6.Checked = True Then
            CheckBoxEN6.Text = "Enabled"
        Else
            CheckBoxEN6.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg6()
        CheckBoxEN6.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode6.CheckedChanged
        If CheckBoxMode6.Checked = True Then
            CheckBoxMode6.Text = "PWM"
        Else
            CheckBoxMode6.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg6()
        CheckBoxMode6.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase6_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase6_0.Click
        UpdateReg6()
        RadioPhase6_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase6_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase6_90.Click
        UpdateReg6()
        RadioPhase6_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase6_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase6_180.Click
        UpdateReg6()
        RadioPhase6_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase6_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase6_270.Click
        UpdateReg6()
        RadioPhase6_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The channel 7 handlers feed UpdateReg7, which the channel 7 slider also calls.
    ''' </summary>
    Private Sub CheckBoxEN7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN7.CheckedChanged
        If CheckBoxEN7.Checked = True Then
            CheckBoxEN7.Text = "Enabled"
        Else
            CheckBoxEN7.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg7()
        CheckBoxEN7.BackColor = Color.Khaki
    End Sub

    Private Sub CheckBoxMode7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode7.CheckedChanged
        If CheckBoxMode7.Checked = True Then
            CheckBoxMode7.Text = "PWM"
        Else
            CheckBoxMode7.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg7()
        CheckBoxMode7.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase7_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase7_0.Click
        UpdateReg7()
        RadioPhase7_0.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase7_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase7_90.Click
        UpdateReg7()
        RadioPhase7_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase7_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase7_180.Click
        UpdateReg7()
        RadioPhase7_180.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase7_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase7_270.Click
        UpdateReg7()
        RadioPhase7_270.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' ResetAll, IgnoreEN, 1kPD, SlowEdge and ReadTemp all rebuild register 0 through UpdateReg0,
    ''' so a change to any one of them regenerates the same global register.
    ''' </summary>
    Private Sub CheckBoxResetAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxResetAll.CheckedChanged
        If CheckBoxResetAll.Checked = True Then
            CheckBoxResetAll.Text = "HI"
        Else
            CheckBoxResetAll.Text = "LO"
        End If
        If Not WriteBusy Then UpdateReg0()
        CheckBoxResetAll.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Checked shows "IGNORE" and unchecked "USE". GlobalColors paints the checked state Salmon.
    ''' </summary>
    Private Sub CheckIgnoreEN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIgnoreEN.CheckedChanged
        If CheckIgnoreEN.Checked = True Then
            CheckIgnoreEN.Text = "IGNORE"
        Else
            CheckIgnoreEN.Text = "USE"
        End If
        If Not WriteBusy Then UpdateReg0()
        CheckIgnoreEN.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Checked shows "ON". GlobalColors paints the checked state green, the opposite way round to
    ''' ResetAll and SlowEdge.
    ''' </summary>
    Private Sub Check1kPD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check1kPD.CheckedChanged
        If Check1kPD.Checked = True Then
            Check1kPD.Text = "ON"
        Else
            Check1kPD.Text = "OFF"
        End If
        If Not WriteBusy Then UpdateReg0()
        Check1kPD.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Checked shows "SLOW". GlobalColors paints the checked state Salmon.
    ''' </summary>
    Private Sub CheckSlowEdge_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckSlowEdge.CheckedChanged
        If CheckSlowEdge.Checked = True Then
            CheckSlowEdge.Text = "SLOW"
        Else
            CheckSlowEdge.Text = "FAST"
        End If
        If Not WriteBusy Then UpdateReg0()
        CheckSlowEdge.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Checked shows "ON". GlobalColors paints the checked state green, like 1kPD.
    ''' </summary>
    Private Sub CheckReadTemp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckReadTemp.CheckedChanged
        If CheckReadTemp.Checked = True Then
            CheckReadTemp.Text = "ON"
        Else
            CheckReadTemp.Text = "OFF"
        End If
        If Not WriteBusy Then UpdateReg0()
        CheckReadTemp.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The temperature radios use Click, so they have no WriteBusy test. Clicking the one already
    ''' selected still rebuilds register 0 and marks it Khaki.
    ''' </summary>
    Private Sub RadioTemp15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTemp15.Click
        UpdateReg0()
        RadioTemp15.BackColor = Color.Khaki
    End Sub

    Private Sub RadioTemp40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTemp40.Click
        UpdateReg0()
        RadioTemp40.BackColor = Color.Khaki
    End Sub

    Private Sub RadioTemp55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTemp55.Click
        UpdateReg0()
        RadioTemp55.BackColor = Color.Khaki
    End Sub

    Private Sub RadioTemp65_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTemp65.Click
        UpdateReg0()
        RadioTemp65.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' A click marks a read box for the next Read Selected (Khaki), or unmarks it when it is marked.
    ''' </summary>
    Private Sub GlobalReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalReadBox.Click
        ' Any colour other than Khaki, including a Salmon mark, becomes Khaki on the first click.
        ' A second click sets LightGray, not the colour the box had before.
        If GlobalReadBox.BackColor = Color.Khaki Then
            GlobalReadBox.BackColor = Color.LightGray
        Else
            GlobalReadBox.BackColor = Color.Khaki
        End If
    End Sub

    ''' <summary>
    ''' The mark lives only in the box's BackColor. No field is set, so the channel read boxes carry
    ''' their selection by colour alone.
    ''' </summary>
    Private Sub Buck1ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck1ReadBox.Click
        If Buck1ReadBox.BackColor = Color.Khaki Then
            Buck1ReadBox.BackColor = Color.LightGray
        Else
            Buck1ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck2ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck2ReadBox.Click
        If Buck2ReadBox.BackColor = Color.Khaki Then
            Buck2ReadBox.BackColor = Color.LightGray
        Else
            Buck2ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck3ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck3ReadBox.Click
        If Buck3ReadBox.BackColor = Color.Khaki Then
            Buck3ReadBox.BackColor = Color.LightGray
        Else
            Buck3ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck4ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck4ReadBox.Click
        If Buck4ReadBox.BackColor = Color.Khaki Then
            Buck4ReadBox.BackColor = Color.LightGray
        Else
            Buck4ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck5ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck5ReadBox.Click
        If Buck5ReadBox.BackColor = Color.Khaki Then
            Buck5ReadBox.BackColor = Color.LightGray
        Else
            Buck5ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck6ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck6ReadBox.Click
        If Buck6ReadBox.BackColor = Color.Khaki Then
            Buck6ReadBox.BackColor = Color.LightGray
        Else
            Buck6ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck7ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck7ReadBox.Click
        If Buck7ReadBox.BackColor = Color.Khaki Then
            Buck7ReadBox.BackColor = Color.LightGray
        Else
            Buck7ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub Buck8ReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck8ReadBox.Click
        If Buck8ReadBox.BackColor = Color.Khaki Then
            Buck8ReadBox.BackColor = Color.LightGray
        Else
            Buck8ReadBox.BackColor = Color.Khaki
        End If
    End Sub

    ''' <summary>
    ''' The RSTB, IRQBPG and IRQBUV read boxes toggle the same way, for the registers built by
    ''' UpdateReg9, UpdateRegA and UpdateRegB.
    ''' </summary>
    Private Sub RSTBReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSTBReadBox.Click
        If RSTBReadBox.BackColor = Color.Khaki Then
            RSTBReadBox.BackColor = Color.LightGray
        Else
            RSTBReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub IRQBPGReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRQBPGReadBox.Click
        If IRQBPGReadBox.BackColor = Color.Khaki Then
            IRQBPGReadBox.BackColor = Color.LightGray
        Else
            IRQBPGReadBox.BackColor = Color.Khaki
        End If
    End Sub

    Private Sub IRQBUVReadBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRQBUVReadBox.Click
        If IRQBUVReadBox.BackColor = Color.Khaki Then
            IRQBUVReadBox.BackColor = Color.LightGray
        Else
            IRQBUVReadBox.BackColor = Color.Khaki
        End If
    End Sub

    ''' <summary>
    ''' These follow the same three-state cycle as GlobalWriteBox, each with its register's fields
    ''' and knobs.
    ''' </summary>
    Private Sub Buck6WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck6WriteBox.Click
        ' Example: a LightGray box, clicked, saves LightGray in Buck6Color, shows Buck6New and
        ' turns Khaki. A second click shows Buck6Old, reloads the knobs and goes back to
        ' LightGray. A Salmon box instead accepts the read value, and its next click starts that
        ' cycle.
        If (Buck6WriteBox.BackColor = Color.Salmon) Then
            ' Buck6Old takes the read text before the knobs reload, so a later undo shows the read
            ' value. The box text is set before Update6Knobs, which is passed nothing, so the
            ' knobs reload after the box already shows the read value.
            Buck6Old = Buck6ReadBox.Text
            Buck6WriteBox.Text = Buck6ReadBox.Text
            Update6Knobs()
            Buck6WriteBox.BackColor = Color.LightGray
            Buck6ReadBox.BackColor = Color.LightGray
        ElseIf Buck6WriteBox.BackColor <> Color.Khaki Then
            ' Showing Buck6New leaves the knobs as they are, so the box and the knobs can differ
            ' until the next undo reloads them.
            Buck6Color = Buck6WriteBox.BackColor
            Buck6WriteBox.Text = Buck6New
            Buck6WriteBox.BackColor = Color.Khaki
        Else
            ' Update6Knobs runs after the old text is back, so the knobs match the box when the
            ' restored colour is painted.
            Buck6WriteBox.Text = Buck6Old
            Update6Knobs()
            Buck6WriteBox.BackColor = Buck6Color
        End If
    End Sub

    ''' <summary>
    ''' This is the channel 7 write box, which reloads its knobs with Update7Knobs in the Salmon and
    ''' undo branches.
    ''' </summary>
    Private Sub Buck7WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck7WriteBox.Click
        If (Buck7WriteBox.BackColor = Color.Salmon) Then
            Buck7Old = Buck7ReadBox.Text
            Buck7WriteBox.Text = Buck7ReadBox.Text
            Update7Knobs()
            Buck7WriteBox.BackColor = Color.LightGray
            Buck7ReadBox.BackColor = Color.LightGray
        ElseIf Buck7WriteBox.BackColor <> Color.Khaki Then
            Buck7Color = Buck7WriteBox.BackColor
            Buck7WriteBox.Text = Buck7New
            Buck7WriteBox.BackColor = Color.Khaki
        Else
            Buck7WriteBox.Text = Buck7Old
            Update7Knobs()
            Buck7WriteBox.BackColor = Buck7Color
        End If
    End Sub

    ''' <summary>
    ''' This is the channel 8 write box, which reloads its knobs with Update8Knobs in the Salmon and
    ''' undo branches.
    ''' </summary>
    Private Sub Buck8WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck8WriteBox.Click
        If (Buck8WriteBox.BackColor = Color.Salmon) Then
            Buck8Old = Buck8ReadBox.Text
            Buck8WriteBox.Text = Buck8ReadBox.Text
            Update8Knobs()
            Buck8WriteBox.BackColor = Color.LightGray
            Buck8ReadBox.BackColor = Color.LightGray
        ElseIf Buck8WriteBox.BackColor <> Color.Khaki Then
            Buck8Color = Buck8WriteBox.BackColor
            Buck8WriteBox.Text = Buck8New
            Buck8WriteBox.BackColor = Color.Khaki
        Else
            Buck8WriteBox.Text = Buck8Old
            Update8Knobs()
            Buck8WriteBox.BackColor = Buck8Color
        End If
    End Sub

    ''' <summary>
    ''' The RSTB write box reloads its eight RSTB boxes through Update9Knobs, matching the register
    ''' that UpdateReg9 builds.
    ''' </summary>
    Private Sub RSTBWriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSTBWriteBox.Click
        If (RSTBWriteBox.BackColor = Color.Salmon) Then
            RSTBOld = RSTBReadBox.Text
            RSTBWriteBox.Text = RSTBReadBox.Text
            ' This runs without any WriteBusy test, and the RSTB CheckedChanged handlers call
            ' UpdateReg9 with no guard. So, unlike the channel enable and mode boxes, reloading
            ' the RSTB boxes can rebuild register 9 as they change.
            Update9Knobs()
            RSTBWriteBox.BackColor = Color.LightGray
            RSTBReadBox.BackColor = Color.LightGray
        ElseIf RSTBWriteBox.BackColor <> Color.Khaki Then
            RSTBColor = RSTBWriteBox.BackColor
            RSTBWriteBox.Text = RSTBNew
            RSTBWriteBox.BackColor = Color.Khaki
        Else
            RSTBWriteBox.Text = RSTBOld
            Update9Knobs()
            RSTBWriteBox.BackColor = RSTBColor
        End If
    End Sub

    ''' <summary>
    ''' The IRQBPG write box pairs with UpdateAKnobs, the counterpart of UpdateRegA.
    ''' </summary>
    Private Sub IRQBPGWriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRQBPGWriteBox.Click
        If (IRQBPGWriteBox.BackColor = Color.Salmon) Then
            IRQBPGOld = IRQBPGReadBox.Text
            IRQBPGWriteBox.Text = IRQBPGReadBox.Text
            UpdateAKnobs()
            IRQBPGWriteBox.BackColor = Color.LightGray
            IRQBPGReadBox.BackColor = Color.LightGray
        ElseIf IRQBPGWriteBox.BackColor <> Color.Khaki Then
            IRQBPGColor = IRQBPGWriteBox.BackColor
            IRQBPGWriteBox.Text = IRQBPGNew
            IRQBPGWriteBox.BackColor = Color.Khaki
        Else
            IRQBPGWriteBox.Text = IRQBPGOld
            UpdateAKnobs()
            IRQBPGWriteBox.BackColor = IRQBPGColor
        End If
    End Sub

    ''' <summary>
    ''' The IRQBUV write box pairs with UpdateBKnobs, the counterpart of UpdateRegB.
    ''' </summary>
    Private Sub IRQBUVWriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRQBUVWriteBox.Click
        If (IRQBUVWriteBox.BackColor = Color.Salmon) Then
            IRQBUVOld = IRQBUVReadBox.Text
            IRQBUVWriteBox.Text = IRQBUVReadBox.Text
            ' Like the RSTB and IRQBPG boxes, the IRQBUV boxes have no WriteBusy guard, so loading
            ' them here can call UpdateRegB for each box whose Checked value changes.
            UpdateBKnobs()
            IRQBUVWriteBox.BackColor = Color.LightGray
            IRQBUVReadBox.BackColor = Color.LightGray
        ElseIf IRQBUVWriteBox.BackColor <> Color.Khaki Then
            IRQBUVColor = IRQBUVWriteBox.BackColor
            IRQBUVWriteBox.Text = IRQBUVNew
            IRQBUVWriteBox.BackColor = Color.Khaki
        Else
            IRQBUVWriteBox.Text = IRQBUVOld
            UpdateBKnobs()
            IRQBUVWriteBox.BackColor = IRQBUVColor
        End If
    End Sub

    ''' <summary>
    ''' This handler only relabels and recolours the box and starts no read itself. It is green when
    ''' checked and Salmon when not, and it never turns Khaki like the register knobs do.
    ''' </summary>
    Private Sub CheckReadStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckReadStatus.CheckedChanged
        If CheckReadStatus.Checked = True Then
            CheckReadStatus.Text = "Auto Read Enabled"
            CheckReadStatus.BackColor = Color.LightGreen
        Else
            CheckReadStatus.Text = "Auto Read Disabled"
            CheckReadStatus.BackColor = Color.Salmon
        End If
    End Sub

    ''' <summary>
    ''' Like the auto-read box, this handler only sets the label and the green or Salmon colour. Any
    ''' effect of the flag depends on code that reads CheckUpdateEN.Checked.
    ''' </summary>
    Private Sub CheckUpdateEN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckUpdateEN.CheckedChanged
        If CheckUpdateEN.Checked = True Then
            CheckUpdateEN.Text = "Auto Update Enabled"
            CheckUpdateEN.BackColor = Color.LightGreen
        Else
            CheckUpdateEN.Text = "Auto Update Disabled"
            CheckUpdateEN.BackColor = Color.Salmon
        End If
    End Sub

End Class
