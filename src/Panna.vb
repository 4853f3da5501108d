' Collects twelve PannaVerknM values and twelve VVKorr percentages. It checks each one as it is
' entered, and once the VVKorr total is close to 100 it passes control to Energiberakningar. Every
' text box runs the same three handlers: Enter selects all its text, KeyPress filters keys and
' sends Enter on to the next box, and Leave checks the range and then either stores the value in
' the matching array slot or puts the stored value back. Focus moves from PannaverknM1Txt through
' PannaVerknM12Txt, then VVKorr1Txt through VVKorr12Txt, and ends on Command1. VVSum is rebuilt
' from the VVKorr boxes on activation and after each accepted VVKorr entry, and Command1 reads it
' to decide whether the form may be left.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Artinsoft.VB6.Gui
Imports Artinsoft.VB6.Utils
Friend Class Panna
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The single instance handed out by DefInstance. It is replaced by a new form whenever it is
	''' Nothing or already disposed.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Panna
	''' <summary>
	''' Set to True just before the getter runs New Panna() and back to False right after, so it is
	''' True only during that one construction. A form built directly with New sees it as False.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' Returns the shared form. It is created on first use and created again after the old one has
	''' been disposed, for example once ReleaseResources has run on close, so the getter does not
	''' return a disposed form.
	''' </summary>
	Public Shared Property DefInstance() As Panna
		Get
			' OrElse skips reading IsDisposed when the field is still Nothing, so the first call
			' does not fail on a null reference.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Panna()
				m_InitializingDefInstance = False
			End If
			Return m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Panna)
			' Stores the given form as is, with no check. Assigning Nothing makes the next get
			' build a new instance.
			m_vb6FormDefInstance = Value
		End Set
	End Property

	''' <summary>
	''' Runs once the form has closed. Disposing here is what makes IsDisposed true, so the next
	''' read of DefInstance builds a fresh form instead of handing back the closed one.
	''' </summary>
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Me.Dispose(True)
	End Sub

	''' <summary>
	''' Leaves the form only when the VVKorr total lies between 95 and 105 inclusive. For example,
	''' twelve entries of 8.3 give 99.6 and pass, while twelve entries of 9 give 108 and keep the
	''' form open with a warning.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' VVSum is used exactly as it was last stored by Panna_Activated or by a VVKorr Leave
		' handler; it is not recomputed from the boxes here.
		If VVSum > 105 Or VVSum < 95 Then
			Msg = MessageBox.Show("Felaktigt värde angivet på vattenfördelning/mån. Summan ska vara 100%", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			' Returning here keeps the form shown, so the percentages can be corrected and the
			' button pressed again.
			Exit Sub
		Else
			' The form is hidden, not closed, so it is not disposed, and DefInstance keeps
			' returning this instance with the typed values still in its boxes.
			Me.Hide()
			' Only the accepted branch reaches this call, so vveffektPrd does not run while the
			' total is outside 95 to 105.
			Energiberakningar.vveffektPrd()
			Energiberakningar.BringToFront()
		End If
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Passes this form, with whatever its boxes currently show, to FormHelper.PrintForm.
		FormHelper.PrintForm(Me)
	End Sub
	
	''' <summary>
	''' Rebuilds the VVKorr total when this form becomes the active form, so the total label matches
	''' the boxes each time the user comes back to it.
	''' </summary>
	Private Sub Panna_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' ActivateHelper.myActiveForm holds the form that was activated last. The comparison skips
		' the recompute when activation repeats for the form that is already current.
		If ActivateHelper.myActiveForm IsNot eventSender Then
			ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
			' The total is read from the twelve text boxes, not from the VVKorr array, four boxes
			' at a time. CDbl needs every box to hold a number, and an empty box throws
			' InvalidCastException.
			VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' The "0.0#" part of the pattern keeps at least one and at most two decimals, and " %"
            ' is appended after the formatted number.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
		End If
	End Sub
	
	Private Sub Form_Initialize()
        ' Joins a fixed prefix, the PannaV value and " %"; with PannaV at 85 the label ends in "85
        ' %".
        OljeVerkPeriodLbl.Text = "Pannans verkningsgrad under mätperioden: " & PannaV & " %"
	End Sub
	
	'PannaVerknM10Txt
	Private Sub PannaVerknM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM10Txt.Enter
		' Home followed by Shift+End selects the whole entry, so the first key typed replaces the
		' old value. The order matters because Shift+End only selects from wherever the caret
		' currently sits.
		System.Windows.Forms.SendKeys.Send("{Home}")
		' In SendKeys notation + means Shift, and the parentheses hold Shift down while End is
		' sent.
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM10Txt.KeyPress
		' KeyAscii is changed step by step and written back at the end. A value of 0 at the end
		' means the key is dropped.
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter (13) is set to 0 before the filter below runs, so it moves focus to
		' PannaVerknM11Txt without showing the warning and without reaching the box.
		If KeyAscii = 13 Then
			KeyAscii = 0
			PannaVerknM11Txt.Focus()
		End If
		' A period (46) becomes a comma (44) and is written back as a comma, so both keys put the
		' same decimal separator into the box.
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' And binds tighter than Or, so this rejects codes above 57, codes below 44 other than
		' Backspace (8), and the slash (47). The final And KeyAscii <> 0 keeps an Enter already
		' set to 0 from showing the warning. For example, 'a' (97) is rejected with the message,
		' while '7' (55), ',' (44) and Backspace pass.
		If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' The minus sign (45) gets past the filter because it lies between 44 and 57, so it is
		' dropped here without a message, which means a negative value cannot be typed.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			' Handled = True stops the box from inserting anything for a dropped key.
			eventArgs.Handled = True
		End If
        ' Writing the code back is what makes the period-to-comma change reach the box. For
        ' dropped keys the character is Chr(0), but Handled already keeps it out.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
    Private Sub PannaVerknM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM10Txt.Leave
        ' Accepts 20 to 100 inclusive. For example, 15 or 120 triggers the warning and restores
        ' the old text, while 87.5 is stored.
        If StringsHelper.ToDoubleSafe(PannaVerknM10Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM10Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores the box from PannaVerknM(9), so a refused entry leaves both the array and
            ' the visible text at their earlier value.
            PannaVerknM10Txt.Text = StringsHelper.Format(PannaVerknM(9), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 9 belongs to PannaVerknM10Txt; each box stores at its number minus one.
            PannaVerknM(9) = CDbl(PannaVerknM10Txt.Text)
        End If
    End Sub
	
	'PannaVerknM11Txt
	Private Sub PannaVerknM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM11Txt.Enter
		' Same select-all as the other boxes, so retyping replaces the value rather than appending
		' to it.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter moves on to PannaVerknM12Txt and is then dropped by the Handled step below.
		If KeyAscii = 13 Then
			KeyAscii = 0
			PannaVerknM12Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same filter as every box: only digits, the comma, a period (already turned into a comma)
		' and Backspace reach the text.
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
	
    Private Sub PannaVerknM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM11Txt.Leave
        ' Same 20 to 100 inclusive bounds as the other PannaVerknM boxes; a value of 19.9 is
        ' refused.
        If StringsHelper.ToDoubleSafe(PannaVerknM11Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM11Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' A refused entry shows PannaVerknM(10) again, formatted with one or two decimals.
            PannaVerknM11Txt.Text = StringsHelper.Format(PannaVerknM(10), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 10 is updated only on an accepted value.
            PannaVerknM(10) = CDbl(PannaVerknM11Txt.Text)
        End If
    End Sub
	
	'PannaVerknM12Txt
	Private Sub PannaVerknM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM12Txt.Enter
		' Selects the whole text on entry so that typing overwrites it.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter in this last PannaVerknM box jumps to VVKorr1Txt, which carries the focus chain
		' over into the VVKorr boxes.
		If KeyAscii = 13 Then
			KeyAscii = 0
			VVKorr1Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' The warning box opens for each rejected key, including slash and letters, before the key
		' is dropped.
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
	
    Private Sub PannaVerknM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM12Txt.Leave
        ' Refuses anything outside 20 to 100; both 20 and 100 themselves are accepted.
        If StringsHelper.ToDoubleSafe(PannaVerknM12Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM12Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' PannaVerknM(11) is the last slot of the PannaVerknM set, and its stored value is
            ' what reappears after a refused entry.
            PannaVerknM12Txt.Text = StringsHelper.Format(PannaVerknM(11), "# ##0.0#")
            Exit Sub
        Else
            ' Stores the accepted text in slot 11 of PannaVerknM.
            PannaVerknM(11) = CDbl(PannaVerknM12Txt.Text)
        End If
    End Sub
	
	'PannaverknM1Txt
	Private Sub PannaverknM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaverknM1Txt.Enter
		' Select-all on entry; the keystrokes go to whichever window has focus when they are
		' processed.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaverknM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaverknM1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter moves focus to PannaVerknM2Txt, continuing the chain that starts at this box.
		If KeyAscii = 13 Then
			KeyAscii = 0
			PannaVerknM2Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Codes 48 to 57 are the digits; everything else except comma, Backspace and the minus
		' sign is refused with a warning.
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
	
    Private Sub PannaverknM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaverknM1Txt.Leave

        ' The first PannaVerknM box uses the same 20 to 100 bounds as the rest.
        If StringsHelper.ToDoubleSafe(PannaverknM1Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaverknM1Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' On refusal the text comes back from PannaVerknM(0) rather than being cleared.
            PannaverknM1Txt.Text = StringsHelper.Format(PannaVerknM(0), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 0 holds the value from PannaverknM1Txt.
            PannaVerknM(0) = CDbl(PannaverknM1Txt.Text)
        End If

    End Sub
	
	'PannaVerknM2Txt
	Private Sub PannaVerknM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM2Txt.Enter
		' Select-all on entry, as for every box on the form.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM3Txt.
			PannaVerknM3Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' For example, '/' (47) is refused here even though it lies inside the 44 to 57 band.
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
	
    Private Sub PannaVerknM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM2Txt.Leave
        ' Accepts 20 to 100 inclusive; for example, 5 is refused.
        If StringsHelper.ToDoubleSafe(PannaVerknM2Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM2Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Puts back PannaVerknM(1) when the typed value is out of range.
            PannaVerknM2Txt.Text = StringsHelper.Format(PannaVerknM(1), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 1 is written only when the check passes.
            PannaVerknM(1) = CDbl(PannaVerknM2Txt.Text)
        End If
    End Sub
	
	'PannaVerknM3Txt
	Private Sub PannaVerknM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM3Txt.Enter
		' Select-all on entry so the value can be overwritten in one go.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM4Txt.
			PannaVerknM4Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Backspace (8) is the only code below 44 that gets through, so deleting still works.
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
	
    Private Sub PannaVerknM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM3Txt.Leave
        ' Same range of 20 to 100 for this box.
        If StringsHelper.ToDoubleSafe(PannaVerknM3Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM3Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' PannaVerknM(2) supplies the restored text.
            PannaVerknM3Txt.Text = StringsHelper.Format(PannaVerknM(2), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 2 receives the accepted value.
            PannaVerknM(2) = CDbl(PannaVerknM3Txt.Text)
        End If
    End Sub
	
	'PannaVerknM4Txt
	Private Sub PannaVerknM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM4Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM5Txt.
			PannaVerknM5Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Any key above '9' (57), such as a letter, triggers the warning and is dropped.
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
	
    Private Sub PannaVerknM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM4Txt.Leave
        ' A value of 100.5 fails the upper bound and is restored.
        If StringsHelper.ToDoubleSafe(PannaVerknM4Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM4Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(3).
            PannaVerknM4Txt.Text = StringsHelper.Format(PannaVerknM(3), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 3 holds this box's value.
            PannaVerknM(3) = CDbl(PannaVerknM4Txt.Text)
        End If
    End Sub
	
	'PannaVerknM5Txt
	Private Sub PannaVerknM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM5Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM6Txt.
			PannaVerknM6Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same filter; a period has already become a comma before this test runs.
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
	
    Private Sub PannaVerknM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM5Txt.Leave
        ' Same 20 to 100 check for this box.
        If StringsHelper.ToDoubleSafe(PannaVerknM5Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM5Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(4).
            PannaVerknM5Txt.Text = StringsHelper.Format(PannaVerknM(4), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 4 is updated on acceptance.
            PannaVerknM(4) = CDbl(PannaVerknM5Txt.Text)

        End If
    End Sub
	
	'PannaVerknM6Txt
	Private Sub PannaVerknM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM6Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM7Txt.
			PannaVerknM7Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub PannaVerknM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM6Txt.Leave
        ' Refuses values outside 20 to 100.
        If StringsHelper.ToDoubleSafe(PannaVerknM6Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM6Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(5).
            PannaVerknM6Txt.Text = StringsHelper.Format(PannaVerknM(5), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 5 is updated on acceptance.
            PannaVerknM(5) = CDbl(PannaVerknM6Txt.Text)
        End If

    End Sub
	
	'PannaVerknM7Txt
	Private Sub PannaVerknM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM7Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM8Txt.
			PannaVerknM8Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub PannaVerknM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM7Txt.Leave
        ' Refuses values outside 20 to 100.
        If StringsHelper.ToDoubleSafe(PannaVerknM7Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM7Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(6).
            PannaVerknM7Txt.Text = StringsHelper.Format(PannaVerknM(6), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 6 is updated on acceptance.
            PannaVerknM(6) = CDbl(PannaVerknM7Txt.Text)
        End If
    End Sub
	
	'PannaVerknM8Txt
	Private Sub PannaVerknM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM8Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM9Txt.
			PannaVerknM9Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub PannaVerknM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM8Txt.Leave
        ' Refuses values outside 20 to 100.
        If StringsHelper.ToDoubleSafe(PannaVerknM8Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM8Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(7).
            PannaVerknM8Txt.Text = StringsHelper.Format(PannaVerknM(7), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 7 is updated on acceptance.
            PannaVerknM(7) = CDbl(PannaVerknM8Txt.Text)
        End If
    End Sub
	
	'PannaVerknM9Txt
	Private Sub PannaVerknM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM9Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub PannaVerknM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVerknM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to PannaVerknM10Txt.
			PannaVerknM10Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub PannaVerknM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVerknM9Txt.Leave
        ' Refuses values outside 20 to 100.
        If StringsHelper.ToDoubleSafe(PannaVerknM9Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(PannaVerknM9Txt.Text) < 20 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores from PannaVerknM(8).
            PannaVerknM9Txt.Text = StringsHelper.Format(PannaVerknM(8), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 8 is updated on acceptance.
            PannaVerknM(8) = CDbl(PannaVerknM9Txt.Text)
        End If
    End Sub
	
	'VVKorr10Txt
	Private Sub VVKorr10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr10Txt.Enter
		' Select-all on entry, the same as in the PannaVerknM boxes.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr11Txt.
			VVKorr11Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' The VVKorr boxes use the same key filter, so a percentage such as 8,5 can be typed with
		' either a period or a comma.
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
	
    Private Sub VVKorr10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr10Txt.Leave
        ' The VVKorr boxes accept 1 to 100 inclusive, a lower floor than the 20 used for
        ' PannaVerknM. For example, 0.5 is refused and 8.3 is accepted.
        If StringsHelper.ToDoubleSafe(VVKorr10Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr10Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' A refused entry restores VVKorr(9) and returns before the total is rebuilt, so VVSum
            ' and its label keep their earlier values.
            VVKorr10Txt.Text = StringsHelper.Format(VVKorr(9), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 9 is stored first; the total below is then read from all twelve boxes.
            VVKorr(9) = CDbl(VVKorr10Txt.Text)
            ' The total is rebuilt only after an accepted value. For example, eleven boxes at 8.3
            ' plus this one changed to 10 gives 101.3.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' The label shows the new total right away, while Command1 later checks the same VVSum
            ' against 95 to 105.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub

	'VVKorr11Txt
	Private Sub VVKorr11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr11Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr12Txt.
			VVKorr12Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr11Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr11Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr11Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(10) and leaves the total unchanged.
            VVKorr11Txt.Text = StringsHelper.Format(VVKorr(10), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 10 is stored, and then the total is rebuilt from all twelve boxes.
            VVKorr(10) = CDbl(VVKorr11Txt.Text)
            ' Reads every box, so a value in another box that was refused and restored is counted
            ' as its restored text.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Shows the refreshed total with " %" appended.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr12Txt
	Private Sub VVKorr12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr12Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter in the last VVKorr box moves focus to Command1, ending the chain.
			Command1.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr12Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr12Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr12Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(11) and leaves the total unchanged.
            VVKorr12Txt.Text = StringsHelper.Format(VVKorr(11), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 11 is the last VVKorr slot.
            VVKorr(11) = CDbl(VVKorr12Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr1Txt
	Private Sub VVKorr1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr1Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr2Txt.
			VVKorr2Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr1Txt.Leave
        ' Accepts 1 to 100 inclusive; for example, 0 is refused.
        If StringsHelper.ToDoubleSafe(VVKorr1Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr1Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(0) and leaves the total unchanged.
            VVKorr1Txt.Text = StringsHelper.Format(VVKorr(0), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 0 holds this box's value.
            VVKorr(0) = CDbl(VVKorr1Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr2Txt
	Private Sub VVKorr2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr2Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr3Txt.
			VVKorr3Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr2Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr2Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr2Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(1) and leaves the total unchanged.
            VVKorr2Txt.Text = StringsHelper.Format(VVKorr(1), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 1 holds this box's value.
            VVKorr(1) = CDbl(VVKorr2Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr3Txt
	Private Sub VVKorr3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr3Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr4Txt.
			VVKorr4Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr3Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr3Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr3Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(2) and leaves the total unchanged.
            VVKorr3Txt.Text = StringsHelper.Format(VVKorr(2), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 2 holds this box's value.
            VVKorr(2) = CDbl(VVKorr3Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr4Txt
	Private Sub VVKorr4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr4Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr5Txt.
			VVKorr5Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr4Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr4Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr4Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(3) and leaves the total unchanged.
            VVKorr4Txt.Text = StringsHelper.Format(VVKorr(3), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 3 holds this box's value.
            VVKorr(3) = CDbl(VVKorr4Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr5Txt
	Private Sub VVKorr5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr5Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr6Txt.
			VVKorr6Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr5Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr5Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr5Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(4) and leaves the total unchanged.
            VVKorr5Txt.Text = StringsHelper.Format(VVKorr(4), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 4 holds this box's value.
            VVKorr(4) = CDbl(VVKorr5Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr6Txt
	Private Sub VVKorr6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr6Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr7Txt.
			VVKorr7Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr6Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr6Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr6Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(5) and leaves the total unchanged.
            VVKorr6Txt.Text = StringsHelper.Format(VVKorr(5), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 5 holds this box's value.
            VVKorr(5) = CDbl(VVKorr6Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr7Txt
	Private Sub VVKorr7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr7Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr8Txt.
			VVKorr8Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr7Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr7Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr7Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(6) and leaves the total unchanged.
            VVKorr7Txt.Text = StringsHelper.Format(VVKorr(6), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 6 holds this box's value.
            VVKorr(6) = CDbl(VVKorr7Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)
            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr8Txt
	Private Sub VVKorr8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr8Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr9Txt.
			VVKorr9Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr8Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr8Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr8Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(7) and leaves the total unchanged.
            VVKorr8Txt.Text = StringsHelper.Format(VVKorr(7), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 7 holds this box's value.
            VVKorr(7) = CDbl(VVKorr8Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub
	
	'VVKorr9Txt
	Private Sub VVKorr9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr9Txt.Enter
		' Select-all on entry.
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	Private Sub VVKorr9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVKorr9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			' Enter moves on to VVKorr10Txt.
			VVKorr10Txt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' Same key filter as every other box.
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
	
    Private Sub VVKorr9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVKorr9Txt.Leave
        ' Accepts 1 to 100 inclusive.
        If StringsHelper.ToDoubleSafe(VVKorr9Txt.Text) > 100 Or StringsHelper.ToDoubleSafe(VVKorr9Txt.Text) < 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Restores VVKorr(8) and leaves the total unchanged.
            VVKorr9Txt.Text = StringsHelper.Format(VVKorr(8), "# ##0.0#")
            Exit Sub
        Else
            ' Slot 8 holds this box's value.
            VVKorr(8) = CDbl(VVKorr9Txt.Text)
            ' Rebuilds the total from the twelve boxes.
            VVSum = CDbl(VVKorr1Txt.Text) + CDbl(VVKorr2Txt.Text) + CDbl(VVKorr3Txt.Text) + CDbl(VVKorr4Txt.Text)
            VVSum = VVSum + CDbl(VVKorr5Txt.Text) + CDbl(VVKorr6Txt.Text) + CDbl(VVKorr7Txt.Text) + CDbl(VVKorr8Txt.Text)
            VVSum = VVSum + CDbl(VVKorr9Txt.Text) + CDbl(VVKorr10Txt.Text) + CDbl(VVKorr11Txt.Text) + CDbl(VVKorr12Txt.Text)

            ' Refreshes the total label.
            VVSumTxt.Text = StringsHelper.Format(VVSum, "# ##0.0#") & " %"
        End If
    End Sub

    ''' <summary>
    ''' Load does no work; the total first appears when Panna_Activated runs.
    ''' </summary>
    Private Sub Panna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Does nothing per keystroke; the total changes only on Leave or activation.
    ''' </summary>
    Private Sub VVKorr2Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VVKorr2Txt.TextChanged

    End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged

    End Sub

    ''' <summary>
    ''' Does nothing per keystroke; the total changes only on Leave or activation.
    ''' </summary>
    Private Sub VVKorr1Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VVKorr1Txt.TextChanged

    End Sub

    ''' <summary>
    ''' Does nothing per keystroke; PannaVerknM(0) changes only on Leave.
    ''' </summary>
    Private Sub PannaverknM1Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PannaverknM1Txt.TextChanged

    End Sub

    ''' <summary>
    ''' Does nothing per keystroke; the total changes only on Leave or activation.
    ''' </summary>
    Private Sub VVKorr3Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VVKorr3Txt.TextChanged

    End Sub
End Class
