' Works out a building's heating demand from its average power and climate data, splits each
' month's demand between the VP share and the remainder FJVenergiM, and fills the year tables,
' result labels and yearly ratios. UAPrd first derives UA and the twelve monthly space-heating
' energies. It then handles each month in its own one-pass For block, writing shared month arrays,
' numbered text boxes on Arstabell and VSVVtabell, and running yearly totals. Only once all twelve
' months are summed does it call NyckeltalPrd, Energtaxor.EffektAvgiftFJVPrd and KostnaderPrd, and
' then derive energy coverage, power coverage and per-area figures. All inputs and results are
' class fields, so the inputs it reads must be set before it runs.
Imports System.Globalization
Imports Artinsoft.VB6.Utils
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Reads the class fields Medeleffekt, Innetemperatur, Utemedel, graddagManad, TimM, Q1M, Q2M,
    ''' COPM, EM, VPtimKorr, EnergiVVM, PannaVerknM, Energiinneh and the hot-water month arrays, so
    ''' these must be filled first. Every twelve-entry array is indexed 0 to 11 for months 1 to 12.
    ''' UA is average power over the indoor-to-outdoor gap: Medeleffekt 40 with Innetemperatur 21
    ''' and Utemedel 1 gives 40 / 20 = 2, later shown in kW/K. Equal indoor and mean outdoor
    ''' temperatures make that divisor zero.
    ''' </summary>
    Public Sub UAPrd()
        Dim Ty As Double
        ' Grhst holds the month's graddagManad value in the first loop. Near the end it is reused
        ' only as the output target of the TryParse in the energy-coverage test.
        Dim Grhst As Double
        ' PannbehovMan is that value adjusted for the indoor temperature and floored at zero, then
        ' turned into the month's space-heating energy.
        Dim PannbehovMan As Double
        Dim i As Integer

        'Beräkning av sammanvägd värmegenomgångskoefficient (UA-värde) 
        'och energibehov
        UA = Medeleffekt / (Innetemperatur - Utemedel)

        'Figure energy demand for each month
        For i = 1 To 12
            ' The row is the month index 0 to 11. The column is the ItemData stored with the
            ' selected OrtValjare entry minus one, so item data 1 selects column 0.
            Grhst = graddagManad(i - 1, VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) - 1)
            ' TimM / 24 turns the month's hours into days, and each day shifts the value by (17 −
            ' Innetemperatur). Example: Grhst 500, Innetemperatur 21 and TimM 744 (31 days) give
            ' 500 − (−4 × 31) = 624. An indoor temperature of 17 gives no shift, a higher one
            ' raises the value and a lower one reduces it.
            PannbehovMan = Grhst - (17 - Innetemperatur) * TimM(i - 1) / 24
            ' A low indoor temperature in a mild month can push the value below zero. Clamping to
            ' 0 keeps such a month from lowering the yearly totals.
            If PannbehovMan < 0 Then
                PannbehovMan = 0
            End If
            ' The adjusted value times UA times 24 hours gives kWh, and /1000 gives MWh, the unit
            ' the result labels show: 624 × 2 × 24 / 1000 = 29.952.
            EnergiVSM(i - 1) = (PannbehovMan * UA * 24) / 1000
        Next i

        'Reset variables for the building use
        ToteneAr = 0
        ' The yearly totals are class fields summed with += in each month block, so they must be
        ' zeroed here. Without this, a second run would add onto the previous run's totals.
        ' VVenergiAr is neither reset nor summed in this method.
        VPtimAr = 0
        FJVenergiAr = 0
        VPenergiAr = 0
        VPElenergiAr = 0
        VPQ2energiAr = 0
        VSenergiAr = 0
        TotmangdAr = 0

		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 1 To 1

            ' Month 1 (index 0). The twelve blocks below carry identical math; only the index and
            ' the numbered boxes (…1Txt to …12Txt) differ, so a change to the calculation must be
            ' repeated in all twelve. The month total is space heating plus hot water, both in
            ' MWh.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                ' Reached only when Q1M is nonzero, COPM is nonzero and Q1M's string form parses
                ' as a number. VB's And evaluates all three tests, but none of them divides, so
                ' the zero checks guard the divisions here and for VPElenergiM. The result is the
                ' hours output Q1M (in kW) would need to cover the whole month: Totene 30 MWh ×
                ' 1000 / 50 = 600 h.
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                ' The hours may not exceed the month's length. 600 h stays under TimM 744, but a
                ' demand needing 1000 h in a 672 h month is cut to 672.
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                ' VPtimKorr scales the hours after the cap, so a factor above 1 can push them past
                ' TimM. Example: 600 × 0.9 = 540.
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                ' Delivered energy is output times running hours, converted back to MWh: 50 × 540
                ' / 1000 = 27.
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                ' Dividing delivered energy by COPM gives the electricity used: 27 / 3 = 9.
                ' VPQ2energiM is the rest of the delivered energy, 27 − 9 = 18.
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                ' Whatever the VP share does not deliver is left to FJVenergiM: 30 − 27 = 3.
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                ' With VPtimKorr at or below 1, delivered energy never exceeds Totene, since the
                ' hours are at most Totene × 1000 / Q1M. With a factor above 1 it can, and the
                ' negative remainder is clamped to 0.
                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                ' Without usable Q1M and COPM, the whole month falls to FJVenergiM. The VP values
                ' are zeroed explicitly because the arrays are fields and would otherwise keep
                ' figures from an earlier run.
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                ' Runs only for Energityp 3 to 6. It converts the remaining energy to an amount
                ' using Energiinneh and the monthly efficiency percentage PannaVerknM: 3 / (10 ×
                ' 90 / 100) = 0.333. A zero Energiinneh or PannaVerknM makes this divisor zero.
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd1Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                ' For other types the box is blanked, and the month's MangdM is neither
                ' recalculated nor added. Energityp does not change within this method, so for
                ' these types TotmangdAr ends the year at 0.
                Arstabell.mangd1Txt.Text = ""
            End If

            ' Values over 1000 use the pattern without decimals; smaller ones show up to two
            ' decimals. The same switch recurs for every month and for the yearly totals.
            If (Totene(i - 1) > 1000) Then
                Arstabell.totene1Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene1Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            ' Hours are always shown as whole numbers. The VSVVtabell boxes below always use the
            ' decimal pattern, whatever the size.
            Arstabell.VPtimM1Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM1Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM1Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM1Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM1Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM1Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene1Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ' Each month is added to the yearly totals right after it is computed. VSenergiAr
            ' collects only the space-heating part, while ToteneAr includes hot water.
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 2 To 2

            ' Month 2 (index 1): same steps as month 1, writing the …2Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                ' Example of the cap: Totene 50 with Q1M 50 needs 1000 h. In a 672 h month that
                ' becomes 672, so with VPtimKorr 1 the delivered energy is 33.6 and FJVenergiM
                ' gets 16.4.
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                ' The fuel step below still runs after this branch and converts the full Totene,
                ' since FJVenergiM now holds all of it.
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd2Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd2Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene2Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene2Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM2Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM2Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM2Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM2Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM2Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM2Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene2Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ' VPtimAr sums the adjusted hours, so with VPtimKorr above 1 the yearly hours can
            ' exceed the sum of TimM.
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 3 To 3

            ' Month 3 (index 2): same steps, writing the …3Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                ' Example where the clamp matters: Totene 20 with Q1M 40 needs 500 h. VPtimKorr
                ' 1.2 makes that 600 h and 24 delivered, so the remainder 20 − 24 = −4 is clamped
                ' to 0 while VPenergiM keeps 24. In that month VPenergiM plus FJVenergiM exceeds
                ' Totene.
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd3Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd3Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene3Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene3Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM3Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM3Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM3Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM3Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM3Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM3Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene3Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ' FJVenergiAr sums the clamped values, so after a clamp VPenergiAr plus FJVenergiAr
            ' for the year exceeds ToteneAr.
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 4 To 4

            ' Month 4 (index 3): same steps, writing the …4Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                ' Example: Q1M or COPM of 0 for the month sends a Totene of 12 entirely to
                ' FJVenergiM. The month then shows 0 hours and 0 VP energy.
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                ' MangdM uses FJVenergiM after the clamp, so a month whose remainder was clamped
                ' contributes 0 to TotmangdAr.
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd4Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd4Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene4Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene4Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM4Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM4Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM4Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM4Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM4Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM4Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene4Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 5 To 5

            ' Month 5 (index 4): same steps, writing the …5Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                ' Example of the fuel step: FJVenergiM 8, Energiinneh 10 and PannaVerknM 80 give 8
                ' / (10 × 0.8) = 1.
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd5Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd5Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene5Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene5Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM5Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM5Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM5Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM5Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM5Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM5Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene5Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            ' VPQ2energiAr sums delivered energy minus electricity; this method does not display
            ' it.
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 6 To 6

            ' Month 6 (index 5): same steps, writing the …6Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd6Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd6Txt.Text = ""
            End If

            ' The comparison is strict: Totene 1500 uses the pattern without decimals, while
            ' exactly 1000 still shows decimals.
            If (Totene(i - 1) > 1000) Then
                Arstabell.totene6Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene6Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM6Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM6Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM6Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM6Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM6Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM6Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene6Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 7 To 7

            ' Month 7 (index 6): same steps, writing the …7Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                ' Small-demand case: Totene 2 with Q1M 50 needs only 40 h. With VPtimKorr 1 the
                ' whole 2 is delivered and FJVenergiM is 0.
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd7Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd7Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene7Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene7Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            ' Hours can be fractional after VPtimKorr but are shown rounded: 540.4 shows as 540.
            Arstabell.VPtimM7Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM7Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM7Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM7Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM7Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM7Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene7Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i

		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 8 To 8

            ' Month 8 (index 7): same steps, writing the …8Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                ' When the VP share covers the month, FJVenergiM is 0, so MangdM is 0 but the box
                ' is still written.
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd8Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd8Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene8Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene8Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM8Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM8Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM8Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM8Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM8Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM8Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene8Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 9 To 9

            ' Month 9 (index 8): same steps, writing the …9Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                ' COPM example: 12 delivered with COPM 4 gives 3 of electricity, leaving 9 for
                ' VPQ2energiM.
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd9Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd9Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene9Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene9Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM9Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM9Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM9Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM9Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM9Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM9Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene9Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 10 To 10

            ' Month 10 (index 9): same steps, writing the …10Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                ' Because the remainder uses the adjusted hours, VPtimKorr below 1 moves energy to
                ' FJVenergiM. Example: 600 h × 0.8 = 480 h gives 24 delivered from Q1M 50, instead
                ' of 30.
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd10Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd10Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene10Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene10Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM10Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM10Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM10Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM10Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM10Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM10Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene10Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 11 To 11

            ' Month 11 (index 10): same steps, writing the …11Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                ' Stale VPtimM values from an earlier run would otherwise reach VPtimAr, which is
                ' why the hours are zeroed too.
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd11Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd11Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene11Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene11Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM11Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM11Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM11Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM11Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM11Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM11Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene11Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av total energibehov och VP-energiandelar per månad
        For i = 12 To 12

            ' Month 12 (index 11): same steps, writing the …12Txt boxes.
            Totene(i - 1) = EnergiVSM(i - 1) + EnergiVVM(i - 1)
			'Förutsättning, värmeeffektminskningspriset är tillgänglig effekt minus
			'effektbehovet under vinterhalvåret. Så studerar bara när VP-effekt är mindre än
			'maxeffekt som decenieras med månader (1 to 12)
            If Double.TryParse(CStr(Q1M(i - 1)), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Ty) And Q1M(i - 1) <> 0 And COPM(i - 1) <> 0 Then
                VPtimM(i - 1) = (Totene(i - 1) * 1000) / Q1M(i - 1) 'hour
                If VPtimM(i - 1) >= TimM(i - 1) Then VPtimM(i - 1) = TimM(i - 1) 'For kWh
                VPtimM(i - 1) = VPtimM(i - 1) * VPtimKorr(i - 1) 'For kWh
                VPenergiM(i - 1) = (Q1M(i - 1) * VPtimM(i - 1)) / 1000 'Värmepumpens Leverans av energi
                VPElenergiM(i - 1) = VPenergiM(i - 1) / COPM(i - 1)
                VPQ2energiM(i - 1) = VPenergiM(i - 1) - VPElenergiM(i - 1)
                FJVenergiM(i - 1) = Totene(i - 1) - VPenergiM(i - 1) 'Fjärrvärmeenergia / kWh * Månad

                If (FJVenergiM(i - 1) < 0) Then
                    FJVenergiM(i - 1) = 0
                End If
            Else
                FJVenergiM(i - 1) = Totene(i - 1)
                VPenergiM(i - 1) = 0
                VPElenergiM(i - 1) = 0
                VPQ2energiM(i - 1) = 0
                VPtimM(i - 1) = 0
            End If

            'oil-fired coil boilers
            If ((Energityp > 2 And Energityp < 7)) Then
                MangdM(i - 1) = FJVenergiM(i - 1) / (Energiinneh * PannaVerknM(i - 1) / 100) 'I1-behov + Husvard
                TotmangdAr = TotmangdAr + MangdM(i - 1)
                Arstabell.mangd12Txt.Text = StringsHelper.Format(MangdM(i - 1), "# ##0.0#")
            Else
                Arstabell.mangd12Txt.Text = ""
            End If

            If (Totene(i - 1) > 1000) Then
                Arstabell.totene12Txt.Text = StringsHelper.Format(Totene(i - 1), "# ### ##0")
            Else
                Arstabell.totene12Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            End If
            Arstabell.VPtimM12Txt.Text = StringsHelper.Format(VPtimM(i - 1), "# ##0")
            Arstabell.VPenergiM12Txt.Text = StringsHelper.Format(VPenergiM(i - 1), "# ##0.0#")
            Arstabell.VPElenergiM12Txt.Text = StringsHelper.Format(VPElenergiM(i - 1), "# ##0.0#")
            Arstabell.FJVenergiM12Txt.Text = StringsHelper.Format(FJVenergiM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVVM12Txt.Text = StringsHelper.Format(EnergiVVM(i - 1), "# ##0.0#")
            VSVVtabell.EnergiVSM12Txt.Text = StringsHelper.Format(EnergiVSM(i - 1), "# ##0.0#")
            VSVVtabell.totene12Txt.Text = StringsHelper.Format(Totene(i - 1), "# ##0.0#")
            ' After this block the yearly totals hold all twelve months, which everything after
            ' the loop relies on.
            ToteneAr = ToteneAr + Totene(i - 1)
            VPtimAr = VPtimAr + VPtimM(i - 1)
            VPenergiAr = VPenergiAr + VPenergiM(i - 1)
            VPElenergiAr = VPElenergiAr + VPElenergiM(i - 1)
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
            FJVenergiAr = FJVenergiAr + FJVenergiM(i - 1)
            VSenergiAr = VSenergiAr + EnergiVSM(i - 1)
        Next i
		'Beräkning av årsenergibehovet, VP-energiandelar och nyckeltal
        NyckeltalPrd()
        ' NyckeltalPrd is called only after the twelve-month totals are complete. The yearly hours
        ' box always uses whole numbers.
        Arstabell.VPtimArTxt.Text = StringsHelper.Format(VPtimAr, "# ##0")
        If VPenergiAr > 1000 Then
            Arstabell.VPenergiArTxt.Text = StringsHelper.Format(VPenergiAr, "# ### ##0")
        Else
            Arstabell.VPenergiArTxt.Text = StringsHelper.Format(VPenergiAr, "# ##0.0#")
        End If

        If VPElenergiAr > 1000 Then
            Arstabell.VPElenergiArTxt.Text = StringsHelper.Format(VPElenergiAr, "# ### ##0")
        Else
            Arstabell.VPElenergiArTxt.Text = StringsHelper.Format(VPElenergiAr, "# ##0.0#")
        End If
        If FJVenergiAr > 1000 Then
            Arstabell.FJVenergiArTxt.Text = StringsHelper.Format(FJVenergiAr, "# ### ##0")
        Else
            Arstabell.FJVenergiArTxt.Text = StringsHelper.Format(FJVenergiAr, "# ##0.0#")
        End If

		'Jämförelseparameter FJV som tar med energi till både värmepumpen och förbränning
		FJVVPEnergiAr = FJVenergiAr + VPElenergiAr
        ' FJVVPEnergiAr adds the VP electricity to the remaining FJV energy: 3 + 9 = 12. Its text
        ' goes to the string field FJVVPEnergiArTxt rather than to a control.
        If FJVVPEnergiAr > 1000 Then
            FJVVPEnergiArTxt = StringsHelper.Format(FJVVPEnergiAr, "# ### ##0")
        Else
            FJVVPEnergiArTxt = StringsHelper.Format(FJVVPEnergiAr, "# ##0.0#")
        End If

        If ToteneAr > 1000 Then
            Arstabell.ToteneArTxt.Text = StringsHelper.Format(ToteneAr, "# ### ##0")
        Else
            Arstabell.ToteneArTxt.Text = StringsHelper.Format(ToteneAr, "# ##0.0#")
        End If

        ' ItemData 1 on the selected EnergiCP entry blanks the yearly amount regardless of
        ' TotmangdAr. Otherwise the usual size switch applies.
        If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
            'elpanna
            Arstabell.TotmangdArTxt.Text = ""
        ElseIf TotmangdAr > 1000 Then
            Arstabell.TotmangdArTxt.Text = StringsHelper.Format(TotmangdAr, "# ### ##0")
        Else
            Arstabell.TotmangdArTxt.Text = StringsHelper.Format(TotmangdAr, "# ##0.0#")
        End If
        ' The VSVVtabell yearly boxes always use the decimal pattern. VVenergiAr is read here but
        ' not set in this method.
        VSVVtabell.VSenergiArTxt.Text = StringsHelper.Format(VSenergiAr, "# ##0.0#")
        VSVVtabell.VVenergiArTxt.Text = StringsHelper.Format(VVenergiAr, "# ##0.0#")
        VSVVtabell.ToteneArTxt.Text = StringsHelper.Format(ToteneAr, "# ##0.0#")
        ' EnergiAr holds space heating only. The second label adds hot water, for example 30 + 10
        ' = 40 MWh, each shown with at most one decimal.
        EnergiAr = VSenergiAr
        EnergiVSArlbl.Text = StringsHelper.Format(EnergiAr, "# ##0.#") & " MWh"
        EnergiArlbl.Text = StringsHelper.Format(EnergiAr + VVenergiAr, "# ##0.#") & " MWh"
        'Beräkning av "effektavgiften" FJVPrd
        Energtaxor.EffektAvgiftFJVPrd()
        ' Energtaxor.EffektAvgiftFJVPrd and KostnaderPrd are called after the yearly totals and
        ' the labels above are final.
        KostnaderPrd()
		'Beräkning av "energitäckning"
        If VPenergiAr = 0 And Double.TryParse(CStr(VPenergiAr), NumberStyles.Number, CultureInfo.CurrentCulture.NumberFormat, Grhst) Then
            ' The TryParse in the test reformats VPenergiAr and parses it into Grhst. VB's And
            ' evaluates both sides, so Grhst is overwritten even when VPenergiAr is nonzero. Grhst
            ' is not read again after the first loop.
            Energitackning = 0
        Else
            ' This is the share of delivered heat that the pump covers, in percent: 30 MWh from
            ' the pump and 10 MWh bought give 75. When VPenergiAr is 0 this line is skipped, which
            ' also avoids 0 / 0 when both totals are zero, and Energitackning is set to 0
            ' instead.
            Energitackning = (VPenergiAr / (FJVenergiAr + VPenergiAr)) * 100
        End If
        ' EnergitackningTxt is a string field, shown with at most one decimal, so 75 stays 75.
        EnergitackningTxt = StringsHelper.Format(Energitackning, "# ##0.#")
		'Beräkning av "effekttäckning"
        COPVS = 0
        ' These fields are accumulated in place and so are zeroed first. The twelve monthly COPM,
        ' Q1M, Q2M and EM values are averaged without weighting by month length or energy; monthly
        ' COPM summing to 36 gives COPVS 3.
        Q1VSM = 0
        Q2VS = 0
        EMVS = 0

        For i = 1 To 12
            COPVS = COPM(i - 1) + COPVS
            Q1VSM = Q1M(i - 1) + Q1VSM
            Q2VS = Q2M(i - 1) + Q2VS
            EMVS = EM(i - 1) + EMVS
        Next i
        COPVS = COPVS / 12
        Q1VSM = Q1VSM / 12
        Q2VS = Q2VS / 12
        EMVS = EMVS / 12
        'Beräkning av VV- och VS- effektmedelandelar
        Q1VV = 0
        ' The hot-water averages are built the same way from Q1VVM, Q2VVM, EVVM and COPVVM, again
        ' as plain twelve-month means.
        Q2VV = 0
        EVV = 0
        COPVV = 0
        For i = 1 To 12
            Q1VV = Q1VVM(i - 1) + Q1VV
            Q2VV = Q2VVM(i - 1) + Q2VV
            EVV = EVVM(i - 1) + EVV
            COPVV = COPVVM(i - 1) + COPVV
        Next i
        Q1VV = Q1VV / 12
        Q2VV = Q2VV / 12
        EVV = EVV / 12
        COPVV = COPVV / 12
        ' The weights are each part's share of the yearly total: VVenergiAr 10 and VSenergiAr 30
        ' with ToteneAr 40 give 0.25 and 0.75. A ToteneAr of zero makes both divisors zero.
        VVVSFaktor = VVenergiAr / ToteneAr
        VSVVFaktor = VSenergiAr / ToteneAr
        ' Each blended value mixes the hot-water and space-heating averages by those shares: Q1VV
        ' 20 and Q1VSM 60 give 0.25 × 20 + 0.75 × 60 = 50.
        Q1Medel = (Q1VV * VVVSFaktor) + (Q1VSM * VSVVFaktor)
        Q2Medel = (Q2VV * VVVSFaktor) + (Q2VS * VSVVFaktor)
        EMedel = (EVV * VVVSFaktor) + (EMVS * VSVVFaktor)
        COPMedel = (COPVV * VVVSFaktor) + (COPVS * VSVVFaktor)
        ' Power coverage in percent is the blended Q1 against the sum of the two peak powers: 50 /
        ' (80 + 20) × 100 = 50.
        Effekttackning = Q1Medel / (Maxeffekt + VVeffekt) * 100
        ' These Resultatfrm labels repeat values already shown on this form, with UA labelled in
        ' kW/K.
        Resultatfrm.Label1.Text = StringsHelper.Format(UA, "# ##0.#") & " kW/K"
        Resultatfrm.EnergiVSArlbl.Text = StringsHelper.Format(EnergiAr, "# ##0.#") & " MWh"
        Resultatfrm.EnergiArlbl.Text = StringsHelper.Format(EnergiAr + VVenergiAr, "# ##0.#") & " MWh"
        ' The per-area figures run only for a nonzero BOA, which also keeps BOA out of the
        ' divisors. With BOA 0, UppEff, NyckEne, NyckEneVS and their labels keep whatever they
        ' held before.
        If Not BOA = 0 Then
            ' UA 2 over BOA 400 gives 2 / 400 × 1000 = 5 W/m²/K.
            UppEff = UA / BOA * 1000
            Resultatfrm.UppEffNy.Text = "Uppvärmningseffekt " & StringsHelper.Format(UppEff, "# ##0.0#") & " W/m²/K"
            ' Space heating plus hot water per area: (30 + 10) / 400 × 1000 = 100 kWh/m².
            NyckEne = (EnergiAr + VVenergiAr) / BOA * 1000
            ' NyckEneOlja is set only when some amount was summed this run; otherwise it keeps its
            ' earlier value.
            If Not TotmangdAr = 0 Then
                NyckEneOlja = TotmangdAr * 1000 / BOA
            End If
            Resultatfrm.NyckBOALbl.Text = "Energiförbrukning " & StringsHelper.Format(NyckEne, "# ##0") & " kWh/m²"
            ' NyckEneVS is the space-heating-only figure per area, 30 / 400 × 1000 = 75, and this
            ' method does not display it.
            NyckEneVS = EnergiAr / BOA * 1000
        End If
    End Sub
End Class
