' Applies a chosen energy type across this form and the Arstabell and Energtaxor forms, shows the
' VVKorr correction values on the Panna form, and works out benchmark energy and cost bands.
' EnergitypPrd sets the shared Energityp code, the per-unit factor Energiinneh and the default
' PannaV, switches units and field visibility to match, and then calls Energimangd so that amounts
' are recalculated with the new factor. NyckeltalPrd reads Energityp together with Ort and ByggAr,
' so its bands only match the selection after EnergitypPrd has run. All results are passed through
' shared variables rather than return values.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports Artinsoft.VB6.Utils
Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so their events can be bound with Handles. EnergitypPrd
    ''' retitles Command1 for each energy type.
    ''' </summary>
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label5, Label6 and Label12 always receive the same unit text in every case.
    ''' </summary>
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown only for electricity, and only when VarmepumpIntro has a value in VPQ1PerTxt.
    ''' </summary>
    Public WithEvents VPElPeriod As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label

	'Sub metoder för energiberäkningar,formulär Energiberakningar
	
	Public Sub  EnergitypPrd()
		
		'Ange konverteringsfaktor för energi
		
		Select Case VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex)
			' The case is chosen by the item data of the selected entry, not by its index. A value
			' outside 1 to 7 matches no case, so labels and shared values keep their previous
			' state, but Energimangd still runs below.
			Case 1
				Energityp = 1 'Fjärrvärme
				Label4.Text = "Fjärrvärme"
				Command1.Text = "Tabell FJV VP"
				My.Forms.Arstabell.Label14.Text = "Fjärrvärme"
				My.Forms.Arstabell.Label32.Text = ""
				My.Forms.Arstabell.Label33.Text = ""
				' District heating is the only case that shows EffektAvgiftFrame2, FJVTaxaFrame,
				' FastAvgiftTxt, Energtaxor's Label33 and EnergiFJVFrame. Every other case hides
				' them, so switching types needs no separate reset.
				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = True
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = True
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = True
				My.Forms.Energtaxor.Label33.Visible = True
				My.Forms.Energtaxor.OljekostTxt.Visible = False
				My.Forms.Energtaxor.Label32.Visible = True
				My.Forms.Energtaxor.Label19.Visible = False
				My.Forms.Energtaxor.Label21.Visible = False
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = True
				My.Forms.Energtaxor.Frame8.Text = "Elavgifter"
				' District heating is counted in MWh with factor 1. Electricity below uses kWh
				' with factor 0.001, so 1 kWh is entered as 0.001 of this unit.
				Label5.Text = "MWh"
				Label6.Text = "MWh"
				Label12.Text = "MWh"
				VPElPeriod.Visible = False
				Label9.Visible = False
				Label26.Visible = False
				' The efficiency box is hidden and PannaV is fixed at 100 without writing it to
				' PannaVTxT. Any value left in that box is not used here.
				PannaVTxT.Visible = False
				Energiinneh = 1
				PannaV = 100
			Case 2
				Energityp = 2 'El
				Label4.Text = "El"
				Command1.Text = "Tabell El VP"
				Label5.Text = "kWh"
				Label6.Text = "kWh"
				Label12.Text = "kWh"
				My.Forms.Arstabell.Label14.Text = "El"
				My.Forms.Arstabell.Label32.Text = ""
				My.Forms.Arstabell.Label33.Text = ""
				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = False
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = False
				My.Forms.Energtaxor.Label21.Visible = False
				My.Forms.Energtaxor.Frame8.Text = "Elavgifter"

				' If the period field is empty, VPElPeriod is not hidden here. It keeps whatever
				' visibility it had before.
				If My.Forms.VarmepumpIntro.VPQ1PerTxt.Text <> "" Then
					VPElPeriod.Visible = True
				End If

				Label9.Visible = False
				Label26.Visible = False
				PannaVTxT.Visible = False
				Energiinneh = 0.001 'El
				PannaV = 100
			Case 3
				Energityp = 3 'Olja 1
				Label4.Text = "Olja EO1"
				Command1.Text = "Tabell Olja VP"
				My.Forms.Arstabell.Label14.Text = "Olja EO1" 'Arstabell
				' Oil, and gas in case 7, add an amount column in m³ to Arstabell. District
				' heating and electricity blank those two labels.
				My.Forms.Arstabell.Label32.Text = "mängd"
				My.Forms.Arstabell.Label33.Text = "m³"

				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = True
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = True
				My.Forms.Energtaxor.Label21.Visible = True
				My.Forms.Energtaxor.Label21.Text = "Oljekostnad"
				My.Forms.Energtaxor.Frame8.Text = "Elavgift/Oljekostnader"
				Label5.Text = "m³"
				Label6.Text = "m³"
				Label12.Text = "m³"
				VPElPeriod.Visible = False
				Label9.Visible = True
				Label26.Visible = True
				PannaVTxT.Visible = True

				' The four oil grades differ only in label text and this factor: 9.9, 10, 10.5 or
				' 10.7 per m³.
				Energiinneh = 9.9 'Eo1=9.9
				PannaV = 80
				' Writing 80 into the visible box overwrites any user edit each time the type is
				' selected again. Assigning a number to Text depends on the implicit conversion
				' that Option Strict Off permits.
				PannaVTxT.Text = 80
			' Same layout as case 3. Only the grade name and Energiinneh differ.
			Case 4
				Energityp = 4 'Olja 2
				Label4.Text = "Olja EO2"
				Command1.Text = "Tabell Olja VP"
				Label5.Text = "m³"
				Label6.Text = "m³"
				Label12.Text = "m³"
				Label9.Visible = True
				Label26.Visible = True
				PannaVTxT.Visible = True
				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Arstabell.Label14.Text = "Olja EO2"
				My.Forms.Arstabell.Label32.Text = "mängd"
				My.Forms.Arstabell.Label33.Text = "m³"
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = True
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = True
				My.Forms.Energtaxor.Label21.Visible = True
				My.Forms.Energtaxor.Label21.Text = "Oljekostnad"
				My.Forms.Energtaxor.Frame8.Text = "Elavgift/Oljekostnader"
				VPElPeriod.Visible = False
				Energiinneh = 10
				PannaV = 80
				PannaVTxT.Text = 80
			Case 5
				Energityp = 5 'Olja 3
				Label4.Text = "Olja EO3"
				Command1.Text = "Tabell Olja VP"
				Label5.Text = "m³"
				Label6.Text = "m³"
				Label12.Text = "m³"
				VPElPeriod.Visible = False
				Label9.Visible = True
				Label26.Visible = True
				PannaVTxT.Visible = True
				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Arstabell.Label14.Text = "Olja EO3"
				My.Forms.Arstabell.Label32.Text = "mängd"
				My.Forms.Arstabell.Label33.Text = "m³"
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = True
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = True
				My.Forms.Energtaxor.Label21.Visible = True
				My.Forms.Energtaxor.Label21.Text = "Oljekostnad"
				My.Forms.Energtaxor.Frame8.Text = "Elavgift/Oljekostnader"
				Energiinneh = 10.5
				PannaV = 80
				PannaVTxT.Text = 80
			Case 6
				Energityp = 6 'Olja 4
				Label4.Text = "Olja EO4"
				Command1.Text = "Tabell Olja VP"
				Label5.Text = "m³"
				Label6.Text = "m³"
				Label12.Text = "m³"
				VPElPeriod.Visible = False
				Label9.Visible = True
				Label26.Visible = True
				PannaVTxT.Visible = True
				My.Forms.Energtaxor.Label28.Visible = False
				My.Forms.Energtaxor.Label29.Visible = False
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = False
				My.Forms.Arstabell.Label14.Text = "Olja EO4"
				My.Forms.Arstabell.Label32.Text = "mängd"
				My.Forms.Arstabell.Label33.Text = "m³"
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = True
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = True
				My.Forms.Energtaxor.Label21.Visible = True
				My.Forms.Energtaxor.Label21.Text = "Oljekostnad"
				My.Forms.Energtaxor.Frame8.Text = "Elavgift/Oljekostnader"
				Energiinneh = 10.7
				PannaV = 80
				PannaVTxT.Text = 80
			Case 7
				Energityp = 7 'Gas
				Label4.Text = "Gas"
				Command1.Text = "Tabell Gas VP"
				Label5.Text = "m³"
				Label6.Text = "m³"
				Label12.Text = "m³"
				VPElPeriod.Visible = False
				Label9.Visible = True
				Label26.Visible = True
				PannaVTxT.Visible = True
				' Gas is the only case that shows the gas fixed-fee field and its two labels.
				My.Forms.Energtaxor.Label28.Visible = True
				My.Forms.Energtaxor.Label29.Visible = True
				My.Forms.Energtaxor.FastAvgiftGasTxt.Visible = True
				My.Forms.Arstabell.Label14.Text = "Gas"
				My.Forms.Arstabell.Label32.Text = "mängd"
				My.Forms.Arstabell.Label33.Text = "m³"
				My.Forms.Energtaxor.EffektAvgiftFrame2.Visible = False
				My.Forms.Energtaxor.FJVTaxaFrame.Visible = False
				My.Forms.Energtaxor.FastAvgiftTxt.Visible = False
				My.Forms.Energtaxor.Label33.Visible = False
				My.Forms.Energtaxor.OljekostTxt.Visible = True
				My.Forms.Energtaxor.EnergiFJVFrame.Visible = False
				My.Forms.Energtaxor.Label32.Visible = False
				My.Forms.Energtaxor.Label19.Visible = True
				My.Forms.Energtaxor.Label21.Visible = True
				' Gas reuses OljekostTxt for its cost and only changes the caption of Label21 and
				' the frame title.
				My.Forms.Energtaxor.Label21.Text = "Gaskostnad"
				My.Forms.Energtaxor.Frame8.Text = "Elavgift/Gaskostnader"
				Energiinneh = 1
				PannaV = 80
				PannaVTxT.Text = 80
		End Select

		' Runs after every selection so that quantities use the new Energiinneh and PannaV.
		Energimangd()
		
	End Sub
	
	Public Sub  VisaVVkorrPrd()
		' Copies VVKorr entries 0 to 11 into the twelve Panna boxes, in order. The format always
		' shows at least one and at most two decimals.
		My.Forms.Panna.VVKorr1Txt.Text = StringsHelper.Format(VVKorr(0), "# ##0.0#")
		My.Forms.Panna.VVKorr2Txt.Text = StringsHelper.Format(VVKorr(1), "# ##0.0#")
		My.Forms.Panna.VVKorr3Txt.Text = StringsHelper.Format(VVKorr(2), "# ##0.0#")
		My.Forms.Panna.VVKorr4Txt.Text = StringsHelper.Format(VVKorr(3), "# ##0.0#")
		My.Forms.Panna.VVKorr5Txt.Text = StringsHelper.Format(VVKorr(4), "# ##0.0#")
		My.Forms.Panna.VVKorr6Txt.Text = StringsHelper.Format(VVKorr(5), "# ##0.0#")
		My.Forms.Panna.VVKorr7Txt.Text = StringsHelper.Format(VVKorr(6), "# ##0.0#")
		My.Forms.Panna.VVKorr8Txt.Text = StringsHelper.Format(VVKorr(7), "# ##0.0#")
		My.Forms.Panna.VVKorr9Txt.Text = StringsHelper.Format(VVKorr(8), "# ##0.0#")
		My.Forms.Panna.VVKorr10Txt.Text = StringsHelper.Format(VVKorr(9), "# ##0.0#")
		My.Forms.Panna.VVKorr11Txt.Text = StringsHelper.Format(VVKorr(10), "# ##0.0#")
		My.Forms.Panna.VVKorr12Txt.Text = StringsHelper.Format(VVKorr(11), "# ##0.0#")
		
	End Sub
	
	'NyckeltalPrd
	
    Public Sub NyckeltalPrd()
        ' Types 3 to 6 are the four oil grades. Gas (7) falls outside this range, so it gets no
        ' base value here, and its band and costs stay zero.
        NyckEneMed = 0
        ' All six outputs are cleared on entry, so a type or Ort with no match reports zeros
        ' instead of figures from an earlier call.
        NyckEneLog = 0
        NyckEneHog = 0
        NyckEneKostLog = 0
        NyckEneKostMed = 0
        NyckEneKostHog = 0
        ' The oil base depends only on Ort, and the same base is used for every grade. Ort values
        ' outside 1 to 6 leave it at zero.
        If Energityp > 2 And Energityp < 7 Then 'Olja
            If Ort = 1 Then
                NyckEneMed = 21.9 'olja och gas Göteborg 2009-07-13
            End If
            If Ort = 2 Then
                NyckEneMed = 20.4 'olja och gas Norrköping 2009-
            End If
            If Ort = 3 Then
                NyckEneMed = 20.9 'olja och gas Jönköping 2009-
            End If
            If Ort = 4 Then
                NyckEneMed = 20.9 'olja och gas Växjö 2009-
            End If
            If Ort = 5 Then
                NyckEneMed = 20.1 'olja och gas Malmö 2009-
            End If
            If Ort = 6 Then
                NyckEneMed = 20.1 'olja och gas Helsingborg 2009-
            End If
        End If
        ' In the district heating table, Ort 2, 3 and 4 share 168 and Ort 5 and 6 share 161.
        If Energityp = 1 Then 'Fjärrvärme
            If Ort = 1 Then
                NyckEneMed = 187 'Fjärrvärme Göteborg
            End If
            If Ort = 2 Then
                NyckEneMed = 168 'Fjärrvärme Norrköping
            End If
            If Ort = 3 Then
                NyckEneMed = 168 'Fjärrvärme Jönköping
            End If
            If Ort = 4 Then
                NyckEneMed = 168 'Fjärrvärme Växjö
            End If
            If Ort = 5 Then
                NyckEneMed = 161 'Fjärrvärme Malmö
            End If
            If Ort = 6 Then
                NyckEneMed = 161 'Fjärrvärme Helsingborg
            End If
        ElseIf Energityp = 2 Then 'El
            ' In the electricity table, pairs of Ort values share a base: 3 and 4 use 154, and 5
            ' and 6 use 156.
            If Ort = 1 Then
                NyckEneMed = 190 'El Göteborg
            End If
            If Ort = 2 Then
                NyckEneMed = 166 'El Norrköping
            End If
            If Ort = 3 Then
                NyckEneMed = 154 'El Jönköping
            End If
            If Ort = 4 Then
                NyckEneMed = 154 'El Växjö
            End If
            If Ort = 5 Then
                NyckEneMed = 156 'El Malmö
            End If
            If Ort = 6 Then
                NyckEneMed = 156 'El Helsingborg
            End If
        End If
        
        ' This is skipped only while NyckEneMed is still zero. NyckEneMed is reset on entry,
        ' so for gas, or for an Ort outside 1 to 6, it stays zero and no ByggAr term is added.
        If NyckEneMed <> 0 Then
            If Energityp > 2 And Energityp < 7 Then 'Olja
                ' For example, oil with Ort 1 and ByggAr 10 gives 21.9 + 10 × 0.74 = 29.3.
                NyckEneMed = NyckEneMed + (ByggAr * 0.74)
            Else
                ' Only district heating and electricity can reach this branch, because gas never
                ' gets a nonzero base. For example, district heating with Ort 1 and ByggAr 10
                ' gives 187 + 10 × 5.25 = 239.5.
                NyckEneMed = NyckEneMed + (ByggAr * 5.25)
            End If

            ' The band runs from 70% to 135% of the middle value. For 239.5 that gives 167.65 and
            ' 323.325.
            NyckEneLog = NyckEneMed * 0.7
            NyckEneHog = NyckEneMed * 1.35
        End If

        ' Each tier uses its own price, so the cost range is wider than the energy band. With the
        ' figures above, 138.25 × 0.474 ≈ 65.53, 197.5 × 0.54 = 106.65, and 266.625 × 0.627 ≈
        ' 167.17. Gas (7) matches none of the three blocks, so its NyckEneKost values stay zero.
        If Energityp = 1 Then 'Fjärrvärme
            ' The three district heating prices rise by tier. They are applied to the band values
            ' computed above, not to a single base.
            NyckEneKostLog = NyckEneLog * 0.474 '(kr/kWh) Fjv kostnad per kWh
            NyckEneKostMed = NyckEneMed * 0.54
            NyckEneKostHog = NyckEneHog * 0.627
        End If
        If Energityp = 2 Then 'El
            ' For example, electricity with Ort 2 and ByggAr 0 gives a band of 116.2 / 166 /
            ' 224.1. The costs are 116.2 × 0.64 = 74.368, 166 × 0.7 = 116.2 and 224.1 × 0.79 =
            ' 177.039.
            NyckEneKostLog = NyckEneLog * 0.64 '(kr/kWh) El kostnad per kWh
            NyckEneKostMed = NyckEneMed * 0.7
            NyckEneKostHog = NyckEneHog * 0.79
        End If
        If Energityp > 2 And Energityp < 7 Then 'Oljebaserad (kr/m3)
            ' For the oil example above (29.3), the band 20.51 / 29.3 / 39.555 costs 110.754 /
            ' 164.08 / 229.419. The same three prices apply to every oil grade.
            NyckEneKostLog = NyckEneLog * 5.4
            NyckEneKostMed = NyckEneMed * 5.6
            NyckEneKostHog = NyckEneHog * 5.8
        End If

    End Sub

End Class
