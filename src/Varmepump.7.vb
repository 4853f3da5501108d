' Event handlers for part of the Varmepump form. Three option buttons pick a calculation case and
' call Prestanda. FramlFastTxt feeds the shared FramlFast and ReturFast fields, and ten TidRedu
' text boxes edit entries of the shared VPtimKorr array. Each text box runs the same cycle: Enter
' selects all its text, KeyPress filters keys and moves focus on Return, and Leave checks the text
' and writes it to the shared state. The TidRedu boxes take typing only while EgnaOpt is checked;
' each box's number minus one gives its VPtimKorr index, so M1 to M7 use 0 to 6 and M10 to M12 use
' 9 to 11.
Option Strict Off
Option Explicit On

Imports Artinsoft.VB6.Utils

Partial Friend Class Varmepump
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' CheckedChanged fires both on the button losing its check and on the one gaining it, so the
	''' work below runs only for the newly checked button.
	''' </summary>
	Private Sub R7045Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R7045Opt.CheckedChanged
        ' eventSender is typed Object, so reading Checked relies on late binding, which Option
        ' Strict Off allows.
        If eventSender.Checked Then
            
            ' While the designer code builds the form, setting the initial check raises this
            ' event; leaving here stops Prestanda from running before the other controls and
            ' fields are ready.
            If Me.isInitializingComponent Then
                Exit Sub
            End If

            ' The fixed flow temperature box is shown only for the TestOpt case, so choosing this
            ' case hides it.
            FramlFastTxt.Visible = False
            ' The chosen case is recalculated right away, so the figures shown follow the checked
            ' option.
            Call Prestanda()
		End If
	End Sub
	
	
	''' <summary>
	''' Same pattern as R7045Opt: runs only for the newly checked button and never during form
	''' setup.
	''' </summary>
	Private Sub R8060Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R8060Opt.CheckedChanged
        If eventSender.Checked Then
            
            If Me.isInitializingComponent Then
                Exit Sub
            End If

            ' Hides the fixed flow temperature box, as every case except TestOpt does.
            FramlFastTxt.Visible = False
            Call Prestanda()
		End If
	End Sub
	
	
	''' <summary>
	''' The only case that uses a user-given flow temperature, held in FramlFast by
	''' FramlFastTxt_Leave.
	''' </summary>
	Private Sub TestOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestOpt.CheckedChanged
        If eventSender.Checked Then
            
            If Me.isInitializingComponent Then
                Exit Sub
            End If

            ' The box is shown before Prestanda runs so the user can adjust the value that feeds
            ' FramlFast; the value already in FramlFast is the one used now.
            FramlFastTxt.Visible = True
            Call Prestanda()
		End If
	End Sub
	
	''' <summary>
	''' Selects the whole text when the box gets focus, so the first typed digit replaces the old
	''' value instead of adding to it.
	''' </summary>
	Private Sub FramlFastTxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FramlFastTxt.Enter
		' SendKeys queues the keys to the focused control: Home moves the caret to the start, then
		' Shift+End selects up to the end.
		Call System.Windows.Forms.SendKeys.Send("{Home}")
		Call System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Filters keystrokes so only digits, a decimal comma and backspace reach the box; a key is
	''' blocked by turning its code into 0.
	''' </summary>
	Private Sub FramlFastTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FramlFastTxt.KeyPress
		' Works on the character code as an Integer so the checks below can compare and rewrite it
		' before it goes back into e.KeyChar.
		Dim KeyAscii As Integer = Asc(e.KeyChar)
		' Return (13) is swallowed and focus moves on to KB1Opt, which fires this box's Leave
		' handler and stores the value.
		If KeyAscii = 13 Then
			KeyAscii = 0
			KB1Opt.Focus()
		End If
		' A period (46) is rewritten as a comma (44), so both keys give the comma decimal
		' separator that IsNumeric and CDbl accept under a culture that uses a comma.
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' And binds tighter than Or, so this rejects codes above 57, codes below 44 other than 0
		' and backspace (8), and the slash (47). For example, 'a' (97) is blocked with a warning,
		' '5' (53) passes and a swallowed Return (now 0) passes silently.
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		' The minus sign (45) gets through the range check above, so it is dropped here without a
		' message; negative values cannot be typed.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		' Handled stops the TextBox from inserting the character, which is how a code of 0 means
		' "no key".
		If KeyAscii = 0 Then
			e.Handled = True
		End If
		' Writes back the possibly rewritten code, so a period reaches the box as a comma.
		e.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Commits the fixed flow temperature to FramlFast and derives ReturFast whenever focus leaves
	''' the box.
	''' </summary>
	Private Sub FramlFastTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FramlFastTxt.Leave
		' An empty or non-numeric box becomes 60, so CDbl below has a number to convert.
		If Not IsNumeric(FramlFastTxt.Text) Then
			FramlFastTxt.Text = 60 'Gn temperatur värme
		End If
		
		
		' Values outside 20 to 80 only raise a warning; the value is still stored below, so an
		' extreme entry such as 95 is accepted once the message is closed.
		If CDbl(FramlFastTxt.Text) > 80 Or CDbl(FramlFastTxt.Text) < 20 Then
			MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		Else
		End If
		
		
		
		' FramlFast is read by other code on the form, so it changes only here, on leaving the
		' box, not on each keystroke.
		FramlFast = CDbl(FramlFastTxt.Text)
		' The return temperature is always 20 below the flow temperature: 55 in the box gives
		' ReturFast 35, and the default 60 gives 40.
		ReturFast = FramlFast - 20
		
		
		
	End Sub
	''' <summary>
	''' Selects all text on entry so typing replaces the shown factor, like the other boxes on this
	''' form.
	''' </summary>
	Private Sub TidReduM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM10Txt.Enter
		Call System.Windows.Forms.SendKeys.Send("{Home}")
		Call System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Handles the box for VPtimKorr index 9. It accepts typing only while own values are chosen
	''' and otherwise restores the stored value.
	''' </summary>
	Private Sub TidReduM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM10Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        ' With EgnaOpt checked the user may type; this branch applies the same digit, comma and
        ' backspace filter as FramlFastTxt.
        If EgnaOpt.Checked = True Then

            ' Return is swallowed and focus moves to TidReduM11Txt, so Return steps through the
            ' boxes M10, M11, M12 in order.
            If KeyAscii = 13 Then
                KeyAscii = 0
                TidReduM11Txt.Focus()
            End If
            ' A period becomes a comma, so the text matches the decimal separator that IsNumeric
            ' and CDbl read in Leave.
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            ' The outer And excludes 0, so a Return already turned into 0 above never triggers the
            ' warning; backspace (8), the comma and the digits 48 to 57 pass.
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Minus passes the range check, so it is removed here; factors cannot be typed
            ' negative.
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            ' When the values are computed automatically, any key is refused and the user is told
            ' to choose own values first; Msg holds the button pressed.
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' Puts the stored factor back, so a key pressed in automatic mode leaves the text
            ' showing VPtimKorr(9), with two required decimals and an optional third.
            TidReduM10Txt.Text = StringsHelper.Format(VPtimKorr(9), "# ##0.00#")
        End If

        ' A code of 0 covers every refused key from either branch, and Handled keeps it out of the
        ' box.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' Writes back the rewritten character, which matters for the period that became a comma.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(9) when the box loses focus.
    ''' </summary>
    Private Sub TidReduM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM10Txt.Leave
        If Not IsNumeric(TidReduM10Txt.Text) Then
            ' An empty or non-numeric box is stored as 0.
            TidReduM10Txt.Text = 0
        End If

        ' After the step above the text is numeric, so this compares the factor with its upper
        ' bound of 1; minus is blocked in KeyPress, so the lower bound of 0 is not checked here.
        If StringsHelper.ToDoubleSafe(TidReduM10Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' A value above 1, such as 1.5, is dropped and the box shows the last stored factor
            ' again, so VPtimKorr(9) keeps its old value.
            TidReduM10Txt.Text = StringsHelper.Format(VPtimKorr(9), "# ##0.00#")
        Else
            ' Values from 0 to 1 are stored as given, and an empty box is stored as 0.
            VPtimKorr(9) = CDbl(TidReduM10Txt.Text)
            ' Set on every in-range leave, whether or not the text was edited, so just passing
            ' through the box with Tab marks the values as the user's own.
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry, same as the other factor boxes.
    ''' </summary>
    Private Sub TidReduM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM11Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as TidReduM10Txt, for the box bound to VPtimKorr index 10.
    ''' </summary>
    Private Sub TidReduM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM11Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM12Txt, the next box in the chain.
                TidReduM12Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(10) again.
            TidReduM11Txt.Text = StringsHelper.Format(VPtimKorr(10), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' An empty or non-numeric box is set to 0 before the range check, as in the other TidRedu
    ''' boxes.
    ''' </summary>
    Private Sub TidReduM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM11Txt.Leave
        If Not IsNumeric(TidReduM11Txt.Text) Then
            TidReduM11Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM11Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM11Txt.Text = StringsHelper.Format(VPtimKorr(10), "# ##0.00#")
        Else
            ' Only values from 0 to 1 reach this point; they are written to VPtimKorr(10) and mark
            ' the values as the user's own.
            VPtimKorr(10) = CDbl(TidReduM11Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry so the first key typed replaces the value.
    ''' </summary>
    Private Sub TidReduM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM12Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as the other TidRedu boxes, for VPtimKorr index 11, the last box in the M10 to
    ''' M12 chain.
    ''' </summary>
    Private Sub TidReduM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM12Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return leaves the last box in this chain and moves focus to the knpVisaVPTabell
                ' button instead of another text box.
                knpVisaVPTabell.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(11) again.
            TidReduM12Txt.Text = StringsHelper.Format(VPtimKorr(11), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same check and commit as the other TidRedu boxes, writing to VPtimKorr index 11.
    ''' </summary>
    Private Sub TidReduM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM12Txt.Leave
        If Not IsNumeric(TidReduM12Txt.Text) Then
            TidReduM12Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM12Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM12Txt.Text = StringsHelper.Format(VPtimKorr(11), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(11) = CDbl(TidReduM12Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry so typing replaces the stored factor.
    ''' </summary>
    Private Sub TidReduM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM1Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Start of the second chain: this box edits VPtimKorr index 0 and passes Return on through M2
    ''' to M7.
    ''' </summary>
    Private Sub TidReduM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM1Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM2Txt, so the boxes M1 to M7 can be filled in
                ' without the mouse.
                TidReduM2Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(0) again.
            TidReduM1Txt.Text = StringsHelper.Format(VPtimKorr(0), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(0) on leaving; a value above 1 brings the
    ''' stored one back.
    ''' </summary>
    Private Sub TidReduM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM1Txt.Leave
        If Not IsNumeric(TidReduM1Txt.Text) Then
            TidReduM1Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM1Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM1Txt.Text = StringsHelper.Format(VPtimKorr(0), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(0) = CDbl(TidReduM1Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM2Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 1.
    ''' </summary>
    Private Sub TidReduM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM2Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM3Txt.
                TidReduM3Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(1) again.
            TidReduM2Txt.Text = StringsHelper.Format(VPtimKorr(1), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(1); text above 1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TidReduM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM2Txt.Leave
        If Not IsNumeric(TidReduM2Txt.Text) Then
            TidReduM2Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM2Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM2Txt.Text = StringsHelper.Format(VPtimKorr(1), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(1) = CDbl(TidReduM2Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM3Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 2.
    ''' </summary>
    Private Sub TidReduM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM3Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM4Txt.
                TidReduM4Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(2) again.
            TidReduM3Txt.Text = StringsHelper.Format(VPtimKorr(2), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(2); text above 1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TidReduM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM3Txt.Leave
        If Not IsNumeric(TidReduM3Txt.Text) Then
            TidReduM3Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM3Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM3Txt.Text = StringsHelper.Format(VPtimKorr(2), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(2) = CDbl(TidReduM3Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM4Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 3.
    ''' </summary>
    Private Sub TidReduM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM4Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM5Txt.
                TidReduM5Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(3) again.
            TidReduM4Txt.Text = StringsHelper.Format(VPtimKorr(3), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(3); text above 1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TidReduM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM4Txt.Leave
        If Not IsNumeric(TidReduM4Txt.Text) Then
            TidReduM4Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM4Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM4Txt.Text = StringsHelper.Format(VPtimKorr(3), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(3) = CDbl(TidReduM4Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM5Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 4.
    ''' </summary>
    Private Sub TidReduM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM5Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM6Txt.
                TidReduM6Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(4) again.
            TidReduM5Txt.Text = StringsHelper.Format(VPtimKorr(4), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(4); text above 1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TidReduM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM5Txt.Leave
        If Not IsNumeric(TidReduM5Txt.Text) Then
            TidReduM5Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM5Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM5Txt.Text = StringsHelper.Format(VPtimKorr(4), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(4) = CDbl(TidReduM5Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM6Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 5.
    ''' </summary>
    Private Sub TidReduM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM6Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM7Txt.
                TidReduM7Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(5) again.
            TidReduM6Txt.Text = StringsHelper.Format(VPtimKorr(5), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(5); text above 1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TidReduM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM6Txt.Leave
        If Not IsNumeric(TidReduM6Txt.Text) Then
            TidReduM6Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM6Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM6Txt.Text = StringsHelper.Format(VPtimKorr(5), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used.
            VPtimKorr(5) = CDbl(TidReduM6Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub TidReduM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM7Txt.Enter
        Call System.Windows.Forms.SendKeys.Send("{Home}")
        Call System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Key filter for the box bound to VPtimKorr index 6, the last box in the M1 to M7 chain.
    ''' </summary>
    Private Sub TidReduM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM7Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)


        If EgnaOpt.Checked = True Then

            If KeyAscii = 13 Then
                KeyAscii = 0
                ' Return moves focus to TidReduM8Txt, carrying the chain past this box.
                TidReduM8Txt.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = 44
            End If
            If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        Else
            Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            KeyAscii = 0
            ' In automatic mode the key is refused and the box shows VPtimKorr(6) again.
            TidReduM7Txt.Text = StringsHelper.Format(VPtimKorr(6), "# ##0.00#")
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks the factor and commits it to VPtimKorr(6); an entry of 0.75 is stored as is, while 2
    ''' is replaced by the stored value.
    ''' </summary>
    Private Sub TidReduM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM7Txt.Leave
        If Not IsNumeric(TidReduM7Txt.Text) Then
            TidReduM7Txt.Text = 0
        End If

        If StringsHelper.ToDoubleSafe(TidReduM7Txt.Text) > 1 Then
            Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM7Txt.Text = StringsHelper.Format(VPtimKorr(6), "# ##0.00#")
        Else
            ' Stores the accepted factor and marks own values as used, like every other TidRedu
            ' box on leave.
            VPtimKorr(6) = CDbl(TidReduM7Txt.Text)
            EgnavardenFlagga = True


        End If

    End Sub

End Class
