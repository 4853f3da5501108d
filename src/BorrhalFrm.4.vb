' Handles input and actions on the borehole form. Keypress filters limit numeric boxes to digits
' and a decimal comma, and Enter moves focus to the next field. Leave handlers copy accepted
' values into shared calculation variables and then recompute. Every handler that stores an input
' calls KBTryckfall, and those that change the borehole count or the flow then also call
' BhBerakning, always in that order. The flow button derives a velocity and a total flow from the
' pipe data and pushes them through the same chain. A start-up timer runs BeraknaBH_Update twice
' and then stops itself.
Partial Public Class BorrhalFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Working values for the borehole and collector calculations. As class fields they stay zero
    ''' until a handler or calculation assigns them.
    ''' </summary>
    Dim BhKBAntalRor As Double
    Dim BhKBKinVis As Double
    Dim BhKBRorDim As Double
    Dim BhKBFlodeHast As Double
    Dim BhKBtempMedel As Double
    Dim BhKBCp As Double
    Dim BhKBRorDimRY As Double
    Dim BhDiameter As Double
    Dim BhTrTransient As Double
    Dim BhKBRtotborrhal As Double
    Dim BhRadie As Double
    Dim BhQ2arMedel As Double
    Dim BhKBRe As Double
    Dim BhKBPrandtls As Double
    Dim BhKBDensitet As Double
    Dim BhKBVled As Double
    Dim BhKBRorRHalvatten As Double
    Dim BhKBKoncVol As Double
    Dim BhKBRorDimRi As Double
    Dim BhKBFriktion As Double
    Dim BhKBPumpEffekt As Double
    Dim BhKBNusselts As Double
    Dim BhQ2EffektHalMSum As Double
    Dim BhKBTryckfallSlang As Double
    Dim BhKBReGem As Double
    Dim BhKBFlodeHastGem As Double
    Dim BhKBTryckfallGem As Double
    Dim BhKBTryckfall As Double
    Dim BhKBRorVarmeoverforSlang As Double
    Dim BhKBRorRfluid As Double
    Dim BhKBRorRRorvagg As Double
    Dim BhKBFriktionGem As Double
    Dim BhTrTransientTerm As Double
    Dim BhTrStat As Double
    Dim BhKBMangdslangar As Double
    Dim BhKBMangdgem As Double
    Dim BhVarmeledRatio As Double
    ''' <summary>
    ''' VB array bounds are upper indexes, so BhQ2EffektM and BhQ2MedelDiffM hold 13 elements (0 to
    ''' 12) and BhTempM holds 14 (0 to 13).
    ''' </summary>
    Dim BhQ2EffektM(12) As Double
    Dim BhQ2MedelDiffM(12) As Double
    Dim BhTempM(13) As Double
    Dim BhKollektor As Integer
    Dim MinuteCount As Integer
    ' The ForstagangenBorr whose defaults Activated has set, so that a later activation of the
    ' same opening keeps what the user has typed.
    Dim ForstagangenBorrSatt As Integer = -1

    Friend WithEvents BhBorrhalCBox As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Enter is swallowed and moves focus to BhKBPumpVerknTxt. A period becomes a comma, so
    ''' decimals are always typed with a comma. Any key reduced to 0 is marked handled and never
    ''' reaches the box.
    ''' </summary>
    Private Sub BhKBTryckfallOvrigtTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhKBTryckfallOvrigtTxt.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.BhKBPumpVerknTxt.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        ' After the period swap, only backspace (8), comma (44), minus (45) and digits (48 to 57)
        ' pass. Everything else, including '/', is dropped with a warning; an Enter already zeroed
        ' above passes silently.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' Minus passes the range test but is dropped here without a message, so negative values
        ' cannot be typed.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            e.Handled = True
        End If
        e.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub BhKBTryckfallOvrigtTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhKBTryckfallOvrigtTxt.Leave
        If Not IsNumeric(BhKBTryckfallOvrigtTxt.Text) Then Exit Sub
        ' A value outside 0 to 400 only raises a warning; the text is still converted implicitly
        ' to Double, stored and used. Non-numeric text exits above and leaves the stored value
        ' unchanged.
        If BhKBTryckfallOvrigtTxt.Text > 400 Or BhKBTryckfallOvrigtTxt.Text < 0 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        BhKBTryckfallOvrigt = BhKBTryckfallOvrigtTxt.Text

        KBTryckfall()
    End Sub

    ''' <summary>
    ''' Same keystroke filter as the other numeric boxes, except that Enter moves focus to
    ''' BhKBFlodeTxt.
    ''' </summary>
    Private Sub BhBorrhalAntalTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhBorrhalAntalTxt.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.BhKBFlodeTxt.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            e.Handled = True
        End If
        e.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub BhBorrhalAntalTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhBorrhalAntalTxt.Leave
        ' An empty or non-numeric box or a zero count is skipped entirely, so the stored count and
        ' the results keep their previous values.
        If IsNumeric(BhBorrhalAntalTxt.Text) AndAlso BhBorrhalAntalTxt.Text <> 0 Then
            ' Above 150 the count only raises a warning and is still accepted.
            If BhBorrhalAntalTxt.Text > 150 Or BhBorrhalAntalTxt.Text < 0 Then
                MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            BhBorrhalAntal = BhBorrhalAntalTxt.Text

            ' Flow per borehole is the total flow divided by the count. For example, 12 over 8
            ' gives 1.5, shown with one to two decimals.
            BhKBFlodebhTxt.Text = Format(BhKBFlode / BhBorrhalAntal, "0.0#")

            ' The pressure-drop recalculation runs before BhBerakning, matching the order used by
            ' the other handlers.
            KBTryckfall()

            BhBerakning()
        End If
    End Sub

    Private Sub BhBorrhalAntalTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhBorrhalAntalTxt.TextChanged
    End Sub

    ''' <summary>
    ''' Same keystroke filter; Enter moves focus to BhBorrhalCBox.
    ''' </summary>
    Private Sub BhKBMangdTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhKBMangdTxt.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.BhBorrhalCBox.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            e.Handled = True
        End If
        e.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub BhKBMangdTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhKBMangdTxt.TextChanged
    End Sub

    Private Sub OptimeraFlode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptimeraFlode.Click

        ' Rearranges v·D/ν = 2800 to get the velocity that gives a Reynolds number of exactly 2800
        ' for the current pipe dimension and kinematic viscosity.
        BhKBFlodeHast = BhKBKinVis * 2800 / BhKBRorDim

        ' The constant equals 4/(1000·π), so dividing the velocity by it over D² multiplies the
        ' velocity by the cross-section πD²/4 and by 1000. For example, with D = 0.03 and ν =
        ' 3e-6, v is 0.28, giving about 0.198 per pipe. Ten boreholes with BhKBAntalRor = 4 then
        ' give 10·2·0.198 ≈ 3.96.
        BhKBFlode = BhBorrhalAntal * (BhKBAntalRor / 2) * BhKBFlodeHast / (0.0012732395447351628 / BhKBRorDim / BhKBRorDim)


        BhKBFlodeTxt.Text = Format(BhKBFlode, "0.0#")


        ' Refreshes the per-borehole figure from the new total, then reruns both calculations like
        ' a manual edit would.
        BhKBFlodebhTxt.Text = Format(BhKBFlode / BhBorrhalAntal, "0.0#")
        KBTryckfall()

        BhBerakning()
    End Sub

    ''' <summary>
    ''' Maps each of the indexes 0 to 26 to one fixed BhRorGemDNDi value, so the list order must
    ''' match the combo's item order. Any other index, such as -1 after the selection is cleared,
    ''' leaves the previous value in place, but KBTryckfall still runs.
    ''' </summary>
    Private Sub BhRorGemDNCBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhRorGemDNCBox.SelectedIndexChanged
        If BhRorGemDNCBox.SelectedIndex = 0 Then
            BhRorGemDNDi = 0.0352
        End If
        If BhRorGemDNCBox.SelectedIndex = 1 Then
            BhRorGemDNDi = 0.0408
        End If
        If BhRorGemDNCBox.SelectedIndex = 2 Then
            BhRorGemDNDi = 0.0514
        End If
        If BhRorGemDNCBox.SelectedIndex = 3 Then
            BhRorGemDNDi = 0.0614
        End If
        If BhRorGemDNCBox.SelectedIndex = 4 Then
            BhRorGemDNDi = 0.0736
        End If
        If BhRorGemDNCBox.SelectedIndex = 5 Then
            BhRorGemDNDi = 0.09
        End If
        If BhRorGemDNCBox.SelectedIndex = 6 Then
            BhRorGemDNDi = 0.1022
        End If
        If BhRorGemDNCBox.SelectedIndex = 7 Then
            BhRorGemDNDi = 0.1308
        End If
        If BhRorGemDNCBox.SelectedIndex = 8 Then
            BhRorGemDNDi = 0.0573
        End If
        If BhRorGemDNCBox.SelectedIndex = 9 Then
            BhRorGemDNDi = 0.0731
        End If
        If BhRorGemDNCBox.SelectedIndex = 10 Then
            BhRorGemDNDi = 0.0859
        End If
        If BhRorGemDNCBox.SelectedIndex = 11 Then
            BhRorGemDNDi = 0.1113
        End If
        If BhRorGemDNCBox.SelectedIndex = 12 Then
            BhRorGemDNDi = 0.1367
        End If
        If BhRorGemDNCBox.SelectedIndex = 13 Then
            BhRorGemDNDi = 0.1653
        End If
        If BhRorGemDNCBox.SelectedIndex = 14 Then
            BhRorGemDNDi = 0.2161
        End If
        If BhRorGemDNCBox.SelectedIndex = 15 Then
            BhRorGemDNDi = 0.0545
        End If
        If BhRorGemDNCBox.SelectedIndex = 16 Then
            BhRorGemDNDi = 0.0703
        End If
        If BhRorGemDNCBox.SelectedIndex = 17 Then
            BhRorGemDNDi = 0.0825
        End If
        If BhRorGemDNCBox.SelectedIndex = 18 Then
            BhRorGemDNDi = 0.1071
        End If
        If BhRorGemDNCBox.SelectedIndex = 19 Then
            BhRorGemDNDi = 0.1317
        End If
        If BhRorGemDNCBox.SelectedIndex = 20 Then
            BhRorGemDNDi = 0.1593
        End If
        If BhRorGemDNCBox.SelectedIndex = 21 Then
            BhRorGemDNDi = 0.2065
        End If
        If BhRorGemDNCBox.SelectedIndex = 22 Then
            BhRorGemDNDi = 0.051
        End If
        If BhRorGemDNCBox.SelectedIndex = 23 Then
            BhRorGemDNDi = 0.07
        End If
        If BhRorGemDNCBox.SelectedIndex = 24 Then
            BhRorGemDNDi = 0.0761
        End If
        If BhRorGemDNCBox.SelectedIndex = 25 Then
            BhRorGemDNDi = 0.0849
        End If
        If BhRorGemDNCBox.SelectedIndex = 26 Then
            BhRorGemDNDi = 0.104
        End If
        KBTryckfall()
    End Sub


    ''' <summary>
    ''' Same keystroke filter; Enter moves focus to BhKBTryckfallOvrigtTxt.
    ''' </summary>
    Private Sub BhRorLangdGemTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhRorLangdGemTxt.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.BhKBTryckfallOvrigtTxt.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            e.Handled = True
        End If
        e.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub BhRorLangdGemTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhRorLangdGemTxt.Leave
        If Not IsNumeric(BhRorLangdGemTxt.Text) Then Exit Sub
        ' As with the other length and pressure boxes, a value outside 0 to 400 only warns and is
        ' still stored.
        If BhRorLangdGemTxt.Text > 400 Or BhRorLangdGemTxt.Text < 0 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        BhRorLangdGem = BhRorLangdGemTxt.Text

        KBTryckfall()
    End Sub


    Private Sub BhRorLangdGemTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhRorLangdGemTxt.TextChanged

    End Sub

    Private Sub BhQ2EnergiuttagM1Txt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhQ2EnergiuttagM1Txt.Click

    End Sub

    ''' <summary>
    ''' Runs once each time the timer is enabled, because it disables itself after two successive
    ''' BeraknaBH_Update calls.
    ''' </summary>
    Private Sub StartDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDelay.Tick
        BeraknaBH_Update()
        BeraknaBH_Update()
        StartDelay.Enabled = False
    End Sub

    Private Sub PrintBorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBorr.Click
        ' Prints only the form's client area through the PowerPacks PrintForm component.
        Me.PrintFormBorr.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
    End Sub

    Private Sub BhKBuppM1Txt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhKBuppM1Txt.Click

    End Sub

    Private Sub BorrhalFrm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Puts Panel1 above any overlapping controls once the form is first displayed.
        Me.Panel1.BringToFront()

    End Sub
End Class
