' Computes the brine circuit of a borehole installation and writes the results into this form's
' labels: flow velocity, Reynolds number, friction factor and pressure drop for the borehole pipes
' and for the shared pipe, then fluid quantities and pump power. KBTryckfall reads and writes
' variables that are declared outside this class, so it depends on them being filled in before it
' runs. BeraknaBH_Update and UpdateT2 both copy twelve values from BhKBnerM into row 4 of VPTyp.
' BeraknaBH_Update also runs BhBerakning before and after that copy and the call to
' Varmepump.VPKorr.
Partial Public Class BorrhalFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BhKBPumpVerknTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents BhKBTryckfallOvrigtTxt As System.Windows.Forms.TextBox
    Friend WithEvents BhBorrhalAntalTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its suffix this is a Label; KBTryckfall writes the summed pressure drop into it.
    ''' </summary>
    Friend WithEvents BhKBTryckfallTxt As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents BhKBTryckfallSlangTxt As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents BhKBEtanolTxt As System.Windows.Forms.Label
    Friend WithEvents BhKBVattenTxt As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents BhKBPumpEnergiTxt As System.Windows.Forms.Label
    Friend WithEvents OptimeraFlode As System.Windows.Forms.Button
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents BhKBTryckfallGemTxt As System.Windows.Forms.Label
    Friend WithEvents BhRorLangdGemTxt As System.Windows.Forms.TextBox
    Friend WithEvents BhRorGemDNCBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents BhKBFlodebhTxt As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ForstaTxt As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents BhdjupLabel2 As System.Windows.Forms.Label
    Friend WithEvents BhLangdLabel As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents StartDelay As System.Windows.Forms.Timer
    Friend WithEvents PrintFormBorr As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintBorr As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label

    ''' <summary>
    ''' Computes each pressure drop as 0.0005·density·v²·f·L/D, which is half of density·v² times
    ''' f·L/D, scaled by 0.001. The total is the borehole pipes plus the shared pipe plus
    ''' BhKBTryckfallOvrigt. Pump power is derived from that total.
    ''' </summary>
    Sub KBTryckfall()

        BhdjupLabel2.Text = Format(BhLangd * BhBorrhalAntal, "# ##0")

        ' Divides the flow among the boreholes and among BhKBAntalRor/2 parallel paths, then by
        ' the pipe area πD²/4. For example, a flow of 1 with 2 boreholes and 4 pipes leaves 1/2/2
        ' = 0.25 per path before the area is applied.
        BhKBFlodeHast = BhKBFlode / BhBorrhalAntal / (BhKBAntalRor / 2) * 0.001 * 4 / Math.PI / BhKBRorDim / BhKBRorDim '101206 Lade till /BhBorrhalAntal
        FlodehastTxt.Text = Format(BhKBFlodeHast, "0.#")
        BhKBRe = BhKBFlodeHast * BhKBRorDim / BhKBKinVis
        ' Above Re 2300 the Haaland approximation is used for turbulent flow. Otherwise the
        ' laminar value 64/Re is used, so Re 1600 gives f = 0.04. A Reynolds number of zero makes
        ' both branches divide by zero.
        If BhKBRe > 2300 Then
            BhKBFriktion = (-1.8 * Math.Log(6.9 / BhKBRe + (BhKBYtrahet / (BhKBRorDim * 1000) / 3.7) ^ 1.11, 10)) ^ -2
        Else
            BhKBFriktion = 64 / BhKBRe
        End If
        ' The length is doubled, so each path counts the active and inactive borehole length
        ' twice.
        BhKBTryckfallSlang = 0.0005 * BhKBDensitet * BhKBFlodeHast * BhKBFlodeHast * BhKBFriktion * 2 * (BhLangd + BhLangdEjAkt) / (BhKBRorDim) 'Lade till 2*
        Tryckfalltxt.Text = Format(BhKBTryckfallSlang, "# ##0")
        ' The shared pipe carries the whole flow through a single pipe, so nothing is divided by
        ' the borehole or pipe counts here.
        BhKBFlodeHastGem = BhKBFlode * 0.001 * 4 / Math.PI / BhRorGemDNDi / BhRorGemDNDi
        BhKBReGem = BhKBFlodeHastGem * BhRorGemDNDi / BhKBKinVis
        If BhKBReGem > 2300 Then
            BhKBFriktionGem = (-1.8 * Math.Log(6.9 / BhKBReGem + (BhKBYtrahet / (BhRorGemDNDi * 1000) / 3.7) ^ 1.11, 10)) ^ -2
        Else
            BhKBFriktionGem = 64 / BhKBReGem
        End If
        BhKBTryckfallGem = 0.0005 * BhKBDensitet * BhKBFlodeHastGem * BhKBFlodeHastGem * BhKBFriktionGem * BhRorLangdGem / BhRorGemDNDi
        BhKBTryckfallGemTxt.Text = Format(BhKBTryckfallGem, "# ##0")
        BhKBTryckfallSlangTxt.Text = Format(BhKBTryckfallSlang, "# ##0")
        ' This sum feeds the pump power below, so every term must be computed before this line.
        BhKBTryckfall = BhKBTryckfallSlang + BhKBTryckfallOvrigt + BhKBTryckfallGem 'Lagt på TryckfallGem
        BhKBTryckfallTxt.Text = Format(BhKBTryckfall, "# ##0")
        'Mängderberäkningar:
        BhKBMangdslangar = BhKBAntalRor * BhKBRorDim * 0.5 * BhKBRorDim * 0.5 * Math.PI * (BhLangd * BhBorrhalAntal + BhLangdEjAkt * BhBorrhalAntal) * 1000 'Lägg på LangdEJAkt, *1000 för kg
        BhKBMangdgem = BhRorGemDNDi * 0.5 * BhRorGemDNDi * 0.5 * Math.PI * BhRorLangdGem * 1000 '*1000 för kg
        BhKBMangd = BhKBMangdslangar + BhKBMangdgem 'BhKBMangd ut från allt
        ' BhKBKoncVol acts as a fraction: ethanol is the quantity times it, and water is the
        ' quantity times the remainder.
        BhKBEtanolTxt.Text = Format(BhKBMangd * BhKBKoncVol, "# ##0")
        BhKBMangdTxt.Text = Format(BhKBMangd, "# ##0")
        BhKBVattenTxt.Text = Format(BhKBMangd * (1 - BhKBKoncVol), "# ##0")
        BhKBPumpEffekt = BhKBFlode * (BhKBTryckfall / 9.81) * BhKBDensitet * 9.82 / (3.6 * BhKBPumpVerkn)
        BhKBPumpEnergiTxt.Text = Format(BhKBPumpEffekt * VPtimAr / 1000, "# ##0")
        ' Small powers are shown in W and larger ones in kW. For example, 1240 is displayed as 1.2
        ' with the unit label set to kW.
        If BhKBPumpEffekt < 1000 Then
            BhKBPumpEffektTxt.Text = Format(BhKBPumpEffekt, "0")
            Label156.Text = "W"
        Else
            BhKBPumpEffektTxt.Text = Format(BhKBPumpEffekt / 1000, "0.#")
            Label156.Text = "kW"
        End If
        FFaktorTxt.Text = Format(BhKBFriktion, "0.###")
    End Sub


    ''' <summary>
    ''' Runs BhBerakning, copies BhKBnerM(1..12) into VPTyp(4, 0..11), calls Varmepump.VPKorr, and
    ''' then runs BhBerakning again. The second run therefore starts from whatever VPKorr has left.
    ''' </summary>
    Sub BeraknaBH_Update()

        BhBerakning()

        ' The source index is one higher than the destination column, so BhKBnerM(1) goes into
        ' column 0.
        VPTyp(4, 0) = BhKBnerM(1)   'VP4
        VPTyp(4, 1) = BhKBnerM(2)
        VPTyp(4, 2) = BhKBnerM(3)
        VPTyp(4, 3) = BhKBnerM(4)
        VPTyp(4, 4) = BhKBnerM(5)
        VPTyp(4, 5) = BhKBnerM(6)
        VPTyp(4, 6) = BhKBnerM(7)
        VPTyp(4, 7) = BhKBnerM(8)
        VPTyp(4, 8) = BhKBnerM(9)
        VPTyp(4, 9) = BhKBnerM(10)
        VPTyp(4, 10) = BhKBnerM(11)
        VPTyp(4, 11) = BhKBnerM(12)

        Varmepump.VPKorr()

        BhBerakning()

    End Sub

    ''' <summary>
    ''' Performs only the copy into row 4 of VPTyp, with no recalculation before or after it.
    ''' </summary>
    Sub UpdateT2()

        VPTyp(4, 0) = BhKBnerM(1)   'VP4
        VPTyp(4, 1) = BhKBnerM(2)
        VPTyp(4, 2) = BhKBnerM(3)
        VPTyp(4, 3) = BhKBnerM(4)
        VPTyp(4, 4) = BhKBnerM(5)
        VPTyp(4, 5) = BhKBnerM(6)
        VPTyp(4, 6) = BhKBnerM(7)
        VPTyp(4, 7) = BhKBnerM(8)
        VPTyp(4, 8) = BhKBnerM(9)
        VPTyp(4, 9) = BhKBnerM(10)
        VPTyp(4, 10) = BhKBnerM(11)
        VPTyp(4, 11) = BhKBnerM(12)

    End Sub

End Class
