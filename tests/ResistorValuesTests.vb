''' <summary>The resistor values: in force from the start, the dialog's buttons, and the save.</summary>
<TestFixture>
Public Class ResistorValuesTests
    Inherits FormTest

    ''' <summary>
    ''' The button shows the dialog as its default instance, which is returned; DoEvents lets it
    ''' show before its fields are touched.
    ''' </summary>
    Private Function OpenDialog() As ResistorValuesform
        Form.ResistorValuesButton.PerformClick()
        Application.DoEvents()
        Return Forms.ResistorValuesform
    End Function

    <Test>
    Public Sub FreshStartPutsTheDefaultValuesInForce()
        ' A new AppData folder holds no saved file, and 3.302 is 0.725 × (1 + 1020/287) to three
        ' places, using buck 1's Rup and Rlo as the dialog shows them.
        Assert.AreEqual("3.302", Form.Buck1VOUTBox.Text)
        Scroll(Form.Buck2DACSlider, -15)
        Assert.AreEqual("3.318", Form.Buck2VOUTBox.Text)
    End Sub

    <Test>
    Public Sub ResistorValuesButtonShowsTheDialogFilledFromTheValuesInForce()
        Dim Dialog As ResistorValuesform = OpenDialog()
        Assert.IsTrue(Dialog.Visible)
        Assert.AreEqual("1020", Dialog.RupB1val.Text)
        Assert.AreEqual("287", Dialog.RloB1val.Text)
        Assert.AreEqual("1.56", Dialog.SenssumB1.Text)
        Assert.AreEqual("732", Dialog.RloB8val.Text)
    End Sub

    <Test>
    Public Sub ApplyWithNewValuesChangesTheVOUTBoxes()
        Dim Dialog As ResistorValuesform = OpenDialog()
        ' With Rup doubled, 0.725 × (1 + 2040/287) gives 5.878.
        Dialog.RupB1val.Text = "2040"
        Dialog.cmdApply.PerformClick()
        Assert.AreEqual("5.878", Form.Buck1VOUTBox.Text)
    End Sub

    <Test>
    Public Sub ApplyPutsBackRefusedFieldsAndKeepsTheValidEdits()
        Dim Dialog As ResistorValuesform = OpenDialog()
        ' An empty field and a non-numeric field must each be refused, while the valid 2040 is
        ' still applied.
        Dialog.RupB4val.Text = ""
        Dialog.RloB2tol.Text = "x"
        Dialog.RupB1val.Text = "2040"
        Dim Closed As New List(Of Form)
        ' Apply is expected to open two windows that hold PerformClick until they close; a Windows
        ' Forms timer still ticks in their message loop, so it closes every form but the two under
        ' test and counts each one once.
        Dim Closer As New Timer With {.Interval = 50}
        AddHandler Closer.Tick, Sub()
                                    For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If Not TypeOf Open Is D3375 AndAlso Not TypeOf Open Is ResistorValuesform AndAlso Not Closed.Contains(Open) Then
                                            Closed.Add(Open)
                                            Open.Close()
                                        End If
                                    Next
                                End Sub
        Closer.Start()
        Dialog.cmdApply.PerformClick()
        Closer.Stop()
        Assert.AreEqual(2, Closed.Count)
        Assert.AreEqual("732", Dialog.RupB4val.Text)
        Assert.AreEqual("1", Dialog.RloB2tol.Text)
        Assert.AreEqual("5.878", Form.Buck1VOUTBox.Text)
    End Sub

    <Test>
    Public Sub CancelPutsBackTheLastAppliedValues()
        Dim Dialog As ResistorValuesform = OpenDialog()
        Dialog.RupB1val.Text = "999"
        Dialog.cmdCancel.PerformClick()
        Assert.AreEqual("1020", Dialog.RupB1val.Text)
        Assert.IsFalse(Dialog.Visible)
        Assert.AreEqual("3.302", Form.Buck1VOUTBox.Text)
    End Sub

    <Test>
    Public Sub RestoreDefaultsResetsTheSelectedOutputOnly()
        Dim Dialog As ResistorValuesform = OpenDialog()
        ' Tab 1 is buck 2, so only buck 2's fields go back to defaults and buck 1's edit stays.
        Dialog.TabControl1.SelectedIndex = 1
        Assert.AreEqual("VOUT2", Dialog.TxtVOUTx.Text)
        Dialog.RupB2val.Text = "5"
        Dialog.RupB1val.Text = "7"
        Dialog.RestoreRdefaults.PerformClick()
        Assert.AreEqual("1070", Dialog.RupB2val.Text)
        Assert.AreEqual("7", Dialog.RupB1val.Text)
    End Sub

    <Test>
    Public Sub FollowerBoxLocksItsFieldsAndDisablesThatBuck()
        Dim Dialog As ResistorValuesform = OpenDialog()
        Dialog.RupB3val.Text = "5"
        ' Checking the follower box puts the field back to the value in force, locks it and
        ' disables buck 3's panel on the main form; unchecking undoes both.
        Dialog.CheckSlave3.Checked = True
        Assert.AreEqual("1020", Dialog.RupB3val.Text)
        Assert.IsFalse(Dialog.RupB3val.Enabled)
        Assert.IsFalse(Form.GroupBuck3.Enabled)
        Dialog.CheckSlave3.Checked = False
        Assert.IsTrue(Dialog.RupB3val.Enabled)
        Assert.IsTrue(Form.GroupBuck3.Enabled)
    End Sub

    <Test>
    Public Sub SavedValuesAreInForceAtTheNextStart()
        Dim Dialog As ResistorValuesform = OpenDialog()
        Dialog.RupB4val.Text = "800"
        ' OK applies the values, and Save must write exactly one XML file under the
        ' XDG_CONFIG_HOME folder set for this test.
        Dialog.CheckSlave5.Checked = True
        Dialog.cmdOK.PerformClick()
        Form.SaveButton.PerformClick()
        Assert.AreEqual(1, IO.Directory.GetFiles(AppData, "*.xml").Length)

        ' Dropping both default instances and showing a new main form starts the program again,
        ' which must load the saved Rup 800 and follower setting.
        Forms.ResistorValuesform = Nothing
        Forms.D3375 = Nothing
        Form = Forms.D3375
        Form.Show()
        Assert.AreEqual(800.0F, Forms.ResistorValuesform.RupB4)
        Assert.AreEqual("2.133", Form.Buck4VOUTBox.Text)
        Assert.IsTrue(Forms.ResistorValuesform.CheckSlave5.Checked)
        Assert.IsFalse(Form.GroupBuck5.Enabled)
    End Sub

End Class
