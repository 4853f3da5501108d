' Numeric entry for two rows of text boxes on the form: each box's Enter handler selects its whole
' text, its KeyPress handler filters keystrokes, and its Leave handler copies the parsed number
' into a form-level array. EnergiavgiftMn boxes store into EnergiavgiftM(n-1) with no check.
' ElLogavgiftMn boxes store into ElLogAvgiftM(n-1) only when the value is at most 10, and then
' call Elkost1Prd to recalculate; above 10 they restore the previous value. Pressing Enter moves
' focus along fixed chains: EnergiavgiftM1 to M10, ElLogavgiftM10 to M12 and then ElLogTidM1Txt,
' and ElLogavgiftM1 to M8. All filters are identical, so a change to the accepted characters must
' be repeated in every KeyPress handler.
Imports Artinsoft.VB6.Utils

Partial Class Energtaxor
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Keystroke filter shared by every box in this file. Enter moves focus to the next box, a
	''' period becomes a comma, and only digits, comma and backspace reach the text. Any other key
	''' is discarded with a warning, except minus, which is discarded without one.
	''' </summary>
	Private Sub EnergiavgiftM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM1Txt.KeyPress
		' The handler works on the integer character code and writes the final character back to
		' eventArgs at the end, so every later test sees the result of the earlier rewrites.
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter (13) is cleared to 0 before the filter runs. The filter then skips it through its
		' "KeyAscii <> 0" clause, so no warning appears and no newline is inserted.
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Focus moves to the next box in the chain. This box then raises its Leave event,
			' which stores the value.
			EnergiavgiftM2Txt.Focus()
		End If
		' Mapping period (46) to comma (44) before the filter means either key types the decimal
		' comma. For example, keys 3 . 5 produce the text "3,5".
		If KeyAscii = 46 Then KeyAscii = 44
		' After the period mapping, only backspace (8), comma (44), minus (45) and digits 48 to 57
		' get through. Slash (47) lies inside the 44–57 range, so it is named separately. The
		' check ignores 0 so that a consumed Enter is not rejected.
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' The message box is modal and appears once for each rejected key, so holding down a
			' letter key shows it again after each dismissal.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Minus passes the range test because 45 lies between 44 and 57. Clearing it here drops it
		' silently, so a negative sign cannot be typed.
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			' Marking the event handled stops the TextBox from inserting anything for Enter,
			' rejected keys or minus.
			eventArgs.Handled = True
		End If
		' For accepted keys this only changes the character when a period was mapped to a comma.
		' For suppressed keys it writes character 0, which is not inserted because Handled is set.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' Stores the number, 0 for text that does not parse, with no range check in EnergiavgiftM(0). Field Mn
	''' always writes index n-1. Nothing is recalculated here.
	''' </summary>
	Private Sub EnergiavgiftM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM1Txt.Leave
		' Typing alone never touches the array. The stored value changes only when focus leaves
		' the box, for example by Enter, Tab or a mouse click.
		EnergiavgiftM(0) = StringsHelper.ToDoubleSafe(EnergiavgiftM1Txt.Text)
	End Sub

	''' <summary>
	''' Selects the whole contents on entry, so the first typed digit replaces the old value instead
	''' of being added to it.
	''' </summary>
	Private Sub EnergiavgiftM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM2Txt.Enter
		' Home runs first so the caret is at the start. Shift+End then selects to the end. If Home
		' were left out, a caret left in the middle would select only the tail.
		SendKeys.Send("{Home}")
		' In SendKeys notation "+" holds Shift for the keys in the parentheses. The keys go to
		' whichever control has focus when they are processed.
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter as the first box; Enter continues the chain to EnergiavgiftM3Txt.
	''' </summary>
	Private Sub EnergiavgiftM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' The second step of the Energiavgift chain.
			EnergiavgiftM3Txt.Focus()
		End If
		' Period becomes comma here too, so a decimal typed with either key looks the same in
		' every box.
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Minus is dropped here without a message, just as in the first box.
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' Box 2 writes index 1, following the n-1 indexing of this row.
	''' </summary>
	Private Sub EnergiavgiftM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM2Txt.Leave
		EnergiavgiftM(1) = StringsHelper.ToDoubleSafe(EnergiavgiftM2Txt.Text)
	End Sub

	''' <summary>
	''' Selects the existing text on entry, as for the other boxes.
	''' </summary>
	Private Sub EnergiavgiftM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM3Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes on to box 4.
	''' </summary>
	Private Sub EnergiavgiftM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM4Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		' Keys rejected by this test show the warning and are then consumed through the Handled
		' flag below.
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM3Txt.Leave
		' The third box writes index 2; other elements of the array are not touched.
		EnergiavgiftM(2) = StringsHelper.ToDoubleSafe(EnergiavgiftM3Txt.Text)
	End Sub

	''' <summary>
	''' The same select-all-on-entry behaviour as in box 2.
	''' </summary>
	Private Sub EnergiavgiftM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM4Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Enter here moves to box 5, so typing a value and pressing Enter runs this box's Leave
	''' handler before box 5 selects its text.
	''' </summary>
	Private Sub EnergiavgiftM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM5Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM4Txt.Leave
		' Box 4 stores into index 3 with no range check.
		EnergiavgiftM(3) = StringsHelper.ToDoubleSafe(EnergiavgiftM4Txt.Text)
	End Sub

	''' <summary>
	''' Selecting all on entry means an accidental keystroke overwrites the whole old value, not
	''' just part of it.
	''' </summary>
	Private Sub EnergiavgiftM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM5Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 5 uses the same filter; Enter moves to box 6.
	''' </summary>
	Private Sub EnergiavgiftM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM6Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM5Txt.Leave
		' Index 4 for box 5.
		EnergiavgiftM(4) = StringsHelper.ToDoubleSafe(EnergiavgiftM5Txt.Text)
	End Sub

	''' <summary>
	''' Home then Shift+End, which selects all of the text.
	''' </summary>
	Private Sub EnergiavgiftM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM6Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 6 uses the same filter; Enter goes to box 7.
	''' </summary>
	Private Sub EnergiavgiftM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM7Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM6Txt.Leave
		' Box 6 stores into index 5.
		EnergiavgiftM(5) = StringsHelper.ToDoubleSafe(EnergiavgiftM6Txt.Text)
	End Sub

	''' <summary>
	''' The same select-all behaviour for box 7.
	''' </summary>
	Private Sub EnergiavgiftM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM7Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 7 uses the same filter; Enter goes to box 8.
	''' </summary>
	Private Sub EnergiavgiftM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM8Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM7Txt.Leave
		' Box 7 stores into index 6.
		EnergiavgiftM(6) = StringsHelper.ToDoubleSafe(EnergiavgiftM7Txt.Text)
	End Sub

	''' <summary>
	''' The same select-all behaviour for box 8.
	''' </summary>
	Private Sub EnergiavgiftM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM8Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 8 uses the same filter; Enter goes to box 9.
	''' </summary>
	Private Sub EnergiavgiftM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM9Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM8Txt.Leave
		' Box 8 stores into index 7.
		EnergiavgiftM(7) = StringsHelper.ToDoubleSafe(EnergiavgiftM8Txt.Text)
	End Sub

	''' <summary>
	''' The same select-all behaviour for box 9.
	''' </summary>
	Private Sub EnergiavgiftM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM9Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 9's Enter key hands focus to EnergiavgiftM10Txt, the last step of this chain among these
	''' handlers.
	''' </summary>
	Private Sub EnergiavgiftM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM10Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub EnergiavgiftM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM9Txt.Leave
		' Box 9 stores into index 8, the highest EnergiavgiftM index written in this file.
		EnergiavgiftM(8) = StringsHelper.ToDoubleSafe(EnergiavgiftM9Txt.Text)
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM10Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM10Txt.Enter
		' Selects the whole text of ElLogavgiftM10Txt on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' This box uses the same filter as the Energiavgift row; Enter moves to box 11 of the same
	''' row.
	''' </summary>
	Private Sub ElLogavgiftM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM11Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	''' <summary>
	''' Range-checked store: values up to and including 10 are saved into ElLogAvgiftM(9) and
	''' trigger Elkost1Prd. Larger values are refused, and the text is reset from the array.
	''' </summary>
	Private Sub ElLogavgiftM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM10Txt.Leave
		' The text is parsed once for the check and again for the store. The comparison is strict,
		' so "10" is accepted and "10,5" is refused.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM10Txt.Text) > 10 Then
			' The dialog offers only OK, so the result stored in Msg can only be OK.
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' The array was not changed on this path, so the box shows the last accepted value
			' again, with two or three decimals, and box and array stay in step. Elkost1Prd is not
			' called.
			ElLogavgiftM10Txt.Text = StringsHelper.Format(ElLogAvgiftM(9), "# ##0.00#")
		Else
			ElLogAvgiftM(9) = StringsHelper.ToDoubleSafe(ElLogavgiftM10Txt.Text) 'Pris */3 pers
			' A recalculation runs on every accepted leave, even when the value did not change.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM11Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM11Txt.Enter
		' Selects the existing text of box 11 on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter moves to ElLogavgiftM12Txt.
	''' </summary>
	Private Sub ElLogavgiftM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM12Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM11Txt.Leave
		' The same limit of 10 as box 10. For example, 11 is refused, and the text goes back to
		' the value held in ElLogAvgiftM(10).
		If StringsHelper.ToDoubleSafe(ElLogavgiftM11Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' Restores the text from index 10 and skips the recalculation.
			ElLogavgiftM11Txt.Text = StringsHelper.Format(ElLogAvgiftM(10), "# ##0.00#")
		Else
			' The accepted value goes into index 10, followed by a recalculation.
			ElLogAvgiftM(10) = StringsHelper.ToDoubleSafe(ElLogavgiftM11Txt.Text) 'Pris */3 pers
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM12Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM12Txt.Enter
		' Selects all of box 12's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 12 ends this part of the chain: Enter jumps to ElLogTidM1Txt instead of another avgift
	''' box.
	''' </summary>
	Private Sub ElLogavgiftM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' The chain leaves the avgift row here and moves to ElLogTidM1Txt.
			ElLogTidM1Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM12Txt.Leave
		' Values above 10 are refused. The stored ElLogAvgiftM(11) stays unchanged and is shown
		' again.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM12Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElLogavgiftM12Txt.Text = StringsHelper.Format(ElLogAvgiftM(11), "# ##0.00#")
		Else
			ElLogAvgiftM(11) = StringsHelper.ToDoubleSafe(ElLogavgiftM12Txt.Text) 'Pris */3 pers
			' After storing index 11, Elkost1Prd recomputes with the new value.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM1Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM1Txt.Enter
		' Selects all of the first ElLogavgift box's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The first ElLogavgift box uses the same key filter; Enter moves to box 2.
	''' </summary>
	Private Sub ElLogavgiftM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM2Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM1Txt.Leave
		' The same 10 limit applies from the first box on. Empty or unparsable text is stored on
		' the accept path unless it converts to a number above 10.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM1Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' On refusal the text returns to ElLogAvgiftM(0), so any later read of the array gets
			' the previous value.
			ElLogavgiftM1Txt.Text = StringsHelper.Format(ElLogAvgiftM(0), "# ##0.00#")
		Else
			ElLogAvgiftM(0) = StringsHelper.ToDoubleSafe(ElLogavgiftM1Txt.Text) 'Pris */3 pers
			' Elkost1Prd runs only on this accept path, after index 0 has been updated.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM2Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM2Txt.Enter
		' Selects box 2's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes to box 3.
	''' </summary>
	Private Sub ElLogavgiftM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM3Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM2Txt.Leave
		' Box 2's limit check works the same way as in the other ElLogavgift boxes.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM2Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' Reverts the text to index 1.
			ElLogavgiftM2Txt.Text = StringsHelper.Format(ElLogAvgiftM(1), "# ##0.00#")
		Else
			ElLogAvgiftM(1) = StringsHelper.ToDoubleSafe(ElLogavgiftM2Txt.Text) 'Pris */3 pers
			' Recalculates after storing index 1.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM3Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM3Txt.Enter
		' Selects box 3's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes to box 4.
	''' </summary>
	Private Sub ElLogavgiftM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM4Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM3Txt.Leave
		' Values above 10 are refused for box 3.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM3Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' The text is restored from index 2.
			ElLogavgiftM3Txt.Text = StringsHelper.Format(ElLogAvgiftM(2), "# ##0.00#")
		Else
			ElLogAvgiftM(2) = StringsHelper.ToDoubleSafe(ElLogavgiftM3Txt.Text) 'Pris */3 pers
			' Index 2 has been updated, so the recalculation uses the new value.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM4Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM4Txt.Enter
		' Selects box 4's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes to box 5.
	''' </summary>
	Private Sub ElLogavgiftM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM5Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM4Txt.Leave
		' The limit check for box 4.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM4Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' The previous value comes back from index 3.
			ElLogavgiftM4Txt.Text = StringsHelper.Format(ElLogAvgiftM(3), "# ##0.00#")
		Else
			ElLogAvgiftM(3) = StringsHelper.ToDoubleSafe(ElLogavgiftM4Txt.Text) 'Pris */3 pers
			' Recalculates after storing index 3.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM5Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM5Txt.Enter
		' Selects box 5's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes to box 6.
	''' </summary>
	Private Sub ElLogavgiftM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM6Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM5Txt.Leave
		' The limit check for box 5.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM5Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' Restores from index 4.
			ElLogavgiftM5Txt.Text = StringsHelper.Format(ElLogAvgiftM(4), "# ##0.00#")
		Else
			ElLogAvgiftM(4) = StringsHelper.ToDoubleSafe(ElLogavgiftM5Txt.Text) 'Pris */3 pers
			' Recalculates after storing index 4.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM6Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM6Txt.Enter
		' Selects box 6's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' The same filter; Enter goes to box 7.
	''' </summary>
	Private Sub ElLogavgiftM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM7Txt.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub ElLogavgiftM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM6Txt.Leave
		' The limit check for box 6. For example, 9,99 passes and 10,01 is refused.
		If StringsHelper.ToDoubleSafe(ElLogavgiftM6Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' Restores from index 5.
			ElLogavgiftM6Txt.Text = StringsHelper.Format(ElLogAvgiftM(5), "# ##0.00#")
		Else
			ElLogAvgiftM(5) = StringsHelper.ToDoubleSafe(ElLogavgiftM6Txt.Text) 'Pris */3 pers
			' Recalculates after storing index 5.
			Call Elkost1Prd()
		End If
	End Sub

	'UPGRADE_WARNING: Event ElLogavgiftM7Txt.Enter may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ElLogavgiftM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogavgiftM7Txt.Enter
		' Selects box 7's text on entry.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	''' <summary>
	''' Box 7 uses the same filter as every other box here; Enter continues to ElLogavgiftM8Txt.
	''' </summary>
	Private Sub ElLogavgiftM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogavgiftM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogavgiftM8Txt.Focus()
		End If
		' Period becomes comma before the filter, so it is accepted.
		If KeyAscii = 46 Then KeyAscii = 44
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Minus is discarded silently, so negative fees cannot be typed in this box.
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		' Writes back the final character: a comma for a period, or character 0 for anything
		' suppressed.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
End Class
