' Handles the register panels of a form: moving a DAC slider turns its step into a reference value
' and an output voltage, and ticking a box or clicking a phase button relabels it and rebuilds one
' register through an UpdateReg method. Every handler here paints the control the user touched
' Khaki to mark it as edited. The Colors methods paint the controls back by state: LightGreen or
' Salmon for check boxes, Silver for phase and temperature buttons, and LightGray for the value
' boxes. Each write box click handler steps through a cycle of colors, taking the read-back value,
' showing the pending new value, or restoring the saved old one. Form fields such as WriteBusy and
' the per-panel Old, New and Color fields carry state between these handlers.
Partial Public Class D3375
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scroll is raised when the user moves the slider by mouse or keyboard, not when code sets
    ''' Value, so setting the slider from code does not reach this handler or UpdateReg7.
    ''' </summary>
    Private Sub Buck7DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck7DACSlider.Scroll
        Dim vout As Single
        ' Math.Abs makes a negative slider value give the same reference as the matching positive
        ' one.
        ' The reference is 425 plus 25 per slider step. For example, step 10 gives 10 * 25 + 425 =
        ' 675, and step 0 gives 425.
        Buck7RefBox.Text = (Math.Abs(Buck7DACSlider.Value) * 25.0F) + 425.0F
        ' The output is worked out from the text now in the box, not from the slider, so it
        ' matches what the user sees. With Vout7Mult = 2 and a reference of 675, vout is 1350.
        vout = ResistorValuesform.Vout7Mult * Val(Buck7RefBox.Text)
        ' Dividing by 1000 and rounding to three places scales the output for display. With
        ' Vout7Mult = 1.5 and a reference of 450, vout is 675 and the box shows 0.675. Trailing
        ' zeros are dropped, so 1050 shows as 1.05.
        Buck7VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg7()
        ' Both boxes are marked Khaki as edited by hand. Buck7Colors sets them back to LightGray.
        Buck7RefBox.BackColor = Color.Khaki
        Buck7VOUTBox.BackColor = Color.Khaki
    End Sub
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it. While a write
    ''' loop loads the knobs from the read-back (WriteBusy), register 8 is not rebuilt from a panel
    ''' whose phase and DAC are not loaded yet, so the write box keeps the value read.
    ''' </summary>
    Private Sub CheckBoxEN8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxEN8.CheckedChanged
        ' The label follows the state, so checked reads Enabled and unchecked reads Disabled, also
        ' when the change comes from code.
        If CheckBoxEN8.Checked = True Then
            CheckBoxEN8.Text = "Enabled"
        Else
            CheckBoxEN8.Text = "Disabled"
        End If
        If Not WriteBusy Then UpdateReg8()
        ' The Khaki mark is set even while WriteBusy holds. A box changed by code during a load
        ' therefore also shows as edited until Buck8Colors repaints it.
        CheckBoxEN8.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' This works like the enable box: checked means PWM, unchecked means BURST, and register 8 is
    ''' left alone while WriteBusy is set.
    ''' </summary>
    Private Sub CheckBoxMode8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMode8.CheckedChanged
        If CheckBoxMode8.Checked = True Then
            CheckBoxMode8.Text = "PWM"
        Else
            CheckBoxMode8.Text = "BURST"
        End If
        If Not WriteBusy Then UpdateReg8()
        CheckBoxMode8.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Click, unlike CheckedChanged, is raised by a user click or PerformClick and not by setting
    ''' Checked in code, so these phase handlers need no WriteBusy test. With the default AutoCheck,
    ''' the button is already checked when Click is raised, so UpdateReg8 sees the new phase.
    ''' </summary>
    Private Sub RadioPhase8_0_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase8_0.Click
        UpdateReg8()
        RadioPhase8_0.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Clicking the phase that is already selected still raises Click. UpdateReg8 then runs again
    ''' and the button turns Khaki even though the phase did not change.
    ''' </summary>
    Private Sub RadioPhase8_90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase8_90.Click
        UpdateReg8()
        RadioPhase8_90.BackColor = Color.Khaki
    End Sub

    Private Sub RadioPhase8_180_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase8_180.Click
        UpdateReg8()
        RadioPhase8_180.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Only the clicked button is marked Khaki. The button that lost the selection keeps its color
    ''' until Buck8Colors sets all four back to Silver.
    ''' </summary>
    Private Sub RadioPhase8_270_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioPhase8_270.Click
        UpdateReg8()
        RadioPhase8_270.BackColor = Color.Khaki
    End Sub
    ''' <summary>
    ''' This uses the same step mapping as slider 7, scaled by Vout8Mult, and rebuilds register 8. A
    ''' step of -4 gives 4 * 25 + 425 = 525, and with Vout8Mult = 2 the output is 1050, shown as
    ''' 1.05.
    ''' </summary>
    Private Sub Buck8DACSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Buck8DACSlider.Scroll
        Dim vout As Single
        Buck8RefBox.Text = (Math.Abs(Buck8DACSlider.Value) * 25.0F) + 425.0F
        ' The reference is always a whole number, because it is a step times 25 plus 425. The text
        ' therefore has no decimal separator, and Val, which only takes a period as a separator,
        ' reads the full value back in any culture.
        vout = ResistorValuesform.Vout8Mult * Val(Buck8RefBox.Text)
        Buck8VOUTBox.Text = Math.Round(vout / 1000, 3)
        UpdateReg8()
        Buck8RefBox.BackColor = Color.Khaki
        Buck8VOUTBox.BackColor = Color.Khaki
    End Sub
    ''' <summary>
    ''' Checked shows HI and unchecked shows LO. There is no WriteBusy test here, so every change,
    ''' whether from the user or from code, rebuilds register 9 and marks the box Khaki.
    ''' </summary>
    Private Sub CheckRSTB1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB1.CheckedChanged
        If CheckRSTB1.Checked = True Then
            CheckRSTB1.Text = "HI"
        Else
            CheckRSTB1.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB1.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' This is the same HI/LO handler for RSTB2, and it also rebuilds register 9 on every change.
    ''' </summary>
    Private Sub CheckRSTB2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB2.CheckedChanged
        If CheckRSTB2.Checked = True Then
            CheckRSTB2.Text = "HI"
        Else
            CheckRSTB2.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB2.BackColor = Color.Khaki
    End Sub

    Private Sub CheckRSTB3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB3.CheckedChanged
        If CheckRSTB3.Checked = True Then
            CheckRSTB3.Text = "HI"
        Else
            CheckRSTB3.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB3.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The eight RSTB handlers differ only in their box; each of them calls UpdateReg9.
    ''' </summary>
    Private Sub CheckRSTB4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB4.CheckedChanged
        If CheckRSTB4.Checked = True Then
            CheckRSTB4.Text = "HI"
        Else
            CheckRSTB4.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB4.BackColor = Color.Khaki
    End Sub

    Private Sub CheckRSTB5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB5.CheckedChanged
        If CheckRSTB5.Checked = True Then
            CheckRSTB5.Text = "HI"
        Else
            CheckRSTB5.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB5.BackColor = Color.Khaki
    End Sub

    Private Sub CheckRSTB6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB6.CheckedChanged
        If CheckRSTB6.Checked = True Then
            CheckRSTB6.Text = "HI"
        Else
            CheckRSTB6.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB6.BackColor = Color.Khaki
    End Sub

    Private Sub CheckRSTB7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB7.CheckedChanged
        If CheckRSTB7.Checked = True Then
            CheckRSTB7.Text = "HI"
        Else
            CheckRSTB7.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB7.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' RSTB8 is the last of the eight boxes that call UpdateReg9.
    ''' </summary>
    Private Sub CheckRSTB8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRSTB8.CheckedChanged
        If CheckRSTB8.Checked = True Then
            CheckRSTB8.Text = "HI"
        Else
            CheckRSTB8.Text = "LO"
        End If
        UpdateReg9()
        CheckRSTB8.BackColor = Color.Khaki
    End Sub
    ''' <summary>
    ''' This uses the same HI/LO labelling as the RSTB boxes, but the eight IRQBPG boxes rebuild
    ''' register A instead, with no WriteBusy test.
    ''' </summary>
    Private Sub CheckIRQBPG1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG1.CheckedChanged
        If CheckIRQBPG1.Checked = True Then
            CheckIRQBPG1.Text = "HI"
        Else
            CheckIRQBPG1.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG1.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG2.CheckedChanged
        If CheckIRQBPG2.Checked = True Then
            CheckIRQBPG2.Text = "HI"
        Else
            CheckIRQBPG2.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG2.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG3.CheckedChanged
        If CheckIRQBPG3.Checked = True Then
            CheckIRQBPG3.Text = "HI"
        Else
            CheckIRQBPG3.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG3.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG4.CheckedChanged
        If CheckIRQBPG4.Checked = True Then
            CheckIRQBPG4.Text = "HI"
        Else
            CheckIRQBPG4.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG4.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG5.CheckedChanged
        If CheckIRQBPG5.Checked = True Then
            CheckIRQBPG5.Text = "HI"
        Else
            CheckIRQBPG5.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG5.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG6.CheckedChanged
        If CheckIRQBPG6.Checked = True Then
            CheckIRQBPG6.Text = "HI"
        Else
            CheckIRQBPG6.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG6.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBPG7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG7.CheckedChanged
        If CheckIRQBPG7.Checked = True Then
            CheckIRQBPG7.Text = "HI"
        Else
            CheckIRQBPG7.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG7.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' IRQBPG8 is the last of the boxes that call UpdateRegA.
    ''' </summary>
    Private Sub CheckIRQBPG8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBPG8.CheckedChanged
        If CheckIRQBPG8.Checked = True Then
            CheckIRQBPG8.Text = "HI"
        Else
            CheckIRQBPG8.Text = "LO"
        End If
        UpdateRegA()
        CheckIRQBPG8.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' The eight IRQBUV boxes follow the same HI/LO pattern and rebuild register B through
    ''' UpdateRegB on every change of Checked.
    ''' </summary>
    Private Sub CheckIRQBUV1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV1.CheckedChanged
        If CheckIRQBUV1.Checked = True Then
            CheckIRQBUV1.Text = "HI"
        Else
            CheckIRQBUV1.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV1.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV2.CheckedChanged
        If CheckIRQBUV2.Checked = True Then
            CheckIRQBUV2.Text = "HI"
        Else
            CheckIRQBUV2.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV2.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV3.CheckedChanged
        If CheckIRQBUV3.Checked = True Then
            CheckIRQBUV3.Text = "HI"
        Else
            CheckIRQBUV3.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV3.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV4.CheckedChanged
        If CheckIRQBUV4.Checked = True Then
            CheckIRQBUV4.Text = "HI"
        Else
            CheckIRQBUV4.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV4.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV5.CheckedChanged
        If CheckIRQBUV5.Checked = True Then
            CheckIRQBUV5.Text = "HI"
        Else
            CheckIRQBUV5.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV5.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV6.CheckedChanged
        If CheckIRQBUV6.Checked = True Then
            CheckIRQBUV6.Text = "HI"
        Else
            CheckIRQBUV6.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV6.BackColor = Color.Khaki
    End Sub

    Private Sub CheckIRQBUV7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV7.CheckedChanged
        If CheckIRQBUV7.Checked = True Then
            CheckIRQBUV7.Text = "HI"
        Else
            CheckIRQBUV7.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV7.BackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' IRQBUV8 is the last of the boxes that call UpdateRegB.
    ''' </summary>
    Private Sub CheckIRQBUV8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIRQBUV8.CheckedChanged
        If CheckIRQBUV8.Checked = True Then
            CheckIRQBUV8.Text = "HI"
        Else
            CheckIRQBUV8.Text = "LO"
        End If
        UpdateRegB()
        CheckIRQBUV8.BackColor = Color.Khaki
    End Sub
    ''' <summary>
    ''' Repaints the global controls from their state, which replaces any Khaki edit mark. The color
    ''' sense is not the same for every box. ResetAll, IgnoreEN and SlowEdge are Salmon when checked
    ''' and LightGreen when clear, while 1kPD and ReadTemp are LightGreen when checked and Salmon
    ''' when clear.
    ''' </summary>
    Private Sub GlobalColors()
        If (CheckBoxResetAll.Checked = True) Then
            CheckBoxResetAll.BackColor = Color.Salmon
        Else
            CheckBoxResetAll.BackColor = Color.LightGreen
        End If
        If (CheckIgnoreEN.Checked = True) Then
            CheckIgnoreEN.BackColor = Color.Salmon
        Else
            CheckIgnoreEN.BackColor = Color.LightGreen
        End If
        If (Check1kPD.Checked = True) Then
            Check1kPD.BackColor = Color.LightGreen
        Else
            Check1kPD.BackColor = Color.Salmon
        End If
        If (CheckSlowEdge.Checked = True) Then
            CheckSlowEdge.BackColor = Color.Salmon
        Else
            CheckSlowEdge.BackColor = Color.LightGreen
        End If
        If (CheckReadTemp.Checked = True) Then
            CheckReadTemp.BackColor = Color.LightGreen
        Else
            CheckReadTemp.BackColor = Color.Salmon
        End If
        ' All four temperature buttons go Silver whether they are selected or not, so the
        ' selection shows only through the radio mark.
        RadioTemp15.BackColor = Color.Silver
        RadioTemp40.BackColor = Color.Silver
        RadioTemp55.BackColor = Color.Silver
        RadioTemp65.BackColor = Color.Silver
    End Sub
    ''' <summary>
    ''' Clears the Khaki marks on panel 1. The enable and mode boxes go LightGreen when checked and
    ''' Salmon when clear, the four phase buttons go Silver, and the reference and output boxes go
    ''' LightGray.
    ''' </summary>
    Private Sub Buck1Colors()
        If (CheckBoxEN1.Checked = True) Then
            CheckBoxEN1.BackColor = Color.LightGreen
        Else
            CheckBoxEN1.BackColor = Color.Salmon
        End If
        If (CheckBoxMode1.Checked = True) Then
            CheckBoxMode1.BackColor = Color.LightGreen
        Else
            CheckBoxMode1.BackColor = Color.Salmon
        End If
        RadioPhase1_0.BackColor = Color.Silver
        RadioPhase1_90.BackColor = Color.Silver
        RadioPhase1_180.BackColor = Color.Silver
        RadioPhase1_270.BackColor = Color.Silver
        Buck1RefBox.BackColor = Color.LightGray
        Buck1VOUTBox.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' This is the same repaint for panel 2's controls.
    ''' </summary>
    Private Sub Buck2Colors()
        If (CheckBoxEN2.Checked = True) Then
            CheckBoxEN2.BackColor = Color.LightGreen
        Else
            CheckBoxEN2.BackColor = Color.Salmon
        End If
        If (CheckBoxMode2.Checked = True) Then
            CheckBoxMode2.BackColor = Color.LightGreen
        Else
            CheckBoxMode2.BackColor = Color.Salmon
        End If
        RadioPhase2_0.BackColor = Color.Silver
        RadioPhase2_90.BackColor = Color.Silver
        RadioPhase2_180.BackColor = Color.Silver
        RadioPhase2_270.BackColor = Color.Silver
        Buck2RefBox.BackColor = Color.LightGray
        Buck2VOUTBox.BackColor = Color.LightGray
    End Sub
    Private Sub Buck3Colors()
        If (CheckBoxEN3.Checked = True) Then
            CheckBoxEN3.BackColor = Color.LightGreen
        Else
            CheckBoxEN3.BackColor = Color.Salmon
        End If
        If (CheckBoxMode3.Checked = True) Then
            CheckBoxMode3.BackColor = Color.LightGreen
        Else
            CheckBoxMode3.BackColor = Color.Salmon
        End If
        RadioPhase3_0.BackColor = Color.Silver
        RadioPhase3_90.BackColor = Color.Silver
        RadioPhase3_180.BackColor = Color.Silver
        RadioPhase3_270.BackColor = Color.Silver
        Buck3RefBox.BackColor = Color.LightGray
        Buck3VOUTBox.BackColor = Color.LightGray
    End Sub
    Private Sub Buck4Colors()
        If (CheckBoxEN4.Checked = True) Then
            CheckBoxEN4.BackColor = Color.LightGreen
        Else
            CheckBoxEN4.BackColor = Color.Salmon
        End If
        If (CheckBoxMode4.Checked = True) Then
            CheckBoxMode4.BackColor = Color.LightGreen
        Else
            CheckBoxMode4.BackColor = Color.Salmon
        End If
        RadioPhase4_0.BackColor = Color.Silver
        RadioPhase4_90.BackColor = Color.Silver
        RadioPhase4_180.BackColor = Color.Silver
        RadioPhase4_270.BackColor = Color.Silver
        Buck4RefBox.BackColor = Color.LightGray
        Buck4VOUTBox.BackColor = Color.LightGray
    End Sub
    Private Sub Buck5Colors()
        If (CheckBoxEN5.Checked = True) Then
            CheckBoxEN5.BackColor = Color.LightGreen
        Else
            CheckBoxEN5.BackColor = Color.Salmon
        End If
        If (CheckBoxMode5.Checked = True) Then
            CheckBoxMode5.BackColor = Color.LightGreen
        Else
            CheckBoxMode5.BackColor = Color.Salmon
        End If
        RadioPhase5_0.BackColor = Color.Silver
        RadioPhase5_90.BackColor = Color.Silver
        RadioPhase5_180.BackColor = Color.Silver
        RadioPhase5_270.BackColor = Color.Silver
        Buck5RefBox.BackColor = Color.LightGray
        Buck5VOUTBox.BackColor = Color.LightGray
    End Sub
    Private Sub Buck6Colors()
        If (CheckBoxEN6.Checked = True) Then
            CheckBoxEN6.BackColor = Color.LightGreen
        Else
            CheckBoxEN6.BackColor = Color.Salmon
        End If
        If (CheckBoxMode6.Checked = True) Then
            CheckBoxMode6.BackColor = Color.LightGreen
        Else
            CheckBoxMode6.BackColor = Color.Salmon
        End If
        RadioPhase6_0.BackColor = Color.Silver
        RadioPhase6_90.BackColor = Color.Silver
        RadioPhase6_180.BackColor = Color.Silver
        RadioPhase6_270.BackColor = Color.Silver
        Buck6RefBox.BackColor = Color.LightGray
        Buck6VOUTBox.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' This is the panel 7 repaint, which also clears the marks Buck7DACSlider_Scroll sets on the
    ''' two value boxes.
    ''' </summary>
    Private Sub Buck7Colors()
        If (CheckBoxEN7.Checked = True) Then
            CheckBoxEN7.BackColor = Color.LightGreen
        Else
            CheckBoxEN7.BackColor = Color.Salmon
        End If
        If (CheckBoxMode7.Checked = True) Then
            CheckBoxMode7.BackColor = Color.LightGreen
        Else
            CheckBoxMode7.BackColor = Color.Salmon
        End If
        RadioPhase7_0.BackColor = Color.Silver
        RadioPhase7_90.BackColor = Color.Silver
        RadioPhase7_180.BackColor = Color.Silver
        RadioPhase7_270.BackColor = Color.Silver
        Buck7RefBox.BackColor = Color.LightGray
        Buck7VOUTBox.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' This clears every Khaki mark the panel 8 handlers above can set, including marks set on the
    ''' enable and mode boxes while WriteBusy was on.
    ''' </summary>
    Private Sub Buck8Colors()
        If (CheckBoxEN8.Checked = True) Then
            CheckBoxEN8.BackColor = Color.LightGreen
        Else
            CheckBoxEN8.BackColor = Color.Salmon
        End If
        If (CheckBoxMode8.Checked = True) Then
            CheckBoxMode8.BackColor = Color.LightGreen
        Else
            CheckBoxMode8.BackColor = Color.Salmon
        End If
        RadioPhase8_0.BackColor = Color.Silver
        RadioPhase8_90.BackColor = Color.Silver
        RadioPhase8_180.BackColor = Color.Silver
        RadioPhase8_270.BackColor = Color.Silver
        Buck8RefBox.BackColor = Color.LightGray
        Buck8VOUTBox.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Checked RSTB boxes (HI) go LightGreen and cleared ones (LO) go Salmon, which replaces the
    ''' Khaki marks left by their handlers.
    ''' </summary>
    Private Sub RSTBColors()
        If (CheckRSTB1.Checked = True) Then
            CheckRSTB1.BackColor = Color.LightGreen
        Else
            CheckRSTB1.BackColor = Color.Salmon
        End If
        If (CheckRSTB2.Checked = True) Then
            CheckRSTB2.BackColor = Color.LightGreen
        Else
            CheckRSTB2.BackColor = Color.Salmon
        End If
        If (CheckRSTB3.Checked = True) Then
            CheckRSTB3.BackColor = Color.LightGreen
        Else
            CheckRSTB3.BackColor = Color.Salmon
        End If
        If (CheckRSTB4.Checked = True) Then
            CheckRSTB4.BackColor = Color.LightGreen
        Else
            CheckRSTB4.BackColor = Color.Salmon
        End If
        If (CheckRSTB5.Checked = True) Then
            CheckRSTB5.BackColor = Color.LightGreen
        Else
            CheckRSTB5.BackColor = Color.Salmon
        End If
        If (CheckRSTB6.Checked = True) Then
            CheckRSTB6.BackColor = Color.LightGreen
        Else
            CheckRSTB6.BackColor = Color.Salmon
        End If
        If (CheckRSTB7.Checked = True) Then
            CheckRSTB7.BackColor = Color.LightGreen
        Else
            CheckRSTB7.BackColor = Color.Salmon
        End If
        If (CheckRSTB8.Checked = True) Then
            CheckRSTB8.BackColor = Color.LightGreen
        Else
            CheckRSTB8.BackColor = Color.Salmon
        End If
    End Sub
    ''' <summary>
    ''' This applies the same HI-green, LO-salmon rule to the eight IRQBPG boxes.
    ''' </summary>
    Private Sub IRQBPGColors()
        If (CheckIRQBPG1.Checked = True) Then
            CheckIRQBPG1.BackColor = Color.LightGreen
        Else
            CheckIRQBPG1.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG2.Checked = True) Then
            CheckIRQBPG2.BackColor = Color.LightGreen
        Else
            CheckIRQBPG2.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG3.Checked = True) Then
            CheckIRQBPG3.BackColor = Color.LightGreen
        Else
            CheckIRQBPG3.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG4.Checked = True) Then
            CheckIRQBPG4.BackColor = Color.LightGreen
        Else
            CheckIRQBPG4.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG5.Checked = True) Then
            CheckIRQBPG5.BackColor = Color.LightGreen
        Else
            CheckIRQBPG5.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG6.Checked = True) Then
            CheckIRQBPG6.BackColor = Color.LightGreen
        Else
            CheckIRQBPG6.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG7.Checked = True) Then
            CheckIRQBPG7.BackColor = Color.LightGreen
        Else
            CheckIRQBPG7.BackColor = Color.Salmon
        End If
        If (CheckIRQBPG8.Checked = True) Then
            CheckIRQBPG8.BackColor = Color.LightGreen
        Else
            CheckIRQBPG8.BackColor = Color.Salmon
        End If
    End Sub
    ''' <summary>
    ''' This applies the same rule to the eight IRQBUV boxes.
    ''' </summary>
    Private Sub IRQBUVColors()
        If (CheckIRQBUV1.Checked = True) Then
            CheckIRQBUV1.BackColor = Color.LightGreen
        Else
            CheckIRQBUV1.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV2.Checked = True) Then
            CheckIRQBUV2.BackColor = Color.LightGreen
        Else
            CheckIRQBUV2.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV3.Checked = True) Then
            CheckIRQBUV3.BackColor = Color.LightGreen
        Else
            CheckIRQBUV3.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV4.Checked = True) Then
            CheckIRQBUV4.BackColor = Color.LightGreen
        Else
            CheckIRQBUV4.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV5.Checked = True) Then
            CheckIRQBUV5.BackColor = Color.LightGreen
        Else
            CheckIRQBUV5.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV6.Checked = True) Then
            CheckIRQBUV6.BackColor = Color.LightGreen
        Else
            CheckIRQBUV6.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV7.Checked = True) Then
            CheckIRQBUV7.BackColor = Color.LightGreen
        Else
            CheckIRQBUV7.BackColor = Color.Salmon
        End If
        If (CheckIRQBUV8.Checked = True) Then
            CheckIRQBUV8.BackColor = Color.LightGreen
        Else
            CheckIRQBUV8.BackColor = Color.Salmon
        End If
    End Sub
    ''' <summary>
    ''' Cycles the global write box through states chosen by its current color. Salmon takes the
    ''' read-back value, Khaki reverts to GlobalOld, and any other color shows GlobalNew. Starting
    ''' from Salmon, the first click goes to LightGray, the second to Khaki with GlobalNew, and the
    ''' third back to LightGray with GlobalOld.
    ''' </summary>
    Private Sub GlobalWriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobalWriteBox.Click

        ' Color equality compares the name as well as the value, so these tests match only colors
        ' set from the named Color members. A color built with FromArgb and the same value would
        ' fall through to the middle branch.
        If (GlobalWriteBox.BackColor = Color.Salmon) Then
            ' GlobalOld is recorded from the read box before anything else changes, so a later
            ' Khaki click reverts to this read-back value.
            GlobalOld = GlobalReadBox.Text
            GlobalWriteBox.Text = GlobalReadBox.Text
            Update0Knobs()
            GlobalWriteBox.BackColor = Color.LightGray
            GlobalReadBox.BackColor = Color.LightGray
        ElseIf GlobalWriteBox.BackColor <> Color.Khaki Then
            ' The current color must be saved before the box turns Khaki. If it were saved
            ' afterwards, GlobalColor would hold Khaki, the revert would paint Khaki again, and
            ' every later click would stay in the revert branch.
            GlobalColor = GlobalWriteBox.BackColor
            GlobalWriteBox.Text = GlobalNew
            GlobalWriteBox.BackColor = Color.Khaki
        Else
            ' This branch restores the old text and reloads the knobs with Update0Knobs, unlike
            ' the middle branch, which changes only the text and color.
            GlobalWriteBox.Text = GlobalOld
            Update0Knobs()
            GlobalWriteBox.BackColor = GlobalColor
        End If
    End Sub
    ''' <summary>
    ''' This is the same three-way cycle as the global write box, using the Buck1 fields and
    ''' Update1Knobs. A Salmon box copies Buck1ReadBox and goes LightGray. The next click saves
    ''' LightGray, shows Buck1New and goes Khaki, and the click after that shows Buck1Old and goes
    ''' back to LightGray.
    ''' </summary>
    Private Sub Buck1WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck1WriteBox.Click
        If (Buck1WriteBox.BackColor = Color.Salmon) Then
            Buck1Old = Buck1ReadBox.Text
            Buck1WriteBox.Text = Buck1ReadBox.Text
            Update1Knobs()
            Buck1WriteBox.BackColor = Color.LightGray
            Buck1ReadBox.BackColor = Color.LightGray
        ElseIf Buck1WriteBox.BackColor <> Color.Khaki Then
            ' Buck1Color is captured before the Khaki paint for the same reason as GlobalColor, so
            ' the revert can restore it.
            Buck1Color = Buck1WriteBox.BackColor
            Buck1WriteBox.Text = Buck1New
            Buck1WriteBox.BackColor = Color.Khaki
        Else
            Buck1WriteBox.Text = Buck1Old
            Update1Knobs()
            Buck1WriteBox.BackColor = Buck1Color
        End If
    End Sub
    ''' <summary>
    ''' Panel 2 runs the same cycle with Buck2Old, Buck2New, Buck2Color and Update2Knobs.
    ''' </summary>
    Private Sub Buck2WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck2WriteBox.Click
        If (Buck2WriteBox.BackColor = Color.Salmon) Then
            Buck2Old = Buck2ReadBox.Text
            Buck2WriteBox.Text = Buck2ReadBox.Text
            Update2Knobs()
            Buck2WriteBox.BackColor = Color.LightGray
            Buck2ReadBox.BackColor = Color.LightGray
        ElseIf Buck2WriteBox.BackColor <> Color.Khaki Then
            Buck2Color = Buck2WriteBox.BackColor
            Buck2WriteBox.Text = Buck2New
            Buck2WriteBox.BackColor = Color.Khaki
        Else
            Buck2WriteBox.Text = Buck2Old
            Update2Knobs()
            Buck2WriteBox.BackColor = Buck2Color
        End If
    End Sub
    ''' <summary>
    ''' Panel 3 runs the same cycle with its Buck3 fields and Update3Knobs.
    ''' </summary>
    Private Sub Buck3WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck3WriteBox.Click
        If (Buck3WriteBox.BackColor = Color.Salmon) Then
            Buck3Old = Buck3ReadBox.Text
            Buck3WriteBox.Text = Buck3ReadBox.Text
            Update3Knobs()
            Buck3WriteBox.BackColor = Color.LightGray
            Buck3ReadBox.BackColor = Color.LightGray
        ElseIf Buck3WriteBox.BackColor <> Color.Khaki Then
            Buck3Color = Buck3WriteBox.BackColor
            Buck3WriteBox.Text = Buck3New
            Buck3WriteBox.BackColor = Color.Khaki
        Else
            Buck3WriteBox.Text = Buck3Old
            Update3Knobs()
            Buck3WriteBox.BackColor = Buck3Color
        End If
    End Sub
    ''' <summary>
    ''' Panel 4 runs the same cycle with its Buck4 fields and Update4Knobs.
    ''' </summary>
    Private Sub Buck4WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck4WriteBox.Click
        If (Buck4WriteBox.BackColor = Color.Salmon) Then
            Buck4Old = Buck4ReadBox.Text
            Buck4WriteBox.Text = Buck4ReadBox.Text
            Update4Knobs()
            Buck4WriteBox.BackColor = Color.LightGray
            Buck4ReadBox.BackColor = Color.LightGray
        ElseIf Buck4WriteBox.BackColor <> Color.Khaki Then
            Buck4Color = Buck4WriteBox.BackColor
            Buck4WriteBox.Text = Buck4New
            Buck4WriteBox.BackColor = Color.Khaki
        Else
            Buck4WriteBox.Text = Buck4Old
            Update4Knobs()
            Buck4WriteBox.BackColor = Buck4Color
        End If
    End Sub
    ''' <summary>
    ''' Panel 5 runs the same cycle. Here too, Buck5Old is only set in the Salmon branch, so a
    ''' revert shows whatever Buck5Old last held.
    ''' </summary>
    Private Sub Buck5WriteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buck5WriteBox.Click
        If (Buck5WriteBox.BackColor = Color.Salmon) Then
            Buck5Old = Buck5ReadBox.Text
            Buck5WriteBox.Text = Buck5ReadBox.Text
            Update5Knobs()
            Buck5WriteBox.BackColor = Color.LightGray
            Buck5ReadBox.BackColor = Color.LightGray
        ElseIf Buck5WriteBox.BackColor <> Color.Khaki Then
            Buck5Color = Buck5WriteBox.BackColor
            Buck5WriteBox.Text = Buck5New
            Buck5WriteBox.BackColor = Color.Khaki
        Else
            Buck5WriteBox.Text = Buck5Old
            Update5Knobs()
            Buck5WriteBox.BackColor = Buck5Color
        End If
    End Sub
End Class
