Option Strict Off
Option Explicit On

Imports Artinsoft.VB6.Utils

Partial Friend Class Varmepump
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Digit filter for EM11Txt. Enter sets KeyAscii to 0 before the filter, so it moves on to
	''' EM12Txt without a warning.
	''' </summary>
	Private Sub EM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM12Txt.Focus()
		End If
		
		' This runs before the filter so that a point, for example from the numeric keypad, goes
		' in as a comma. The ChrW write-back at the end puts the comma into the box.
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		' Only digits, comma, minus and backspace (8) get through. Ctrl shortcuts such as paste
		' arrive as codes below 44, so they are refused with the warning. A point has already
		' become a comma and Enter is already 0, so neither one shows the message.
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            ' The minus sign gets past the filter above and is dropped here without a message, so
            ' a negative number cannot be typed into the box.
            KeyAscii = 0
        End If

        ' Every key set to 0 above is swallowed here. A kept or remapped key goes in only while
        ' Handled stays False.
        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' With EgnaOpt checked, the typed figure is stored and flagged as the user's own. Otherwise
	''' the box is overwritten with the computed value, so anything typed is lost on leaving. Box
	''' EMnTxt always maps to EM(n - 1), here EM(10).
	''' </summary>
	Private Sub EM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM11Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM11Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(10) = CDbl(EM11Txt.Text)
            ' The flag stays True from here on; in the code shown only Load clears it.
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM11Txt.Text = StringsHelper.Format(EM(10), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM12Txt.Enter
        ' Home followed by Shift+End selects the whole value, so the first key typed replaces it.
        ' SendKeys goes to the active window, so the two calls must stay in this order.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress; Enter moves on to COPVVTxt.
	''' </summary>
	Private Sub EM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			COPVVTxt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(11).
	''' </summary>
	Private Sub EM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM12Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM12Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(11) = CDbl(EM12Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM12Txt.Text = StringsHelper.Format(EM(11), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM1Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress; EVVTxt leads here and Enter moves on to EM2Txt.
	''' </summary>
	Private Sub EM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM2Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(0).
	''' </summary>
	Private Sub EM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM1Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM1Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(0) = CDbl(EM1Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM1Txt.Text = StringsHelper.Format(EM(0), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM2Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM3Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(1).
	''' </summary>
	Private Sub EM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM2Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM2Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(1) = CDbl(EM2Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM2Txt.Text = StringsHelper.Format(EM(1), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM3Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM4Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(2).
	''' </summary>
	Private Sub EM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM3Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM3Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(2) = CDbl(EM3Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM3Txt.Text = StringsHelper.Format(EM(2), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM4Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM5Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(3).
	''' </summary>
	Private Sub EM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM4Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM4Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(3) = CDbl(EM4Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM4Txt.Text = StringsHelper.Format(EM(3), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM5Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM6Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(4).
	''' </summary>
	Private Sub EM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM5Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM5Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(4) = CDbl(EM5Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM5Txt.Text = StringsHelper.Format(EM(4), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM6Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM7Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(5).
	''' </summary>
	Private Sub EM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM6Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM6Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(5) = CDbl(EM6Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM6Txt.Text = StringsHelper.Format(EM(5), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM7Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM8Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(6).
	''' </summary>
	Private Sub EM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM7Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM7Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(6) = CDbl(EM7Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM7Txt.Text = StringsHelper.Format(EM(6), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM8Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM9Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(7).
	''' </summary>
	Private Sub EM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM8Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM8Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(7) = CDbl(EM8Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM8Txt.Text = StringsHelper.Format(EM(7), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM9Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress.
	''' </summary>
	Private Sub EM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM10Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rule as EM11Txt_Leave, for EM(8).
	''' </summary>
	Private Sub EM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM9Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM9Txt.Text) Then
            ' Om användaren anger egna värden.
            EM(8) = CDbl(EM9Txt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EM9Txt.Text = StringsHelper.Format(EM(8), "# ##0.0#")
        End If
	End Sub
	
	Private Sub EVVTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EVVTxt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as EM11Txt_KeyPress; Enter starts the monthly chain at EM1Txt.
	''' </summary>
	Private Sub EVVTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EVVTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			EM1Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			'Avdelare , är decimaltecken i svenskan
			KeyAscii = 44
		End If
		
		If ((KeyAscii > 57) Or ((KeyAscii < 44) And KeyAscii <> 8) Or KeyAscii = 47) And KeyAscii <> 0 Then
			KeyAscii = 0
			' Viktigt att inte skriva ut felaktig indata i klartext då en
			' automatisk ändring av indata då kan ske. vilket innebär att
			' rättningarna underkänns.
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If

        ' Vill inte ha negativa tal.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = ChrW(KeyAscii)
	End Sub
	
	''' <summary>
	''' Yearly counterpart of the EM boxes. In computed mode it shows EAr instead of the monthly
	''' values.
	''' </summary>
	Private Sub EVVTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EVVTxt.Leave
		Dim I As Integer
		' Ej samma som sista i array.
        If EgnaOpt.Checked = True And IsNumeric(EVVTxt.Text) Then
            ' Om användaren anger egna värden.
            For I = 1 To 12
                EVVM(I - 1) = CDbl(EVVTxt.Text)
            Next I
            EAr = CDbl(EVVTxt.Text)
            EgnavardenFlagga = True
        Else
            ' Om behovscalc matar in värdena.
            EVVTxt.Text = StringsHelper.Format(EAr, "# ##0.0#")
        End If
	End Sub

	''' <summary>
	''' Makes computed values the starting mode.
	''' </summary>
	Private Sub Form_Initialize()
		BerOpt.Checked = True
	End Sub
	
	Private Sub Varmepump_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Forstagangen = 0
		' False again when the form loads anew after being closed; see the end of Load.
		mFormVarmepumpLoaded = False
		
		' Reversibel. VS, KB, VV.
		Korrfaktor(0, 0) = 4.6 ' 35/50
		Korrfaktor(1, 0) = 4.6 ' 35/60
		Korrfaktor(2, 0) = 4.64 ' 45 / 55
		Korrfaktor(3, 0) = 3.5 ' 55/ 60
		Korrfaktor(4, 0) = 4.62 ' Swegon
		Korrfaktor(5, 0) = 3.85  ' NIBE 1001
		' Närvärme
		Korrfaktor(0, 1) = 6.83 ' 35/50
		Korrfaktor(1, 1) = 6.83 ' 35/60
		Korrfaktor(2, 1) = 6 ' 45 / 55
		Korrfaktor(3, 1) = 5.78 ' 55/ 60
		Korrfaktor(4, 1) = 6  ' Swegon
		Korrfaktor(5, 1) = 5 ' NIBE 1001
		' Frånluftvärmepump.
		Korrfaktor(0, 2) = 8.95 ' 35/50
		Korrfaktor(1, 2) = 8.95 ' 35/60
		Korrfaktor(2, 2) = 5.8 ' 45 / 55
		Korrfaktor(3, 2) = 6.58 ' 55/ 60
		Korrfaktor(4, 2) = 7.29  ' Swegon
		Korrfaktor(5, 2) = 5.8 ' NIBE 1001
		' Designeffekt Närvärme.
		Korrfaktor(0, 3) = 5.63 ' 35/50
		Korrfaktor(1, 3) = 6.1 ' 35/60
		Korrfaktor(2, 3) = 4.93 ' 45 / 55
		Korrfaktor(3, 3) = 5.16 ' 55/ 60
		Korrfaktor(4, 3) = 4.59  ' Swegon
		Korrfaktor(5, 3) = 5 ' NIBE 1001
		' Korrektionsfaktor Tappvarmvatten	
		' Reversibel. NIBE Fighter 1245-6P
		Korrfaktor(0, 4) = -0.8 ' 35/50
		Korrfaktor(1, 4) = -0.8 ' 35/60
		Korrfaktor(2, 4) = -1.43 ' 45 / 55
		Korrfaktor(3, 4) = -1.1 ' 55/ 60
		Korrfaktor(4, 4) = -0.95 ' 55/ 60
		Korrfaktor(5, 4) = -1.48 ' 55/ 60
		' Närvärme
		Korrfaktor(0, 5) = -1.89 ' 35/50
		Korrfaktor(1, 5) = -1.57 ' 35/60
		Korrfaktor(2, 5) = -2 ' 45 / 55
		Korrfaktor(3, 5) = -1.59 ' 55/ 60
		Korrfaktor(4, 5) = -1.5 ' 55/ 60
		Korrfaktor(5, 5) = -1.5 ' 55/ 60
		' Frånluftvärmepump.
		Korrfaktor(0, 6) = -1.26 ' 35/50
		Korrfaktor(1, 6) = -1.26 ' 35/60
		Korrfaktor(2, 6) = -1.64 ' 45 / 55
		Korrfaktor(3, 6) = -1.33 ' 55/ 60
		Korrfaktor(4, 6) = -1.06 ' 55/ 60
		Korrfaktor(5, 6) = -2 ' 55/ 60
		' Reversibel. VS, KB, VV BEREDA VP Förångartemp. +2/-3	NIBE 1001
		Korrfaktor(0, 7) = 1 ' 35/50
		Korrfaktor(1, 7) = 1 ' 35/60
		Korrfaktor(2, 7) = 1.34 ' 45 / 55
		Korrfaktor(3, 7) = 1 ' 55/ 60
		Korrfaktor(4, 7) = 0.1 ' 55/ 60
		Korrfaktor(5, 7) = 0.5 ' 55/ 60
		' Närvärme
		Korrfaktor(0, 8) = 2.33 ' 35/50
		Korrfaktor(1, 8) = 2.33 ' 35/60
		Korrfaktor(2, 8) = 1.6 ' 45 / 55
		Korrfaktor(3, 8) = 1.88 ' 55/ 60
		Korrfaktor(4, 8) = 1.6
		Korrfaktor(5, 8) = 1.5
		' Frånluftvärmepump.
		Korrfaktor(0, 9) = 1.15 ' 35/50
		Korrfaktor(1, 9) = 1.15 ' 35/60
		Korrfaktor(2, 9) = 0.72 ' 45 / 55
		Korrfaktor(3, 9) = 1.02 ' 55/ 60
		Korrfaktor(4, 9) = 0.81
		Korrfaktor(5, 9) = 0.8
		' Reversibel. VS, KB, VV BEREDA VP FTX-modul  NIBE 1001
		Korrfaktor(0, 10) = 1.9 ' 35/50
		Korrfaktor(1, 10) = 1.9 ' 35/60
		Korrfaktor(2, 10) = 1.8 ' 45 / 55
		Korrfaktor(3, 10) = 1.4 ' 55/ 60
		Korrfaktor(4, 10) = 2.2 ' 55/ 60
		Korrfaktor(5, 10) = 1.4 ' 55/ 60
		' Närvärme
		Korrfaktor(0, 11) = 0.67 ' 35/50
		Korrfaktor(1, 11) = 0.67 ' 35/60
		Korrfaktor(2, 11) = 1 ' 45 / 55
		Korrfaktor(3, 11) = 0.94 ' 55/ 60
		Korrfaktor(4, 11) = 1.1
		Korrfaktor(5, 11) = 0.65
		' Frånluftvärmepump.
		Korrfaktor(0, 12) = 1.59 ' 35/50
		Korrfaktor(1, 12) = 1.59 ' 35/60
		Korrfaktor(2, 12) = 1.83 ' 45 / 55
		Korrfaktor(3, 12) = 1.86 ' 55/ 60
		Korrfaktor(4, 12) = 2 ' 55/ 60
		Korrfaktor(5, 12) = 1.44 ' 55/ 60
		'*** VPTyp ***
		VPTyp(0, 0) = 5 'Jan
		VPTyp(0, 1) = 5 'Feb
		VPTyp(0, 2) = 5 'Mar
		VPTyp(0, 3) = 5 'Apr
		VPTyp(0, 4) = 7 'Maj
		VPTyp(0, 5) = 10 'Jun
		VPTyp(0, 6) = 12 'Jul
		VPTyp(0, 7) = 12 'Aug
		VPTyp(0, 8) = 10 'Sep
		VPTyp(0, 9) = 7 'Okt
		VPTyp(0, 10) = 5 'Nov
		VPTyp(0, 11) = 5 'Dec
		VPTyp(1, 0) = 1 'Jan
		VPTyp(1, 1) = 1 'Feb
		VPTyp(1, 2) = 1 'Mar
		VPTyp(1, 3) = 1 'Apr
		VPTyp(1, 4) = 6 'Maj
		VPTyp(1, 5) = 9 'Jun
		VPTyp(1, 6) = 11 'Jul
		VPTyp(1, 7) = 11 'Aug
		VPTyp(1, 8) = 9 'Sep
		VPTyp(1, 9) = 6 'Okt
		VPTyp(1, 10) = 1 'Nov
		VPTyp(1, 11) = 1 'Dec
		VPTyp(2, 0) = 0.2 'Jan
		VPTyp(2, 1) = 0.6 'Feb
		VPTyp(2, 2) = 0 'Mar
		VPTyp(2, 3) = 0.1 'Apr
		VPTyp(2, 4) = 2.8 'Maj
		VPTyp(2, 5) = 4.5 'Jun
		VPTyp(2, 6) = 4.9 'Jul
		VPTyp(2, 7) = 4.9 'Aug
		VPTyp(2, 8) = 3.5 'Sep
		VPTyp(2, 9) = 1.3 'Okt
		VPTyp(2, 10) = 0.2 'Nov
		VPTyp(2, 11) = 0.1 'Dec
		VPTyp(3, 0) = -2.5 'Jan
		VPTyp(3, 1) = -2 'Feb
		VPTyp(3, 2) = -2.7 'Mar
		VPTyp(3, 3) = -2.8 'Apr
		VPTyp(3, 4) = 0.7 'Maj
		VPTyp(3, 5) = 3.5 'Jun
		VPTyp(3, 6) = 4.1 'Jul
		VPTyp(3, 7) = 4.1 'Aug
		VPTyp(3, 8) = 1.8 'Sep
		VPTyp(3, 9) = -1.6 'Okt
		VPTyp(3, 10) = -2.5 'Nov
		VPTyp(3, 11) = -2.7 'Dec
		' Row 4 is all zeros for every month.
		VPTyp(4, 0) = 0 ' Jan
		VPTyp(4, 1) = 0 ' Feb
		VPTyp(4, 2) = 0 ' Mar
		VPTyp(4, 3) = 0 ' Apr
		VPTyp(4, 4) = 0 ' Maj
		VPTyp(4, 5) = 0 ' Jun
		VPTyp(4, 6) = 0 ' Jul
		VPTyp(4, 7) = 0 ' Aug
		VPTyp(4, 8) = 0 ' Sep
		VPTyp(4, 9) = 0 ' Okt
		VPTyp(4, 10) = 0 ' Nov
		VPTyp(4, 11) = 0 ' Dec
		
		VPQ2T2 = 0
		VPQ2T1 = 4
		VPQ1T2 = 7
		VPQ1T1 = 10
		
		KBX = 4
		' Load starts in computed mode. Only the Leave handlers set this flag to True.
		EgnavardenFlagga = False
		R134Opt.Checked = True
		KomptypScOpt.Checked = True
		R6040Opt.Checked = True
		KB4Opt.Checked = True
		VPForeOpt.Checked = True
		
		DeltaVS = 2
		DeltaKB = 5
		DeltaVV = 2
		ReturFast = 40
		FramlFast = 60
        ' FramlFast and its text box both start at 60. Change them together or the box will not
        ' match the value.
        FramlFastTxt.Text = "60"

        ' 10000 ms is a tick every 10 seconds, started only after the tables above are filled.
        Timer1.Interval = 10000
        Timer1.Enabled = True

        ' This is set last, so it becomes True only once the tables and defaults exist. Any
        ' CheckedChanged handler fired by the option assignments above runs while it is still
        ' False.
        mFormVarmepumpLoaded = True
    End Sub

	Sub IndataKompr1()

        ' BerOpt checked means computed values, so the boxes are shaded. Otherwise they turn white
        ' for the user's own figures.
        If BerOpt.Checked = True Then
            DoljQ1()
            DoljQ2()
            DoljE()
            DoljCOP()
            DoljRedu()
        Else
            VisaQ1()
            VisaQ2()
            VisaE()
            VisaCOP()
            VisaRedu()
        End If

    End Sub

    ''' <summary>
    ''' Neighbouring months alternate between Silver (192, 192, 192) and a lighter grey (224, 224,
    ''' 224), so the rows stand apart while the boxes show computed values.
    ''' </summary>
    Sub DoljQ1()
        ' Medan man matar in värden i denna ruta
        ' och om man klickar på "Automatiskt berenade värden"
        ' så lagras pumpens beräknade värden i denna,
        ' då visar rutan ett värde, som är grått.

        ' Maj
        Q1M1Txt.BackColor = System.Drawing.Color.Silver

        ' Jun
        Q1M2Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

        ' Jul
        Q1M3Txt.BackColor = System.Drawing.Color.Silver

        ' Aug
        Q1M4Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

        ' Sep
        Q1M5Txt.BackColor = System.Drawing.Color.Silver

        ' Okt
        Q1M6Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

        ' Nov
        Q1M7Txt.BackColor = System.Drawing.Color.Silver

        ' Dec
        Q1M8Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

        ' Jan
        Q1M9Txt.BackColor = System.Drawing.Color.Silver

        ' Feb
        Q1M10Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

        ' Mar
        Q1M11Txt.BackColor = System.Drawing.Color.Silver

        ' Apr
        Q1M12Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

    End Sub

    ''' <summary>
    ''' Runs when BerOpt is not checked and makes every Q1 box the system window colour.
    ''' </summary>
    Sub VisaQ1()
        ' visar pumpens beräknade värden (vita rutor).

        ' Maj
        Q1M1Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jun
        Q1M2Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jul
        Q1M3Txt.BackColor = System.Drawing.SystemColors.Window

        ' Aug
        Q1M4Txt.BackColor = System.Drawing.SystemColors.Window

        ' Sep
        Q1M5Txt.BackColor = System.Drawing.SystemColors.Window

        ' Okt
        Q1M6Txt.BackColor = System.Drawing.SystemColors.Window

        ' Nov
        Q1M7Txt.BackColor = System.Drawing.SystemColors.Window

        ' Dec
        Q1M8Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jan
        Q1M9Txt.BackColor = System.Drawing.SystemColors.Window

        ' Feb
        Q1M10Txt.BackColor = System.Drawing.SystemColors.Window

        ' Mar
        Q1M11Txt.BackColor = System.Drawing.SystemColors.Window

        ' Apr
        Q1M12Txt.BackColor = System.Drawing.SystemColors.Window

    End Sub

    ''' <summary>
    ''' Same as VisaQ1 for the Q2 boxes.
    ''' </summary>
    Sub VisaQ2()

        ' visar pumpens beräknade värden (vita rutor).

        ' Maj
        Q2M1Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jun
        Q2M2Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jul
        Q2M3Txt.BackColor = System.Drawing.SystemColors.Window

        ' Aug
        Q2M4Txt.BackColor = System.Drawing.SystemColors.Window

        ' Sep
        Q2M5Txt.BackColor = System.Drawing.SystemColors.Window

        ' Okt
        Q2M6Txt.BackColor = System.Drawing.SystemColors.Window

        ' Nov
        Q2M7Txt.BackColor = System.Drawing.SystemColors.Window

        ' Dec
        Q2M8Txt.BackColor = System.Drawing.SystemColors.Window

        ' Jan
        Q2M9Txt.BackColor = System.Drawing.SystemColors.Window

        ' Feb
        Q2M10Txt.BackColor = System.Drawing.SystemColors.Window

        ' Mar
        Q2M11Txt.BackColor = System.Drawing.SystemColors.Window

        ' Apr
        Q2M12Txt.BackColor = System.Drawing.SystemColors.Window
    End Sub

End Class
