' Handles the heat pump form's reduction-factor boxes for two months, the pump-connection option
' buttons, and an advanced recalculation of monthly and annual output. Key presses are filtered
' only while EgnaOpt is checked; otherwise any key restores the computed value from VPtimKorr. On
' leaving a box, a value from 0 to 1 is written back into VPtimKorr and EgnavardenFlagga is set.
' Button1_Click fills the monthly arrays Q2M, EM, Q1M, COPM and VPVBUt, then the hot-water arrays
' and annual averages, and finally sets FlaggaAvancerat and calls VisaResultat.
Option Strict Off
Option Explicit On
Imports System.Math
Imports Artinsoft.VB6.Utils
Partial Friend Class Varmepump
	Inherits System.Windows.Forms.Form
	
	Private Sub TidReduM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM8Txt.Enter
		' Home followed by Shift+End selects the whole text, so the first typed digit replaces the
		' old value.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub TidReduM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM8Txt.KeyPress
		' Setting KeyAscii to 0 anywhere below suppresses the key through Handled at the end.
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If EgnaOpt.Checked = True Then 
			If KeyAscii = 13 Then
                KeyAscii = 0
                TidReduM9Txt.Focus()
			End If 
			
			' A typed period becomes a comma, so both keys enter the decimal separator.
			If KeyAscii = Asc(".") Then
				KeyAscii = Asc(",")
			End If 
			
			' And binds tighter than Or, so this rejects codes above '9', '/', and codes below ','
			' except backspace (8). For example, 'a' (97) and space (32) are rejected with a
			' message, while ',', '-', '.' and '0' to '9' pass this test.
			If (KeyAscii > Asc("9") Or KeyAscii < Asc(",") And KeyAscii <> 8 Or KeyAscii = Asc("/")) And KeyAscii <> 0 Then
				KeyAscii = 0
                System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
			End If 
			
			' Minus passes the test above, so it is removed here without a message and negative
			' values cannot be typed.
			If KeyAscii = Asc("-") Then
				KeyAscii = 0
			End If 
			
			
		Else 
			' With automatic values active, no key is accepted and the box is reset from
			' VPtimKorr(7).
			Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			KeyAscii = 0
            TidReduM8Txt.Text = StringsHelper.Format(VPtimKorr(7), "# ##0.00#")
		End If 
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	Private Sub TidReduM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM8Txt.Leave
		' An empty or non-numeric box counts as 0, which is then accepted as a valid factor.
		If Not IsNumeric(TidReduM8Txt.Text) Then TidReduM8Txt.Text = 0
		
		' Exactly 1 is accepted; anything larger restores the stored factor and leaves
		' VPtimKorr(7) unchanged.
		If StringsHelper.ToDoubleSafe(TidReduM8Txt.Text) > 1 Then
			Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM8Txt.Text = StringsHelper.Format(VPtimKorr(7), "# ##0.00#")
		Else 
			' Storing a typed factor marks the data set as containing own values through
			' EgnavardenFlagga.
			VPTimKorr(7) = CDbl(TidReduM8Txt.Text)
			EgnavardenFlagga = True
		End If 
	End Sub
	Private Sub TidReduM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM9Txt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub TidReduM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TidReduM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If EgnaOpt.Checked = True Then 
			If KeyAscii = 13 Then
                KeyAscii = 0
                ' Enter moves focus on to the next month's box, chaining data entry through the
                ' months.
                TidReduM10Txt.Focus()
			End If 
			
			If KeyAscii = Asc(".") Then
				KeyAscii = Asc(",")
			End If 
			
			If (KeyAscii > Asc("9") Or KeyAscii < Asc(",") And KeyAscii <> 8 Or KeyAscii = Asc("/")) And KeyAscii <> 0 Then
				KeyAscii = 0
                System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
			End If 
			
			If KeyAscii = Asc("-") Then
				KeyAscii = 0
			End If 
			
			
		Else 
			Msg = MessageBox.Show("Värdet beräknas automatiskt. Om ni vill ge eget värde måste ni markera egna värden.", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
			KeyAscii = 0
            TidReduM9Txt.Text = StringsHelper.Format(VPtimKorr(8), "# ##0.00#")
		End If 
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same rules as the M8 box, but for VPtimKorr(8).
	''' </summary>
	Private Sub TidReduM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidReduM9Txt.Leave
		If Not IsNumeric(TidReduM9Txt.Text) Then TidReduM9Txt.Text = 0
		
		If StringsHelper.ToDoubleSafe(TidReduM9Txt.Text) > 1 Then
			Msg = MessageBox.Show("Felaktigt värde angivet? Värdet ska vara mellan 0 och 1", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            TidReduM9Txt.Text = StringsHelper.Format(VPtimKorr(8), "# ##0.00#")
		Else 
			VPTimKorr(8) = CDbl(TidReduM9Txt.Text)
			EgnavardenFlagga = True
		End If 
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Prestanda()
	End Sub
	
	''' <summary>
	''' CheckedChanged fires on the button losing its check as well as the one gaining it, so only
	''' the newly checked one runs VPKorr. No call is made while the form's components are being
	''' initialised.
	''' </summary>
	Private Sub VPEfterOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VPEfterOpt.CheckedChanged
		If eventSender.Checked Then
			If Me.isInitializingComponent Then Exit Sub
			VPKorr()
		End If
	End Sub
	
	Private Sub VPForeOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VPForeOpt.CheckedChanged
		If eventSender.Checked Then
			If Me.isInitializingComponent Then Exit Sub
			VPKorr()
		End If
	End Sub
	
	Private Sub VPParallellOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VPParallellOpt.CheckedChanged
		If eventSender.Checked Then
			If Me.isInitializingComponent Then Exit Sub
			VPKorr()
		End If
	End Sub
	''' <summary>
	''' Boxes are greyed in an alternating Silver and light-grey pattern by month; only their colour
	''' changes, not whether they accept input.
	''' </summary>
	Public Sub DoljRedu()
		TidReduM1Txt.BackColor = System.Drawing.Color.Silver
		TidReduM2Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		TidReduM3Txt.BackColor = System.Drawing.Color.Silver
		TidReduM4Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		TidReduM5Txt.BackColor = System.Drawing.Color.Silver
		TidReduM6Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		TidReduM7Txt.BackColor = System.Drawing.Color.Silver
		TidReduM8Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		TidReduM9Txt.BackColor = System.Drawing.Color.Silver
		TidReduM10Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		TidReduM11Txt.BackColor = System.Drawing.Color.Silver
		TidReduM12Txt.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
	End Sub
	''' <summary>
	''' Restores the normal window colour on all twelve boxes, undoing DoljRedu.
	''' </summary>
	Public Sub VisaRedu()
		TidReduM1Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM2Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM3Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM4Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM5Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM6Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM7Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM8Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM9Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM10Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM11Txt.BackColor = System.Drawing.SystemColors.Window
		TidReduM12Txt.BackColor = System.Drawing.SystemColors.Window
	End Sub
	
	Private Sub Varmepump_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
	End Sub
	
	Private Sub COPVVTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COPVVTxt.TextChanged
	End Sub
	
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		' The Korrfaktor values are scaled by 0.01 and used below as exponent coefficients. VPRTyp
		' and each selector are treated as 1-based indices.
		KorrVPQ2T2 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ2T2 - 1)
		KorrVPQ2T1 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ2T1 - 1)
		KorrVPET2 = 0.01 * Korrfaktor(VPRTyp - 1, VPET2 - 1)
		KorrVPET1 = 0.01 * Korrfaktor(VPRTyp - 1, VPET1 - 1)
		KorrVPQ1T2 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ1T2 - 1)
		KorrVPQ1T1 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ1T1 - 1)
		
		' Each divisor is 4.2 times a temperature difference (10, 25, 20), matching the
		' flow*4.2*ΔT power formula used below.
		If R5545Opt.Checked = True Then VSflode = Maxeffekt / 42
		If R7045Opt.Checked = True Then VSflode = Maxeffekt / 105
		If R6040Opt.Checked = True Or R8060Opt.Checked = True Then VSflode = Maxeffekt / 84
		If VPEfterOpt.Checked = True Or VPForeOpt.Checked = True Then VPFlode = VSflode
		' Uses Q1M(10) from the previous calculation, because this run has not yet refilled Q1M.
		If VPParallellOpt.Checked = True Then VPFlode = VSflode * (Q1M(10) / Maxeffekt)
		
		Dim T2, T1 As Double
		
		For i As Integer = 1 To 12
			
			'Beräkna Q2M och EM
			T2 = DriftT2(i - 1) - Forangning
			' After mode takes the condensing temperature directly from the supply temperature.
			' The other modes search for it iteratively.
			If VPEfterOpt.Checked = True Then
				DriftT1(i - 1) = FramledningM(i - 1) + DeltaVS
				T1 = DriftT1(i - 1) - Kondensering
				Q2M(i - 1) = VPQ2 * (Exp(KorrVPQ2T2 * T2) * Exp(KorrVPQ2T1 * T1))
				EM(i - 1) = VPE * (Exp(KorrVPET2 * T2) * Exp(KorrVPET1 * T1))
			Else
				' Starts 1 degree above return plus DeltaVS, then raises DriftT1 by 0.3 while
				' condenser output Q1K exceeds what the water flow carries. For example, with
				' VPFlode=2 the first Q1VS is 8.4; if Q1K is 10, DriftT1 rises to give 10.92,
				' which ends the loop if Q1K stays 10. A zero VPFlode makes the ratio test unable
				' to succeed, so only the 101-pass cap ends the loop.
				DriftT1(i - 1) = ReturM(i - 1) + DeltaVS + 1
				Notmore = 0
				Do
					Q1VS = VPFlode * 4.2 * (DriftT1(i - 1) - DeltaVS - ReturM(i - 1))
					
					T1 = DriftT1(i - 1) - Kondensering
					
					Q2M(i - 1) = VPQ2 * (Exp(KorrVPQ2T2 * T2) * Exp(KorrVPQ2T1 * T1))
					EM(i - 1) = VPE * (Exp(KorrVPET2 * T2) * Exp(KorrVPET1 * T1))
					Q1K = Q2M(i - 1) + EM(i - 1)
					If i = 1 Then
						' In parallel mode, the first month's iterations re-derive VPFlode from
						' Q1K, and that flow is then kept for the remaining months.
						If VPParallellOpt.Checked = True Then VPFlode = VSflode * Q1K / Maxeffekt
					End If
					
					If Q1K > Q1VS Then DriftT1(i - 1) += 0.3
					Notmore += 1
				Loop Until Q1K / Q1VS < 1 Or Notmore > 100
				
			End If
			Q1M(i - 1) = EM(i - 1) + Q2M(i - 1)
			' A zero electrical power gives a COP of 0 instead of a division by zero.
			If EM(i - 1) = 0 Then
				COPM(i - 1) = 0
			Else
				COPM(i - 1) = Q1M(i - 1) / EM(i - 1)
			End If
			
			' After mode back-calculates the inlet temperature from the supply temperature. The
			' other modes add the heat to the return temperature, and only there is a zero flow
			' guarded.
			If VPEfterOpt.Checked = True Then
				VPtabell.LabelVBUT.Text = "VB In"
				VPVBUt(i - 1) = FramledningM(i - 1) - Q1M(i - 1) / (4.2 * VPFlode)
			Else
				VPtabell.LabelVBUT.Text = "VB Ut"
				If VPFlode <> 0 Then VPVBUt(i - 1) = ReturM(i - 1) + Q1M(i - 1) / (4.2 * VPFlode)
			End If
			
		Next i
		
		' The hot-water condensing temperature is the same for every month, so only T2 varies in
		' the loop below.
		VVKondensering = 10 + DTVV + DeltaVV
		Q2Ar = 0
		Q1Ar = 0
		For i As Integer = 1 To 12
			'Beräknar drifttid Q2VV och EVV ocah Q1VV
			T2 = DriftT2(i - 1) - Forangning
			Q2VVM(i - 1) = VPQ2 * (Exp(KorrVPQ2T2 * T2) * Exp(KorrVPQ2T1 * (VVKondensering - Kondensering)))
			EVVM(i - 1) = VPE * (Exp(KorrVPET2 * T2) * Exp(KorrVPET1 * (VVKondensering - Kondensering)))
			Q1VVM(i - 1) = Q2VVM(i - 1) + EVVM(i - 1)
			Q2Ar = Q2Ar + Q2VVM(i - 1)
			Q1Ar = Q1Ar + Q1VVM(i - 1)
		Next i
		' Annual figures are monthly averages, and EAr is derived as their difference. COPAr keeps
		' its previous value when EAr is 0.
		Q2Ar = Q2Ar / 12
		Q1Ar = Q1Ar / 12
		EAr = Q1Ar - Q2Ar
		
		If EAr <> 0 Then
			COPAr = Q1Ar / EAr
		End If
		
		
		' The flag is set before VisaResultat.
		FlaggaAvancerat = True
        VisaResultat()
		
	End Sub
	
End Class
