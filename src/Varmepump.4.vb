' Computes and shows a heat pump's monthly performance on this form. Prestanda turns the chosen
' location's monthly outdoor temperatures into supply and return temperatures along the selected
' heating curve, then calls VPKorr. VPKorr works out brine and condenser temperatures, heat
' output, electrical input and COP for each month, then yearly hot-water averages, and ends by
' calling VisaResultat and Energiberakningar.UAPrd. Form-level arrays (FramledningM, ReturM, Q1M,
' Q2M, EM, COPM) and the option buttons carry data between these steps, so the curve must be
' computed before VPKorr reads it. The KB1–KB4 and compressor-type handlers change an index and
' rerun VPKorr, while the Visa and Dolj routines only recolour the monthly boxes.
Imports Artinsoft.VB6.Utils

Partial Friend Class Varmepump
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Restores the default window background on all twelve monthly EM boxes, undoing the striping
    ''' set by DoljE.
    ''' </summary>
    Public Sub VisaE()
        EM1Txt.BackColor = System.Drawing.SystemColors.Window
        EM2Txt.BackColor = System.Drawing.SystemColors.Window
        EM3Txt.BackColor = System.Drawing.SystemColors.Window
        EM4Txt.BackColor = System.Drawing.SystemColors.Window
        EM5Txt.BackColor = System.Drawing.SystemColors.Window
        EM6Txt.BackColor = System.Drawing.SystemColors.Window
        EM7Txt.BackColor = System.Drawing.SystemColors.Window
        EM8Txt.BackColor = System.Drawing.SystemColors.Window
        EM9Txt.BackColor = System.Drawing.SystemColors.Window
        EM10Txt.BackColor = System.Drawing.SystemColors.Window
        EM11Txt.BackColor = System.Drawing.SystemColors.Window
        EM12Txt.BackColor = System.Drawing.SystemColors.Window
    End Sub
    ''' <summary>
    ''' The same reset for the twelve COP boxes, undoing DoljCOP.
    ''' </summary>
    Public Sub VisaCOP()
        COPM1Txt.BackColor = System.Drawing.SystemColors.Window
        COPM2Txt.BackColor = System.Drawing.SystemColors.Window
        COPM3Txt.BackColor = System.Drawing.SystemColors.Window
        COPM4Txt.BackColor = System.Drawing.SystemColors.Window
        COPM5Txt.BackColor = System.Drawing.SystemColors.Window
        COPM6Txt.BackColor = System.Drawing.SystemColors.Window
        COPM7Txt.BackColor = System.Drawing.SystemColors.Window
        COPM8Txt.BackColor = System.Drawing.SystemColors.Window
        COPM9Txt.BackColor = System.Drawing.SystemColors.Window
        COPM10Txt.BackColor = System.Drawing.SystemColors.Window
        COPM11Txt.BackColor = System.Drawing.SystemColors.Window
        COPM12Txt.BackColor = System.Drawing.SystemColors.Window
    End Sub
    ''' <summary>
    ''' Stripes the twelve Q2 boxes: odd months get Silver and even months the lighter gray RGB(224,
    ''' 224, 224).
    ''' </summary>
    Public Sub DoljQ2()
        Q2M1Txt.BackColor = System.Drawing.Color.Silver
        Q2M2Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Q2M3Txt.BackColor = System.Drawing.Color.Silver
        Q2M4Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Q2M5Txt.BackColor = System.Drawing.Color.Silver
        Q2M6Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Q2M7Txt.BackColor = System.Drawing.Color.Silver
        Q2M8Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Q2M9Txt.BackColor = System.Drawing.Color.Silver
        Q2M10Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Q2M11Txt.BackColor = System.Drawing.Color.Silver
        Q2M12Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
    End Sub
    ''' <summary>
    ''' The same alternating pattern as DoljQ2, applied to the EM boxes; VisaE reverts it.
    ''' </summary>
    Public Sub DoljE()
        EM1Txt.BackColor = System.Drawing.Color.Silver
        EM2Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        EM3Txt.BackColor = System.Drawing.Color.Silver
        EM4Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        EM5Txt.BackColor = System.Drawing.Color.Silver
        EM6Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        EM7Txt.BackColor = System.Drawing.Color.Silver
        EM8Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        EM9Txt.BackColor = System.Drawing.Color.Silver
        EM10Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        EM11Txt.BackColor = System.Drawing.Color.Silver
        EM12Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
    End Sub
    ''' <summary>
    ''' The same alternating pattern for the COP boxes; VisaCOP reverts it.
    ''' </summary>
    Public Sub DoljCOP()
        COPM1Txt.BackColor = System.Drawing.Color.Silver
        COPM2Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        COPM3Txt.BackColor = System.Drawing.Color.Silver
        COPM4Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        COPM5Txt.BackColor = System.Drawing.Color.Silver
        COPM6Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        COPM7Txt.BackColor = System.Drawing.Color.Silver
        COPM8Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        COPM9Txt.BackColor = System.Drawing.Color.Silver
        COPM10Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        COPM11Txt.BackColor = System.Drawing.Color.Silver
        COPM12Txt.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
    End Sub
    ''' <summary>
    ''' Fills FramledningM and ReturM (index 0 is month 1) from the selected heating curve, then
    ''' calls VPKorr so every derived monthly value follows the new temperatures.
    ''' </summary>
    Public Sub Prestanda()
        Dim m As Integer
        Dim MedelUte As Double
        Dim DTemp As Double
        Dim DTemp2 As Double
        For m = 1 To 12
            ' Month m is read from row m + 1 of klimatdata, in the column for the 1-based Ort, so
            ' rows 2 through 13 supply the twelve months.
            Medelutetemp(m - 1) = klimatdata(m + 1, Ort - 1)
        Next m
        ' VP korrektion
        If Utedim = -14 Then DUTKorr = 0.326797386 : MedelUte = 16.6
        ' This chain, starting with the -14 case, covers only seven Utedim values; any other value
        ' leaves DUTKorr as it was and MedelUte at 0, since MedelUte is a fresh local.
        If Utedim = -16 Then DUTKorr = 0.277777778 : MedelUte = 16.4
        If Utedim = -18 Then DUTKorr = 0.263157895 : MedelUte = 16.2
        If Utedim = -20 Then DUTKorr = 0.25 : MedelUte = 16
        If Utedim = -22 Then DUTKorr = 0.238095238 : MedelUte = 15.8
        If Utedim = -24 Then DUTKorr = 0.227272727 : MedelUte = 15.6
        If Utedim = -26 Then DUTKorr = 0.217391304 : MedelUte = 15.4

        ' Each curve is a quadratic in DTemp = (MedelUte - month mean) * DUTKorr + 1. Example:
        ' Utedim -20 gives DUTKorr 0.25 and MedelUte 16, so a month averaging -4 gives DTemp 6 and
        ' DTemp2 36. Supply is then -4.2948 + 40.9698 + 23.428 ≈ 60.1 and return ≈ 48.1.
        If R8060Opt.Checked = True Then
            For m = 1 To 12
                DTemp = (MedelUte - Medelutetemp(m - 1)) * DUTKorr + 1
                DTemp2 = DTemp * DTemp
                FramledningM(m - 1) = (-0.1193 * DTemp2 + 6.8283 * DTemp + 23.428)
                ' Return differs from supply only in the linear coefficient, so supply minus
                ' return is 2 × DTemp on this curve, 12 in the example above.
                ReturM(m - 1) = (-0.1193 * DTemp2 + 4.8283 * DTemp + 23.428)
            Next m
        End If
        ' Test mode ignores the climate data and puts the fixed FramlFast and ReturFast into every
        ' month.
        If TestOpt.Checked = True Then
            DTemp = 25
            For m = 1 To 12
                FramledningM(m - 1) = FramlFast
                ReturM(m - 1) = ReturFast
            Next m
        End If
        If R7045Opt.Checked = True Then
            For m = 1 To 12
                DTemp = (MedelUte - Medelutetemp(m - 1)) * DUTKorr + 1
                DTemp2 = DTemp * DTemp
                FramledningM(m - 1) = (-0.0822 * DTemp2 + 5.5599 * DTemp + 22.465)
                ' On this curve supply minus return is 2.5 × DTemp.
                ReturM(m - 1) = (-0.0822 * DTemp2 + 3.0599 * DTemp + 22.465)
            Next m
        End If
        If R6040Opt.Checked = True Then

            For m = 1 To 12
                DTemp = (MedelUte - Medelutetemp(m - 1)) * DUTKorr + 1
                DTemp2 = DTemp * DTemp
                FramledningM(m - 1) = (-0.067 * DTemp2 + 4.466 * DTemp + 21.918)
                ' Here supply minus return is 2 × DTemp.
                ReturM(m - 1) = (-0.067 * DTemp2 + 2.466 * DTemp + 21.918)
            Next m
        End If
        If R5545Opt.Checked = True Then
            For m = 1 To 12
                DTemp = (MedelUte - Medelutetemp(m - 1)) * DUTKorr + 1
                DTemp2 = DTemp * DTemp
                FramledningM(m - 1) = (-0.072 * DTemp2 + 3.9989 * DTemp + 22.077)
                ' Here supply minus return is 1 × DTemp.
                ReturM(m - 1) = (-0.072 * DTemp2 + 2.9989 * DTemp + 22.077)
            Next m
        End If
        ' VPKorr reads FramledningM and ReturM, so it has to run after they are filled above.
        VPKorr()
    End Sub
    ''' <summary>
    ''' Copies already computed arrays into the text boxes without recalculating anything.
    ''' Reduced-time values get two to three decimals and all others one to two.
    ''' </summary>
    Public Sub VisaResultat()
        TidReduM1Txt.Text = StringsHelper.Format(VPtimKorr(0), "# ##0.00#")
        TidReduM2Txt.Text = StringsHelper.Format(VPtimKorr(1), "# ##0.00#")
        TidReduM3Txt.Text = StringsHelper.Format(VPtimKorr(2), "# ##0.00#")
        TidReduM4Txt.Text = StringsHelper.Format(VPtimKorr(3), "# ##0.00#")
        TidReduM5Txt.Text = StringsHelper.Format(VPtimKorr(4), "# ##0.00#")
        TidReduM6Txt.Text = StringsHelper.Format(VPtimKorr(5), "# ##0.00#")
        TidReduM7Txt.Text = StringsHelper.Format(VPtimKorr(6), "# ##0.00#")
        TidReduM8Txt.Text = StringsHelper.Format(VPtimKorr(7), "# ##0.00#")
        TidReduM9Txt.Text = StringsHelper.Format(VPtimKorr(8), "# ##0.00#")
        TidReduM10Txt.Text = StringsHelper.Format(VPtimKorr(9), "# ##0.00#")
        TidReduM11Txt.Text = StringsHelper.Format(VPtimKorr(10), "# ##0.00#")
        TidReduM12Txt.Text = StringsHelper.Format(VPtimKorr(11), "# ##0.00#")
        EM1Txt.Text = StringsHelper.Format(EM(0), "# ##0.0#")
        EM2Txt.Text = StringsHelper.Format(EM(1), "# ##0.0#")
        EM3Txt.Text = StringsHelper.Format(EM(2), "# ##0.0#")
        EM4Txt.Text = StringsHelper.Format(EM(3), "# ##0.0#")
        EM5Txt.Text = StringsHelper.Format(EM(4), "# ##0.0#")
        EM6Txt.Text = StringsHelper.Format(EM(5), "# ##0.0#")
        EM7Txt.Text = StringsHelper.Format(EM(6), "# ##0.0#")
        EM8Txt.Text = StringsHelper.Format(EM(7), "# ##0.0#")
        EM9Txt.Text = StringsHelper.Format(EM(8), "# ##0.0#")
        EM10Txt.Text = StringsHelper.Format(EM(9), "# ##0.0#")
        EM11Txt.Text = StringsHelper.Format(EM(10), "# ##0.0#")
        EM12Txt.Text = StringsHelper.Format(EM(11), "# ##0.0#")
        Q2M1Txt.Text = StringsHelper.Format(Q2M(0), "# ##0.0#")
        Q2M2Txt.Text = StringsHelper.Format(Q2M(1), "# ##0.0#")
        Q2M3Txt.Text = StringsHelper.Format(Q2M(2), "# ##0.0#")
        Q2M4Txt.Text = StringsHelper.Format(Q2M(3), "# ##0.0#")
        Q2M5Txt.Text = StringsHelper.Format(Q2M(4), "# ##0.0#")
        Q2M6Txt.Text = StringsHelper.Format(Q2M(5), "# ##0.0#")
        Q2M7Txt.Text = StringsHelper.Format(Q2M(6), "# ##0.0#")
        Q2M8Txt.Text = StringsHelper.Format(Q2M(7), "# ##0.0#")
        Q2M9Txt.Text = StringsHelper.Format(Q2M(8), "# ##0.0#")
        Q2M10Txt.Text = StringsHelper.Format(Q2M(9), "# ##0.0#")
        Q2M11Txt.Text = StringsHelper.Format(Q2M(10), "# ##0.0#")
        Q2M12Txt.Text = StringsHelper.Format(Q2M(11), "# ##0.0#")

        Q1M1Txt.Text = StringsHelper.Format(Q1M(0), "# ##0.0#")
        Q1M2Txt.Text = StringsHelper.Format(Q1M(1), "# ##0.0#")
        Q1M3Txt.Text = StringsHelper.Format(Q1M(2), "# ##0.0#")
        Q1M4Txt.Text = StringsHelper.Format(Q1M(3), "# ##0.0#")
        Q1M5Txt.Text = StringsHelper.Format(Q1M(4), "# ##0.0#")
        Q1M6Txt.Text = StringsHelper.Format(Q1M(5), "# ##0.0#")
        Q1M7Txt.Text = StringsHelper.Format(Q1M(6), "# ##0.0#")
        Q1M8Txt.Text = StringsHelper.Format(Q1M(7), "# ##0.0#")
        Q1M9Txt.Text = StringsHelper.Format(Q1M(8), "# ##0.0#")
        Q1M10Txt.Text = StringsHelper.Format(Q1M(9), "# ##0.0#")
        Q1M11Txt.Text = StringsHelper.Format(Q1M(10), "# ##0.0#")
        Q1M12Txt.Text = StringsHelper.Format(Q1M(11), "# ##0.0#")

        COPM1Txt.Text = StringsHelper.Format(COPM(0), "# ##0.0#")
        COPM2Txt.Text = StringsHelper.Format(COPM(1), "# ##0.0#")
        COPM3Txt.Text = StringsHelper.Format(COPM(2), "# ##0.0#")
        COPM4Txt.Text = StringsHelper.Format(COPM(3), "# ##0.0#")
        COPM5Txt.Text = StringsHelper.Format(COPM(4), "# ##0.0#")
        COPM6Txt.Text = StringsHelper.Format(COPM(5), "# ##0.0#")
        COPM7Txt.Text = StringsHelper.Format(COPM(6), "# ##0.0#")
        COPM8Txt.Text = StringsHelper.Format(COPM(7), "# ##0.0#")
        COPM9Txt.Text = StringsHelper.Format(COPM(8), "# ##0.0#")
        COPM10Txt.Text = StringsHelper.Format(COPM(9), "# ##0.0#")
        COPM11Txt.Text = StringsHelper.Format(COPM(10), "# ##0.0#")
        COPM12Txt.Text = StringsHelper.Format(COPM(11), "# ##0.0#")
        ' The four yearly boxes show the monthly hot-water averages computed at the end of VPKorr.
        Q1VVTxt.Text = StringsHelper.Format(Q1Ar, "# ##0.0#")
        Q2VVTxt.Text = StringsHelper.Format(Q2Ar, "# ##0.0#")
        EVVTxt.Text = StringsHelper.Format(EAr, "# ##0.0#")
        COPVVTxt.Text = StringsHelper.Format(COPAr, "# ##0.0#")
    End Sub

    ''' <summary>
    ''' Sets KBX, which picks the row of VPTyp that VPKorr uses as brine temperature, then
    ''' recomputes. Acting only when checked skips the event raised for the button being cleared,
    ''' and the initialization check skips events raised while the form is built.
    ''' </summary>
    Private Sub KB1Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KB1Opt.CheckedChanged
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            KBX = 1
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Same as KB1Opt with row index 2.
    ''' </summary>
    Private Sub KB2Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KB2Opt.CheckedChanged
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            KBX = 2
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Same as KB1Opt with row index 3.
    ''' </summary>
    Private Sub KB3Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KB3Opt.CheckedChanged
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            KBX = 3
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Same as KB1Opt with row index 4.
    ''' </summary>
    Private Sub KB4Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KB4Opt.CheckedChanged
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            KBX = 4
            VPKorr()
        End If
    End Sub
    Private Sub KB5Opt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KB5Opt.CheckedChanged
        ' Unlike KB1–KB4, this sets KBX to 5 on any change, checked or not, and does not
        ' recompute.
        KBX = 5
    End Sub
    Private Sub KB5Opt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KB5Opt.Click
        ' Each click increments ForstagangenBorr, shows BorrhalFrm without blocking this form and
        ' starts its StartDelay timer.
        ForstagangenBorr = ForstagangenBorr + 1
        BorrhalFrm.Show()
        BorrhalFrm.StartDelay.Enabled = True
    End Sub
    ''' <summary>
    ''' Computes the monthly operating point: brine temperature, condenser temperature, heat from
    ''' the brine (Q2M), electrical input (EM), total heat (Q1M), COP and the heating-water
    ''' temperature at the pump. Returns at once until the form has finished loading.
    ''' </summary>
    Public Sub VPKorr()
        'Hämtar data, prestanda från arkiv olika för de olika värmepumparna
        Dim VPTTV1 As Double
        Dim VPKT1 As Double
        If mFormVarmepumpLoaded = False Then Exit Sub
        ' Each coefficient comes from Korrfaktor, with the row chosen by VPRTyp and the column by
        ' an index set in the compressor-type handlers. It is scaled by 0.01, so a table entry of
        ' 3 becomes 0.03 per degree.
        KorrVPQ2T2 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ2T2 - 1)
        KorrVPQ2T1 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ2T1 - 1)
        KorrVPET2 = 0.01 * Korrfaktor(VPRTyp - 1, VPET2 - 1)
        KorrVPET1 = 0.01 * Korrfaktor(VPRTyp - 1, VPET1 - 1)
        KorrVPQ1T2 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ1T2 - 1)
        KorrVPQ1T1 = 0.01 * Korrfaktor(VPRTyp - 1, VPQ1T1 - 1)
        ' VSflode is Maxeffekt divided by a constant picked by the heating curve: 42 for R5545 and
        ' Test, 105 for R7045, 84 for R6040 and R8060. With none checked it keeps its previous
        ' value.
        If R5545Opt.Checked = True Then VSflode = Maxeffekt / 42
        If R7045Opt.Checked = True Then VSflode = Maxeffekt / 105
        If TestOpt.Checked = True Then VSflode = Maxeffekt / 42
        If R6040Opt.Checked = True Or R8060Opt.Checked = True Then VSflode = Maxeffekt / 84
        ' With the pump in series, before or after, it carries the whole flow. In parallel it gets
        ' a share scaled by Q1M(10), the month-11 output left from the previous run.
        If VPEfterOpt.Checked = True Or VPForeOpt.Checked = True Then VPFlode = VSflode
        If VPParallellOpt.Checked = True Then VPFlode = VSflode * (Q1M(10) / Maxeffekt)
        'Varvärmeflöde med VS-modell
        Dim m As Integer
        For m = 1 To 12
            ' DriftT2 is this month's brine temperature from row KBX - 1 of VPTyp, less DeltaKB;
            ' VPTTV1 is its difference from Forangning.
            DriftT2(m - 1) = VPTyp(KBX - 1, m - 1) - DeltaKB
            VPTTV1 = DriftT2(m - 1) - Forangning
            'Driftstemperaturer för värmepumpens ut- resp ingående temperaturera
            If VPEfterOpt.Checked = True Then
                ' With the pump after, the condenser temperature is the supply temperature plus
                ' DeltaVS, with no iteration. When EgnaOpt is checked, Q2M and EM are not
                ' recalculated and keep their current values.
                DriftT1(m - 1) = FramledningM(m - 1) + DeltaVS
                If Not EgnaOpt.Checked Then
                    VPKT1 = DriftT1(m - 1) - Kondensering
                    ' Both outputs have the form rated value × exp(k2 × VPTTV1) × exp(k1 × VPKT1),
                    ' so with VPTTV1 and VPKT1 both 0 the result is exactly VPQ2 for heat and VPE
                    ' for power.
                    Q2M(m - 1) = VPQ2 * (Math.Exp(KorrVPQ2T2 * VPTTV1) * Math.Exp(KorrVPQ2T1 * VPKT1))
                    EM(m - 1) = VPE * (Math.Exp(KorrVPET2 * VPTTV1) * Math.Exp(KorrVPET1 * VPKT1))
                End If
            Else
                ' Otherwise the condenser starts 1 above return plus DeltaVS, and Notmore, the
                ' iteration counter, is reset for each month.
                DriftT1(m - 1) = ReturM(m - 1) + DeltaVS + 1
                Notmore = 0
                If EgnaOpt.Checked = True Then
                    ' With EgnaOpt the condenser temperature comes straight from the given Q1M:
                    ' return + DeltaVS + Q1M / (VPFlode × 4.2).
                    DriftT1(m - 1) = ReturM(m - 1) + DeltaVS + Q1M(m - 1) / (VPFlode * 4.2)
                Else
                    ' Searches for the condenser temperature at which the pump's heat Q1K no
                    ' longer exceeds Q1VS, the heat the flow carries for the current rise. The
                    ' rise starts at 1, so the first Q1VS is VPFlode × 4.2. DriftT1 climbs 0.3 on
                    ' each pass where Q1K > Q1VS. The loop stops once Q1K / Q1VS < 1 or after 101
                    ' passes, so DriftT1 rises at most 30.3 above its start.
                    Do    ' Värmeförluster VS-> på liliga temperaturen darefter iterationen
                        Q1VS = VPFlode * 4.2 * (DriftT1(m - 1) - DeltaVS - ReturM(m - 1))
                        VPKT1 = DriftT1(m - 1) - Kondensering
                        'Temperaturdifferens kondensor
                        Q2M(m - 1) = VPQ2 * (Math.Exp(KorrVPQ2T2 * VPTTV1) * Math.Exp(KorrVPQ2T1 * VPKT1))
                        EM(m - 1) = VPE * (Math.Exp(KorrVPET2 * VPTTV1) * Math.Exp(KorrVPET1 * VPKT1))
                        Q1K = Q2M(m - 1) + EM(m - 1)
                        If m = 1 Then
                            ' In parallel mode, month 1 resets VPFlode from its own output on
                            ' every pass, and later months use the last such value.
                            If VPParallellOpt.Checked = True Then VPFlode = VSflode * Q1K / Maxeffekt
                        End If
                        ' If Q1K equals Q1VS exactly, neither the step nor the exit test applies,
                        ' and the loop runs on until the counter limit.
                        If Q1K > Q1VS Then DriftT1(m - 1) += 0.3
                        Notmore += 1
                    Loop Until (Q1K / Q1VS < 1) Or (Notmore > 100)
                    'Q2M är avgiven effekt eller levererad till värmesystemet
                End If
            End If
            'Om kopplingstypen är engång eller gratis rak igenom
            If EgnaOpt.Checked Then
            Else
                ' Total heat is compressor input plus heat from the brine; with EgnaOpt the given
                ' Q1M is kept.
                Q1M(m - 1) = EM(m - 1) + Q2M(m - 1)
            End If
            ' Zero input gives COP 0 instead of dividing by zero; for example, Q1M 8 and EM 2 give
            ' COP 4.
            If EM(m - 1) = 0 Then
                COPM(m - 1) = 0
            Else : COPM(m - 1) = Q1M(m - 1) / EM(m - 1)
            End If
            ' With the pump after, the value is the heating-water temperature entering the pump,
            ' supply minus Q1M / (4.2 × VPFlode), and the label reads VB In.
            If VPEfterOpt.Checked Then
                VPtabell.LabelVBUT.Text = "VB In"
                VPVBUt(m - 1) = FramledningM(m - 1) - Q1M(m - 1) / (4.2 * VPFlode)
            Else
                VPtabell.LabelVBUT.Text = "VB Ut"
                ' Otherwise it is the outlet temperature, return plus the same rise; the month's
                ' value is left unchanged when VPFlode is 0.
                If Not VPFlode = 0 Then VPVBUt(m - 1) = ReturM(m - 1) + Q1M(m - 1) / (4.2 * VPFlode)
            End If
            ' Pararellkopplad värmepump i topp so VPFlode är resultatdata
        Next m
        ' Beräknar varmvattenproducktion för året.
        'Varmvattenkondensering
        VVKondensering = 10 + DTVV + DeltaVV
        ' The totals start at 0, sum the twelve months and are then divided by 12 to give monthly
        ' means.
        Q2Ar = 0
        Q1Ar = 0
        Dim VVVPKT1 As Double
        For m = 1 To 12
            ' The evaporator term follows each month's brine temperature, as in the loop above.
            VPTTV1 = DriftT2(m - 1) - Forangning
            VVVPKT1 = VVKondensering - Kondensering
            'Temperaturdifferens kondensor
            Q2VVM(m - 1) = VPQ2 * (Math.Exp(KorrVPQ2T2 * VPTTV1) * Math.Exp(KorrVPQ2T1 * VVVPKT1))
            EVVM(m - 1) = VPE * (Math.Exp(KorrVPET2 * VPTTV1) * Math.Exp(KorrVPET1 * VVVPKT1))
            Q1VVM(m - 1) = Q2VVM(m - 1) + EVVM(m - 1)
            Q2Ar = Q2Ar + Q2VVM(m - 1)
            Q1Ar = Q1Ar + Q1VVM(m - 1)
        Next m
        Q2Ar = Q2Ar / 12
        Q1Ar = Q1Ar / 12
        ' Since each Q1VVM is Q2VVM + EVVM, EAr equals the mean of EVVM. COPAr keeps its previous
        ' value when EAr is 0.
        EAr = Q1Ar - Q2Ar
        If Not EAr = 0 Then COPAr = Q1Ar / EAr
        ' Restores the default cursor, sets FlaggaAvancerat and shows the new results, then calls
        ' Energiberakningar.UAPrd.
        Cursor = System.Windows.Forms.Cursors.Default
        FlaggaAvancerat = True
        VisaResultat()
        Energiberakningar.UAPrd()
        ' The wait form is only closed when Forstagangen is exactly 2. Close, not Hide: under Mono
        ' only closing a modal form enables the forms its ShowDialog disabled.
        If Forstagangen = 2 Then
            BeraknaVanta.Close()
            Me.BringToFront()
        End If
    End Sub

    Private Sub knpVisaVPTabell_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles knpVisaVPTabell.Click
        ' VPTabellData fills the table before the dialog opens, so it shows the current values
        ' while blocking this form.
        VPTabellData()
        VPtabell.ShowDialog()
    End Sub
    'UPGRADE_WARNING: Event KomptypHeOpt.CheckedChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub KomptypHeOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KomptypHeOpt.CheckedChanged
        ' Sets the Korrfaktor column indices for this compressor type: 2 and 6 for the Q2 pair, 9
        ' and 12 for the E pair, and the same as E for the Q1 pair. Then it recomputes.
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            VPQ2T2 = 2
            VPQ2T1 = 6
            VPET2 = 9
            VPET1 = 12
            VPQ1T2 = 9
            VPQ1T1 = 12
            VPKorr()
        End If
    End Sub
    'UPGRADE_WARNING: Event KomptypScOpt.CheckedChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub KomptypScOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KomptypScOpt.CheckedChanged
        ' Same as the He handler, with each Q2 and E column one lower.
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            VPQ2T2 = 1
            VPQ2T1 = 5
            VPET2 = 8
            VPET1 = 11
            VPQ1T2 = 8
            VPQ1T1 = 11
            VPKorr()
        End If
    End Sub
    'UPGRADE_WARNING: Event KomptypSeOpt.CheckedChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub KomptypSeOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KomptypSeOpt.CheckedChanged
        ' Same as the He handler, with columns 4 and 7 for Q2 and 10 and 13 for E and Q1.
        If eventSender.Checked Then
            If isInitializingComponent Then Exit Sub
            VPQ2T2 = 4
            VPQ2T1 = 7
            VPET2 = 10
            VPET1 = 13
            VPQ1T2 = 10
            VPQ1T1 = 13
            VPKorr()
        End If
    End Sub
    Private Sub Q1M10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1M10Txt.Enter
        ' On entry, Home and then Shift+End select the whole text, so typing replaces the old
        ' value.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
End Class
