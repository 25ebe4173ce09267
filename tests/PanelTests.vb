''' <summary>The main form's panels, read and write boxes and the interrupt button.</summary>
<TestFixture>
Public Class PanelTests
    Inherits FormTest

    <Test>
    Public Sub BuckPanelComposesItsByteThatWriteWithStopPutsInTheChip()
        ' Enabled, PWM mode, phase 270 and DAC step -6 together compose F6 in buck 3's write box
        ' before anything is sent.
        Form.CheckBoxEN3.Checked = True
        Form.CheckBoxMode3.Checked = True
        Click(Form.RadioPhase3_270)
        Scroll(Form.Buck3DACSlider, -6)
        Assert.AreEqual("Enabled", Form.CheckBoxEN3.Text)
        Assert.AreEqual("PWM", Form.CheckBoxMode3.Text)
        Assert.AreEqual("F6", Form.Buck3WriteBox.Text)
        Assert.AreEqual("575", Form.Buck3RefBox.Text)
        Assert.AreEqual("1.999", Form.Buck3VOUTBox.Text)
        ' Write with stop sends the composed byte, fills the read box from the chip and turns the
        ' write box LightGray.
        Form.WriteStopButton.PerformClick()
        Assert.AreEqual(&HF6, Chip.Registers(3))
        Assert.AreEqual("F6", Form.Buck3ReadBox.Text)
        Assert.AreEqual(Color.LightGray, Form.Buck3WriteBox.BackColor)
    End Sub

    <Test>
    Public Sub GlobalPanelComposesTheGlobalRegisterAndReadTempReadsItBack()
        ' Temp 55 gives 40 and 1kPD gives 08 in the global byte, so the other three options make
        ' up the remaining 16 of 5E; Click is used where the control must toggle as a user click
        ' does.
        Form.CheckIgnoreEN.Checked = True
        Click(Form.RadioTemp55)
        Click(Form.Check1kPD)
        Form.CheckSlowEdge.Checked = True
        Form.CheckReadTemp.Checked = True
        Assert.AreEqual("IGNORE", Form.CheckIgnoreEN.Text)
        Assert.AreEqual("ON", Form.Check1kPD.Text)
        Assert.AreEqual("SLOW", Form.CheckSlowEdge.Text)
        Assert.AreEqual("ON", Form.CheckReadTemp.Text)
        Assert.AreEqual("5E", Form.GlobalWriteBox.Text)
        Form.WriteStopButton.PerformClick()
        Assert.AreEqual(&H5E, Chip.Registers(0))
        Assert.AreEqual("5E", Form.GlobalReadBox.Text)
        Assert.IsTrue(Form.RadioTemp55.Checked)
    End Sub

    <Test>
    Public Sub WriteWithStopUnderResetAllPutsTheChipAndThePanelsBackToDefaults()
        ' Buck 1 and the global panel are written first and register 9 is changed on the chip, so
        ' the reset has something to undo in each place.
        Form.CheckBoxEN1.Checked = True
        Click(Form.RadioPhase1_90)
        Click(Form.RadioTemp55)
        Click(Form.Check1kPD)
        Form.WriteStopButton.PerformClick()
        Assert.AreEqual(&H9C, Chip.Registers(1))
        Chip.Registers(9) = &HF
        Form.CheckBoxResetAll.Checked = True
        Assert.AreEqual("HI", Form.CheckBoxResetAll.Text)
        ' C8 is the Reset All bit 80 over the 48 already composed by Temp 55 (40) and 1kPD (08).
        Assert.AreEqual("C8", Form.GlobalWriteBox.Text)
        Form.WriteStopButton.PerformClick()
        CollectionAssert.AreEqual(Chip3375.Defaults, Chip.Registers.Take(12))
        Assert.IsFalse(Form.CheckBoxResetAll.Checked)
        Assert.AreEqual("LO", Form.CheckBoxResetAll.Text)
        Assert.IsFalse(Form.CheckBoxEN1.Checked)
        Assert.AreEqual("0C", Form.Buck1WriteBox.Text)
        Assert.IsTrue(Form.RadioPhase1_0.Checked)
        Assert.AreEqual("00", Form.GlobalWriteBox.Text)
        Assert.IsTrue(Form.RadioTemp15.Checked)
        Assert.AreEqual("OFF", Form.Check1kPD.Text)
        Assert.AreEqual("FF", Form.RSTBReadBox.Text)
        ' A second Write with stop from the reset panels must leave the chip at its defaults.
        Form.WriteStopButton.PerformClick()
        CollectionAssert.AreEqual(Chip3375.Defaults, Chip.Registers.Take(12))
    End Sub

    <Test>
    Public Sub ReadSelectedReadsOnlyTheMarkedRegisters()
        ' A first Read All fills every read box; the chip is then changed, so only boxes read
        ' again can show the new values.
        Form.ReadAllButton.PerformClick()
        Chip.Registers(2) = &H8C
        Chip.Registers(7) = &HBF
        Chip.Registers(&HA) = &H3
        Click(Form.Buck2ReadBox)
        Click(Form.IRQBPGReadBox)
        ' Clicking a read box toggles its Khaki mark, so Buck7, clicked twice, is unmarked and
        ' keeps 3C although the chip now holds BF.
        Click(Form.Buck7ReadBox)
        Click(Form.Buck7ReadBox)
        Assert.AreEqual(Color.Khaki, Form.Buck2ReadBox.BackColor)
        Assert.AreEqual(Color.LightGray, Form.Buck7ReadBox.BackColor)
        Form.ReadSelectedButton.PerformClick()
        Assert.AreEqual("8C", Form.Buck2ReadBox.Text)
        Assert.AreEqual("03", Form.IRQBPGReadBox.Text)
        Assert.AreEqual("3C", Form.Buck7ReadBox.Text)
        Assert.AreEqual(Color.LightGray, Form.Buck2ReadBox.BackColor)
    End Sub

    <Test>
    Public Sub NewlyJoinedWriteBoxCyclesThroughProposedUndoAndReadBack()
        ' Enable bit 7 over buck 6's default 2C gives AC; the first click on the write box takes
        ' it back to 2C and unchecks Enabled, and the second marks the box Khaki.
        Form.CheckBoxEN6.Checked = True
        Assert.AreEqual("AC", Form.Buck6WriteBox.Text)
        Click(Form.Buck6WriteBox)
        Assert.AreEqual("2C", Form.Buck6WriteBox.Text)
        Assert.IsFalse(Form.CheckBoxEN6.Checked)
        Assert.AreEqual(Color.LightGray, Form.Buck6WriteBox.BackColor)
        Click(Form.Buck6WriteBox)
        Assert.AreEqual(Color.Khaki, Form.Buck6WriteBox.BackColor)
        ' EC on the chip has bits 7 and 6 set, so accepting the read value must check both Enabled
        ' and the mode box.
        Chip.Registers(6) = &HEC
        Form.ReadAllButton.PerformClick()
        ' Salmon: the write box differs from what was read back; a click accepts the read value.
        Form.Buck6WriteBox.BackColor = Color.Salmon
        Click(Form.Buck6WriteBox)
        Assert.AreEqual("EC", Form.Buck6WriteBox.Text)
        Assert.IsTrue(Form.CheckBoxEN6.Checked)
        Assert.IsTrue(Form.CheckBoxMode6.Checked)
        Assert.AreEqual(Color.LightGray, Form.Buck6WriteBox.BackColor)
    End Sub

    <Test>
    Public Sub AutoReadAndAutoUpdateButtonsShowTheirState()
        Form.CheckReadStatus.Checked = False
        Form.CheckUpdateEN.Checked = True
        Assert.AreEqual("Auto Read Disabled", Form.CheckReadStatus.Text)
        Assert.AreEqual(Color.Salmon, Form.CheckReadStatus.BackColor)
        Assert.AreEqual("Auto Update Enabled", Form.CheckUpdateEN.Text)
        Assert.AreEqual(Color.LightGreen, Form.CheckUpdateEN.BackColor)
    End Sub

    <Test>
    Public Sub ClearInterruptClearsThePendingInterrupt()
        Chip.Registers(&HF) = &H1
        Form.ReadStatButton.PerformClick()
        Assert.AreEqual("INTERRUPT", Form.InterruptFlag.Text)
        Form.comClearInterrupt.PerformClick()
        Assert.AreEqual(0, Chip.Registers(&HF))
        Assert.AreEqual("NO INTERRUPT", Form.InterruptFlag.Text)
    End Sub

End Class
