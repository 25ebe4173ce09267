' Holds eight pairs of resistor values (RupBn, RloBn) with matching trnc values, and shows them
' plus derived figures when the form is first displayed. Either LoadStoredResistorValues, which
' copies from an OBDEREN3375PersistentData object, or LoadDefaultResistorValues, which copies from
' the def and deftol fields, fills the shared form fields. The Shown handler only reads those
' fields. The load must therefore happen before the form is shown, because Shown is raised once
' per form instance and a later load does not refresh the text boxes. Both loaders also set Slave2
' through Slave8 alongside the resistor values.
Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents text boxes and labels for pairs 6 to 8. The Rup/Rlo sens, Senssum, val and tol
    ''' boxes get their text from the Shown handler below.
    ''' </summary>
    Public WithEvents RupB6sens As System.Windows.Forms.TextBox
    Public WithEvents RupB6val As System.Windows.Forms.TextBox
    Public WithEvents RloB6senslabel As System.Windows.Forms.Label
    Public WithEvents B1RupTolLabel As System.Windows.Forms.Label
    Public WithEvents SenssumB6 As System.Windows.Forms.TextBox
    Public WithEvents RloB6sens As System.Windows.Forms.TextBox
    Public WithEvents RloB7sens As System.Windows.Forms.TextBox
    Public WithEvents RupB7val As System.Windows.Forms.TextBox
    Public WithEvents SenssumB7 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents RupB7sens As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents RloB7tol As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents RloB7val As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents RupB7tol As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents RloB8sens As System.Windows.Forms.TextBox
    Public WithEvents RupB8val As System.Windows.Forms.TextBox
    Public WithEvents SenssumB8 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents RupB8sens As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents RloB8tol As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents RloB8val As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents RupB8tol As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' For each pair n, forms the ratio RupBn / (RupBn + RloBn), multiplies it by each of the
    ''' pair's two trnc values, and rounds each product to two decimals. It then writes the sums,
    ''' the raw values and the trnc values to their own boxes.
    ''' </summary>
    Public Sub ResistorValuesform_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Shown

        ' Both sens boxes of a pair use the same ratio, with RupBn in the numerator. For example,
        ' RupB1 = 10 and RloB1 = 30 give a ratio of 0.25, so RupB1trnc = 1 shows 0.25 and
        ' RloB1trnc = 2 shows 0.5. Math.Round with two digits rounds halves to even by default.
        ' The Double result becomes text through implicit conversion, which follows the current
        ' culture's decimal separator.
        RupB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RupB1trnc, 2)
        RloB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RloB1trnc, 2)

        RupB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RupB2trnc, 2)
        RloB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RloB2trnc, 2)

        RupB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RupB3trnc, 2)
        RloB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RloB3trnc, 2)

        RupB4sens.Text = Math.Round(RupB4 / (RupB4 + RloB4) * RupB4trnc, 2)
        RloB4sens.Text = Math.Round(RupB4 / (RupB4 + RloB4) * RloB4trnc, 2)

        RupB5sens.Text = Math.Round(RupB5 / (RupB5 + RloB5) * RupB5trnc, 2)
        RloB5sens.Text = Math.Round(RupB5 / (RupB5 + RloB5) * RloB5trnc, 2)

        RupB6sens.Text = Math.Round(RupB6 / (RupB6 + RloB6) * RupB6trnc, 2)
        RloB6sens.Text = Math.Round(RupB6 / (RupB6 + RloB6) * RloB6trnc, 2)

        RupB7sens.Text = Math.Round(RupB7 / (RupB7 + RloB7) * RupB7trnc, 2)
        RloB7sens.Text = Math.Round(RupB7 / (RupB7 + RloB7) * RloB7trnc, 2)

        RupB8sens.Text = Math.Round(RupB8 / (RupB8 + RloB8) * RupB8trnc, 2)
        RloB8sens.Text = Math.Round(RupB8 / (RupB8 + RloB8) * RloB8trnc, 2)

        ' Each sum is rounded once from the unrounded terms, not from the values already shown, so
        ' it can differ by 0.01 from adding the two boxes. With RupB = 1 and RloB = 2 the ratio is
        ' 1/3, and with both trnc values at 1 each sens box shows 0.33 while the sum shows 0.67.
        SenssumB1.Text = Math.Round((RupB1 / (RupB1 + RloB1) * RupB1trnc) + (RupB1 / (RupB1 + RloB1) * RloB1trnc), 2)
        SenssumB2.Text = Math.Round((RupB2 / (RupB2 + RloB2) * RupB2trnc) + (RupB2 / (RupB2 + RloB2) * RloB2trnc), 2)
        SenssumB3.Text = Math.Round((RupB3 / (RupB3 + RloB3) * RupB3trnc) + (RupB3 / (RupB3 + RloB3) * RloB3trnc), 2)
        SenssumB4.Text = Math.Round((RupB4 / (RupB4 + RloB4) * RupB4trnc) + (RupB4 / (RupB4 + RloB4) * RloB4trnc), 2)
        SenssumB5.Text = Math.Round((RupB5 / (RupB5 + RloB5) * RupB5trnc) + (RupB5 / (RupB5 + RloB5) * RloB5trnc), 2)
        SenssumB6.Text = Math.Round((RupB6 / (RupB6 + RloB6) * RupB6trnc) + (RupB6 / (RupB6 + RloB6) * RloB6trnc), 2)
        SenssumB7.Text = Math.Round((RupB7 / (RupB7 + RloB7) * RupB7trnc) + (RupB7 / (RupB7 + RloB7) * RloB7trnc), 2)
        SenssumB8.Text = Math.Round((RupB8 / (RupB8 + RloB8) * RupB8trnc) + (RupB8 / (RupB8 + RloB8) * RloB8trnc), 2)

        ' The raw values are written without rounding, so the val boxes show full precision while
        ' the sens boxes above stop at two decimals.
        RupB1val.Text = RupB1
        RloB1val.Text = RloB1
        RupB2val.Text = RupB2
        RloB2val.Text = RloB2
        RupB3val.Text = RupB3
        RloB3val.Text = RloB3
        RupB4val.Text = RupB4
        RloB4val.Text = RloB4
        RupB5val.Text = RupB5
        RloB5val.Text = RloB5
        RupB6val.Text = RupB6
        RloB6val.Text = RloB6
        RupB7val.Text = RupB7
        RloB7val.Text = RloB7
        RupB8val.Text = RupB8
        RloB8val.Text = RloB8
        ' The tol boxes show the trnc fields, which are the same factors that scale the ratio in
        ' the sens and sum figures above.
        RupB1tol.Text = RupB1trnc
        RloB1tol.Text = RloB1trnc
        RupB2tol.Text = RupB2trnc
        RloB2tol.Text = RloB2trnc
        RupB3tol.Text = RupB3trnc
        RloB3tol.Text = RloB3trnc
        RupB4tol.Text = RupB4trnc
        RloB4tol.Text = RloB4trnc
        RupB5tol.Text = RupB5trnc
        RloB5tol.Text = RloB5trnc
        RupB6tol.Text = RupB6trnc
        RloB6tol.Text = RloB6trnc
        RupB7tol.Text = RupB7trnc
        RloB7tol.Text = RloB7trnc
        RupB8tol.Text = RupB8trnc
        RloB8tol.Text = RloB8trnc
    End Sub

    ''' <summary>
    ''' Copies every resistor value, every trnc value and Slave2 through Slave8 from LoadData into
    ''' the form's fields. It sets no control, so the new values reach the text boxes only through
    ''' the Shown handler.
    ''' </summary>
    Public Sub LoadStoredResistorValues(ByVal LoadData As D3375.OBDEREN3375PersistentData)
        RupB1 = LoadData.RupB1
        RloB1 = LoadData.RloB1
        RupB2 = LoadData.RupB2
        RloB2 = LoadData.RloB2
        RupB3 = LoadData.RupB3
        RloB3 = LoadData.RloB3
        RupB4 = LoadData.RupB4
        RloB4 = LoadData.RloB4
        RupB5 = LoadData.RupB5
        RloB5 = LoadData.RloB5
        RupB6 = LoadData.RupB6
        RloB6 = LoadData.RloB6
        RupB7 = LoadData.RupB7
        RloB7 = LoadData.RloB7
        RupB8 = LoadData.RupB8
        RloB8 = LoadData.RloB8
        RupB1trnc = LoadData.RupB1trnc
        RloB1trnc = LoadData.RloB1trnc
        RupB2trnc = LoadData.RupB2trnc
        RloB2trnc = LoadData.RloB2trnc
        RupB3trnc = LoadData.RupB3trnc
        RloB3trnc = LoadData.RloB3trnc
        RupB4trnc = LoadData.RupB4trnc
        RloB4trnc = LoadData.RloB4trnc
        RupB5trnc = LoadData.RupB5trnc
        RloB5trnc = LoadData.RloB5trnc
        RupB6trnc = LoadData.RupB6trnc
        RloB6trnc = LoadData.RloB6trnc
        RupB7trnc = LoadData.RupB7trnc
        RloB7trnc = LoadData.RloB7trnc
        RupB8trnc = LoadData.RupB8trnc
        RloB8trnc = LoadData.RloB8trnc
        Slave2 = LoadData.Slave2
        Slave3 = LoadData.Slave3
        Slave4 = LoadData.Slave4
        Slave5 = LoadData.Slave5
        Slave6 = LoadData.Slave6
        Slave7 = LoadData.Slave7
        Slave8 = LoadData.Slave8
    End Sub
    ''' <summary>
    ''' Makes the same assignments as LoadStoredResistorValues, but the def fields feed the resistor
    ''' values and the deftol fields feed the trnc values. It too updates fields only, so it must
    ''' run before the form is first shown for the defaults to appear.
    ''' </summary>
    Public Sub LoadDefaultResistorValues()
        RupB1 = RupB1def
        RloB1 = RloB1def
        RupB2 = RupB2def
        RloB2 = RloB2def
        RupB3 = RupB3def
        RloB3 = RloB3def
        RupB4 = RupB4def
        RloB4 = RloB4def
        RupB5 = RupB5def
        RloB5 = RloB5def
        RupB6 = RupB6def
        RloB6 = RloB6def
        RupB7 = RupB7def
        RloB7 = RloB7def
        RupB8 = RupB8def
        RloB8 = RloB8def
        RupB1trnc = RupB1deftol
        RloB1trnc = RloB1deftol
        RupB2trnc = RupB2deftol
        RloB2trnc = RloB2deftol
        RupB3trnc = RupB3deftol
        RloB3trnc = RloB3deftol
        RupB4trnc = RupB4deftol
        RloB4trnc = RloB4deftol
        RupB5trnc = RupB5deftol
        RloB5trnc = RloB5deftol
        RupB6trnc = RupB6deftol
        RloB6trnc = RloB6deftol
        RupB7trnc = RupB7deftol
        RloB7trnc = RloB7deftol
        RupB8trnc = RupB8deftol
        RloB8trnc = RloB8deftol
        Slave2 = Slave2def
        Slave3 = Slave3def
        Slave4 = Slave4def
        Slave5 = Slave5def
        Slave6 = Slave6def
        Slave7 = Slave7def
        Slave8 = Slave8def
    End Sub
End Class
