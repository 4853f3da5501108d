' Takes numeric entry for per-month price arrays and a few single values on the form, and derives
' monthly cost arrays from them. An ElLogavgiftM box goes through three handlers: Enter selects
' its whole text, KeyPress limits keys to digits, comma and backspace, and Leave range-checks the
' value, then either restores the stored array element or saves it and calls Elkost1Prd. The
' Skicka buttons copy one value into all twelve elements of an array, then call Elkost1Prd and
' then Energiberakningar.VisaResultatKostnader. EffektAvgiftFJVPrd computes a yearly charge from
' the selected option and spreads it over five months, writing both EffektavgiftFJVM and the
' matching text boxes. The monthly arrays use indices 0 to 11, and a box numbered n maps to index
' n-1.
Imports System.Globalization
Imports Artinsoft.VB6.Utils

Partial Friend Class Energtaxor
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' A value above 10 is rejected by rewriting the text from the stored ElLogAvgiftM(6), so the
	''' array keeps its last accepted value; box M7 maps to index 6.
	''' </summary>
	Private Sub ElLogavgiftM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM7Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogavgiftM7Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElLogavgiftM7Txt.Text = StringsHelper.Format(ElLogAvgiftM(6), "# ##0.00#")
		Else
			' ToDoubleSafe parses with the current culture, which is where the decimal comma from
			' the KeyPress filter is read; an empty box gives 0.
			ElLogAvgiftM(6) = StringsHelper.ToDoubleSafe(ElLogavgiftM7Txt.Text)
			' Recomputes all twelve ElkostM entries, not only this month, because Elkost1Prd
			' always loops over the whole year.
			Elkost1Prd()
		End If
	End Sub
	
	''' <summary>
	''' Home followed by Shift+End selects the whole text on entry, so the first typed key replaces
	''' the old value instead of appending to it.
	''' </summary>
	Private Sub ElLogavgiftM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM8Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub ElLogavgiftM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM8Txt.KeyPress
		' Enter (13) becomes 0 and moves focus to the next month's box. Because of the 0 guard,
		' the rejection test is skipped, so no message appears.
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM9Txt.Focus()
		End If
		' A typed '.' is rewritten to ',', so either key enters a comma as the decimal separator.
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' And binds tighter than Or, so this rejects codes above 57, codes below 44 other than
		' backspace (8), and '/' (47). That leaves digits, comma, minus and backspace; 'a' (97) is
		' rejected with a message.
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Minus passes the test above and is dropped here silently, so negative values cannot be
		' typed.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		' A key mapped to 0 is marked Handled, so the box never receives it. Writing KeyChar back
		' is what turns a typed '.' into ','.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same check as the M7 box, with box M8 storing into index 7.
	''' </summary>
	Private Sub ElLogavgiftM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM8Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogavgiftM8Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElLogavgiftM8Txt.Text = StringsHelper.Format(ElLogAvgiftM(7), "# ##0.00#")
		Else
			ElLogAvgiftM(7) = StringsHelper.ToDoubleSafe(ElLogavgiftM8Txt.Text)
			Elkost1Prd()
		End If
	End Sub
	
	Private Sub ElLogavgiftM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM9Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Identical to the M8 filter, except that Enter moves focus to ElLogavgiftM10Txt.
	''' </summary>
	Private Sub ElLogavgiftM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM10Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub ElLogavgiftM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM9Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogavgiftM9Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElLogavgiftM9Txt.Text = StringsHelper.Format(ElLogAvgiftM(8), "# ##0.00#")
		Else
			ElLogAvgiftM(8) = StringsHelper.ToDoubleSafe(ElLogavgiftM9Txt.Text)
			Elkost1Prd()
		End If
	End Sub
	
	''' <summary>
	''' Blends the high and low price for each month. The share is ElLogTidM/24, and ElkostM =
	''' ElHogAvgiftM*(1-share) + ElLogAvgiftM*share. Example: 8 in ElLogTidM, high 1.2 and low 0.6
	''' give share 0.333 and 0.8 + 0.2 = 1.0. A value of 0 gives the high price and 24 gives the low
	''' price. The result lies between the two prices only while ElLogTidM stays within 0 to 24.
	''' </summary>
	Sub Elkost1Prd()
		
		Dim AndelIdrift As Single
		Dim ManadNr As Integer
		For ManadNr = 1 To 12
			AndelIdrift = ElLogTidM(ManadNr - 1) / 24
			ElkostM(ManadNr - 1) = ElHogAvgiftM(ManadNr - 1) * (1 - AndelIdrift) + ElLogAvgiftM(ManadNr - 1) * AndelIdrift
		Next ManadNr 
		
	End Sub
	
	
	Private Sub OljekostTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OljekostTxt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as the monthly boxes, but here Enter is only swallowed: it does not move focus
	''' and shows no message.
	''' </summary>
	Private Sub OljekostTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OljekostTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Text that fails Double.TryParse under the current culture leaves both the box and Oljekost
	''' unchanged. A value above 20000 is replaced in the box by Oljekost. Otherwise CDbl parses the
	''' same text that TryParse has just accepted.
	''' </summary>
	Private Sub OljekostTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OljekostTxt.Leave
		Dim TestNummer As Double
		
		If Double.TryParse(OljekostTxt.Text, NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, TestNummer) Then
			If StringsHelper.ToDoubleSafe(OljekostTxt.Text) > 20000 Then
				Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
				OljekostTxt.Text = StringsHelper.Format(Oljekost, "# ##0.#")
			Else
				Oljekost = CDbl(OljekostTxt.Text)
			End If
		End If
	End Sub

	''' <summary>
	''' Picks the charge basis from whichever option is checked. The Ifs are independent, so if none
	''' is checked, EffektKost and MaxEffektBerKostn keep their earlier values. Example with
	''' EavgiftBerOpt: Maxeffekt 100, VVeffekt 20 and EffektAvgift 500 give a basis of 120 and an
	''' EffektKost of 60000.
	''' </summary>
	Sub EffektAvgiftFJVPrd()
		'Beräknar effektkostnaden
		If EavgiftBerOpt.Checked = True Then
			EffektKost = (Maxeffekt + VVeffekt) * EffektAvgift
			MaxEffektBerKostn = Maxeffekt + VVeffekt
		End If
		If EavgiftEne22Opt.Checked = True Then
			' The energy options divide FJVenergiAr by 2.2 or 2.1 to get the basis, e.g. 440 / 2.2
			' = 200, and then multiply it by EffektAvgift.
			EffektKost = FJVenergiAr / 2.2 * EffektAvgift
			MaxEffektBerKostn = FJVenergiAr / 2.2
		End If
		If EavgiftEne21Opt.Checked = True Then
			EffektKost = FJVenergiAr / 2.1 * EffektAvgift
			MaxEffektBerKostn = FJVenergiAr / 2.1
		End If
		If EavgiftEgetOpt.Checked = True Then
			EffektKost = EavgiftEget * EffektAvgift
			MaxEffektBerKostn = EavgiftEget
		End If
		
		' The yearly charge is split evenly over indices 0, 1, 2, 10 and 11, and the other seven
		' months get 0. The five nonzero months therefore add back up to EffektKost; 60000 gives
		' 12000 each.
		EffektavgiftFJVM(0) = EffektKost / 5
		EffektavgiftM1Txt.Text = StringsHelper.Format(EffektKost / 5, "# ### ##0")
		EffektavgiftFJVM(1) = EffektKost / 5
		EffektavgiftM2Txt.Text = StringsHelper.Format(EffektKost / 5, "# ### ##0")
		EffektavgiftFJVM(2) = EffektKost / 5
		EffektavgiftM3Txt.Text = StringsHelper.Format(EffektKost / 5, "# ### ##0")
		EffektavgiftFJVM(3) = 0
		' The integer 0 is converted implicitly to the string "0", so these boxes show an
		' unformatted 0.
		EffektavgiftM4Txt.Text = 0
		EffektavgiftFJVM(4) = 0
		EffektavgiftM5Txt.Text = 0
		EffektavgiftFJVM(5) = 0
		EffektavgiftM6Txt.Text = 0
		EffektavgiftFJVM(6) = 0
		EffektavgiftM7Txt.Text = 0
		EffektavgiftFJVM(7) = 0
		EffektavgiftM8Txt.Text = 0
		EffektavgiftFJVM(8) = 0
		EffektavgiftM9Txt.Text = 0
		EffektavgiftFJVM(9) = 0
		EffektavgiftM10Txt.Text = 0
		EffektavgiftFJVM(10) = EffektKost / 5
		EffektavgiftM11Txt.Text = StringsHelper.Format(EffektKost / 5, "# ### ##0")
		EffektavgiftFJVM(11) = EffektKost / 5
		EffektavgiftM12Txt.Text = StringsHelper.Format(EffektKost / 5, "# ### ##0")
		' Label24 shows the yearly total. Label38 and Label41 show the same basis that was
		' multiplied by EffektAvgift above.
		Label24.Text = StringsHelper.Format(EffektKost, "# ### ##0")
		Label38.Text = "Effektavgift beräknas på toppeffekten  " & StringsHelper.Format(MaxEffektBerKostn, "# ##0") & " kW"
		Label41.Text = "Beräknas på toppeffekten  " & StringsHelper.Format(MaxEffektBerKostn, " # ##0") & " kW"
	End Sub
	
	''' <summary>
	''' Copies one value into all twelve ElLogAvgiftM elements through implicit string-to-number
	''' conversion. Elkost1Prd runs before VisaResultatKostnader, so ElkostM is current when that
	''' call runs. Text that IsNumeric rejects leaves everything unchanged.
	''' </summary>
	Private Sub SkickaLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickaLog.Click
		Dim ManadNr As Integer
		If IsNumeric(ElLogTxtbox.Text) Then
			For ManadNr = 1 To 12
				ElLogAvgiftM(ManadNr - 1) = ElLogTxtbox.Text
			Next ManadNr 
			Elkost1Prd()
			Energiberakningar.VisaResultatKostnader()
		End If
	End Sub
	
	''' <summary>
	''' The whole-year entry boxes use the same key filter. Enter is swallowed rather than moving
	''' focus, and backspace, digits and comma pass through.
	''' </summary>
	Private Sub ElLogTxtbox_KeyPress(ByVal eventsender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTxtbox.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub ElTidTxtbox_KeyPress(ByVal eventsender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElTidTxtbox.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub FJVEnergiTxtbox_KeyPress(ByVal eventsender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FJVEnergiTxtbox.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub FJVFlodeTxtbox_KeyPress(ByVal eventsender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FJVFlodeTxtbox.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same sequence as SkickaLog_Click, here filling ElHogAvgiftM for every month.
	''' </summary>
	Private Sub SkickaHog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickaHog.Click
		Dim ManadNr As Integer
		If IsNumeric(ElHogTxtbox.Text) Then
			For ManadNr = 1 To 12
				ElHogAvgiftM(ManadNr - 1) = ElHogTxtbox.Text
			Next ManadNr 
			Elkost1Prd()
			Energiberakningar.VisaResultatKostnader()
		End If
	End Sub
	
	''' <summary>
	''' Fills ElLogTidM for every month. Elkost1Prd then divides the value by 24, so 12 weights the
	''' high and low prices equally.
	''' </summary>
	Private Sub SkickaTid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickaTid.Click
		Dim ManadNr As Integer
		If IsNumeric(ElTidTxtbox.Text) Then
			For ManadNr = 1 To 12
				ElLogTidM(ManadNr - 1) = ElTidTxtbox.Text
			Next ManadNr 
			Elkost1Prd()
			Energiberakningar.VisaResultatKostnader()
		End If
	End Sub
	
	Private Sub ElHogTxtbox_KeyPress(ByVal eventsender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogTxtbox.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Fills FlodesavgiftM for every month. Elkost1Prd reads none of FlodesavgiftM, so its run here
	''' recomputes ElkostM from the El arrays alone.
	''' </summary>
	Private Sub SkickaFlode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickaFlode.Click
		Dim ManadNr As Integer
		If IsNumeric(FJVFlodeTxtbox.Text) Then
			For ManadNr = 1 To 12
				FlodesavgiftM(ManadNr - 1) = FJVFlodeTxtbox.Text
			Next ManadNr 
			Elkost1Prd()
			Energiberakningar.VisaResultatKostnader()
		End If
	End Sub
	
	''' <summary>
	''' Fills EnergiavgiftM the same way. As with the flow button, Elkost1Prd does not read this
	''' array.
	''' </summary>
	Private Sub SkickaEnergi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickaEnergi.Click
		Dim ManadNr As Integer
		If IsNumeric(FJVEnergiTxtbox.Text) Then
			For ManadNr = 1 To 12
				EnergiavgiftM(ManadNr - 1) = FJVEnergiTxtbox.Text
			Next ManadNr 
			Elkost1Prd()
			Energiberakningar.VisaResultatKostnader()
		End If
	End Sub
	
	Private Sub FJVEnergiTxtbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FJVEnergiTxtbox.TextChanged
		
	End Sub
	
	Private Sub FastAvgiftElTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastAvgiftElTxt.TextChanged
		
	End Sub
	
	Private Sub EffektAvgiftTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EffektAvgiftTxt.TextChanged
		
	End Sub
	
	Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
		
	End Sub
	
	Private Sub FastAvgiftTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastAvgiftTxt.TextChanged
		
	End Sub
	
	Private Sub EffektavgiftM5Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EffektavgiftM5Txt.TextChanged
		
	End Sub
	
	Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
		
	End Sub
	
	Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
		
	End Sub
	
	
End Class
