' Turns meter readings, times and temperatures into energy and power figures for a building, and
' fills this form, Resultatfrm and VSVVtabell with the results. Key handlers limit the text boxes
' to numeric input, and text and option changes rerun the calculations. Energimangd feeds
' MedeleffektPrd, which calls MaxeffektPrd, which calls UAPrd. vveffektPrd sets VVeffekt before it
' calls MedeleffektPrd, because mean power subtracts the hot-water power. The methods work through
' shared variables such as EnergiP, VStid, VVeffekt, Medeleffekt and Maxeffekt rather than through
' parameters, so each step reads what earlier steps stored.
Option Strict Off
Option Explicit On

Imports Artinsoft.VB6.Utils

Imports System.Globalization

Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form

    Public WithEvents Medeleffektlbl As System.Windows.Forms.Label
    Public WithEvents VVOpt As System.Windows.Forms.RadioButton
    Public WithEvents EnergiTxt As System.Windows.Forms.TextBox
    Public WithEvents Energi1 As System.Windows.Forms.TextBox
    Public WithEvents Energi2 As System.Windows.Forms.TextBox
    Public WithEvents TidTxt As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Enter moves focus to Command3 and is swallowed. A period becomes a comma. Only digits,
    ''' comma, minus and backspace get through, and slash (47) is rejected because it falls between
    ''' the allowed codes. For example, "a" (97) is above 57, so it is dropped with a warning.
    ''' </summary>
    Private Sub UtetemperaturTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UtetemperaturTxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Command3.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
        ' Handled stops the rejected key, and KeyChar is also set to Chr(0) below.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Requires an energy value and a time before VarmepumpIntro opens. Both the menu item and
    ''' Command3 run this check.
    ''' </summary>
    Public Sub VarmepumpMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VarmepumpMnu.Click, Command3.Click
        Dim felmeddtxt As String
        felmeddtxt = ""
        If EnergiTxt.Text = "" Then
            felmeddtxt = "Du måste ange värde på energiförbrukning"
            MessageBox.Show(felmeddtxt, "Glömt ange värden?", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        ElseIf TidTxt.Text = "" Then
            felmeddtxt = "Du måste ange två tider (eller två datum)"
            MessageBox.Show(felmeddtxt, "Glömt ange tider?", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            ' Visas icke-modalt: Avancerad visar Varmepump och KB5 borrhålsformuläret härifrån.
            VarmepumpIntro.Show()
        End If
    End Sub

    Public Sub Visaresultatmnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Visaresultatmnu.Click
        ' Clears any result left on the form before it is opened modally again.
        Resultatfrm.DialogResult = DialogResult.None
        Resultatfrm.ShowDialog()
    End Sub

    Public Sub VisatabellFJVVPMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VisatabellFJVVPMnu.Click, Command1.Click
        Energtaxor.Elkost1Prd()
        Arstabell.ShowDialog()
    End Sub

    Public Sub VisatabellVSVPMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VisatabellVSVPMnu.Click, Command2.Click
        VSVVtabell.ShowDialog()
    End Sub

    ''' <summary>
    ''' Skipped while the form is being built. An empty box returns early and keeps the previous
    ''' VVAndel. With Option Strict Off, non-numeric text raises error 13 on the assignment. Resume
    ''' Next then still runs vveffektPrd with the old share.
    ''' </summary>
    Private Sub VVAndelTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVAndelTxt.TextChanged
        Dim felmeddtxt As String
        If isInitializingComponent Then
            Exit Sub
        End If
        felmeddtxt = ""
        On Error GoTo ErrorHandler
        If VVAndelTxt.Text = "" Then Exit Sub
        VVAndel = VVAndelTxt.Text
        vveffektPrd()
        Exit Sub
