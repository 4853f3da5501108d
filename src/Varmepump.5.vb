Option Strict Off
Option Explicit On
Imports Artinsoft.VB6.Utils
Partial Friend Class Varmepump
	Inherits Form

	''' <summary>
	''' Filters one keypress for a numeric field. Only digits, one kind of decimal mark, backspace
	''' and Enter get through. Every other Q1M/Q2M/Q1VV KeyPress handler repeats this logic and
	''' differs only in the field that Enter moves to.
	''' </summary>
	Private Sub Q1M10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M10Txt.KeyPress
		' Asc works in the system ANSI code page, so non-ASCII characters come out above 57 and
		' are rejected below.
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter is zeroed here, before the check, so the "And KeyAscii <> 0" test skips it and no
		' warning box appears for it.
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' Moving focus raises this field's Leave, so Enter also stores or reformats the value
			' there.
			Q1M11Txt.Focus() ' Hoppa till nästa textbox
		End If
		' The swap must come before the check so that a typed dot reaches the box as a comma. If
		' the order were reversed, the dot would still pass the check but be inserted as a dot.
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		' And binds tighter than Or, so this rejects three groups: codes above 57, codes below 44
		' other than backspace (8), and the slash (47). Digits 48 to 57, comma 44, minus 45 and
		' backspace pass. Space and control characters other than backspace fall below 44 and get
		' the warning.
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		' Minus passes the check above, so it is dropped here silently, without a warning. A
		' negative value therefore cannot be typed.
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		' Handled stops the box from inserting anything for zeroed keys.
		If KeyAscii = 0 Then eventArgs.Handled = True
		' For accepted keys this hands the possibly changed character back to the box, which is
		' how a dot ends up inserted as a comma.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' On leaving, one of two things happens. In own-values mode the text goes into the module
	''' array. Otherwise the typed text is thrown away and replaced by the calculated value, so
	''' edits made outside that mode never reach the calculation. The other month Leave handlers
	''' follow the same pattern.
	''' </summary>
	Private Sub Q1M10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M10Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M10Txt.Text) Then ' Om man har valt att mata in egna värden
			' CDbl reads the text with the current culture, so the comma counts as the decimal
			' separator only under a culture that uses it. Text box n maps to index n - 1 of the
			' zero-based array, so month 10 is index 9.
			energimodul.Q1M(9) = CDbl(Q1M10Txt.Text) 'Läs in värdet till Array(9)
			' The flag is one Boolean shared by every field. It only records that some own value
			' was entered, not which field or how many.
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			' The format shows at least one and at most two decimals, using the culture's
			' separator. For example, 5 shows as 5,0 and 3,456 as 3,46 under a comma culture. The
			' slot read here is the same one the own-values branch writes.
			Q1M10Txt.Text = StringsHelper.Format(energimodul.Q1M(9), "# ##0.0#")
		End If
	End Sub
	''' <summary>
	''' Each Enter handler selects the whole text so that the first keystroke replaces the old value
	''' instead of being appended to it.
	''' </summary>
	Private Sub Q1M11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M11Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		' Home must go first: it puts the caret at the start, and Shift+End then selects up to the
		' end. SendKeys sends the keys to the active window when they are processed, not to this
		' box directly.
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M12Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		' Same three rejected groups as the other handlers: above 57, below 44 except backspace,
		' and the slash.
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M11Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M11Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(10) = CDbl(Q1M11Txt.Text) 'Läs in värdet till Array(10)
			' Setting the flag again on every Leave is harmless, since it is only ever set to True
			' here.
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M11Txt.Text = StringsHelper.Format(energimodul.Q1M(10), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M12Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' The last Q1 month field continues at Q2VV rather than at Q2M1.
			Q2VVTxt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M12Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M12Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(11) = CDbl(Q1M12Txt.Text) 'Läs in värdet till Array(11)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M12Txt.Text = StringsHelper.Format(energimodul.Q1M(11), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M1Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M2Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M1Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M1Txt.Text) Then ' Om man har valt att mata in egna värden
			' Month 1 is index 0; the field numbers start at 1 but the array starts at 0.
			energimodul.Q1M(0) = CDbl(Q1M1Txt.Text) 'Läs in värdet till Array(0)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M1Txt.Text = StringsHelper.Format(energimodul.Q1M(0), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M2Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M3Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M2Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M2Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(1) = CDbl(Q1M2Txt.Text) 'Läs in värdet till Array(1)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M2Txt.Text = StringsHelper.Format(energimodul.Q1M(1), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M3Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M4Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M3Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M3Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(2) = CDbl(Q1M3Txt.Text) 'Läs in värdet till Array(2)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M3Txt.Text = StringsHelper.Format(energimodul.Q1M(2), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M4Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M5Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M4Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M4Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(3) = CDbl(Q1M4Txt.Text) 'Läs in värdet till Array(3)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M4Txt.Text = StringsHelper.Format(energimodul.Q1M(3), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M5Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M6Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M5Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M5Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(4) = CDbl(Q1M5Txt.Text) 'Läs in värdet till Array(4)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M5Txt.Text = StringsHelper.Format(energimodul.Q1M(4), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M6Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M7Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M6Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M6Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(5) = CDbl(Q1M6Txt.Text) 'Läs in värdet till Array(5)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M6Txt.Text = StringsHelper.Format(energimodul.Q1M(5), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M7Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q1M8Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M7Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M7Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(6) = CDbl(Q1M7Txt.Text) 'Läs in värdet till Array(6)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M7Txt.Text = StringsHelper.Format(energimodul.Q1M(6), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M8Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' The Q1 month fields chain in order from Q1M1 to Q1M12, each Enter moving one month
			' forward.
			Q1M9Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M8Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M8Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(7) = CDbl(Q1M8Txt.Text) 'Läs in värdet till Array(7)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M8Txt.Text = StringsHelper.Format(energimodul.Q1M(7), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1M9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M9Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1M9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1M9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' Q1M9 passes to Q1M10. The handlers are declared in text order (10, 11, 12, 1, 2,
			' ...) but chain in month order.
			Q1M10Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q1M9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M9Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1M9Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q1M(8) = CDbl(Q1M9Txt.Text) 'Läs in värdet till Array(8)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q1M9Txt.Text = StringsHelper.Format(energimodul.Q1M(8), "# ##0.0#")
		End If
	End Sub
	Private Sub Q1VVTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1VVTxt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q1VVTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q1VVTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' From the single-value field, Enter goes to the first month field, Q1M1.
			Q1M1Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' One value stands for every month of this quantity. It is copied into all twelve Q1VVM slots
	''' and also into Q1Ar.
	''' </summary>
	Private Sub Q1VVTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1VVTxt.Leave
		If EgnaOpt.Checked And IsNumeric(Q1VVTxt.Text) Then ' Om man har valt att mata in egna värden
			Dim x As Integer
			' x runs from 1 to 12 and writes index x - 1, so slots 0 through 11 are filled. The
			' text is parsed again for each slot.
			For x = 1 To 12 'Ett steg gäller för alla månader
				energimodul.Q1VVM(x - 1) = CDbl(Q1VVTxt.Text) 'Läs in värdet till Array(0) - (11)
			Next x
			' Q1Ar receives the same unscaled number as each month slot, not twelve times it. For
			' example, entering 100 gives Q1VVM(0) to Q1VVM(11) = 100 and Q1Ar = 100.
			energimodul.Q1Ar = CDbl(Q1VVTxt.Text) 'och årsvärdet (så det utnyttjas ev. dagar)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 1 steg har matats in
		Else
			' Outside own-values mode this box shows the annual Q1Ar, not any month slot.
			Q1VVTxt.Text = StringsHelper.Format(energimodul.Q1Ar, "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M10Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q2M11Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' Same pattern as the Q1 fields, but for the second quantity: the own value goes into Q2M, and
	''' the calculated Q2M value is shown otherwise.
	''' </summary>
	Private Sub Q2M10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M10Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M10Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(9) = CDbl(Q2M10Txt.Text) 'Läs in värdet till Array(9)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			' Reads Q2M(9), the slot the own-values branch above writes, so the box always mirrors
			' month 10 of Q2.
			Q2M10Txt.Text = StringsHelper.Format(energimodul.Q2M(9), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M11Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q2M12Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M11Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M11Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(10) = CDbl(Q2M11Txt.Text) 'Läs in värdet till Array(10)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M11Txt.Text = StringsHelper.Format(energimodul.Q2M(10), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M12Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' The last Q2 month field continues at EVV.
			EVVTxt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M12Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M12Txt.Text) Then ' Om man har valt att mata in egna värden
			' Month 12 is index 11, the last slot.
			energimodul.Q2M(11) = CDbl(Q2M12Txt.Text) 'Läs in värdet till Array(11)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M12Txt.Text = StringsHelper.Format(energimodul.Q2M(11), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M1Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			' Enter in month 1 of Q2 continues to month 2. The month fields chain in order up to
			' Q2M12.
			Q2M2Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M1Txt.Leave
		' In own-values mode, leaving month 1 of Q2 stores into Q2M(0); outside it, the calculated
		' Q2M(0) is shown again.
		If EgnaOpt.Checked And IsNumeric(Q2M1Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(0) = CDbl(Q2M1Txt.Text) 'Läs in värdet till Array(0)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M1Txt.Text = StringsHelper.Format(energimodul.Q2M(0), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M2Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q2M3Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M2Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M2Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(1) = CDbl(Q2M2Txt.Text) 'Läs in värdet till Array(1)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M2Txt.Text = StringsHelper.Format(energimodul.Q2M(1), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M3Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q2M4Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M3Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M3Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(2) = CDbl(Q2M3Txt.Text) 'Läs in värdet till Array(2)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M3Txt.Text = StringsHelper.Format(energimodul.Q2M(2), "# ##0.0#")
		End If
	End Sub
	Private Sub Q2M4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M4Txt.Enter
		' När kursorn hamnar i textrutan markeras allt (så att allt skrivs över)
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	Private Sub Q2M4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then 'Om man trycker Enter
			KeyAscii = 0 ' TA bort tecknet
			Q2M5Txt.Focus() ' Hoppa till nästa textbox
		End If
		If KeyAscii = 46 Then KeyAscii = 44 'Byt punkt mot komma
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then 'Om det inte är en siffra/decimal tas det bort
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0 'Minustecken tas bort
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub Q2M4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M4Txt.Leave
		If EgnaOpt.Checked And IsNumeric(Q2M4Txt.Text) Then ' Om man har valt att mata in egna värden
			energimodul.Q2M(3) = CDbl(Q2M4Txt.Text) 'Läs in värdet till Array(3)
			energimodul.EgnavardenFlagga = True 'Sätter flaggan så att utskriften vet att 3 steg har matats in
		Else
			Q2M4Txt.Text = StringsHelper.Format(energimodul.Q2M(3), "# ##0.0#")
		End If
	End Sub
End Class
