' Reads and writes the form's registers through DC590B's FTDIsend and FTDIreceive, using each
' box's back color as shared state. A read sends one command per Khaki read box in a fixed order,
' receives a single buffer with two characters per register, and splits it back into the boxes
' from last to first. A write sends each pending write box's text behind that register's index.
' Write No Stop turns written boxes PeachPuff, and Write and Stop turns them LightGray, sends "p",
' waits and reads back. Each box's matching Color field is kept equal to its write box color. The
' UpdateNKnobs routines decode a write box's hex byte into checkboxes, radio buttons, a slider and
' the reference and output voltage boxes.
Imports System.Math


Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    'Function that gets called when the Read Selected button is clicked
    Private Sub ReadSelectedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadSelectedButton.Click
        ' Skip starts at -1 and grows by 2 for each selected register, so it ends as the 1-based
        ' start of the last register's two characters in the received buffer.
        Dim Skip As Integer
        Dim BufferLength As Integer
        Dim ReadSuccess As Boolean = False

        ' ReadBusy stays True for the whole send, receive and parse sequence and is cleared only
        ' at the very end.
        ReadBusy = True

        'Count how many registers were checked and add 2 characters per register checked to the buffer (plus one index for each determinng which ones are valid)
        Skip = -1
        ' Commands go out in a fixed order (Global, Buck1 to Buck8, RSTB, IRQBPG, IRQBUV) and
        ' differ only in the two hex digits after the first "S68S". The reply holds the registers
        ' in that order, which is why parsing below walks the boxes in exact reverse. Example:
        ' with Global, Buck3 and IRQBUV selected, Skip goes -1, 1, 3, 5.
        If GlobalReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S00sS69Q") : Skip = Skip + 2
        If Buck1ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S01sS69Q") : Skip = Skip + 2
        If Buck2ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S02sS69Q") : Skip = Skip + 2
        If Buck3ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S03sS69Q") : Skip = Skip + 2
        If Buck4ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S04sS69Q") : Skip = Skip + 2
        If Buck5ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S05sS69Q") : Skip = Skip + 2
        If Buck6ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S06sS69Q") : Skip = Skip + 2
        If Buck7ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S07sS69Q") : Skip = Skip + 2
        If Buck8ReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S08sS69Q") : Skip = Skip + 2
        If RSTBReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S09sS69Q") : Skip = Skip + 2
        If IRQBPGReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S0AsS69Q") : Skip = Skip + 2
        If IRQBUVReadBox.BackColor = Color.Khaki Then DC590B.FTDIsend("sS68S0BsS69Q") : Skip = Skip + 2

        'Read the buffer
        BufferLength = 1 + Skip 'length of entire read buffer (1 initial characters plus 2 for each register)

        'Call FTDIreceive function and check read result
        If DC590B.FTDIreceive(CByte(BufferLength)) = "Read success" Then
            ReadSuccess = True
        End If

        ' The buffer length works out to two characters per selected register (three selected
        ' gives Skip 5 and length 6, and all twelve give 24). If nothing is selected the length is
        ' 0 and no block below runs. The first character of the whole buffer decides for every box
        ' at once: "N" turns each selected box into "N/A" instead of parsing.
        Dim ReadBufferFirst As String = Mid(DC590B.strReadBuffer, 1, 1)

        ' Parsing starts at the last-sent register and moves backwards, taking Mid(buffer, Skip,
        ' 2) and then stepping Skip back by 2. In the example, IRQBUV gets characters 5-6, Buck3
        ' gets 3-4 and Global gets 1-2. Setting LightGray clears the selection so the next Read
        ' Selected does not request the box again. Reordering these blocks without also reordering
        ' the sends above would put each value into the wrong box.
        If IRQBUVReadBox.BackColor = Color.Khaki Then
            IRQBUVReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                IRQBUVReadBox.Text = "N/A"
            Else
                IRQBUVReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            ' Skip moves back only when this box was selected, so unselected boxes take no space
            ' in the buffer and do not shift the others.
            Skip = Skip - 2
        End If


        If IRQBPGReadBox.BackColor = Color.Khaki Then
            IRQBPGReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                IRQBPGReadBox.Text = "N/A"
            Else
                IRQBPGReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If RSTBReadBox.BackColor = Color.Khaki Then
            RSTBReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                RSTBReadBox.Text = "N/A"
            Else
                RSTBReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck8ReadBox.BackColor = Color.Khaki Then
            Buck8ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck8ReadBox.Text = "N/A"
            Else
                Buck8ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If

        If Buck7ReadBox.BackColor = Color.Khaki Then
            Buck7ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck7ReadBox.Text = "N/A"
            Else
                Buck7ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck6ReadBox.BackColor = Color.Khaki Then
            Buck6ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck6ReadBox.Text = "N/A"
            Else
                Buck6ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck5ReadBox.BackColor = Color.Khaki Then
            Buck5ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck5ReadBox.Text = "N/A"
            Else
                Buck5ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck4ReadBox.BackColor = Color.Khaki Then
            Buck4ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck4ReadBox.Text = "N/A"
            Else
                Buck4ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck3ReadBox.BackColor = Color.Khaki Then
            Buck3ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck3ReadBox.Text = "N/A"
            Else
                Buck3ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck2ReadBox.BackColor = Color.Khaki Then
            Buck2ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck2ReadBox.Text = "N/A"
            Else
                Buck2ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If


        If Buck1ReadBox.BackColor = Color.Khaki Then
            Buck1ReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                Buck1ReadBox.Text = "N/A"
            Else
                Buck1ReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
            Skip = Skip - 2
        End If

        ' Global is the last box parsed, so when it is selected Skip is 1 here and needs no
        ' further decrement.
        If GlobalReadBox.BackColor = Color.Khaki Then
            GlobalReadBox.BackColor = Color.LightGray
            If ReadBufferFirst = "N" Then
                GlobalReadBox.Text = "N/A"
            Else
                GlobalReadBox.Text = Mid(DC590B.strReadBuffer, Skip, 2)
            End If
        End If

        ReadBusy = False
    End Sub

    'Read All button event handler
    Private Sub ReadAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadAllButton.Click

        'Set backcolor of every read box to khaki, then run ReadSelectedButton_Click routine
        GlobalReadBox.BackColor = Color.Khaki
        ' Read All reuses Read Selected by marking every read box Khaki before calling the handler
        ' directly, so the busy flag and parsing are the same. With all twelve boxes selected,
        ' Skip ends at 23 and 24 characters are requested.
        Buck1ReadBox.BackColor = Color.Khaki
        Buck2ReadBox.BackColor = Color.Khaki
        Buck3ReadBox.BackColor = Color.Khaki
        Buck4ReadBox.BackColor = Color.Khaki
        Buck5ReadBox.BackColor = Color.Khaki
        Buck6ReadBox.BackColor = Color.Khaki
        Buck7ReadBox.BackColor = Color.Khaki
        Buck8ReadBox.BackColor = Color.Khaki
        RSTBReadBox.BackColor = Color.Khaki
        IRQBPGReadBox.BackColor = Color.Khaki
        IRQBUVReadBox.BackColor = Color.Khaki

        ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)

    End Sub


    'Write No Stop button event handler
    Private Sub WriteNoStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteNoStopButton.Click
        ' WriteNoStop stays True after this handler returns; only Write and Stop clears it.
        WriteNoStop = True
        WriteBusy = True 'indicates that a write loop is currently occurring so the global write box doesn't get changed to black by a knob movement
        'The following send command doesn't actually send anything, but serves to wake up the device from idle in case it is asleep
        DC590B.FTDIsend("sS68")

        ' Any write box that is not LightGray (Khaki, Salmon or PeachPuff) is written, so each
        ' further Write No Stop click also resends boxes already turned PeachPuff. PeachPuff is
        ' set after the Write call, so it is the color left on the box whatever that call does,
        ' and the Color field copies it to keep both in step.
        If GlobalWriteBox.BackColor <> Color.LightGray Then
            GlobalWrite()
            GlobalWriteBox.BackColor = Color.PeachPuff
            GlobalColor = Color.PeachPuff
        End If
        If Buck1WriteBox.BackColor <> Color.LightGray Then
            Buck1Write()
            Buck1WriteBox.BackColor = Color.PeachPuff
            Buck1Color = Color.PeachPuff
        End If
        If Buck2WriteBox.BackColor <> Color.LightGray Then
            Buck2Write()
            Buck2WriteBox.BackColor = Color.PeachPuff
            Buck2Color = Color.PeachPuff
        End If
        If Buck3WriteBox.BackColor <> Color.LightGray Then
            Buck3Write()
            Buck3WriteBox.BackColor = Color.PeachPuff
            Buck3Color = Color.PeachPuff
        End If
        If Buck4WriteBox.BackColor <> Color.LightGray Then
            Buck4Write()
            Buck4WriteBox.BackColor = Color.PeachPuff
            Buck4Color = Color.PeachPuff
        End If
        If Buck5WriteBox.BackColor <> Color.LightGray Then
            Buck5Write()
            Buck5WriteBox.BackColor = Color.PeachPuff
            Buck5Color = Color.PeachPuff
        End If
        If Buck6WriteBox.BackColor <> Color.LightGray Then
            Buck6Write()
            Buck6WriteBox.BackColor = Color.PeachPuff
            Buck6Color = Color.PeachPuff
        End If
        If Buck7WriteBox.BackColor <> Color.LightGray Then
            Buck7Write()
            Buck7WriteBox.BackColor = Color.PeachPuff
            Buck7Color = Color.PeachPuff
        End If
        If Buck8WriteBox.BackColor <> Color.LightGray Then
            Buck8Write()
            Buck8WriteBox.BackColor = Color.PeachPuff
            Buck8Color = Color.PeachPuff
        End If
        If RSTBWriteBox.BackColor <> Color.LightGray Then
            RSTBWrite()
            RSTBWriteBox.BackColor = Color.PeachPuff
            RSTBColor = Color.PeachPuff
        End If
        If IRQBPGWriteBox.BackColor <> Color.LightGray Then
            IRQBPGWrite()
            IRQBPGWriteBox.BackColor = Color.PeachPuff
            IRQBPGColor = Color.PeachPuff
        End If
        If IRQBUVWriteBox.BackColor <> Color.LightGray Then
            IRQBUVWrite()
            IRQBUVWriteBox.BackColor = Color.PeachPuff
            IRQBUVColor = Color.PeachPuff
        End If

        WriteBusy = False
    End Sub

    'Write functions for each of the various write boxes and IF they need to be written
    Private Sub GlobalWrite()
        ' Each Write routine copies New into Old before sending, so Old records the value as sent.
        ' The box text is appended unchanged after the register index, so whatever the box holds
        ' becomes the register data. The Colors call comes last, after Old has been updated.
        GlobalOld = GlobalNew
        DC590B.FTDIsend("S00S" & GlobalWriteBox.Text)
        GlobalColors()
    End Sub

    ''' <summary>
    ''' Buck1Write through IRQBUVWrite repeat the same three steps. Only the two digits after the
    ''' leading "S" change (01 to 0B), and they match the index used in each register's read command
    ''' above.
    ''' </summary>
    Private Sub Buck1Write()
        Buck1Old = Buck1New
        DC590B.FTDIsend("S01S" & Buck1WriteBox.Text)
        Buck1Colors()
    End Sub

    Private Sub Buck2Write()
        Buck2Old = Buck2New
        DC590B.FTDIsend("S02S" & Buck2WriteBox.Text)
        Buck2Colors()
    End Sub

    Private Sub Buck3Write()
        Buck3Old = Buck3New
        DC590B.FTDIsend("S03S" & Buck3WriteBox.Text)
        Buck3Colors()
    End Sub

    Private Sub Buck4Write()
        Buck4Old = Buck4New
        DC590B.FTDIsend("S04S" & Buck4WriteBox.Text)
        Buck4Colors()
    End Sub

    Private Sub Buck5Write()
        Buck5Old = Buck5New
        DC590B.FTDIsend("S05S" & Buck5WriteBox.Text)
        Buck5Colors()
    End Sub

    Private Sub Buck6Write()
        Buck6Old = Buck6New
        DC590B.FTDIsend("S06S" & Buck6WriteBox.Text)
        Buck6Colors()
    End Sub

    Private Sub Buck7Write()
        Buck7Old = Buck7New
        DC590B.FTDIsend("S07S" & Buck7WriteBox.Text)
        Buck7Colors()
    End Sub

    Private Sub Buck8Write()
        Buck8Old = Buck8New
        DC590B.FTDIsend("S08S" & Buck8WriteBox.Text)
        Buck8Colors()
    End Sub

    Private Sub RSTBWrite()
        RSTBOld = RSTBNew
        DC590B.FTDIsend("S09S" & RSTBWriteBox.Text)
        RSTBColors()
    End Sub

    Private Sub IRQBPGWrite()
        IRQBPGOld = IRQBPGNew
        DC590B.FTDIsend("S0AS" & IRQBPGWriteBox.Text)
        IRQBPGColors()
    End Sub

    Private Sub IRQBUVWrite()
        IRQBUVOld = IRQBUVNew
        DC590B.FTDIsend("S0BS" & IRQBUVWriteBox.Text)
        IRQBUVColors()
    End Sub

    'Function that gets called when the Write and Stop button is clicked
    Private Sub WriteStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteStopButton.Click
        WriteBusy = True  'indicates that a write loop is currently occurring so the GLOBAL write box doesn't get changed to black by a knob movement
        'The following send command doesn't actually send anything, but serves to wake up the device from idle in case it is asleep
        DC590B.FTDIsend("sS68")

        'If the write box is not black, call writes routine subroutines

        If GlobalWriteBox.BackColor = Color.Khaki Or GlobalWriteBox.BackColor = Color.Salmon Then
            ' Khaki or Salmon boxes are written and then set back to LightGray. PeachPuff boxes
            ' were already written by Write No Stop, so they are only set back to LightGray and
            ' are not resent.
            GlobalWrite()
            GlobalWriteBox.BackColor = Color.LightGray
            GlobalColor = Color.LightGray
        Else : If GlobalWriteBox.BackColor = Color.PeachPuff Then
                GlobalWriteBox.BackColor = Color.LightGray
                GlobalColor = Color.LightGray
            End If
        End If
        If Buck1WriteBox.BackColor = Color.Khaki Or Buck1WriteBox.BackColor = Color.Salmon Then
            Buck1Write()
            Buck1WriteBox.BackColor = Color.LightGray
            Buck1Color = Color.LightGray
        Else : If Buck1WriteBox.BackColor = Color.PeachPuff Then
                Buck1WriteBox.BackColor = Color.LightGray
                Buck1Color = Color.LightGray
            End If
        End If
        If Buck2WriteBox.BackColor = Color.Khaki Or Buck2WriteBox.BackColor = Color.Salmon Then
            Buck2Write()
            Buck2WriteBox.BackColor = Color.LightGray
            Buck2Color = Color.LightGray
        Else : If Buck2WriteBox.BackColor = Color.PeachPuff Then
                Buck2WriteBox.BackColor = Color.LightGray
                Buck2Color = Color.LightGray
            End If
        End If

        If Buck3WriteBox.BackColor = Color.Khaki Or Buck3WriteBox.BackColor = Color.Salmon Then
            Buck3Write()
            Buck3WriteBox.BackColor = Color.LightGray
            Buck3Color = Color.LightGray
        Else : If Buck3WriteBox.BackColor = Color.PeachPuff Then
                Buck3WriteBox.BackColor = Color.LightGray
                Buck3Color = Color.LightGray
            End If
        End If
        If Buck4WriteBox.BackColor = Color.Khaki Or Buck4WriteBox.BackColor = Color.Salmon Then
            Buck4Write()
            Buck4WriteBox.BackColor = Color.LightGray
            Buck4Color = Color.LightGray
        Else : If Buck4WriteBox.BackColor = Color.PeachPuff Then
                Buck4WriteBox.BackColor = Color.LightGray
                Buck4Color = Color.LightGray
            End If
        End If
        If Buck5WriteBox.BackColor = Color.Khaki Or Buck5WriteBox.BackColor = Color.Salmon Then
            Buck5Write()
            Buck5WriteBox.BackColor = Color.LightGray
            Buck5Color = Color.LightGray
        Else : If Buck5WriteBox.BackColor = Color.PeachPuff Then
                Buck5WriteBox.BackColor = Color.LightGray
                Buck5Color = Color.LightGray
            End If
        End If
        If Buck6WriteBox.BackColor = Color.Khaki Or Buck6WriteBox.BackColor = Color.Salmon Then
            Buck6Write()
            Buck6WriteBox.BackColor = Color.LightGray
            Buck6Color = Color.LightGray
        Else : If Buck6WriteBox.BackColor = Color.PeachPuff Then
                Buck6WriteBox.BackColor = Color.LightGray
                Buck6Color = Color.LightGray
            End If
        End If
        If Buck7WriteBox.BackColor = Color.Khaki Or Buck7WriteBox.BackColor = Color.Salmon Then
            Buck7Write()
            Buck7WriteBox.BackColor = Color.LightGray
            Buck7Color = Color.LightGray
        Else : If Buck7WriteBox.BackColor = Color.PeachPuff Then
                Buck7WriteBox.BackColor = Color.LightGray
                Buck7Color = Color.LightGray
            End If
        End If
        If Buck8WriteBox.BackColor = Color.Khaki Or Buck8WriteBox.BackColor = Color.Salmon Then
            Buck8Write()
            Buck8WriteBox.BackColor = Color.LightGray
            Buck8Color = Color.LightGray
        Else : If Buck8WriteBox.BackColor = Color.PeachPuff Then
                Buck8WriteBox.BackColor = Color.LightGray
                Buck8Color = Color.LightGray
            End If
        End If
        If RSTBWriteBox.BackColor = Color.Khaki Or RSTBWriteBox.BackColor = Color.Salmon Then
            RSTBWrite()
            RSTBWriteBox.BackColor = Color.LightGray
            RSTBColor = Color.LightGray
        Else : If RSTBWriteBox.BackColor = Color.PeachPuff Then
                RSTBWriteBox.BackColor = Color.LightGray
                RSTBColor = Color.LightGray
            End If
        End If
        If IRQBPGWriteBox.BackColor = Color.Khaki Or IRQBPGWriteBox.BackColor = Color.Salmon Then
            IRQBPGWrite()
            IRQBPGWriteBox.BackColor = Color.LightGray
            IRQBPGColor = Color.LightGray
        Else : If IRQBPGWriteBox.BackColor = Color.PeachPuff Then
                IRQBPGWriteBox.BackColor = Color.LightGray
                IRQBPGColor = Color.LightGray
            End If
        End If
        If IRQBUVWriteBox.BackColor = Color.Khaki Or IRQBUVWriteBox.BackColor = Color.Salmon Then
            IRQBUVWrite()
            IRQBUVWriteBox.BackColor = Color.LightGray
            IRQBUVColor = Color.LightGray
        Else : If IRQBUVWriteBox.BackColor = Color.PeachPuff Then
                IRQBUVWriteBox.BackColor = Color.LightGray
                IRQBUVColor = Color.LightGray
            End If
        End If


        ' "p" is sent after every pending box has been written, so it always follows the last
        ' register write of this click.
        DC590B.FTDIsend("p") 'send this chart to stop read/write loop

        Threading.Thread.Sleep(300) 'additional delay to prevent state machine from not ending READ

        ' The read-back depends on the checkboxes. With Reset All checked, every register is read.
        ' Otherwise, with Read Temp checked, the Global read box is added to the current
        ' selection, read, and the knobs are refreshed whatever the read returned. In all other
        ' cases only the boxes the user selected are read.
        If CheckBoxResetAll.Checked = True Then
            ReadAllButton_Click(ReadAllButton, New System.EventArgs)
        Else : If CheckReadTemp.Checked = True Then
                GlobalReadBox.BackColor = Color.Khaki
                ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)
                Updateknobs()
            Else
                ReadSelectedButton_Click(ReadSelectedButton, New System.EventArgs)
            End If
        End If

        'Checks if the first character of the read buffer is "N", "" or "X"
        Dim ReadBufferFirst1 As String
        ' An empty buffer gives "" here, so the test below treats an empty reply, "N" and "X" the
        ' same way: none of them leads to a knob refresh.
        ReadBufferFirst1 = Strings.Left(DC590B.strReadBuffer, 1)

        ' Only the Reset All path waits for a good read before refreshing the knobs; the Read Temp
        ' path above refreshes without this check.
        If (Not ReadBufferFirst1 = "N") And (Not ReadBufferFirst1 = "") And (Not ReadBufferFirst1 = "X") Then
            ' If the READ was a successful Going home from the event execution, UPDATE the knobs
            If CheckBoxResetAll.Checked = True Then
                Updateknobs()
            End If
        End If

        ' Both flags are cleared last, so WriteBusy stays set through the stop, the delay and the
        ' read-back.
        WriteNoStop = False
        WriteBusy = False
    End Sub

    'Function that gets called when the Write and Stop button is clicked or when Reset all is checked so the display updates to temp 15 etc
    Private Sub Update0Knobs()
        Dim GlobalByte As Byte
        ' Val reads "&H" plus the box text as hex, for example "A5" gives 165. The result is
        ' converted implicitly to Byte, so text worth more than 255 raises an overflow instead of
        ' being truncated.
        GlobalByte = Val("&H" & GlobalWriteBox.Text)
        ' Each flag checkbox is checked only when every bit of its mask is set and is cleared
        ' otherwise, so each one always matches the byte.
        If ((GlobalByte And ResetAllMask) = ResetAllMask) Then CheckBoxResetAll.Checked = True Else CheckBoxResetAll.Checked = False
        If ((GlobalByte And IgnoreENMask) = IgnoreENMask) Then CheckIgnoreEN.Checked = True Else CheckIgnoreEN.Checked = False
        ' The temperature field is isolated with TMax_65Mask and compared with each pattern in
        ' turn, so at most one radio button is checked here. If the field matches none of the
        ' four, this code changes no radio button.
        If ((GlobalByte And TMax_65Mask) = TMax_65Mask) Then RadioTemp65.Checked = True
        If ((GlobalByte And TMax_65Mask) = TMax_55Mask) Then RadioTemp55.Checked = True
        If ((GlobalByte And TMax_65Mask) = TMax_40Mask) Then RadioTemp40.Checked = True
        If ((GlobalByte And TMax_65Mask) = &H0) Then RadioTemp15.Checked = True
        If ((GlobalByte And SW1KPullDownMask) = SW1KPullDownMask) Then Check1kPD.Checked = True Else Check1kPD.Checked = False
        If ((GlobalByte And SlowEdgeMask) = SlowEdgeMask) Then CheckSlowEdge.Checked = True Else CheckSlowEdge.Checked = False
        If ((GlobalByte And ReadTempMask) = ReadTempMask) Then CheckReadTemp.Checked = True Else CheckReadTemp.Checked = False


        ' GlobalColors runs after every control has been updated from the byte.
        GlobalColors()
    End Sub

    'Function that gets called when the Write and Stop button is clicked or when Reset all is checked so the display updates to EN on etc
    Private Sub Update1Knobs()

        Dim Buck1VoutFloat As Single


        Dim Buck1Byte As Byte
        ' Decoded the same way as the Global byte: hex text through Val, then implicit conversion
        ' to Byte.
        Buck1Byte = Val("&H" & Buck1WriteBox.Text)
        If ((Buck1Byte And BuckENMask) = BuckENMask) Then CheckBoxEN1.Checked = True Else CheckBoxEN1.Checked = False
        If ((Buck1Byte And BuckModeMask) = BuckModeMask) Then CheckBoxMode1.Checked = True Else CheckBoxMode1.Checked = False
        ' The phase field is isolated with BuckPhase270Mask and compared with the 270, 180 and 90
        ' patterns and with zero, so at most one phase radio button is checked, and none changes
        ' if there is no match.
        If ((Buck1Byte And BuckPhase270Mask) = BuckPhase270Mask) Then RadioPhase1_270.Checked = True
        If ((Buck1Byte And BuckPhase270Mask) = BuckPhase180Mask) Then RadioPhase1_180.Checked = True
        If ((Buck1Byte And BuckPhase270Mask) = BuckPhase90Mask) Then RadioPhase1_90.Checked = True
        If ((Buck1Byte And BuckPhase270Mask) = &H0) Then RadioPhase1_0.Checked = True
        ' The slider holds the negative of the DAC field and Abs recovers it. For example, DAC 8
        ' gives slider -8 and reference 8*25+425 = 625, while DAC 0 gives 425. The output is
        ' Vout1Mult from ResistorValuesform times 625, divided by 1000 and rounded to three
        ' places, so a multiplier of 2 shows 1.25. The order matters: RefBox reads the slider
        ' back, and VOUT reads the RefBox text.
        Buck1DACSlider.Value = -(Buck1Byte And BuckDACMask)
        Buck1RefBox.Text = CStr(Abs(Buck1DACSlider.Value) * 25 + 425)
        Buck1VoutFloat = CSng(ResistorValuesform.Vout1Mult * Val(Buck1RefBox.Text))
        Buck1VOUTBox.Text = Round(Buck1VoutFloat / 1000, 3)
        Buck1Colors()
    End Sub

    'Function that gets called when the Write and Stop button is clicked or when Reset all is checked so the display updates to EN on etc
    Private Sub Update2Knobs()

        Dim Buck2VoutFloat As Single

        Dim Buck2Byte As Byte
        ' Decoded exactly as in Update1Knobs, using the Buck2 controls and Vout2Mult.
        Buck2Byte = Val("&H" & Buck2WriteBox.Text)
        If ((Buck2Byte And BuckENMask) = BuckENMask) Then CheckBoxEN2.Checked = True Else CheckBoxEN2.Checked = False
        If ((Buck2Byte And BuckModeMask) = BuckModeMask) Then CheckBoxMode2.Checked = True Else CheckBoxMode2.Checked = False
        If ((Buck2Byte And BuckPhase270Mask) = BuckPhase270Mask) Then RadioPhase2_270.Checked = True
        If ((Buck2Byte And BuckPhase270Mask) = BuckPhase180Mask) Then RadioPhase2_180.Checked = True
        If ((Buck2Byte And BuckPhase270Mask) = BuckPhase90Mask) Then RadioPhase2_90.Checked = True
        If ((Buck2Byte And BuckPhase270Mask) = &H0) Then RadioPhase2_0.Checked = True
        ' As for Buck1, the slider stores the negated DAC field, and the reference is 425 plus 25
        ' per DAC step.
        Buck2DACSlider.Value = -(Buck2Byte And BuckDACMask)
        Buck2RefBox.Text = CStr(Abs(Buck2DACSlider.Value) * 25 + 425)
        Buck2VoutFloat = CSng(ResistorValuesform.Vout2Mult * Val(Buck2RefBox.Text))
        Buck2VOUTBox.Text = Round(Buck2VoutFloat / 1000, 3)
        Buck2Colors()
    End Sub

    'Function that gets called when the Write and Stop button is clicked or when Reset all is checked so the display updates to EN on etc
    Private Sub Update3Knobs()

        Dim Buck3VoutFloat As Single

        Dim Buck3Byte As Byte
        ' Decoded exactly as in Update1Knobs, using the Buck3 controls and Vout3Mult.
        Buck3Byte = Val("&H" & Buck3WriteBox.Text)
        If ((Buck3Byte And BuckENMask) = BuckENMask) Then CheckBoxEN3.Checked = True Else CheckBoxEN3.Checked = False
        If ((Buck3Byte And BuckModeMask) = BuckModeMask) Then CheckBoxMode3.Checked = True Else CheckBoxMode3.Checked = False
        If ((Buck3Byte And BuckPhase270Mask) = BuckPhase270Mask) Then RadioPhase3_270.Checked = True
        If ((Buck3Byte And BuckPhase270Mask) = BuckPhase180Mask) Then RadioPhase3_180.Checked = True
        If ((Buck3Byte And BuckPhase270Mask) = BuckPhase90Mask) Then RadioPhase3_90.Checked = True
        If ((Buck3Byte And BuckPhase270Mask) = &H0) Then RadioPhase3_0.Checked = True
        ' The reference text is set from the slider before the output is computed, because the
        ' output reads that text back.
        Buck3DACSlider.Value = -(Buck3Byte And BuckDACMask)
        Buck3RefBox.Text = CStr(Abs(Buck3DACSlider.Value) * 25 + 425)
        Buck3VoutFloat = CSng(ResistorValuesform.Vout3Mult * Val(Buck3RefBox.Text))
        Buck3VOUTBox.Text = Round(Buck3VoutFloat / 1000, 3)
        Buck3Colors()
    End Sub

    'Function that gets called when the Write and Stop button is clicked or when Reset all is checked so the display updates to EN on etc
    Private Sub Update4Knobs()

        Dim Buck4VoutFloat As Single

        Dim Buck4Byte As Byte
        ' Decoded exactly as in Update1Knobs, using the Buck4 controls and Vout4Mult.
        Buck4Byte = Val("&H" & Buck4WriteBox.Text)
        If ((Buck4Byte And BuckENMask) = BuckENMask) Then CheckBoxEN4.Checked = True Else CheckBoxEN4.Checked = False
        If ((Buck4Byte And BuckModeMask) = BuckModeMask) Then CheckBoxMode4.Checked = True Else CheckBoxMode4.Checked = False
        If ((Buck4Byte And BuckPhase270Mask) = BuckPhase270Mask) Then RadioPhase4_270.Checked = True
        If ((Buck4Byte And BuckPhase270Mask) = BuckPhase180Mask) Then RadioPhase4_180.Checked = True
        If ((Buck4Byte And BuckPhase270Mask) = BuckPhase90Mask) Then RadioPhase4_90.Checked = True
        If ((Buck4Byte And BuckPhase270Mask) = &H0) Then RadioPhase4_0.Checked = True
        ' DAC 4 gives slider -4, reference 525, and an output of Vout4Mult times 525 divided by
        ' 1000.
        Buck4DACSlider.Value = -(Buck4Byte And BuckDACMask)
        Buck4RefBox.Text = CStr(Abs(Buck4DACSlider.Value) * 25 + 425)
        Buck4VoutFloat = CSng(ResistorValuesform.Vout4Mult * Val(Buck4RefBox.Text))
        Buck4VOUTBox.Text = Round(Buck4VoutFloat / 1000, 3)
        Buck4Colors()
    End Sub

End Class
