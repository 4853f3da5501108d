Option Strict Off

Option Explicit On

Imports VB = Microsoft.VisualBasic

Imports System.Drawing.Printing

Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Page 1 prints portrait, all other pages landscape.
	''' </summary>
	Private Sub PrintDocument1_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings
		' _Forms! Utskriftskontroll 
		If ((SkrivutSida1)) Then 
			' Portrait 
			e.PageSettings.Landscape = False 
		Else 
			' Landscape 
			e.PageSettings.Landscape = True 
		End If 
	End Sub

	Private Sub Arkiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Arkiv.Click

	End Sub

	Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click

	End Sub

	Private Sub MainMenu1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

	End Sub

	''' <summary>
	''' Show then Hide runs each form's Load once while keeping it hidden.
	''' </summary>
	Private Sub Energiberakningar_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		Varmepump.Show()
		Varmepump.Hide()
		BorrhalFrm.Show()
		BorrhalFrm.Hide()
		RemoveHandler Application.Idle, AddressOf AterstallFonster
		AddHandler Application.Idle, AddressOf AterstallFonster
	End Sub

	''' <summary>
	''' Under Mono a modal form that closes itself with Hide, as the forms' Återgå buttons do,
	''' leaves the windows that its ShowDialog disabled still disabled. Once no modal form is
	''' shown, they are enabled again.
	''' </summary>
	Private Shared Sub AterstallFonster(ByVal sender As Object, ByVal e As System.EventArgs)
		If Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal AndAlso f.Visible) Then Exit Sub
		For Each f As Form In Application.OpenForms
			If Not f.Enabled Then f.Enabled = True
		Next
	End Sub

	Private Sub EnergiVSArlbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnergiVSArlbl.Click

	End Sub

	Private Sub UppvStartTempTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UppvStartTempTxt.KeyPress
		Dim KeyAscii As Integer = Asc(e.KeyChar) 
		
		' Enter is swallowed and moves focus to datum1.
		If KeyAscii = 13 Then 
			KeyAscii = 0 
			datum1.Focus() 
		End If 
		
		' A period becomes a comma, the only decimal separator accepted.
		If KeyAscii = 46 Then 
			KeyAscii = 44 
		End If 
		
		' And binds before Or, so this rejects everything above '9', the '/' key, and everything
		' below ',' except 0 and backspace. Minus passes here, then is dropped silently below.
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then 
			KeyAscii = 0 
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) 
		End If 
		
		If KeyAscii = 45 Then 
			KeyAscii = 0 
		End If 
		
		If KeyAscii = 0 Then 
			e.Handled = True 
		End If 
		
		e.KeyChar = Convert.ToChar(KeyAscii) 
	End Sub

	Private Sub UppvStartTempTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UppvStartTempTxt.Leave
		Dim Msg1 As String = "" 
		
		If UppvStartTempTxt.Text = "" Then 
			' Empty input falls back to 17. Values outside 5–22 only warn and are kept.
			UppvStartTempTxt.Text = 17 
		Else 
			If Not IsNumeric(UppvStartTempTxt.Text) OrElse CDbl(UppvStartTempTxt.Text) > 22 OrElse CDbl(UppvStartTempTxt.Text) < 5 Then 
				Msg1 = "Kontrollera om angivet värde stämmer " 
				MessageBox.Show(Msg1, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) 
			End If 
		End If 
	End Sub

	Private Sub UppvStartTempTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UppvStartTempTxt.TextChanged
		' Clearing the box keeps the previous Innetemperatur.
		If Not IsNumeric(UppvStartTempTxt.Text) Then Exit Sub 
		Innetemperatur = CDbl(UppvStartTempTxt.Text) 
		MaxeffektPrd() 
	End Sub

	''' <summary>
	''' Two valid reading dates set Dat1, Dat2, the days and the hours of the period. TidTxt then
	''' recalculates hot water and power through its own handler.
	''' </summary>
	Private Sub datum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles datum1.TextChanged, datum2.TextChanged
		If isInitializingComponent Then Exit Sub
		If IsDate(datum1.Text) And IsDate(datum2.Text) Then
			Dat1 = CDate(datum1.Text)
			Dat2 = CDate(datum2.Text)
			antaldagar = Math.Abs(DateDiff(DateInterval.Day, Dat1, Dat2))
			tid = antaldagar * 24
			DagTxt.Text = antaldagar
			TidTxt.Text = tid
		End If
	End Sub

	Private Sub Energi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Energi1.TextChanged, Energi2.TextChanged
		If isInitializingComponent Then Exit Sub
		Energimangd()
	End Sub

	''' <summary>
	''' Two water meter readings give the flow of the period, in either order as for energy.
	''' </summary>
	Private Sub Flode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Flode1.TextChanged, Flode2.TextChanged
		Dim bFlode1N As Double
		Dim bFlode2N As Double
		If isInitializingComponent Then Exit Sub
		If Double.TryParse(Flode1.Text, System.Globalization.NumberStyles.Number, System.Globalization.NumberFormatInfo.CurrentInfo, bFlode1N) And Double.TryParse(Flode2.Text, System.Globalization.NumberStyles.Number, System.Globalization.NumberFormatInfo.CurrentInfo, bFlode2N) Then
			Flode1N = Flode1.Text
			Flode2N = Flode2.Text
			Flode = Math.Abs(Flode2N - Flode1N)
			FlodeTxt.Text = Format(Flode, "# ##0.###")
			vveffektPrd()
		End If
	End Sub

	Private Sub EnergiCP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnergiCP.SelectedIndexChanged
		If isInitializingComponent Then Exit Sub
		EnergitypPrd()
	End Sub

	''' <summary>
	''' The items read "-26°C" to "-14°C", so Val gives the design outdoor temperature.
	''' </summary>
	Private Sub DimuteValj_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DimuteValj.SelectedIndexChanged
		If isInitializingComponent Then Exit Sub
		Utedim = Val(DimuteValj.Text)
		DimUteInfo = DimuteValj.Text
		MaxeffektPrd()
	End Sub

	Private Sub DTVVTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTVVTxt.TextChanged
		Dim bDTVV As Double
		If isInitializingComponent Then Exit Sub
		If Double.TryParse(DTVVTxt.Text, System.Globalization.NumberStyles.Number, System.Globalization.NumberFormatInfo.CurrentInfo, bDTVV) Then
			DTVV = DTVVTxt.Text
			vveffektPrd()
		End If
	End Sub

	Private Sub Avsluta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Avsluta.Click, Command5.Click
		' Closing the main window ends the program's message loop.
		Me.Close()
	End Sub

	Private Sub EnergitaxorMnu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnergitaxorMnu.Click, Command4.Click
		' The tariff boxes show the current monthly values.
		VisaResultatKostnader()
		Energtaxor.DialogResult = DialogResult.None
		Energtaxor.ShowDialog()
	End Sub
End Class
