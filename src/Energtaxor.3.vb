' Event handlers for a form's numeric entry boxes: four ElHogavgiftM boxes (6 to 9), twelve
' ElLogTidM boxes (1 to 12) and the FastAvgiftElTxt box. Every box follows the same cycle. Enter
' selects the whole text, KeyPress filters keys and moves focus down a fixed chain when Enter is
' pressed, and Leave validates the text, stores it in the shared arrays ElHogAvgiftM or ElLogTidM,
' or in the field FastAvgiftEl, and calls Elkost1Prd. Box names count from 1 and the arrays count
' from 0, so box Mn writes index n-1. Option Strict Off allows plain numbers to be assigned to
' Text properties.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Artinsoft.VB6.Utils
Partial Friend Class Energtaxor
	Inherits System.Windows.Forms.Form

	Private Sub ElHogavgiftM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM6Txt.Leave
		If StringsHelper.ToDoubleSafe(ElHogavgiftM6Txt.Text) > 10 Then
			' The dialog has only an OK button, so the result kept in Msg does not change what
			' happens next.
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' The format shows at least one and at most two decimals, so a stored 1.5 reappears
			' with one decimal rather than as the rejected text.
			ElHogavgiftM6Txt.Text = StringsHelper.Format(ElHogAvgiftM(5), "# ##0.0#")
		Else
			ElHogAvgiftM(5) = StringsHelper.ToDoubleSafe(ElHogavgiftM6Txt.Text)
			' Called only after the array slot has been updated, so the recalculation never runs
			' with a rejected value.
			Elkost1Prd()
		End If
	End Sub

	''' <summary>
	''' Home moves the caret to the start, then Shift+End selects to the end, so the first typed key
	''' replaces the whole old value; the two sends must stay in this order.
	''' </summary>
	Private Sub ElHogavgiftM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM7Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Filters each typed key: Enter advances focus, '.' becomes ',', digits, comma and backspace
	''' pass, and everything else is swallowed. Setting KeyAscii to 0 marks a key for rejection,
	''' which the later steps read.
	''' </summary>
	Private Sub ElHogavgiftM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter is zeroed before the digit test, so the test's "<> 0" clause skips it and no
		' warning appears; focus goes to ElHogavgiftM8Txt.
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElHogavgiftM8Txt.Focus()
		End If

		' A typed '.' (46) is turned into ',' (44) so both keys give the same decimal separator.
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		' And binds tighter than Or, so the test reads (above '9') or (below ',' and not
		' backspace) or ('/'). For example, 'a' (97) fails and triggers the warning, backspace (8)
		' passes, and ',' (44), '-' (45) and the digits 48 to 57 pass.
		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If

		' '-' slips through the range test above because 45 lies between 44 and 57, so it is
		' dropped here without a warning.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If

		' Handled stops the key from reaching the box; a zeroed key also gets Chr(0) as its
		' KeyChar below, but that character is never inserted.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		' Writing KeyChar back is what makes a typed '.' appear as ','.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub

	''' <summary>
	''' Same rule as the M6 box, for ElHogAvgiftM(6). An entry of 10 is still accepted, because only
	''' values strictly above 10 are refused.
	''' </summary>
	Private Sub ElHogavgiftM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM7Txt.Leave
		If StringsHelper.ToDoubleSafe(ElHogavgiftM7Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElHogavgiftM7Txt.Text = StringsHelper.Format(ElHogAvgiftM(6), "# ##0.0#")
		Else
			ElHogAvgiftM(6) = StringsHelper.ToDoubleSafe(ElHogavgiftM7Txt.Text)
			Elkost1Prd()
		End If
	End Sub

	''' <summary>
	''' Selects the whole M8 text on entry, by the same Home and Shift+End sequence.
	''' </summary>
	Private Sub ElHogavgiftM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM8Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; pressing Enter here moves focus to ElHogavgiftM9Txt.
	''' </summary>
	Private Sub ElHogavgiftM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElHogavgiftM9Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Validates the M8 box into ElHogAvgiftM(7). A refused entry is replaced by the formatted
	''' stored value, and no recalculation runs.
	''' </summary>
	Private Sub ElHogavgiftM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM8Txt.Leave
		If StringsHelper.ToDoubleSafe(ElHogavgiftM8Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElHogavgiftM8Txt.Text = StringsHelper.Format(ElHogAvgiftM(7), "# ##0.0#")
		Else
			ElHogAvgiftM(7) = StringsHelper.ToDoubleSafe(ElHogavgiftM8Txt.Text)
			Elkost1Prd()
		End If
	End Sub

	Private Sub ElHogavgiftM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM9Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElHogavgiftM10Txt, continuing the ElHogavgift chain.
	''' </summary>
	Private Sub ElHogavgiftM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElHogavgiftM10Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Validates the M9 box into ElHogAvgiftM(8) with the same upper limit of 10.
	''' </summary>
	Private Sub ElHogavgiftM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM9Txt.Leave
		If StringsHelper.ToDoubleSafe(ElHogavgiftM9Txt.Text) > 10 Then
			Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			ElHogavgiftM9Txt.Text = StringsHelper.Format(ElHogAvgiftM(8), "# ##0.0#")
		Else
			ElHogAvgiftM(8) = StringsHelper.ToDoubleSafe(ElHogavgiftM9Txt.Text)
			Elkost1Prd()
		End If
	End Sub

	''' <summary>
	''' Whole-text selection on entry, so typing replaces the previous hours value.
	''' </summary>
	Private Sub ElLogTidM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM10Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus on to ElLogTidM11Txt.
	''' </summary>
	Private Sub ElLogTidM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM11Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Unlike the ElHogavgift boxes, out-of-range values are not refused but clamped to 0..24, and
	''' the value is always stored in ElLogTidM(9) and Elkost1Prd is always called. For example, 30
	''' becomes "24" in the box and 24 in the array, and -3 becomes 0.
	''' </summary>
	Private Sub ElLogTidM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM10Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM10Txt.Text) < 0 Then
			' Option Strict Off converts the integer 0 to the text "0".
			ElLogTidM10Txt.Text = 0
		End If
		' Reads the text again, so after a clamp to 0 this test sees 0 and leaves it alone.
		If StringsHelper.ToDoubleSafe(ElLogTidM10Txt.Text) > 24 Then
			ElLogTidM10Txt.Text = 24
		End If

		' The value is re-read from the possibly rewritten text, so the array always matches what
		' the box shows.
		ElLogTidM(9) = StringsHelper.ToDoubleSafe(ElLogTidM10Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM11Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM12Txt.
	''' </summary>
	Private Sub ElLogTidM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM12Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M11 box to 0..24 and stores it in ElLogTidM(10) before recalculating.
	''' </summary>
	Private Sub ElLogTidM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM11Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM11Txt.Text) < 0 Then
			ElLogTidM11Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM11Txt.Text) > 24 Then
			ElLogTidM11Txt.Text = 24
		End If

		ElLogTidM(10) = StringsHelper.ToDoubleSafe(ElLogTidM11Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM12Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Key filter for the last hours box; Enter leaves the ElLogTidM chain and moves to
	''' FastAvgiftElTxt.
	''' </summary>
	Private Sub ElLogTidM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			FastAvgiftElTxt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M12 box to 0..24 into ElLogTidM(11), the last slot the ElLogTidM handlers write.
	''' </summary>
	Private Sub ElLogTidM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM12Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM12Txt.Text) < 0 Then
			ElLogTidM12Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM12Txt.Text) > 24 Then
			ElLogTidM12Txt.Text = 24
		End If

		ElLogTidM(11) = StringsHelper.ToDoubleSafe(ElLogTidM12Txt.Text)
		Elkost1Prd()
	End Sub

	''' <summary>
	''' Entry selection for the first hours box, where the ElLogTidM focus chain starts.
	''' </summary>
	Private Sub ElLogTidM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM1Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus from the first hours box to ElLogTidM2Txt.
	''' </summary>
	Private Sub ElLogTidM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM2Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M1 box into ElLogTidM(0). For example, 8,5 lies inside 0..24, so it passes both
	''' tests unchanged.
	''' </summary>
	Private Sub ElLogTidM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM1Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM1Txt.Text) < 0 Then
			ElLogTidM1Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM1Txt.Text) > 24 Then
			ElLogTidM1Txt.Text = 24
		End If

		ElLogTidM(0) = StringsHelper.ToDoubleSafe(ElLogTidM1Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM2Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM3Txt.
	''' </summary>
	Private Sub ElLogTidM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM3Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M2 box to 0..24 and stores it in ElLogTidM(1).
	''' </summary>
	Private Sub ElLogTidM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM2Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM2Txt.Text) < 0 Then
			ElLogTidM2Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM2Txt.Text) > 24 Then
			ElLogTidM2Txt.Text = 24
		End If

		ElLogTidM(1) = StringsHelper.ToDoubleSafe(ElLogTidM2Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM3Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM4Txt.
	''' </summary>
	Private Sub ElLogTidM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM4Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M3 box to 0..24 and stores it in ElLogTidM(2).
	''' </summary>
	Private Sub ElLogTidM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM3Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM3Txt.Text) < 0 Then
			ElLogTidM3Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM3Txt.Text) > 24 Then
			ElLogTidM3Txt.Text = 24
		End If

		ElLogTidM(2) = StringsHelper.ToDoubleSafe(ElLogTidM3Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM4Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM5Txt.
	''' </summary>
	Private Sub ElLogTidM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM5Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M4 box to 0..24 and stores it in ElLogTidM(3).
	''' </summary>
	Private Sub ElLogTidM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM4Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM4Txt.Text) < 0 Then
			ElLogTidM4Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM4Txt.Text) > 24 Then
			ElLogTidM4Txt.Text = 24
		End If

		ElLogTidM(3) = StringsHelper.ToDoubleSafe(ElLogTidM4Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM5Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM6Txt.
	''' </summary>
	Private Sub ElLogTidM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM6Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M5 box to 0..24 and stores it in ElLogTidM(4).
	''' </summary>
	Private Sub ElLogTidM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM5Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM5Txt.Text) < 0 Then
			ElLogTidM5Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM5Txt.Text) > 24 Then
			ElLogTidM5Txt.Text = 24
		End If

		ElLogTidM(4) = StringsHelper.ToDoubleSafe(ElLogTidM5Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM6Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM7Txt.
	''' </summary>
	Private Sub ElLogTidM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM7Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M6 box to 0..24 and stores it in ElLogTidM(5).
	''' </summary>
	Private Sub ElLogTidM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM6Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM6Txt.Text) < 0 Then
			ElLogTidM6Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM6Txt.Text) > 24 Then
			ElLogTidM6Txt.Text = 24
		End If

		ElLogTidM(5) = StringsHelper.ToDoubleSafe(ElLogTidM6Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM7Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM8Txt.
	''' </summary>
	Private Sub ElLogTidM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM8Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M7 box to 0..24 and stores it in ElLogTidM(6).
	''' </summary>
	Private Sub ElLogTidM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM7Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM7Txt.Text) < 0 Then
			ElLogTidM7Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM7Txt.Text) > 24 Then
			ElLogTidM7Txt.Text = 24
		End If

		ElLogTidM(6) = StringsHelper.ToDoubleSafe(ElLogTidM7Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM8Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM9Txt.
	''' </summary>
	Private Sub ElLogTidM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM9Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M8 box to 0..24 and stores it in ElLogTidM(7).
	''' </summary>
	Private Sub ElLogTidM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM8Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM8Txt.Text) < 0 Then
			ElLogTidM8Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM8Txt.Text) > 24 Then
			ElLogTidM8Txt.Text = 24
		End If

		ElLogTidM(7) = StringsHelper.ToDoubleSafe(ElLogTidM8Txt.Text)
		Elkost1Prd()
	End Sub

	Private Sub ElLogTidM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM9Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElLogTidM10Txt, linking the single-digit boxes to the
	''' two-digit ones.
	''' </summary>
	Private Sub ElLogTidM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElLogTidM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElLogTidM10Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' Clamps the M9 box to 0..24 and stores it in ElLogTidM(8).
	''' </summary>
	Private Sub ElLogTidM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElLogTidM9Txt.Leave
		If StringsHelper.ToDoubleSafe(ElLogTidM9Txt.Text) < 0 Then
			ElLogTidM9Txt.Text = 0
		End If
		If StringsHelper.ToDoubleSafe(ElLogTidM9Txt.Text) > 24 Then
			ElLogTidM9Txt.Text = 24
		End If

		ElLogTidM(8) = StringsHelper.ToDoubleSafe(ElLogTidM9Txt.Text)
		Elkost1Prd()
	End Sub

	''' <summary>
	''' Selects the fixed-fee text on entry, just as the monthly boxes do.
	''' </summary>
	Private Sub FastAvgiftElTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftElTxt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub

	''' <summary>
	''' Same key filter; Enter moves focus to ElHogavgiftM1Txt, so the chain runs from
	''' ElLogTidM12Txt through this box into the ElHogavgift boxes.
	''' </summary>
	Private Sub FastAvgiftElTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FastAvgiftElTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			ElHogavgiftM1Txt.Focus()
		End If

		If KeyAscii = 46 Then
			KeyAscii = 44
		End If

		If ((KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0) Then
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
	''' The fixed fee has no upper limit, unlike the monthly boxes. Any text that parses in the
	''' current culture is accepted, and every path ends with a call to Elkost1Prd.
	''' </summary>
	Private Sub FastAvgiftElTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftElTxt.Leave
		Dim redovisningsdigit As Double

		' TryParse only chooses the branch. The number it returns in redovisningsdigit is not used
		' afterwards, and NumberStyles.Number also accepts group separators and a sign in the
		' current culture.
		If Double.TryParse(FastAvgiftElTxt.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture.NumberFormat, redovisningsdigit) Then
			' The stored value comes from a second conversion of the same text with CDbl, which
			' also follows the current culture.
			FastAvgiftEl = CDbl(FastAvgiftElTxt.Text)
			Elkost1Prd()
		Else
			' Text that does not parse, such as an empty box or "abc", resets the fixed fee to 0
			' and shows "0" in the box. Elkost1Prd then recalculates with the reset fee.
			FastAvgiftEl = 0
			' Option Strict Off turns the Double 0 into the text shown in the box.
			FastAvgiftElTxt.Text = FastAvgiftEl
			Elkost1Prd()
		End If
	End Sub


End Class
