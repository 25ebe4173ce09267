Option Strict On
Option Explicit On

Partial Public Class ResistorValuesform
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' Checks, then commits, the dialog's edits. The eight check methods run first so that every
	''' text box parses. The texts then become the stored fields and the follower flags are taken
	''' from the checkboxes. Last, the multipliers, the sensitivity boxes and the main form's VOUT
	''' boxes are recomputed from those stored fields. The method is public and cmdOK_Click calls it
	''' directly, so it must work without a real click. Disabled follower fields are still read
	''' here, and they hold the defaults their handler loaded.
	''' </summary>
	Public Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
		
		' The checks run in output order, 1 to 8. Within each output they go Rup, Rlo, Rup Tol,
		' Rlo Tol. Several bad fields therefore give one message box each, in that order, before
		' any value is stored.
		errorcheckresrange1()
		errorcheckresrange2()
		errorcheckresrange3()
		errorcheckresrange4()
		errorcheckresrange5()
		errorcheckresrange6()
		errorcheckresrange7()
		errorcheckresrange8()
		
		' The checks above have put the value in force back into every field that was refused, so
		' each field now holds a number and every output's valid edits take effect.
		RupB1 = CSng(RupB1val.Text)
		RloB1 = CSng(RloB1val.Text)
		RupB2 = CSng(RupB2val.Text)
		RloB2 = CSng(RloB2val.Text)
		RupB3 = CSng(RupB3val.Text)
		RloB3 = CSng(RloB3val.Text)
		RupB4 = CSng(RupB4val.Text)
		RloB4 = CSng(RloB4val.Text)
		RupB5 = CSng(RupB5val.Text)
		RloB5 = CSng(RloB5val.Text)
		RupB6 = CSng(RupB6val.Text)
		RloB6 = CSng(RloB6val.Text)
		RupB7 = CSng(RupB7val.Text)
		RloB7 = CSng(RloB7val.Text)
		RupB8 = CSng(RupB8val.Text)
		RloB8 = CSng(RloB8val.Text)
		
		' The checks accept a tolerance of 0, which makes that resistor's sensitivity 0 in the
		' boxes below.
		RupB1trnc = CSng(RupB1tol.Text)
		RloB1trnc = CSng(RloB1tol.Text)
		RupB2trnc = CSng(RupB2tol.Text)
		RloB2trnc = CSng(RloB2tol.Text)
		RupB3trnc = CSng(RupB3tol.Text)
		RloB3trnc = CSng(RloB3tol.Text)
		RupB4trnc = CSng(RupB4tol.Text)
		RloB4trnc = CSng(RloB4tol.Text)
		RupB5trnc = CSng(RupB5tol.Text)
		RloB5trnc = CSng(RloB5tol.Text)
		RupB6trnc = CSng(RupB6tol.Text)
		RloB6trnc = CSng(RloB6tol.Text)
		RupB7trnc = CSng(RupB7tol.Text)
		RloB7trnc = CSng(RloB7tol.Text)
		RupB8trnc = CSng(RupB8tol.Text)
		RloB8trnc = CSng(RloB8tol.Text)
		
		' Cancel puts these flags back into the checkboxes. A follower change made in the dialog
		' becomes the value in force only when this runs.
		Slave2 = CheckSlave2.Checked
		Slave3 = CheckSlave3.Checked
		Slave4 = CheckSlave4.Checked
		Slave5 = CheckSlave5.Checked
		Slave6 = CheckSlave6.Checked
		Slave7 = CheckSlave7.Checked
		Slave8 = CheckSlave8.Checked
		
		
		' The output multiplier is Rup/Rlo + 1. For example, 1020/412 + 1 = 3.4757. The checks
		' keep every Rlo above 0, so no multiplier divides by 0.
		Vout1Mult = RupB1 / RloB1 + 1
		Vout2Mult = RupB2 / RloB2 + 1
		Vout3Mult = RupB3 / RloB3 + 1
		Vout4Mult = RupB4 / RloB4 + 1
		Vout5Mult = RupB5 / RloB5 + 1
		Vout6Mult = RupB6 / RloB6 + 1
		Vout7Mult = RupB7 / RloB7 + 1
		Vout8Mult = RupB8 / RloB8 + 1
		
		' Each sensitivity is Rup/(Rup+Rlo) times that resistor's tolerance. The same ratio scales
		' both the upper and lower resistor. With 1020 and 412 at 1%, 0.7123 * 1 shows as 0.71.
		RupB1sens.Text = CStr(Math.Round(CDbl(RupB1 / (RupB1 + RloB1) * RupB1trnc), 2))
		RloB1sens.Text = CStr(Math.Round(CDbl(RupB1 / (RupB1 + RloB1) * RloB1trnc), 2))
		RupB2sens.Text = CStr(Math.Round(CDbl(RupB2 / (RupB2 + RloB2) * RupB2trnc), 2))
		RloB2sens.Text = CStr(Math.Round(CDbl(RupB2 / (RupB2 + RloB2) * RloB2trnc), 2))
		RupB3sens.Text = CStr(Math.Round(CDbl(RupB3 / (RupB3 + RloB3) * RupB3trnc), 2))
		RloB3sens.Text = CStr(Math.Round(CDbl(RupB3 / (RupB3 + RloB3) * RloB3trnc), 2))
		RupB4sens.Text = CStr(Math.Round(CDbl(RupB4 / (RupB4 + RloB4) * RupB4trnc), 2))
		RloB4sens.Text = CStr(Math.Round(CDbl(RupB4 / (RupB4 + RloB4) * RloB4trnc), 2))
		RupB5sens.Text = CStr(Math.Round(CDbl(RupB5 / (RupB5 + RloB5) * RupB5trnc), 2))
		RloB5sens.Text = CStr(Math.Round(CDbl(RupB5 / (RupB5 + RloB5) * RloB5trnc), 2))
		RupB6sens.Text = CStr(Math.Round(CDbl(RupB6 / (RupB6 + RloB6) * RupB6trnc), 2))
		RloB6sens.Text = CStr(Math.Round(CDbl(RupB6 / (RupB6 + RloB6) * RloB6trnc), 2))
		RupB7sens.Text = CStr(Math.Round(CDbl(RupB7 / (RupB7 + RloB7) * RupB7trnc), 2))
		RloB7sens.Text = CStr(Math.Round(CDbl(RupB7 / (RupB7 + RloB7) * RloB7trnc), 2))
		RupB8sens.Text = CStr(Math.Round(CDbl(RupB8 / (RupB8 + RloB8) * RupB8trnc), 2))
		RloB8sens.Text = CStr(Math.Round(CDbl(RupB8 / (RupB8 + RloB8) * RloB8trnc), 2))
		
		' The sum is rounded from the unrounded terms, so it can differ by 0.01 from adding the
		' two displayed sensitivities.
		SenssumB1.Text = CStr(Math.Round(CDbl(RupB1 / (RupB1 + RloB1) * RupB1trnc + RupB1 / (RupB1 + RloB1) * RloB1trnc), 2))
		' Each sum equals the ratio times the two tolerances added. With 1020, 412 and 1% each,
		' 0.7123 times 2 is 1.4246 and shows as 1.42.
		SenssumB2.Text = CStr(Math.Round(CDbl(RupB2 / (RupB2 + RloB2) * RupB2trnc + RupB2 / (RupB2 + RloB2) * RloB2trnc), 2))
		SenssumB3.Text = CStr(Math.Round(CDbl(RupB3 / (RupB3 + RloB3) * RupB3trnc + RupB3 / (RupB3 + RloB3) * RloB3trnc), 2))
		SenssumB4.Text = CStr(Math.Round(CDbl(RupB4 / (RupB4 + RloB4) * RupB4trnc + RupB4 / (RupB4 + RloB4) * RloB4trnc), 2))
		SenssumB5.Text = CStr(Math.Round(CDbl(RupB5 / (RupB5 + RloB5) * RupB5trnc + RupB5 / (RupB5 + RloB5) * RloB5trnc), 2))
		SenssumB6.Text = CStr(Math.Round(CDbl(RupB6 / (RupB6 + RloB6) * RupB6trnc + RupB6 / (RupB6 + RloB6) * RloB6trnc), 2))
		SenssumB7.Text = CStr(Math.Round(CDbl(RupB7 / (RupB7 + RloB7) * RupB7trnc + RupB7 / (RupB7 + RloB7) * RloB7trnc), 2))
		SenssumB8.Text = CStr(Math.Round(CDbl(RupB8 / (RupB8 + RloB8) * RupB8trnc + RupB8 / (RupB8 + RloB8) * RloB8trnc), 2))
		
		' The reference box value is divided by 1000 before scaling. A reference of 800 with
		' multiplier 3.4757 gives 2.78058, which is shown as 2.781. Non-numeric reference text
		' throws here.
		D3375.Buck1VOUTBox.Text = CStr(Math.Round(CDbl(Vout1Mult * CSng(D3375.Buck1RefBox.Text) / 1000), 3))
		' The main form's reference boxes are read here without any check. If one throws, the
		' remaining VOUT boxes keep their old text, but the stored fields, flags and sensitivity
		' boxes above are already updated.
		D3375.Buck2VOUTBox.Text = CStr(Math.Round(CDbl(Vout2Mult * CSng(D3375.Buck2RefBox.Text) / 1000), 3))
		D3375.Buck3VOUTBox.Text = CStr(Math.Round(CDbl(Vout3Mult * CSng(D3375.Buck3RefBox.Text) / 1000), 3))
		D3375.Buck4VOUTBox.Text = CStr(Math.Round(CDbl(Vout4Mult * CSng(D3375.Buck4RefBox.Text) / 1000), 3))
		D3375.Buck5VOUTBox.Text = CStr(Math.Round(CDbl(Vout5Mult * CSng(D3375.Buck5RefBox.Text) / 1000), 3))
		D3375.Buck6VOUTBox.Text = CStr(Math.Round(CDbl(Vout6Mult * CSng(D3375.Buck6RefBox.Text) / 1000), 3))
		D3375.Buck7VOUTBox.Text = CStr(Math.Round(CDbl(Vout7Mult * CSng(D3375.Buck7RefBox.Text) / 1000), 3))
		D3375.Buck8VOUTBox.Text = CStr(Math.Round(CDbl(Vout8Mult * CSng(D3375.Buck8RefBox.Text) / 1000), 3))
	End Sub
	
	
	
	''' <summary>
	''' Each check parses into the local Value only to test it, and that parsed number is then
	''' discarded. Apply reads the text again with CSng afterwards. The tests are written as Not
	''' (Value &gt; 0) and Not (Value &gt;= 0) so that text parsing to NaN, for which every
	''' comparison is false, is refused as well. A refused box is reset from its stored field, and
	''' the stored field itself changes only when Apply assigns it.
	''' </summary>
	Private Sub errorcheckresrange1()
		' A resistor must be a number above 0 and a tolerance a number not below 0. A field that
		' is not gets back the value in force, as Cancel puts it, and the user is told why.
		Dim Value As Single
		' When parsing fails, TryParse sets Value to 0, but OrElse stops there, so that 0 is never
		' compared.
		If Not Single.TryParse(RupB1val.Text, Value) OrElse Not (Value > 0) Then
			RupB1val.Text = CStr(RupB1)
			MsgBox("Output 1: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB1val.Text, Value) OrElse Not (Value > 0) Then
			RloB1val.Text = CStr(RloB1)
			MsgBox("Output 1: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		' A tolerance of exactly 0 passes here, unlike a resistor value, because the test is >= 0
		' rather than > 0.
		If Not Single.TryParse(RupB1tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB1tol.Text = CStr(RupB1trnc)
			MsgBox("Output 1: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB1tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB1tol.Text = CStr(RloB1trnc)
			MsgBox("Output 1: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' errorcheckresrange2 to errorcheckresrange8 repeat the output 1 rules field for field, with
	''' their own output number in the messages. A change to the accepted ranges has to be made in
	''' all eight methods.
	''' </summary>
	Private Sub errorcheckresrange2()
		Dim Value As Single
		If Not Single.TryParse(RupB2val.Text, Value) OrElse Not (Value > 0) Then
			RupB2val.Text = CStr(RupB2)
			MsgBox("Output 2: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB2val.Text, Value) OrElse Not (Value > 0) Then
			RloB2val.Text = CStr(RloB2)
			MsgBox("Output 2: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB2tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB2tol.Text = CStr(RupB2trnc)
			MsgBox("Output 2: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB2tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB2tol.Text = CStr(RloB2trnc)
			MsgBox("Output 2: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 3's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange3()
		Dim Value As Single
		If Not Single.TryParse(RupB3val.Text, Value) OrElse Not (Value > 0) Then
			RupB3val.Text = CStr(RupB3)
			MsgBox("Output 3: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB3val.Text, Value) OrElse Not (Value > 0) Then
			RloB3val.Text = CStr(RloB3)
			MsgBox("Output 3: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB3tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB3tol.Text = CStr(RupB3trnc)
			MsgBox("Output 3: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB3tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB3tol.Text = CStr(RloB3trnc)
			MsgBox("Output 3: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 4's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange4()
		Dim Value As Single
		If Not Single.TryParse(RupB4val.Text, Value) OrElse Not (Value > 0) Then
			RupB4val.Text = CStr(RupB4)
			MsgBox("Output 4: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB4val.Text, Value) OrElse Not (Value > 0) Then
			RloB4val.Text = CStr(RloB4)
			MsgBox("Output 4: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB4tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB4tol.Text = CStr(RupB4trnc)
			MsgBox("Output 4: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB4tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB4tol.Text = CStr(RloB4trnc)
			MsgBox("Output 4: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 5's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange5()
		Dim Value As Single
		If Not Single.TryParse(RupB5val.Text, Value) OrElse Not (Value > 0) Then
			RupB5val.Text = CStr(RupB5)
			MsgBox("Output 5: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB5val.Text, Value) OrElse Not (Value > 0) Then
			RloB5val.Text = CStr(RloB5)
			MsgBox("Output 5: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB5tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB5tol.Text = CStr(RupB5trnc)
			MsgBox("Output 5: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB5tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB5tol.Text = CStr(RloB5trnc)
			MsgBox("Output 5: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 6's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange6()
		Dim Value As Single
		If Not Single.TryParse(RupB6val.Text, Value) OrElse Not (Value > 0) Then
			RupB6val.Text = CStr(RupB6)
			MsgBox("Output 6: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB6val.Text, Value) OrElse Not (Value > 0) Then
			RloB6val.Text = CStr(RloB6)
			MsgBox("Output 6: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB6tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB6tol.Text = CStr(RupB6trnc)
			MsgBox("Output 6: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB6tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB6tol.Text = CStr(RloB6trnc)
			MsgBox("Output 6: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 7's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange7()
		Dim Value As Single
		If Not Single.TryParse(RupB7val.Text, Value) OrElse Not (Value > 0) Then
			RupB7val.Text = CStr(RupB7)
			MsgBox("Output 7: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB7val.Text, Value) OrElse Not (Value > 0) Then
			RloB7val.Text = CStr(RloB7)
			MsgBox("Output 7: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB7tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB7tol.Text = CStr(RupB7trnc)
			MsgBox("Output 7: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB7tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB7tol.Text = CStr(RloB7trnc)
			MsgBox("Output 7: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Output 8's four boxes are tested and restored exactly as output 1's are.
	''' </summary>
	Private Sub errorcheckresrange8()
		Dim Value As Single
		If Not Single.TryParse(RupB8val.Text, Value) OrElse Not (Value > 0) Then
			RupB8val.Text = CStr(RupB8)
			MsgBox("Output 8: Rup (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB8val.Text, Value) OrElse Not (Value > 0) Then
			RloB8val.Text = CStr(RloB8)
			MsgBox("Output 8: Rlo (Ohm) must be a number above 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RupB8tol.Text, Value) OrElse Not (Value >= 0) Then
			RupB8tol.Text = CStr(RupB8trnc)
			MsgBox("Output 8: Rup Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
		If Not Single.TryParse(RloB8tol.Text, Value) OrElse Not (Value >= 0) Then
			RloB8tol.Text = CStr(RloB8trnc)
			MsgBox("Output 8: Rlo Tol (%) must be a number not below 0. The value in force is put back.", MsgBoxStyle.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Copies every stored resistor and tolerance field back into its text box, then every stored
	''' follower flag into its checkbox, and hides the form. No stored field and no VOUT box on the
	''' main form changes. Only the main form's group enabling can change, through the checkbox
	''' handlers.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Fields are reset to the last applied values, so edits made since Apply are discarded.
		RupB1val.Text = CStr(RupB1)
		RloB1val.Text = CStr(RloB1)
		RupB2val.Text = CStr(RupB2)
		RloB2val.Text = CStr(RloB2)
		RupB3val.Text = CStr(RupB3)
		RloB3val.Text = CStr(RloB3)
		RupB4val.Text = CStr(RupB4)
		RloB4val.Text = CStr(RloB4)
		RupB5val.Text = CStr(RupB5)
		RloB5val.Text = CStr(RloB5)
		RupB6val.Text = CStr(RupB6)
		RloB6val.Text = CStr(RloB6)
		RupB7val.Text = CStr(RupB7)
		RloB7val.Text = CStr(RloB7)
		RupB8val.Text = CStr(RupB8)
		RloB8val.Text = CStr(RloB8)
		
		RupB1tol.Text = CStr(RupB1trnc)
		RloB1tol.Text = CStr(RloB1trnc)
		RupB2tol.Text = CStr(RupB2trnc)
		RloB2tol.Text = CStr(RloB2trnc)
		RupB3tol.Text = CStr(RupB3trnc)
		RloB3tol.Text = CStr(RloB3trnc)
		RupB4tol.Text = CStr(RupB4trnc)
		RloB4tol.Text = CStr(RloB4trnc)
		RupB5tol.Text = CStr(RupB5trnc)
		RloB5tol.Text = CStr(RloB5trnc)
		RupB6tol.Text = CStr(RupB6trnc)
		RloB6tol.Text = CStr(RloB6trnc)
		RupB7tol.Text = CStr(RupB7trnc)
		RloB7tol.Text = CStr(RloB7trnc)
		RupB8tol.Text = CStr(RupB8trnc)
		RloB8tol.Text = CStr(RloB8trnc)
		
		' Checkboxes are restored after the text. Changing Checked raises CheckedChanged, which
		' for a follower reloads the defaults into the text fields and locks them. The event fires
		' only when the state actually differs.
		CheckSlave2.Checked = Slave2
		' If a box that was checked is set back to False, the Else branch only re-enables the
		' fields and the main form group. The stored values written into the text above stay in
		' the boxes.
		CheckSlave3.Checked = Slave3
		CheckSlave4.Checked = Slave4
		CheckSlave5.Checked = Slave5
		CheckSlave6.Checked = Slave6
		CheckSlave7.Checked = Slave7
		CheckSlave8.Checked = Slave8
		' The form is hidden rather than closed, so its fields and checkbox states remain for the
		' next time it is shown.
		Me.Hide()
	End Sub
	
	''' <summary>
	''' Behaves as Apply followed by Hide. Any check message boxes appear while the dialog is still
	''' visible, and refused boxes already hold the values in force when it hides.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' If Apply throws, Hide is never reached and the dialog stays open.
		cmdApply_Click(cmdApply, New System.EventArgs())
		Me.Hide()
	End Sub
	
	''' <summary>
	''' The case labels map tab index 0 to output 1, up to index 7 for output 8. A SelectedIndex of
	''' -1, when no tab is selected, matches no case and nothing changes.
	''' </summary>
	Private Sub RestoreRdefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreRdefaults.Click
		' Only the output on the selected tab is reset, and tab index 0 is output 1. This changes
		' only the text. The stored values change when Apply runs.
		Select Case TabControl1.SelectedIndex
			' Output 1 has no follower checkbox, so only its four text boxes are reset.
			Case 0
				
				RupB1val.Text = CStr(RupB1def)
				RloB1val.Text = CStr(RloB1def)
				RupB1tol.Text = CStr(RupB1deftol)
				RloB1tol.Text = CStr(RloB1deftol)
				
			' If CheckSlave2 is already unchecked, clearing it raises no event, and the fields
			' keep their current enabled state.
			Case 1
				
				RupB2val.Text = CStr(RupB2def)
				RloB2val.Text = CStr(RloB2def)
				RupB2tol.Text = CStr(RupB2deftol)
				RloB2tol.Text = CStr(RloB2deftol)
				' Unchecking raises CheckSlave2_CheckedChanged, which re-enables the fields that
				' following had locked.
				CheckSlave2.Checked = False
				
			Case 2
				
				RupB3val.Text = CStr(RupB3def)
				RloB3val.Text = CStr(RloB3def)
				RupB3tol.Text = CStr(RupB3deftol)
				RloB3tol.Text = CStr(RloB3deftol)
				' For output 3 the defaults go in first, then the follower box is cleared, in the
				' same way as for output 2.
				CheckSlave3.Checked = False
				
			Case 3
				
				RupB4val.Text = CStr(RupB4def)
				RloB4val.Text = CStr(RloB4def)
				RupB4tol.Text = CStr(RupB4deftol)
				RloB4tol.Text = CStr(RloB4deftol)
				CheckSlave4.Checked = False
				
			Case 4
				
				RupB5val.Text = CStr(RupB5def)
				RloB5val.Text = CStr(RloB5def)
				RupB5tol.Text = CStr(RupB5deftol)
				RloB5tol.Text = CStr(RloB5deftol)
				CheckSlave5.Checked = False
				
			Case 5
				
				RupB6val.Text = CStr(RupB6def)
				RloB6val.Text = CStr(RloB6def)
				RupB6tol.Text = CStr(RupB6deftol)
				RloB6tol.Text = CStr(RloB6deftol)
				CheckSlave6.Checked = False
				
			Case 6
				
				RupB7val.Text = CStr(RupB7def)
				RloB7val.Text = CStr(RloB7def)
				RupB7tol.Text = CStr(RupB7deftol)
				RloB7tol.Text = CStr(RloB7deftol)
				CheckSlave7.Checked = False
				
			Case 7
				
				RupB8val.Text = CStr(RupB8def)
				RloB8val.Text = CStr(RloB8def)
				RupB8tol.Text = CStr(RupB8deftol)
				RloB8tol.Text = CStr(RloB8deftol)
				CheckSlave8.Checked = False
				
		End Select
	End Sub
	
	''' <summary>
	''' Runs only when the selection changes. An index outside 0 to 7 leaves TxtVOUTx as it was.
	''' </summary>
	Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
		
		' Tab index n labels output n+1.
		Select Case TabControl1.SelectedIndex
			Case 0
				TxtVOUTx.Text = "VOUT1"
			Case 1
				TxtVOUTx.Text = "VOUT2"
			Case 2
				TxtVOUTx.Text = "VOUT3"
			Case 3
				TxtVOUTx.Text = "VOUT4"
			Case 4
				TxtVOUTx.Text = "VOUT5"
			Case 5
				TxtVOUTx.Text = "VOUT6"
			Case 6
				TxtVOUTx.Text = "VOUT7"
			Case 7
				TxtVOUTx.Text = "VOUT8"
		End Select
		
	End Sub
	
	''' <summary>
	''' Resistor values and tolerances come from the last Apply. The follower flags are read from
	''' the checkboxes directly, so an unapplied checkbox change is saved while unapplied resistor
	''' edits are not.
	''' </summary>
	Public Sub StoreCurrentResistorValues(ByVal SaveData As D3375.OBDEREN3375PersistentData)
		' SaveData is filled in place and nothing is returned. If it is Nothing, the first
		' assignment throws a NullReferenceException.
		SaveData.RupB1 = RupB1
		SaveData.RloB1 = RloB1
		SaveData.RupB2 = RupB2
		SaveData.RloB2 = RloB2
		SaveData.RupB3 = RupB3
		SaveData.RloB3 = RloB3
		SaveData.RupB4 = RupB4
		SaveData.RloB4 = RloB4
		SaveData.RupB5 = RupB5
		SaveData.RloB5 = RloB5
		SaveData.RupB6 = RupB6
		SaveData.RloB6 = RloB6
		SaveData.RupB7 = RupB7
		SaveData.RloB7 = RloB7
		SaveData.RupB8 = RupB8
		SaveData.RloB8 = RloB8
		SaveData.RupB1trnc = RupB1trnc
		SaveData.RloB1trnc = RloB1trnc
		SaveData.RupB2trnc = RupB2trnc
		SaveData.RloB2trnc = RloB2trnc
		SaveData.RupB3trnc = RupB3trnc
		SaveData.RloB3trnc = RloB3trnc
		SaveData.RupB4trnc = RupB4trnc
		SaveData.RloB4trnc = RloB4trnc
		SaveData.RupB5trnc = RupB5trnc
		SaveData.RloB5trnc = RloB5trnc
		SaveData.RupB6trnc = RupB6trnc
		SaveData.RloB6trnc = RloB6trnc
		SaveData.RupB7trnc = RupB7trnc
		SaveData.RloB7trnc = RloB7trnc
		SaveData.RupB8trnc = RupB8trnc
		SaveData.RloB8trnc = RloB8trnc
		SaveData.Slave2 = CheckSlave2.Checked
		SaveData.Slave3 = CheckSlave3.Checked
		SaveData.Slave4 = CheckSlave4.Checked
		SaveData.Slave5 = CheckSlave5.Checked
		SaveData.Slave6 = CheckSlave6.Checked
		SaveData.Slave7 = CheckSlave7.Checked
		SaveData.Slave8 = CheckSlave8.Checked
	End Sub
	
	
	Private Sub CheckSlave2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave2.CheckedChanged
		' Following an output loads the defaults and locks both this dialog's fields and the
		' matching group on the main form. Unchecking unlocks them but leaves the default values
		' in place.
		If CheckSlave2.Checked Then
			' The defaults go into the text boxes only, and the stored fields take them when Apply
			' next reads the boxes. A box that is checked and then cancelled never changes the
			' stored values, because Cancel restores the text before it unchecks the box.
			RupB2val.Text = CStr(RupB2def)
			RloB2val.Text = CStr(RloB2def)
			RupB2tol.Text = CStr(RupB2deftol)
			RloB2tol.Text = CStr(RloB2deftol)
			
			' The user cannot edit disabled boxes, but Apply still parses them, so the values a
			' follower applies are its defaults.
			RupB2val.Enabled = False
			RupB2tol.Enabled = False
			RloB2val.Enabled = False
			RloB2tol.Enabled = False
			' D3375 used as an object here is the form's default instance, the same one the output
			' 7 and 8 handlers reach as My.Forms.D3375.
			D3375.GroupBuck2.Enabled = False
			
		Else
			' The Else branch leaves the text boxes alone. The defaults loaded when the box was
			' checked stay until the user edits them or Cancel restores the stored values.
			RupB2val.Enabled = True
			RupB2tol.Enabled = True
			RloB2val.Enabled = True
			RloB2tol.Enabled = True
			D3375.GroupBuck2.Enabled = True
			
		End If
	End Sub
	
	''' <summary>
	''' Output 3 follows the same steps as output 2, acting on its own boxes and on GroupBuck3 of
	''' the main form.
	''' </summary>
	Private Sub CheckSlave3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave3.CheckedChanged
		If CheckSlave3.Checked Then
			RupB3val.Text = CStr(RupB3def)
			RloB3val.Text = CStr(RloB3def)
			RupB3tol.Text = CStr(RupB3deftol)
			RloB3tol.Text = CStr(RloB3deftol)
			
			RupB3val.Enabled = False
			RupB3tol.Enabled = False
			RloB3val.Enabled = False
			RloB3tol.Enabled = False
			D3375.GroupBuck3.Enabled = False
			
		Else
			RupB3val.Enabled = True
			RupB3tol.Enabled = True
			RloB3val.Enabled = True
			RloB3tol.Enabled = True
			D3375.GroupBuck3.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Output 4 follows the same steps as output 2, acting on its own boxes and on GroupBuck4 of
	''' the main form.
	''' </summary>
	Private Sub CheckSlave4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave4.CheckedChanged
		If CheckSlave4.Checked Then
			RupB4val.Text = CStr(RupB4def)
			RloB4val.Text = CStr(RloB4def)
			RupB4tol.Text = CStr(RupB4deftol)
			RloB4tol.Text = CStr(RloB4deftol)
			
			RupB4val.Enabled = False
			RupB4tol.Enabled = False
			RloB4val.Enabled = False
			RloB4tol.Enabled = False
			D3375.GroupBuck4.Enabled = False
			
		Else
			RupB4val.Enabled = True
			RupB4tol.Enabled = True
			RloB4val.Enabled = True
			RloB4tol.Enabled = True
			D3375.GroupBuck4.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Output 5 follows the same steps as output 2, acting on its own boxes and on GroupBuck5 of
	''' the main form.
	''' </summary>
	Private Sub CheckSlave5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave5.CheckedChanged
		If CheckSlave5.Checked Then
			RupB5val.Text = CStr(RupB5def)
			RloB5val.Text = CStr(RloB5def)
			RupB5tol.Text = CStr(RupB5deftol)
			RloB5tol.Text = CStr(RloB5deftol)
			
			RupB5val.Enabled = False
			RupB5tol.Enabled = False
			RloB5val.Enabled = False
			RloB5tol.Enabled = False
			D3375.GroupBuck5.Enabled = False
			
		Else
			RupB5val.Enabled = True
			RupB5tol.Enabled = True
			RloB5val.Enabled = True
			RloB5tol.Enabled = True
			D3375.GroupBuck5.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Output 6 follows the same steps as output 2, acting on its own boxes and on GroupBuck6 of
	''' the main form.
	''' </summary>
	Private Sub CheckSlave6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave6.CheckedChanged
		If CheckSlave6.Checked Then
			RupB6val.Text = CStr(RupB6def)
			RloB6val.Text = CStr(RloB6def)
			RupB6tol.Text = CStr(RupB6deftol)
			RloB6tol.Text = CStr(RloB6deftol)
			
			RupB6val.Enabled = False
			RupB6tol.Enabled = False
			RloB6val.Enabled = False
			RloB6tol.Enabled = False
			D3375.GroupBuck6.Enabled = False
			
		Else
			RupB6val.Enabled = True
			RupB6tol.Enabled = True
			RloB6val.Enabled = True
			RloB6tol.Enabled = True
			D3375.GroupBuck6.Enabled = True
		End If
	End Sub
	
End Class
