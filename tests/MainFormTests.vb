''' <summary>The main form's register jobs, through its buttons and the board stand-in.</summary>
<TestFixture>
Public Class MainFormTests
    Inherits FormTest

    <Test>
    Public Sub MainWindowOpensWithAllEightBuckPanels()
        ' Each of the eight buck panels must sit directly on the main form, be visible and carry
        ' the caption Buck1 to Buck8 in that order; a few controls are also checked for the panel
        ' that holds them.
        Dim Panels As GroupBox() = {Form.GroupBuck1, Form.GroupBuck2, Form.GroupBuck3, Form.GroupBuck4, Form.GroupBuck5, Form.GroupBuck6, Form.GroupBuck7, Form.GroupBuck8}
        For Buck As Integer = 1 To 8
            Assert.AreSame(Form, Panels(Buck - 1).Parent)
            Assert.IsTrue(Panels(Buck - 1).Visible)
            Assert.AreEqual("Buck" & Buck, Panels(Buck - 1).Text)
        Next
        Assert.AreSame(Form.GroupBuck1, Form.Buck1WriteBox.Parent)
        Assert.AreSame(Form.GroupBuck1, Form.Buck1DACSlider.Parent)
        Assert.AreSame(Form.GroupBox9, Form.IRQBUVReadBox.Parent)
    End Sub

    <Test>
    Public Sub ReadAllShowsEveryRegister()
        Chip.Registers(5) = &HAD
        Chip.Registers(&HB) = &H81
        Form.ReadAllButton.PerformClick()
        Assert.AreEqual("00", Form.GlobalReadBox.Text)
        Assert.AreEqual("0C", Form.Buck1ReadBox.Text)
        Assert.AreEqual("AD", Form.Buck5ReadBox.Text)
        Assert.AreEqual("3C", Form.Buck8ReadBox.Text)
        Assert.AreEqual("FF", Form.RSTBReadBox.Text)
        Assert.AreEqual("81", Form.IRQBUVReadBox.Text)
        Assert.AreEqual(Color.LightGray, Form.Buck5ReadBox.BackColor)
    End Sub

    <Test>
    Public Sub WriteWithoutStopSendsPendingRegistersThatWriteWithStopDoesNotSendAgain()
        ' Enabling buck 4 sets bit 7 over its default 1C, so Write without stop must put 9C in
        ' register 4.
        Form.CheckBoxEN4.Checked = True
        Form.WriteNoStopButton.PerformClick()
        Assert.AreEqual(&H9C, Chip.Registers(4))
        Assert.AreEqual(Color.PeachPuff, Form.Buck4WriteBox.BackColor)
        ' If Write with stop sent register 4 again, the chip would hold 9C again, so 1C shows it
        ' was not resent, and the read box shows what the chip holds.
        Chip.Registers(4) = &H1C
        Form.WriteStopButton.PerformClick()
        Assert.AreEqual(&H1C, Chip.Registers(4))
        Assert.AreEqual(Color.LightGray, Form.Buck4WriteBox.BackColor)
        Assert.AreEqual("1C", Form.Buck4ReadBox.Text)
    End Sub

    <Test>
    Public Sub UpdateAllWritesEveryRegisterFromThePanelsAndReadsStatusUnderAutoRead()
        ' Temp 40 gives the global byte 20, buck 8 enabled gives BC over its default 3C, and
        ' IRQBUV bit 1 gives 02; register 6 is zeroed so that its default 2C coming back shows
        ' unchanged panels are written too.
        Click(Form.RadioTemp40)
        Form.CheckBoxEN8.Checked = True
        Form.CheckIRQBUV2.Checked = True
        Chip.Registers(6) = &H0
        Form.UpdateButton.PerformClick()
        Assert.AreEqual(&H20, Chip.Registers(0))
        Assert.AreEqual(&H2C, Chip.Registers(6))
        Assert.AreEqual(&HBC, Chip.Registers(8))
        Assert.AreEqual(&H2, Chip.Registers(&HB))
        Assert.AreEqual("80", Form.PGOODStatBox.Text)
        Assert.AreEqual("PG8 HI", Form.LabelPG8.Text)
        Form.CheckReadStatus.Checked = False
        Form.CheckBoxEN1.Checked = True
        Form.UpdateButton.PerformClick()
        Assert.AreEqual(&H8C, Chip.Registers(1))
        Assert.AreEqual("80", Form.PGOODStatBox.Text)
    End Sub

    <Test>
    Public Sub ReadStatusShowsPowerGoodUndervoltageTemperatureAndInterrupt()
        Chip.Registers(3) = &H9C
        Chip.Registers(&HD) = &H5
        Chip.Registers(&HE) = &HA5
        Chip.Registers(&HF) = &H1
        Form.ReadStatButton.PerformClick()
        Assert.AreEqual("04", Form.PGOODStatBox.Text)
        Assert.AreEqual("PG3 HI", Form.LabelPG3.Text)
        Assert.AreEqual(Color.LightGreen, Form.LabelPG3.BackColor)
        Assert.AreEqual("PG1 LO", Form.LabelPG1.Text)
        Assert.AreEqual(Color.Salmon, Form.LabelPG1.BackColor)
        Assert.AreEqual("05", Form.UVLOStatBox.Text)
        Assert.AreEqual("UV3 HI", Form.LabelUV3.Text)
        Assert.AreEqual(Color.Salmon, Form.LabelUV3.BackColor)
        Assert.AreEqual("UV2 LO", Form.LabelUV2.Text)
        Assert.AreEqual("A5", Form.TempWarnReadBox.Text)
        Assert.AreEqual("37", Form.TempWarnBox.Text)
        Assert.AreEqual("WARN", Form.LabelOTWarn.Text)
        Assert.AreEqual("INTERRUPT", Form.InterruptFlag.Text)
    End Sub

    <Test>
    Public Sub AnUnansweredChipShowsNAInTheStatusAndReadBoxes()
        Chip.Answers = False
        Form.ReadStatButton.PerformClick()
        Assert.AreEqual("N/A", Form.PGOODStatBox.Text)
        Assert.AreEqual("N/A", Form.UVLOStatBox.Text)
        Assert.AreEqual("N/A", Form.TempWarnReadBox.Text)
        Form.ReadAllButton.PerformClick()
        Assert.AreEqual("N/A", Form.Buck1ReadBox.Text)
        Assert.AreEqual("N/A", Form.IRQBUVReadBox.Text)
    End Sub

    <Test>
    Public Sub WithoutABoardSendsGoNowhereAndReceivesFail()
        ' The command would write 8C to register 1; with no board attached the chip must keep its
        ' 0C and the receive must not report success.
        DC590BBoard.Board.Attached = False
        Dim Link As New FTDIinterface()
        Link.FTDIsend("sS68S01S8Cp")
        Assert.AreNotEqual("Read success", Link.FTDIreceive(2))
        Assert.AreEqual("", Link.strReadBuffer)
        Assert.AreEqual(&HC, Chip.Registers(1))
    End Sub

End Class