ErrorHandler:
        If Err.Number = 13 Then
            MsgBox("Fel, kontrollera inslagna värden", MsgBoxStyle.OkOnly, Application.ProductName)
            Resume Next
        Else
            felmeddtxt = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MsgBox(felmeddtxt, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, Application.ProductName)
            Resume Next
        End If
    End Sub

    Private Sub VVAndelTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVAndelTxt.Enter
        ' Home followed by Shift+End selects the whole entry, so typing replaces the old value.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    Private Sub VVAndelTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VVAndelTxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Command3.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
        ' Minus passes the range check above, because 45 is not below 44, so it is removed here
        ' without a message. This keeps the share from being negative, unlike the outdoor
        ' temperature box.
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub VVOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VVOpt.CheckedChanged
        ' Checked is read late-bound from the sender. Only the event for the newly checked button
        ' acts, so the unchecking event for the other option does nothing. In this mode the whole
        ' flow counts as hot water, so the share input is hidden.
        If eventSender.Checked Then
            If isInitializingComponent Then
                Exit Sub
            End If
            Label15.Text = "Varmvatten"
            VVAndelTxt.Visible = False
            Label21.Visible = False
            vveffektPrd()
        End If
    End Sub

    ''' <summary>
    ''' VSTidPrd runs first so VStid is current. The three TryParse calls only check that the shared
    ''' values are numeric; the parsed copies go unused. Example: EnergiP 50, VStid 1000, VPQ1Per 2,
    ''' VVeffekt 5 gives 50/1000*1000 + 2 - 5 = 47 kW.
    ''' </summary>
    Sub MedeleffektPrd()
        Dim bEnergiP As Double
        Dim bVStid As Double
        Dim bvpq1 As Double
        Call VSTidPrd()
        If Double.TryParse(EnergiP, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bEnergiP) And Double.TryParse(VStid, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bVStid) And Double.TryParse(VPQ1Per, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bvpq1) Then
            ' A zero time leaves Medeleffekt and its labels unchanged and skips the rest of the
            ' chain.
            If VStid = 0 Then
                Exit Sub
            End If
            Medeleffekt = EnergiP / VStid * 1000 + VPQ1Per - VVeffekt
            Medeleffektlbl.Text = StringsHelper.Format(Medeleffekt, "# ##0.#") & " kW"
            Resultatfrm.Medeleffektlbl.Text = StringsHelper.Format(Medeleffekt, "# ##0.#") & " kW"
            Call MaxeffektPrd()
        End If
    End Sub

    Sub MaxeffektPrd()
        Dim bUtedim As Double
        Dim bInnetemperatur As Double
        Dim bUtemedel As Double
        Dim bMedeleffekt As Double

        ' Scales mean power by the design temperature difference over the mean one. Example:
        ' inside 21, design outdoor -18, mean outdoor 6 gives 39/15 = 2.6, so 47 kW becomes 122.2
        ' kW. A zero mean power exits without updating anything.
        If Double.TryParse(Utedim, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bUtedim) And Double.TryParse(Innetemperatur, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bInnetemperatur) And Double.TryParse(Utemedel, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bUtemedel) And Double.TryParse(Medeleffekt, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bMedeleffekt) Then
            If Medeleffekt = 0 Then
                Exit Sub
            End If
            Maxeffekt = Medeleffekt * ((Innetemperatur - Utedim) / (Innetemperatur - Utemedel))
            MaxeffektVSlbl.Text = StringsHelper.Format(Maxeffekt, "# ##0.#") & " kW"
            Resultatfrm.MaxeffektVSlbl.Text = StringsHelper.Format(Maxeffekt, "# ##0.#") & " kW"

            ' MaxeffektVS holds space heating only, and the total adds the hot-water power back
            ' before UAPrd continues the chain.
            Maxeffektlbl.Text = StringsHelper.Format(Maxeffekt + VVeffekt, "# ##0.#") & " kW"
            Resultatfrm.Maxeffektlbl.Text = StringsHelper.Format(Maxeffekt + VVeffekt, "# ##0.#") & " kW"
            UAPrd()
        End If
    End Sub

    ''' <summary>
    ''' VVKorrTot becomes the average of VVKorr over the months flagged 1 in DatumMonad. With no
    ''' flagged months it is 8.333, which makes FlodeKorr equal Flode. For example, flagged months
    ''' averaging 10 give FlodeKorr = Flode * 0.8333.
    ''' </summary>
    Sub vveffektPrd()
        Dim bVVAndel As Double
        Dim bDTVV As Double
        Dim bFlode As Double
        Dim ant As Integer
        Dim antvvkorr As Integer = 0

        antvvkorr = 0
        VVKorrTot = 0

        If Double.TryParse(VVAndel, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bVVAndel) And Double.TryParse(DTVV, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bDTVV) And Double.TryParse(Flode, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bFlode) Then
            ' A zero tid exits before any division, but only after VVKorrTot has already been
            ' reset to 0.
            If tid = 0 Then
                Exit Sub
            End If
            '-----Beräkning av antal med värmedrift, antvvkorr---------
            ant = 1
            Do While ant < 13
                If DatumMonad(ant - 1) = 1 Then
                    VVKorrTot = VVKorr(ant - 1) + VVKorrTot
                    antvvkorr = antvvkorr + 1
                End If
                ant = ant + 1
            Loop
            If antvvkorr <> 0 Then
                VVKorrTot = VVKorrTot / antvvkorr
            Else : VVKorrTot = 8.333
            End If

            '-----Beräkning av KV-andel---------
            If KVOpt.Checked Then
                ' Only VVAndel percent of the flow is heated. Flow times 1000 gives kilograms, and
                ' 4.18 is water's specific heat in kJ/kg·K. Example: share 40, flow 100, DTVV 50,
                ' tid 720 gives 8,360,000 / 2,592,000 ≈ 3.2 kW.
                VVeffekt = VVAndel / 100 * Flode * 1000 * DTVV * 4.18 / (tid * 3600)
                FlodeKorr = Flode * (8.333 / VVKorrTot)
                VVMangdTim = VVAndel / 100 * FlodeKorr / tid
                VVenergiAr = 0
                For ant = 1 To 12
                    ' Each month takes the yearly volume (hourly amount × 8760) times that month's
                    ' VVKorr percentage. Multiplying by DTVV × 4.18 / 3600 gives MWh, and
                    ' VVenergiAr sums the twelve months.
                    EnergiVVM(ant - 1) = VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01) * DTVV * 4.18 / 3600
                    VVenergiAr = VVenergiAr + EnergiVVM(ant - 1)
                Next ant
                EffektVVlbl.Text = StringsHelper.Format(VVeffekt, "# ##0.#") & " kW"
                Resultatfrm.EffektVVlbl.Text = StringsHelper.Format(VVeffekt, "# ##0.#") & " kW"

                EnergiVVArlbl.Text = StringsHelper.Format(VVenergiAr, "# ##0.#") & " MWh"
                Resultatfrm.EnergiVVArlbl.Text = StringsHelper.Format(VVenergiAr, "# ##0.#") & " MWh"
                ' Per-area key figures are written only when BOA is nonzero. Otherwise the
                ' Resultatfrm labels keep their earlier text.
                If BOA <> 0 Then
                    NyckVattF = FlodeKorr / tid * 8760 / BOA
                    Resultatfrm.NyckVattfLbl.Text = "Kallvattenförbrukning  " & StringsHelper.Format(NyckVattF, "# ##0.0#") & " m³/m²"

                    NyckVVattF = VVMangdTim * 8760 / BOA
                    Resultatfrm.NyckVVVattfLbl.Text = "Varmvattenförbrukning  " & StringsHelper.Format(NyckVVattF, "# ##0.0#") & " m³/m²"
                End If

            End If
            '----------Beräkning av endast VV-varmvattenberäkning------------
            If VVOpt.Checked Then
                ' Same as the share case, but the whole flow is hot water, so there is no VVAndel
                ' factor and the cold-water key figure is blanked.
                VVeffekt = Flode * 1000 * DTVV * 4.18 / (tid * 3600)
                FlodeKorr = Flode * (8.333 / VVKorrTot)
                VVMangdTim = FlodeKorr / tid
                VVenergiAr = 0
                For ant = 1 To 12
                    EnergiVVM(ant - 1) = VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01) * DTVV * 4.18 / 3600
                    VVenergiAr = VVenergiAr + EnergiVVM(ant - 1)
                Next ant
                EffektVVlbl.Text = StringsHelper.Format(VVeffekt, "# ##0.#") & " kW"
                Resultatfrm.EffektVVlbl.Text = StringsHelper.Format(VVeffekt, "# ##0.#") & " kW"
                EnergiVVArlbl.Text = StringsHelper.Format(VVenergiAr, "# ##0.#") & " MWh"
                Resultatfrm.EnergiVVArlbl.Text = StringsHelper.Format(VVenergiAr, "# ##0.#") & " MWh"
                If BOA <> 0 Then
                    NyckVattF = 0
                    Resultatfrm.NyckVattfLbl.Text = "Kallvattenförbrukning  "
                    NyckVVattF = VVMangdTim * 8760 / BOA
                    Resultatfrm.NyckVVVattfLbl.Text = "Varmvattenförbrukning  " & _
                        StringsHelper.Format(NyckVVattF, "# ##0.0#") & " m³/m²"
                End If

            End If

            ' Runs after VVeffekt is set so the mean power subtracts the new value. It runs even
            ' when neither option is checked.
            Call MedeleffektPrd()

            ant = 1
            ' Each month's box shows the yearly hot-water volume weighted by that month's VVKorr
            ' percentage.
            VSVVtabell.VVMangdM1Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 2
            VSVVtabell.VVMangdM2Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 3
            VSVVtabell.VVMangdM3Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 4
            VSVVtabell.VVMangdM4Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 5
            VSVVtabell.VVMangdM5Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 6
            VSVVtabell.VVMangdM6Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 7
            VSVVtabell.VVMangdM7Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 8
            VSVVtabell.VVMangdM8Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 9
            VSVVtabell.VVMangdM9Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 10
            VSVVtabell.VVMangdM10Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 11
            VSVVtabell.VVMangdM11Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")
            ant = 12
            VSVVtabell.VVMangdM12Txt.Text = StringsHelper.Format(VVMangdTim * 8760 * (VVKorr(ant - 1) * 0.01), "# ##0.0")

            ' The total is the unweighted yearly volume, so it equals the sum of the month boxes
            ' only when the twelve VVKorr values add up to 100.
            VSVVtabell.TotVVMangdTxt.Text = StringsHelper.Format(VVMangdTim * 8760, "# ##0.0")

        End If

    End Sub

    ''' <summary>
    ''' Runs only when both meter readings parse under the current culture. The absolute difference
    ''' makes their order irrelevant. Example: readings 1000 and 1200 give 200, and with Energiinneh
    ''' 10 and PannaV 90, EnergiP is 200*10*0.9 = 1800.
    ''' </summary>
    Public Sub Energimangd()
        Dim bEnergi1N As Double
        Dim bEnergi2N As Double

        If Double.TryParse(Energi1.Text, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bEnergi1N) And Double.TryParse(Energi2.Text, NumberStyles.Number, NumberFormatInfo.CurrentInfo, bEnergi2N) Then
            ' Implicit conversion from Text, already validated by the TryParse checks above.
            Energi1N = Energi1.Text
            Energi2N = Energi2.Text
            Energiv = Math.Abs(Energi2N - Energi1N)
            EnergiTxt.Text = Format(Energiv, "# ##0.###")
            EnergiP = Energiv * Energiinneh * PannaV / 100
            EnergiPerlbl.Text = StringsHelper.Format(EnergiP, "# ##0.#") & " MWh"
            Resultatfrm.EnergiPerlbl.Text = StringsHelper.Format(EnergiP, "# ##0.#") & " MWh"
            Call MedeleffektPrd()
        End If
    End Sub

End Class
