' Computes monthly and yearly heating and electricity costs, and writes them as whole-number text
' into the Arstabell and VSVVtabell tables. KostnaderPrd reads monthly energy arrays and tariffs
' that the class holds. It stores each month's results in shared zero-based cost arrays, where
' index 0 is month 1. It also adds them into the yearly fields VPElKostAr and FJVKostAr, which it
' resets first. The twelve month blocks are identical apart from the index and the text boxes they
' fill. After the last month it derives a yearly price per energy unit and divides the yearly cost
' by BOA.
Imports Artinsoft.VB6.Utils
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Class Energiberakningar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value here comes from arrays such as VPElenergiM, FJVenergiM, MangdM, Totene,
    ''' EnergiVSM, EnergiVVM, FJVPrimarDTM and the monthly price arrays, so they must be filled
    ''' before the call. The method overwrites VPElKostM, FJVKostM, FlodesKostnadM, TotKostM and
    ''' KostEnergiM for all twelve months, and may zero EffektavgiftFJVM.
    ''' </summary>
    Public Sub KostnaderPrd()
		' Holds the yearly fixed electricity fee added to the heat pump cost, charged as one
		' twelfth per month, or zero when that fee does not apply.
		Dim Fastelavgift As Double
		Dim effektavgiftComp As Double
		' A twelfth of the yearly fixed fee, added to each month's flow-based heating cost; for
		' example, FastAvgift 24000 gives 2000 a month.
		effektavgiftComp = FastAvgift / 12
		Dim mandil As Integer
		' Not binds looser than =, so this reads Not (Energityp = 1). For any other type, all
		' twelve monthly effect fees and the monthly fixed share are zeroed up front, so the
		' flow-based formula below adds nothing from them.
		If Not Energityp = 1 Then
			For mandil = 1 To 12
				EffektavgiftFJVM(mandil - 1) = 0
			Next mandil
			effektavgiftComp = 0
		End If

		' Both yearly sums are shared fields that grow month by month below; without this reset, a
		' second call would add onto the previous result.
		VPElKostAr = 0
		FJVKostAr = 0
		' The fixed fee goes with the heat pump cost only when VPQ1 is non-zero and the type is
		' not 2. For type 2, the non-flow branch below adds FastAvgiftEl / 12 to the heating cost
		' instead. VB And evaluates both sides, which does no harm with these plain comparisons.
		If VPQ1 <> 0 And Not Energityp = 2 Then
			Fastelavgift = FastAvgiftEl
		Else
			Fastelavgift = 0
		End If

		mandil = 1
		' Heat pump electricity cost for month 1 is price times 1000 times energy, plus the
		' monthly fee share; for example, ElkostM 0.5, VPElenergiM 2 and Fastelavgift 6000 give
		' 0.5 * 1000 * 2 + 500 = 1500.
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			' Flow is energy divided by 15120 times the primary temperature difference; for
			' example, 30240 / (15120 * 2) = 1. A zero temperature difference makes the Double
			' division return infinity or NaN rather than raise an error.
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			' Adds the flow cost, the month's effect fee, the fixed monthly share and energy times
			' the energy fee; for example, 500 + 0 + 2000 + 30000 * 0.3 = 11500.
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				' Uses the same times-1000 scaling as the heat pump line, plus a twelfth of
				' FastAvgiftEl.
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				' The oil cost is quantity times price, with no fixed part.
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			' Both arrays are set to zero for this month so they hold no values left from an
			' earlier call that took the flow-based branch.
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		' Adds the heating cost to the yearly sum before the month's figures are shown, so the
		' yearly totals after month 12 cover all twelve months.
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		' The average price per energy unit for the month is total cost over total energy; for
		' example, 3000 / 6000 = 0.5. If Totene is zero for the month, the Double division gives
		' infinity or NaN, and that value then flows into the shown text.
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		' The space heating share is the month's average price times its space heating energy; for
		' example, 0.5 * 4000 = 2000, and with 2000 of hot water energy the next line gives 1000.
		' The two match the total only when those energies add up to Totene.
		VSVVtabell.VSkostM1Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM1Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		' Month 1 text boxes use array index 0. Arstabell shows the heating, heat pump and total
		' costs, and VSVVtabell shows the total beside its space and water split.
		Arstabell.kostM1Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")

		Arstabell.VPkostM1Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		' The total is recomputed from the two arrays rather than read from TotKostM; the value is
		' the same.
		Arstabell.TotkostM1Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM1Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 2 repeats the month 1 steps with index 1 and the M2 text boxes. A change to any
		' formula must be made in all twelve blocks, or the months will disagree.
		mandil = 2
		' The extra parentheses do not change the result; the product is still added to the fee
		' share.
		VPElKostM(mandil - 1) = (ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1)) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			' The flow for month 2 uses this month's own temperature difference, so months with a
			' smaller difference get a larger flow and flow cost for the same energy.
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		' This price is overwritten on every call; only the current call's inputs affect it.
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM2Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM2Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM2Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM2Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM2Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM2Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 3 works on index 2 and fills the M3 boxes.
		mandil = 3
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		' Month 3's average price, used only for the two split figures below.
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM3Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM3Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM3Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM3Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM3Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM3Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 4, index 3. The blocks share effektavgiftComp and Fastelavgift as set at the top,
		' so a fixed fee is spread evenly over all months regardless of energy use.
		mandil = 4
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			' If Energityp is not 1, both fee terms are zero from the top of the method, and this
			' is energy cost plus flow cost alone.
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM4Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM4Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM4Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM4Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM4Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM4Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 5, index 4, M5 boxes.
		mandil = 5
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1)) '6,3m/s, diameter 100 och 100 grader
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			' For example, with flow fee 0, effect fee 1000, fixed share 2000 and 10000 * 0.25
			' energy cost, the month costs 5500.
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM5Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM5Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM5Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM5Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM5Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM5Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 6, index 5, M6 boxes.
		mandil = 6
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				' For example, 4000 energy at price 0.6 with FastAvgiftEl 12000 gives 4000 * 0.6 *
				' 1000 + 1000.
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM6Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM6Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM6Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM6Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM6Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM6Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 7, index 6, M7 boxes.
		mandil = 7
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				' For example, quantity 2 at Oljekost 9000 gives 18000 for the month.
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM7Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM7Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM7Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM7Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM7Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM7Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 8, index 7, M8 boxes.
		mandil = 8
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		' The running yearly sum now holds eight months of heating cost.
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM8Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM8Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM8Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM8Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM8Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM8Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 9, index 8, M9 boxes.
		mandil = 9
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		' A month with cost but zero Totene yields infinity; a month with both zero yields NaN.
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM9Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM9Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM9Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM9Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM9Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM9Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 10, index 9, M10 boxes.
		mandil = 10
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		' The running yearly sum now holds ten months of heating cost.
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM10Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM10Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM10Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM10Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM10Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM10Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 11, index 10, M11 boxes.
		mandil = 11
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1))
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		' The running yearly sum now holds eleven months of heating cost.
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM11Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM11Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM11Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM11Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM11Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM11Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' Month 12, index 11, M12 boxes; after this block both yearly sums are complete.
		mandil = 12
		VPElKostM(mandil - 1) = ElkostM(mandil - 1) * 1000 * VPElenergiM(mandil - 1) + Fastelavgift / 12
		VPElKostAr = VPElKostAr + VPElKostM(mandil - 1)
		'FJV
		If VB6.GetItemData(EnergiCP, EnergiCP.SelectedIndex) = 1 Then
			FJVFlodeM(mandil - 1) = FJVenergiM(mandil - 1) / (15120 * FJVPrimarDTM(mandil - 1)) '6,3m/s, diameter 100 och 100 grader
			FlodesKostnadM(mandil - 1) = FlodesavgiftM(mandil - 1) * FJVFlodeM(mandil - 1)
			FJVKostM(mandil - 1) = FlodesKostnadM(mandil - 1) + EffektavgiftFJVM(mandil - 1) + effektavgiftComp + FJVenergiM(mandil - 1) * EnergiavgiftM(mandil - 1)
		Else
			If Energityp = 2 Then 'el energityp
				FJVKostM(mandil - 1) = FJVenergiM(mandil - 1) * ElkostM(mandil - 1) * 1000 + FastAvgiftEl / 12
			Else 'olja
				FJVKostM(mandil - 1) = MangdM(mandil - 1) * Oljekost
			End If
			FlodesKostnadM(mandil - 1) = 0
			EffektavgiftFJVM(mandil - 1) = 0
		End If
		FJVKostAr = FJVKostAr + FJVKostM(mandil - 1)
		TotKostM(mandil - 1) = FJVKostM(mandil - 1) + VPElKostM(mandil - 1) 'ge summa FJV och eldvp
		' Month 12's average price, which also feeds only the split figures below.
		KostEnergiM(mandil - 1) = TotKostM(mandil - 1) / Totene(mandil - 1) 'ge varmepris per kwh
		VSVVtabell.VSkostM12Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVSM(mandil - 1)), "# ### ##0")
		VSVVtabell.VVkostM12Txt.Text = StringsHelper.Format(KostEnergiM(mandil - 1) * (EnergiVVM(mandil - 1)), "# ### ##0")
		Arstabell.VPkostM12Txt.Text = StringsHelper.Format(VPElKostM(mandil - 1), "# ### ##0")
		Arstabell.kostM12Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1), "# ### ##0")
		Arstabell.TotkostM12Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		VSVVtabell.TotkostM12Txt.Text = StringsHelper.Format(FJVKostM(mandil - 1) + VPElKostM(mandil - 1), "# ### ##0")
		' The yearly total cost is the sum of the two accumulated yearly sums, not a sum over
		' TotKostM.
		TotkostArEnergi = FJVKostAr + VPElKostAr
		' The yearly price is the yearly total over yearly energy, so it is energy-weighted; for
		' example, 1000 at 0.4 and 3000 at 0.6 give 2200 / 4000 = 0.55, not 0.5. A zero ToteneAr
		' gives infinity or NaN.
		KostEnergiAr = TotkostArEnergi / ToteneAr 'ge varmepris per kwh
		' The yearly split uses the yearly price, so it can differ from the sum of the twelve
		' monthly split boxes when monthly prices vary.
		VSVVtabell.VSkostArTxt.Text = StringsHelper.Format(KostEnergiAr * VSenergiAr, "# ### ##0")
		VSVVtabell.VVkostArTxt.Text = StringsHelper.Format(KostEnergiAr * VVenergiAr, "# ### ##0")
		' The yearly heat pump, heating and total costs are shown from the accumulated sums.
		Arstabell.VPkostArTxt.Text = StringsHelper.Format(VPElKostAr, "# ### ##0")
		Arstabell.kostArTxt.Text = StringsHelper.Format(FJVKostAr, "# ### ##0")
		Arstabell.TotkostArTxt.Text = StringsHelper.Format(FJVKostAr + VPElKostAr, "# ### ##0")
		VSVVtabell.TotkostArTxt.Text = StringsHelper.Format(FJVKostAr + VPElKostAr, "# ### ##0")
		' When BOA is zero the result is set to 0 instead of dividing; otherwise, for example,
		' 120000 / 100 gives 1200.
		If BOA <> 0 Then
			ArskostEnearea = TotkostArEnergi / BOA 'kr/kvmAr
		Else
			ArskostEnearea = 0
		End If
	End Sub

End Class
