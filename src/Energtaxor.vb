' Collects the fee settings for the energy calculation. Option buttons choose how the effect fee
' is determined, a text box holds a user's own value, and per-month text boxes fill the shared
' EffektavgiftFJVM array. Every fee-method change calls EffektAvgiftFJVPrd. A confirmed own value
' also calls Energiberakningar.KostnaderPrd so that the cost figures follow. State is shared with
' the rest of the program through module-level variables such as Maxeffekt, VVeffekt and
' EavgiftEget rather than through parameters. The numeric boxes use the same keystroke filter,
' select their whole text on entry and move focus to the next box on Enter.
Option Strict Off
Option Explicit On
Partial Friend Class Energtaxor
	Inherits System.Windows.Forms.Form
	'Energimodulens taxor
	'=========================
	'Denna modul sköter inmatningen av värdena angående energi- och Flödesavgiften.'

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Keeps the helper's record of the active form current. The assignment happens only when the
	''' record does not already hold this form.
	''' </summary>
	Private Sub Energtaxor_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Activated
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm IsNot eventSender Then
			Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
		End If
	End Sub
	
	''' <summary>
	''' Recalculates costs before hiding, so that Energiberakningar shows figures that include the
	''' values entered here.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Energiberakningar.KostnaderPrd()
		Me.Hide()
		Energiberakningar.BringToFront()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Call Artinsoft.VB6.Gui.FormHelper.PrintForm(Me)
	End Sub
	
	
	''' <summary>
	''' CheckedChanged fires both for the button being cleared and for the one being set, so only
	''' the newly checked button acts. isInitializingComponent stops recalculation while the
	''' designer code is still setting initial states. The own-value box is hidden because this
	''' option does not use it.
	''' </summary>
	Private Sub EavgiftBerOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftBerOpt.CheckedChanged
		Dim EventSenderTemp As Object = eventSender
		If EventSenderTemp.Checked Then
			If Not isInitializingComponent Then
				EavgiftEgetTxt.Visible = False
				Label39.Visible = False
				EffektAvgiftFJVPrd()
			End If
		End If
		
	End Sub
	
	Private Sub EavgiftEgetOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftEgetOpt.CheckedChanged
		Dim EventSenderTemp As Object = eventSender
		If EventSenderTemp.Checked Then
			If Not isInitializingComponent Then
				EavgiftEgetTxt.Visible = True
				Label39.Visible = True
				' When the own-value box is empty, it is prefilled with Maxeffekt + VVeffekt, e.g.
				' 120 and 30 give 150. EavgiftEget is set to the same sum so that text and
				' variable agree before the recalculation.
				If EavgiftEgetTxt.Text = "" Then
					EavgiftEgetTxt.Text = Artinsoft.VB6.Utils.StringsHelper.Format(Maxeffekt + VVeffekt, "# ##0")
					EavgiftEget = Maxeffekt + VVeffekt
				End If
				EffektAvgiftFJVPrd()
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Sends Home then Shift+End, so the whole current text is selected and the first keystroke
	''' replaces it.
	''' </summary>
	Private Sub EavgiftEgetTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftEgetTxt.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Keystroke filter: Enter moves focus to EffektAvgiftTxt and is swallowed, and a period is
	''' turned into a comma so either key gives the decimal comma. Digits (48–57), comma (44) and
	''' backspace (8) are allowed through. Anything else, including '/', is blocked with a message.
	''' A minus (45) passes the filter but is then dropped silently, so negative values cannot be
	''' typed.
	''' </summary>
	Private Sub EavgiftEgetTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EavgiftEgetTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EffektAvgiftTxt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		' Setting Handled stops the text box from inserting the character. KeyChar still carries
		' the rewritten code, e.g. 44 for a typed period.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
		
	End Sub
	
	Private Sub EavgiftEgetTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftEgetTxt.Leave
		Dim parsedValue As Double
		' Text that does not parse in the current culture is ignored, leaving EavgiftEget
		' unchanged. Values above 1000 are rejected and the box is reset from EavgiftEget; e.g.
		' typing 1200 shows the warning and restores the previous figure.
		If Double.TryParse(EavgiftEgetTxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, parsedValue) Then
			If Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EavgiftEgetTxt.Text) > 1000 Then
				Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
				EavgiftEgetTxt.Text = Artinsoft.VB6.Utils.StringsHelper.Format(EavgiftEget, "# ##0")
			Else
				' Stores the value after passing it through the "# ##0" format, then recalculates
				' the effect fee before the costs.
				EavgiftEget = CDbl(Artinsoft.VB6.Utils.StringsHelper.Format(EavgiftEgetTxt.Text, "# ##0"))
				EffektAvgiftFJVPrd()
				Energiberakningar.KostnaderPrd()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Same handling as the other calculated-fee options: hide the own-value entry and recalculate.
	''' </summary>
	Private Sub EavgiftEne21Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftEne21Opt.CheckedChanged
		Dim EventSenderTemp As Object = eventSender
		If EventSenderTemp.Checked Then
			If Not isInitializingComponent Then
				EavgiftEgetTxt.Visible = False
				Label39.Visible = False
				EffektAvgiftFJVPrd()
			End If
		End If
		
	End Sub
	
	Private Sub EavgiftEne22Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EavgiftEne22Opt.CheckedChanged
		Dim EventSenderTemp As Object = eventSender
		If EventSenderTemp.Checked Then
			If Not isInitializingComponent Then
				EavgiftEgetTxt.Visible = False
				Label39.Visible = False
				EffektAvgiftFJVPrd()
			End If
		End If
		
	End Sub
	
	Private Sub EffektavgiftM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM10Txt.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as the own-value box. Enter passes focus to EffektavgiftM11Txt, so the month
	''' boxes form a chain that ends at FastAvgiftTxt.
	''' </summary>
	Private Sub EffektavgiftM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EffektavgiftM11Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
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
	''' Month boxes map to zero-based indices of EffektavgiftFJVM: month 10 goes to index 9 and
	''' month 12 to index 11. The value is stored on leave without recalculating anything.
	''' </summary>
	Private Sub EffektavgiftM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM10Txt.Leave
		EffektavgiftFJVM(9) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EffektavgiftM10Txt.Text)
	End Sub
	
	Private Sub EffektavgiftM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM11Txt.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub EffektavgiftM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EffektavgiftM12Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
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
	
	Private Sub EffektavgiftM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM11Txt.Leave
		EffektavgiftFJVM(10) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EffektavgiftM11Txt.Text)
	End Sub
	
	Private Sub EffektavgiftM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM12Txt.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub EffektavgiftM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			FastAvgiftTxt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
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
	
	Private Sub EffektavgiftM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM12Txt.Leave
		EffektavgiftFJVM(11) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EffektavgiftM12Txt.Text)
	End Sub
	
	''' <summary>
	''' Same select-all on entry as the other numeric boxes.
	''' </summary>
	Private Sub EffektavgiftM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM1Txt.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
End Class
