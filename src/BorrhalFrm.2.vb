Imports energibehov10B.energimodul

Partial Public Class BorrhalFrm
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************************************************
    '*** PROGRAMMERAD FUNKTION - BorrhalForm1 - Programmering och beräknigar i energimoduler  BORRHÅL
    '***
    '***
    '***
    '*** BHBeräkning - Indatakontroll samt beräkningar 
    Public Sub BhBerakning()

        '*********************   Borrhålkonstruktion     ************************************************
        '******************************************************************************************************************************

        ' Avancerade beräkningar
        ' Överföringstal pga avstånd från borrhålscentrum ('alfa') 
        BhVarmeledRatio = (BhVarmeledVatten - BhVarmeledMark) / (BhVarmeledVatten + BhVarmeledMark)

        Dim BhBetaY As Double = BhRadie / BhKBRorDimRY

        Dim BhtalA, BhTalB, BhTalC As Double

        Dim BhTalE As Double = BhRadie / (BhKBAvstRor / 2)

        Dim BhTalD As Double = BhKBRorDimRY / (2 * BhKBAvstRor / 2)

        Dim BhTalF As Double = BhRadie / (2 * BhKBAvstRor / 2)

        Dim BhTermG As Double = 1 / (4 * System.Math.PI * BhVarmeledVatten)

        Dim BhTermH As Double = BhTalE ^ 4

        Dim BhTermI, BhTermJ, BhTermK As Double

        ' Olika formler för olika kollektorplaceringar, praktiskt taget endast för enkelslangskollektorer 

        ' Formel för underliggande med en slang eller flera parallella samlarledningar (därav differntierad faktor "4")

        If BhKollektorCBox.SelectedIndex = 0 Then

            ' Only collector index 0 sets these terms. For any other selection they keep the
            ' Double default 0, and the labels below show 0. BhKBAvstRor/2 must stay below
            ' BhRadie, or the argument of the logarithm in BhtalA drops to zero or below
            ' (−Infinity or NaN).
            BhTermI = 1 / (2 * System.Math.PI * BhVarmeledVatten)
            BhTermJ = System.Math.Log(BhRadie / BhKBRorDimRY)
            BhTermK = (BhKBAvstRor / 2 / BhRadie) ^ 2
            BhtalA = 0.25 * System.Math.Log(1 - (BhKBAvstRor / 2) ^ 8 / (BhRadie) ^ 8)
            BhTalB = 1 / 2 * System.Math.Log(System.Math.Sqrt(BhKBAvstRor) / BhKBRorDimRY)
            BhTalC = 0.25 * System.Math.Log(BhKBAvstRor / BhKBRorDimRY)

        End If

        ' These labels only display intermediate values; nothing later in the method reads them.
        Label111.Text = CStr(BhTermI)
        Label112.Text = CStr(BhTermJ)
        Label113.Text = CStr(BhTermK)
        Label114.Text = CStr(BhtalA)

        Label115.Text = CStr(BhKBAvstRor)
        Label116.Text = CStr(BhVarmeledVatten)

        Label5.Text = CStr(BhTalB)
        Label6.Text = CStr(BhTalC)


        BhKBRorRHalvattenTxt.Text = CStr(BhKBRorRHalvatten)
        BhKBRorRHalvattenTxt.Text = Format(BhKBRorRHalvatten, "0.####")

        ' Rörvåggens resistens
        BhKBRorRRorvagg = 1 / (BhKBAlfaRor * Math.PI * 2) * System.Math.Log(BhKBRorDimRY * 2 / (BhKBRorDimRi * 2), Math.E)
        ' Pipe-wall resistance per metre is ln(ro/ri)/(2πλ). The factors of 2 cancel, so only the
        ' ratio RY/Ri matters. For example ro 0.02, ri 0.0175 and λ 0.42 give 0.1335/2.639 ≈
        ' 0.0506.
        BhKBRorRRorvaggTxt.Text = Format((BhKBRorRRorvagg), "0.####")

        ' Räknar ut enkelt flöde / rör då det antas vara lika stort i varje ledning och rör, sedan räknas flödeshastigheten
        BhKBFlodeHast = (BhKBFlode / BhBorrhalAntal / (BhKBAntalRor / 2)) * 0.001 * 4 / (Math.PI) / BhKBRorDim / BhKBRorDim
        ' The velocity above splits the flow evenly over the holes and over BhKBAntalRor/2
        ' channels per hole, then divides by the bore area π d²/4. For example, flow 0.5, one
        ' hole, two pipes and d = 0.035 give 0.5·0.001·4/(π·0.035²) ≈ 0.52.
        FlodehastTxt.Text = Format(BhKBFlodeHast, "0.#")

        ' Räknar ut Reynolds tal  
        BhKBRe = (BhKBFlodeHast * BhKBRorDim) / BhKBKinVis
        ' Re = v·d/ν, using the same diameter BhKBRorDim as the velocity. BhKBKinVis must be
        ' non-zero. The 2300 threshold below separates the laminar and turbulent formulas.
        BhKBReTxt.Text = Format(BhKBRe, "# ##0")

        'Turbulens ( (se formel i Formler )
        ' Med användning av  Gnielusnskis utbytningsformel
        If BhKBRe >= 2300 Then
            ' Gnielinski correlation for Re ≥ 2300, taking the friction factor BhKBFriktion as
            ' given. The two If blocks are complementary. A NaN Reynolds number (for example zero
            ' velocity over zero viscosity) matches neither, so BhKBNusselts and its text box keep
            ' their earlier values.
            BhKBNusselts = (BhKBFriktion / 8 * (BhKBRe - 1000) * BhKBPrandtls) / (1 + 12.7 * (BhKBFriktion / 8) ^ 0.5 * (BhKBPrandtls ^ (2 / 3) - 1))
            BhKBNusseltsTxt.Text = Format(BhKBNusselts, "0")
        End If

        ' Laminärt strömning (se formel i Formler )
        If BhKBRe < 2300 Then
            ' Laminar developing-flow form, using the borehole length BhLangd as the tube length.
            ' BhLangd must be non-zero.
            BhKBNusselts = 1.86 * (BhKBRe * BhKBPrandtls * BhKBRorDim / BhLangd) ^ (1 / 3)
            BhKBNusseltsTxt.Text = Format(BhKBNusselts, "0")
        End If

        ' Konvektivt värmeövergångstal
        BhKBRorVarmeoverforSlang = (BhKBVled / BhKBRorDim) * BhKBNusselts
        ' h = λ/d·Nu; for example λ 0.5, d 0.035 and Nu 40 give about 571.
        Label41.Text = Format(BhKBRorVarmeoverforSlang, "0")

        ' Värmeövergångsresistens (se formel i Formler )
        BhKBRorRfluid = 1 / (BhKBRorVarmeoverforSlang * 2 * Math.PI * BhKBRorDimRi)
        ' Convective resistance per metre is 1/(h·2π·ri) on the inner radius BhKBRorDimRi. With h
        ' 571 and ri 0.0175 this is 1/(571·0.110) ≈ 0.0159.
        BhKBRorRfluidTxt.Text = Format((BhKBRorRfluid), "0.0000")

        ' Borrhålets totalt resistens
        BhKBRtotborrhal = BhKBRorRHalvatten + BhKBRorRRorvagg + BhKBRorRfluid
        ' Total borehole resistance per metre, the sum of three parts. It feeds every monthly
        ' collector temperature, so a change here shifts all twelve. BhKBRorRHalvatten is only
        ' read in this method; the other two parts come from the lines above.
        BhKBRtotborrhalTxt.Text = Format((BhKBRtotborrhal), "0.###") & "  m K/W"
        '******************************************************************************************************************************
        '******************************************************************************************************************************


        '******************************************************************************************************************************
        '**************************************    Styrande variabler *****************************************************************

        ' Formel för borrhålberäkningar:	
        ' Ts = Tm* ∑(0.5∗(∑∆tn −∑∆tn-1) ∗ Qˉ) − Q2´∗Rtot /L

        ' ∑(0.5∗(∑∆tn –∑∆tn-1) ∗ Qˉ) − Q2´∗Rtot /L                                               ' Markvärmen (tidigare)
        ' ∑(0.5∗(∑∆tn –∑∆tn-1) ∗ Qˉ) − (Q2´*(Rtot/L))                                            ' Borrhålets resistens (tidigare) (dock löses istället varje värde till nstående)        
        ' 0.5∗(∑∆tn –∑∆tn-1) ∗ Qˉ − ((Q2´*(Rtot/L))/L                                            ' Varje värde (dock inte nedersta värdet i parantesen, 
        '                                                                                       '     denna börjar med en etta följt av negativa minustecken)
        ' 0.5∗(∑∆tn –∑∆tn-1) ∗ Qˉ − ((Q2´*(Rtot/L))/L) ≡ - ∆Tm                                  ' Temperaturvariation 
        ' 0.5∗(∑∆tn –∑∆tn-1) ∗ Qˉ ≡ ∆Tm  - ((Q2´*(Rtot/L))/L)                                    ' Temperaturminskning
        ' ∆Tm = 0.5 ∗ Qˉ (∑∆tn –∑∆tn-1)  - ((Q2´*(Rtot/L))/L)

        ' ∑ - summeringstecknet ursymmaliserar att några av kommande värmningar påverkar de løpande beräkningarna

        ' Kodar delarna:

        ' Medelvärde beräknas bl. a. 
        ' 1,6295 - konstant,  q - värmeflöde ;  M - månader; L - totallängd (längd * antalborrhål; 
        ' Tr - medel markytans temperatur (innan DeltaTm), Tb - Borrhålmedeltemperatur (För ledningar) ;  
        ' Rrt - Totalresistens (borrhålskonstruktion) ; L - Totallängd; Tm - deltamedeltemperatur

        ' Medel värmemängd under ett år
        BhQ2arMedel = (VPQ2energiAr * 1000 * 1000) / 8760

        ' Logaritmtermer för månadernas tidsförskjutna energiskillnader
        Dim PbLn1, PbLn2, PbLn3, PbLn4, PbLn5, PbLn6, PbLn7, PbLn8, PbLn9, PbLn10, PbLn11 As Double

        ' Beräkning av atemperatur stationera 
        ' Tr - medel markytans temperatur (innan DeltaTm), Tb - Borrhålmedeltemperatur ; 
        ' q - värmeflöde ;  L - totallängd; 
        ' Tm - deltamediatemperatur 
        Dim PbTerm1, PbTerm2 As Double
        ' Total length over borehole diameter. For example 200 m, one hole and radius 0.055 give
        ' about 1818, with ln ≈ 7.5. A zero radius or length makes the stationary result infinite
        ' or NaN.
        PbTerm1 = BhLangd * BhBorrhalAntal / (2 * BhRadie)

        ' Beräkning av stationära temperatur   Tm = Tr- q* (L/C)* LN(x) - LOG(x)
        BhTrStat = BhMarkTemp - BhQ2arMedel / (2 * Math.PI * BhVarmeledMark * (BhLangd * BhBorrhalAntal)) * System.Math.Log(PbTerm1, Math.E)
        ' BhTrStat is only displayed. The monthly temperatures below start from BhTrTransient
        ' instead.
        BhTrStatTxt.Text = CStr(BhTrStat)


        'Beräkning av trasient temperatur   Tz = (Tr-q/2PIC) ((ln x) -add intiell temperatur
        'Tr - medel markytans temperatur (innan DeltaTm), Tb - Borrhålmedeltemperatur ; 
        'q - värmeflöde ;  L - totallängd; Tm - deltamediatemperatur 

        ' Term A
        PbTerm2 = 4 * BhVarmeledMark * BhTid / (BhVolymCBerg * BhRadie * BhRadie)
        ' Line-source approximation: ΔT = q/(4πλL)·(ln(4λt/(C r²)) − 0.5772), where 0.5772 is
        ' Euler's constant. PbTerm2 must be positive. A zero λ, BhTid, BhVolymCBerg or BhRadie
        ' makes the result infinite or NaN.
        BhTrTransientTerm = BhQ2arMedel / (4 * Math.PI * BhVarmeledMark * (BhLangd * BhBorrhalAntal)) * (Math.Log(PbTerm2, Math.E) - 0.5772)

        ' Term A och B
        ' Lösnings värmevolym 0.5 m3 - (ej nollborrhål)
        BhTrTransient = BhMarkTemp - BhTrTransientTerm

        ' Olika lösningsvärmevolymer
        'Tm  = Tb -  ((Q2/ (4*PI*C*(L*B)) * LN(x) ) -add intiell temperatur  
        'Tb - Borrhålmedeltemperatur ; Q - värmemängd ;  C - varmeledningsförmåga ma
        'L - totallängd; Tm - deltamedeltemperatur
        'Tm  = Tb -  (Q / (4*PI*C*(L*B)) * LN(x) ) 
        Dim PbTmNolltermTerm, PbNolltermX, PbNolltermTerm As Double

        ' 4πλL with L the total drilled length (length times number of holes). It is the shared
        ' denominator of every history term below.
        PbTmNolltermTerm = (4 * Math.PI * BhVarmeledMark * (BhLangd * BhBorrhalAntal))
        ' This argument uses a fixed time rather than BhTid, so the one-month response does not
        ' change when BhTid changes.
        PbNolltermX = (4 * BhVarmeledMark * 2635200) / (BhVolymCBerg * BhRadie * BhRadie)
        ' Dividing a monthly difference by PbNolltermKvot is the same as multiplying it by (ln X −
        ' 0.5772)/(4πλL), the line-source response after the time fixed in PbNolltermX.
        ' PbNolltermX must be positive, or the logarithm gives NaN or −Infinity, which spreads
        ' into every monthly temperature.
        PbNolltermTerm = (Math.Log(PbNolltermX, Math.E) - 0.5772)
        ' Nollborrhal
        Dim PbNolltermKvot As Double = PbTmNolltermTerm / PbNolltermTerm
        'Tm = Tr - (q/2*PI*C*L) *(LN(4*C*t/(C*r)) - y) Varmebearande

        '******************************************************************************************************************************
        '******************************************************************************************************************************


        '******************************************************************************************************************************
        '**************************************   Energimoduler har beräknats och sparats i global ankarloggar ************************

        '********************************************* Januari *******************************************************************************        
        '
        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(1) = ((VPQ2energiM(0) * 1000 * 1000) / BhTimManad)

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(1) = BhQ2EffektM(1) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM1.Text = Format(BhQ2EffektM(1) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                                       det * är inte med i formeln
        '  * ERFORDERLIG PARAMETER  
        '  * ERFORDERLIG PARAMETER  
        '  * ERFORDERLIG PARAMETER  denna term ska med för alla kommande terminindelade energiberäkningar   
        '  * ERFORDERLIG PARAMETER 
        '  * ERFORDERLIG PARAMETER  
        '  * ERFORDERLIG PARAMETER 

        BhTempM(1) = BhTrTransient - BhQ2MedelDiffM(1) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * 0

        ' Label78 and the labels below show the parts of BhTempM(1): the starting temperature,
        ' this month's own term and the history term.
        Label78.Text = CStr(BhTrTransient)
        Label56.Text = CStr(BhQ2MedelDiffM(1) / PbNolltermKvot)

        ' January has no earlier load change, so its history term is scaled by 0.
        Label57.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * 0)

        ' Label81 shows Rb·q/L, the drop from ground temperature to collector mean that the next
        ' line subtracts. Rb 0.1 with 30 W per metre gives 3 K.
        Label81.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(1)) / (BhLangd * BhBorrhalAntal))

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(1) - ((BhKBRtotborrhal * (BhQ2EffektM(1))) / (BhLangd * BhBorrhalAntal))

        ' BhKBtempMedel is one field reused by all twelve months. Each month must set it from its
        ' own BhTempM before the supply and return lines that read it.
        BhM1Txt.Text = Format(BhTempM(1), "0.00") ' Format resultatet av markens medeltemp

        ' Supply and return sit half the fluid temperature rise above and below the collector
        ' mean, with ΔT = Q/(BhKBFlode·BhKBCp). With Q 3000, flow 0.5 and Cp 4000, ΔT = 1.5, so
        ' the two values lie 0.75 above and below the mean.
        BhKBuppM1Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(1)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(1) = BhKBtempMedel - ((BhQ2EffektM(1)) / (BhKBFlode * BhKBCp) / 2)

        ' BhKBnerM keeps the return value, while this text box recomputes the same expression
        ' instead of reading it. The two must be changed together.
        BhKBnerM1Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(1)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' VPQ2energiM is indexed from 0 while the month arrays start at 1, so month n reads
        ' VPQ2energiM(n − 1). Every month is divided by the same BhTimManad.
        BhQ2EnergiuttagM1Txt.Text = Format(VPQ2energiM(0), "0.00")

        Label72.Text = Format(VPQ2energiM(0), "0.00")


        '********************************************* Februari *******************************************************************************  
        PbLn1 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(2) = (VPQ2energiM(1) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(2) = BhQ2EffektM(2) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM2.Text = Format(BhQ2EffektM(2) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                       
        BhTempM(2) = BhTrTransient - BhQ2MedelDiffM(2) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1


        ' The February labels show the same parts as January. The history term now uses January's
        ' deviation weighted by ln 2.
        Label77.Text = CStr(BhTrTransient)
        Label64.Text = CStr(BhQ2MedelDiffM(2) / PbNolltermKvot)

        Label63.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        Label80.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(2)) / (BhLangd * BhBorrhalAntal))
        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(2) - ((BhKBRtotborrhal * BhQ2EffektM(2)) / (BhLangd * BhBorrhalAntal))

        BhM2Txt.Text = Format(BhTempM(2), "0.00") ' Format resultatet av markens medeltemp
        BhKBuppM2Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(2)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(2) = BhKBtempMedel - ((BhQ2EffektM(2)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM2Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(2)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM2Txt.Text = Format(VPQ2energiM(1), "0.00")

        '********************************************* Mars *******************************************************************************  
        PbLn1 = Math.Log(3, Math.E)
        ' March shows the pattern with two history terms: PbLn1 = ln 3 weights January's
        ' deviation, and PbLn2 = ln 2 weights the change from January to February. Every month
        ' reassigns all the logarithms it uses, because the same variables carry different weights
        ' each month.
        PbLn2 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(3) = (VPQ2energiM(2) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(3) = BhQ2EffektM(3) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM3.Text = Format(BhQ2EffektM(3) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                       
        BhTempM(3) = BhTrTransient - BhQ2MedelDiffM(3) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2

        ' From March on, one label per history term shows its contribution to BhTempM.
        Label76.Text = CStr(BhTrTransient)
        Label68.Text = CStr(BhQ2MedelDiffM(3) / PbNolltermKvot)

        Label67.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        Label66.Text = CStr((BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2)

        Label79.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(3)) / (BhLangd * BhBorrhalAntal))

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(3) - ((BhKBRtotborrhal * BhQ2EffektM(3)) / (BhLangd * BhBorrhalAntal))

        BhM3Txt.Text = Format(BhTempM(3), "0.00")

        ' Format resultatet av markens medeltemp
        BhKBuppM3Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(3)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(3) = BhKBtempMedel - ((BhQ2EffektM(3)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM3Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(3)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM3Txt.Text = Format(VPQ2energiM(2), "0.00")

        '********************************************* April *******************************************************************************        
        PbLn1 = Math.Log(4, Math.E)
        PbLn2 = Math.Log(3, Math.E)
        PbLn3 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(4) = (VPQ2energiM(3) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(4) = BhQ2EffektM(4) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM4.Text = Format(BhQ2EffektM(4) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                       
        BhTempM(4) = BhTrTransient - BhQ2MedelDiffM(4) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3

        Label90.Text = CStr(BhTrTransient)
        Label94.Text = CStr(BhQ2MedelDiffM(4) / PbNolltermKvot)

        Label93.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        Label92.Text = CStr((BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2)

        Label91.Text = CStr((BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3)


        Label89.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(4)) / (BhLangd * BhBorrhalAntal))

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(4) - ((BhKBRtotborrhal * BhQ2EffektM(4)) / (BhLangd * BhBorrhalAntal))

        BhM4Txt.Text = Format(BhTempM(4), "0.00") ' Format resultatet av markens medeltemp
        BhKBuppM4Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(4)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(4) = BhKBtempMedel - ((BhQ2EffektM(4)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM4Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(4)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM4Txt.Text = Format(VPQ2energiM(3), "0.00")

        '********************************************* Maj *******************************************************************************  
        PbLn1 = Math.Log(5, Math.E)
        PbLn2 = Math.Log(4, Math.E)
        PbLn3 = Math.Log(3, Math.E)
        PbLn4 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(5) = (VPQ2energiM(4) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(5) = BhQ2EffektM(5) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM5.Text = Format(BhQ2EffektM(5) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                       
        BhTempM(5) = BhTrTransient - BhQ2MedelDiffM(5) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4

        Label96.Text = CStr(BhTrTransient)
        Label100.Text = CStr(BhQ2MedelDiffM(5) / PbNolltermKvot)


        Label99.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        Label98.Text = CStr((BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2)

        Label97.Text = CStr((BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3)

        Label95.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(5)) / (BhLangd * BhBorrhalAntal))

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(5) - ((BhKBRtotborrhal * BhQ2EffektM(5)) / (BhLangd * BhBorrhalAntal))

        BhM5Txt.Text = Format(BhTempM(5), "0.00") ' Format resultatet av markens medeltemp
        BhKBuppM5Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(5)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(5) = BhKBtempMedel - ((BhQ2EffektM(5)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM5Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(5)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM5Txt.Text = Format(VPQ2energiM(4), "0.00")

        '********************************************* Juni *******************************************************************************  
        PbLn1 = Math.Log(6, Math.E)
        PbLn2 = Math.Log(5, Math.E)
        PbLn3 = Math.Log(4, Math.E)
        PbLn4 = Math.Log(3, Math.E)
        PbLn5 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(6) = (VPQ2energiM(5) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(6) = BhQ2EffektM(6) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM6.Text = Format(BhQ2EffektM(6) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        '                       
        BhTempM(6) = BhTrTransient - BhQ2MedelDiffM(6) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5

        Label104.Text = CStr(BhTrTransient)
        Label108.Text = CStr(BhQ2MedelDiffM(6) / PbNolltermKvot)


        Label107.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        Label106.Text = CStr((BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2)

        Label105.Text = CStr((BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3)

        Label103.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(6)) / (BhLangd * BhBorrhalAntal))

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(6) - ((BhKBRtotborrhal * BhQ2EffektM(6)) / (BhLangd * BhBorrhalAntal))

        BhM6Txt.Text = Format(BhTempM(6), "0.00") ' Format resultatet av markens medeltemp
        BhKBuppM6Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(6)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(6) = BhKBtempMedel - ((BhQ2EffektM(6)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM6Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(6)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM6Txt.Text = Format(VPQ2energiM(5), "0.00")

        '********************************************* Juli *******************************************************************************          
        PbLn1 = Math.Log(7, Math.E)
        PbLn2 = Math.Log(6, Math.E)
        PbLn3 = Math.Log(5, Math.E)
        PbLn4 = Math.Log(4, Math.E)
        PbLn5 = Math.Log(3, Math.E)
        PbLn6 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(7) = (VPQ2energiM(6) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(7) = BhQ2EffektM(7) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM7.Text = Format(BhQ2EffektM(7) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        BhTempM(7) = BhTrTransient - BhQ2MedelDiffM(7) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6

        Label84.Text = CStr(BhTrTransient)
        Label86.Text = CStr(BhQ2MedelDiffM(7) / PbNolltermKvot)

        Label85.Text = CStr(BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1)

        ' From July on only the first two history terms get labels; the others appear only inside
        ' BhTempM(7).
        Label109.Text = CStr((BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2)

        Label87.Text = CStr(BhKBRtotborrhal * (BhQ2EffektM(7)) / (BhLangd * BhBorrhalAntal))
        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(7) - ((BhKBRtotborrhal * BhQ2EffektM(7)) / (BhLangd * BhBorrhalAntal))

        BhM7Txt.Text = Format(BhTempM(7), "0.00")

        ' Format resultatet av markens medeltemp
        BhKBuppM7Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(7)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)
        BhKBnerM(7) = BhKBtempMedel - ((BhQ2EffektM(7)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM7Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(7)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM7Txt.Text = Format(VPQ2energiM(6), "0.00")

        '********************************************* Augusti *******************************************************************************  
        PbLn1 = Math.Log(8, Math.E)
        PbLn2 = Math.Log(7, Math.E)
        PbLn3 = Math.Log(6, Math.E)
        PbLn4 = Math.Log(5, Math.E)
        PbLn5 = Math.Log(4, Math.E)
        PbLn6 = Math.Log(3, Math.E)
        PbLn7 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(8) = ((VPQ2energiM(7)) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(8) = BhQ2EffektM(8) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM8.Text = Format(BhQ2EffektM(8) / (BhLangd * BhBorrhalAntal), "0.0")

        ' formeln för beräkning av medeltemperatur  = md+ o
        ' Tm  = Tz -  ((Q3*Rtot)/L) + (Q2*Rtot)/(L)
        BhTempM(8) = BhTrTransient - BhQ2MedelDiffM(8) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6 - (BhQ2MedelDiffM(7) - BhQ2MedelDiffM(6)) / PbTmNolltermTerm * PbLn7


        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(8) - ((BhKBRtotborrhal * BhQ2EffektM(8)) / (BhLangd * BhBorrhalAntal))

        BhM8Txt.Text = Format(BhTempM(8), "0.00") ' Format resultatet av markens medeltemp

        BhKBuppM8Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(8)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)

        BhKBnerM(8) = BhKBtempMedel - ((BhQ2EffektM(8)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM8Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(8)) / (BhKBFlode * BhKBCp) / 2), "0.0")

        BhQ2EnergiuttagM8Txt.Text = Format(VPQ2energiM(7), "0.00")

        '********************************************* September *******************************************************************************  
        PbLn1 = Math.Log(9, Math.E)
        PbLn2 = Math.Log(8, Math.E)
        PbLn3 = Math.Log(7, Math.E)
        PbLn4 = Math.Log(6, Math.E)
        PbLn5 = Math.Log(5, Math.E)
        PbLn6 = Math.Log(4, Math.E)
        PbLn7 = Math.Log(3, Math.E)
        PbLn8 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(9) = (VPQ2energiM(8) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(9) = BhQ2EffektM(9) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM9.Text = Format(BhQ2EffektM(9) / (BhLangd * BhBorrhalAntal), "0.0")

        ' Each month's ground temperature is built by superposing monthly load steps. The current
        ' month's deviation from the annual mean, BhQ2MedelDiffM(n), acts for one month through
        ' PbNolltermKvot. January's deviation has acted since the start and is weighted by ln n.
        ' Each later change, BhQ2MedelDiffM(k) − BhQ2MedelDiffM(k−1), is weighted by ln(n − k +
        ' 1). For September (n = 9), PbLn1 = ln 9 weights January and PbLn8 = ln 2 weights the
        ' step from July to August. Adding a month means adding one logarithm and one difference
        ' term, with the weights running from ln n down to ln 2 in step with the indices.
        BhTempM(9) = BhTrTransient - BhQ2MedelDiffM(9) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6 - (BhQ2MedelDiffM(7) - BhQ2MedelDiffM(6)) / PbTmNolltermTerm * PbLn7 - (BhQ2MedelDiffM(8) - BhQ2MedelDiffM(7)) / PbTmNolltermTerm * PbLn8

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(9) - ((BhKBRtotborrhal * (BhQ2EffektM(9))) / (BhLangd * BhBorrhalAntal))

        BhM9Txt.Text = Format(BhTempM(9), "0.00") ' Format resultatet av markens medeltemp

        BhKBuppM9Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(9)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)

        BhKBnerM(9) = BhKBtempMedel - ((BhQ2EffektM(9)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM9Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(9)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM9Txt.Text = Format(VPQ2energiM(8), "0.00")

        '********************************************* Oktober *******************************************************************************
        PbLn1 = Math.Log(10, Math.E)
        PbLn2 = Math.Log(9, Math.E)
        PbLn3 = Math.Log(8, Math.E)
        PbLn4 = Math.Log(7, Math.E)
        PbLn5 = Math.Log(6, Math.E)
        PbLn6 = Math.Log(5, Math.E)
        PbLn7 = Math.Log(4, Math.E)
        PbLn8 = Math.Log(3, Math.E)
        PbLn9 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(10) = (VPQ2energiM(9) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(10) = BhQ2EffektM(10) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM10.Text = Format(BhQ2EffektM(10) / (BhLangd * BhBorrhalAntal), "0.0")

        ' Same superposition with n = 10: PbLn1 = ln 10 for January down to PbLn9 = ln 2 for the
        ' step from August to September.
        BhTempM(10) = BhTrTransient - BhQ2MedelDiffM(10) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6 - (BhQ2MedelDiffM(7) - BhQ2MedelDiffM(6)) / PbTmNolltermTerm * PbLn7 - (BhQ2MedelDiffM(8) - BhQ2MedelDiffM(7)) / PbTmNolltermTerm * PbLn8 - (BhQ2MedelDiffM(9) - BhQ2MedelDiffM(8)) / PbTmNolltermTerm * PbLn9

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(10) - ((BhKBRtotborrhal * BhQ2EffektM(10)) / (BhLangd * BhBorrhalAntal))

        BhM10Txt.Text = Format(BhTempM(10), "0.00") ' Format resultatet av markens medeltemp

        BhKBuppM10Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(10)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)

        BhKBnerM(10) = BhKBtempMedel - ((BhQ2EffektM(10)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM10Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(10)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM10Txt.Text = Format(VPQ2energiM(9), "0.00")

        '********************************************* November *******************************************************************************
        PbLn1 = Math.Log(11, Math.E)
        PbLn2 = Math.Log(10, Math.E)
        PbLn3 = Math.Log(9, Math.E)
        PbLn4 = Math.Log(8, Math.E)
        PbLn5 = Math.Log(7, Math.E)
        PbLn6 = Math.Log(6, Math.E)
        PbLn7 = Math.Log(5, Math.E)
        PbLn8 = Math.Log(4, Math.E)
        PbLn9 = Math.Log(3, Math.E)
        PbLn10 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(11) = (VPQ2energiM(10) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(11) = BhQ2EffektM(11) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM11.Text = Format(BhQ2EffektM(11) / (BhLangd * BhBorrhalAntal), "0.0")

        ' Same superposition with n = 11: PbLn1 = ln 11 for January down to PbLn10 = ln 2 for the
        ' step from September to October.
        BhTempM(11) = BhTrTransient - BhQ2MedelDiffM(11) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6 - (BhQ2MedelDiffM(7) - BhQ2MedelDiffM(6)) / PbTmNolltermTerm * PbLn7 - (BhQ2MedelDiffM(8) - BhQ2MedelDiffM(7)) / PbTmNolltermTerm * PbLn8 - (BhQ2MedelDiffM(9) - BhQ2MedelDiffM(8)) / PbTmNolltermTerm * PbLn9 - (BhQ2MedelDiffM(10) - BhQ2MedelDiffM(9)) / PbTmNolltermTerm * PbLn10

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(11) - ((BhKBRtotborrhal * BhQ2EffektM(11)) / (BhLangd * BhBorrhalAntal))

        BhM11Txt.Text = Format(BhTempM(11), "0.00") ' Format resultatet av markens medeltemp

        BhKBuppM11Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(11)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)

        BhKBnerM(11) = BhKBtempMedel - ((BhQ2EffektM(11)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM11Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(11)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM11Txt.Text = Format(VPQ2energiM(10), "0.00")

        '********************************************* December *******************************************************************************          
        PbLn1 = Math.Log(12, Math.E)
        PbLn2 = Math.Log(11, Math.E)
        PbLn3 = Math.Log(10, Math.E)
        PbLn4 = Math.Log(9, Math.E)
        PbLn5 = Math.Log(8, Math.E)
        PbLn6 = Math.Log(7, Math.E)
        PbLn7 = Math.Log(6, Math.E)
        PbLn8 = Math.Log(5, Math.E)
        PbLn9 = Math.Log(4, Math.E)
        PbLn10 = Math.Log(3, Math.E)
        PbLn11 = Math.Log(2, Math.E)

        ' Beräknar en effektmedeltal kry varje månad i kwh, sedan konverteras dessa värden omedelbart till Watt för att materialet ska bli klart
        BhQ2EffektM(12) = (VPQ2energiM(11) * 1000 * 1000) / BhTimManad

        ' Energiskillnaden fås av effekten minus medeleffekten (lika stor som medeleffekten om åter har året jämt)
        BhQ2MedelDiffM(12) = BhQ2EffektM(12) - BhQ2arMedel

        'Beräknar effekten pr meter, vilket används då det endast finns en borrbrunn (1 x 200 m) 
        BhQ2EffektMeterM12.Text = Format(BhQ2EffektM(12) / (BhLangd * BhBorrhalAntal), "0.0")

        ' Same superposition with n = 12: PbLn1 = ln 12 for January down to PbLn11 = ln 2 for the
        ' step from October to November.
        BhTempM(12) = BhTrTransient - BhQ2MedelDiffM(12) / PbNolltermKvot - BhQ2MedelDiffM(1) / PbTmNolltermTerm * PbLn1 - (BhQ2MedelDiffM(2) - BhQ2MedelDiffM(1)) / PbTmNolltermTerm * PbLn2 - (BhQ2MedelDiffM(3) - BhQ2MedelDiffM(2)) / PbTmNolltermTerm * PbLn3 - (BhQ2MedelDiffM(4) - BhQ2MedelDiffM(3)) / PbTmNolltermTerm * PbLn4 - (BhQ2MedelDiffM(5) - BhQ2MedelDiffM(4)) / PbTmNolltermTerm * PbLn5 - (BhQ2MedelDiffM(6) - BhQ2MedelDiffM(5)) / PbTmNolltermTerm * PbLn6 - (BhQ2MedelDiffM(7) - BhQ2MedelDiffM(6)) / PbTmNolltermTerm * PbLn7 - (BhQ2MedelDiffM(8) - BhQ2MedelDiffM(7)) / PbTmNolltermTerm * PbLn8 - (BhQ2MedelDiffM(9) - BhQ2MedelDiffM(8)) / PbTmNolltermTerm * PbLn9 - (BhQ2MedelDiffM(10) - BhQ2MedelDiffM(9)) / PbTmNolltermTerm * PbLn10 - (BhQ2MedelDiffM(11) - BhQ2MedelDiffM(10)) / PbTmNolltermTerm * PbLn11

        'Beräkning av medeltemp kollektor - kB  kollektor bal.   Åtgång per månad
        BhKBtempMedel = BhTempM(12) - ((BhKBRtotborrhal * BhQ2EffektM(12)) / (BhLangd * BhBorrhalAntal))

        BhM12Txt.Text = Format(BhTempM(12), "0.00") ' Format resultatet av markens medeltemp

        BhKBuppM12Txt.Text = Format(BhKBtempMedel + ((BhQ2EffektM(12)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        ' Anger rörets effektrelaterade nerkylning för månaden, denna används medan nedankylning är aktuell, annars harav (!*)

        BhKBnerM(12) = BhKBtempMedel - ((BhQ2EffektM(12)) / (BhKBFlode * BhKBCp) / 2)

        BhKBnerM12Txt.Text = Format(BhKBtempMedel - ((BhQ2EffektM(12)) / (BhKBFlode * BhKBCp) / 2), "0.0")
        BhQ2EnergiuttagM12Txt.Text = Format(VPQ2energiM(11), "0.00")

        '********************************************* Marktemperatur År ******************************************************************************* 
        ' Markens årsmedeltemperatur
        BhTempM(13) = (BhTempM(1) + BhTempM(2) + BhTempM(3) + BhTempM(4) + BhTempM(5) + BhTempM(6) + BhTempM(7) + BhTempM(8) + BhTempM(9) + BhTempM(10) + BhTempM(11) + BhTempM(12)) / 12

        ' Plain mean of the twelve monthly ground temperatures, stored in slot 13 and shown
        ' unformatted.
        BhMArTxt.Text = CStr(BhTempM(13))

        '********************************************* Effekt År ******************************************************************************* 
        ' nollställa BhQ2EffektHalMSum
        BhQ2EffektHalMSum = 0

        ' BhQ2EffektHalMSum is a field and is reset just above, so a previous run's sum is not
        ' carried into this one.
        Dim PbYearx As Int32

        ' The loop reads BhQ2EffektM(1) to (12), all of which are filled earlier in this call.
        For PbYearx = 1 To 12

            ' Power per metre of total drilled length. A zero BhLangd or BhBorrhalAntal gives
            ' Infinity or NaN here and in every per-metre figure above.
            BhQ2EffektHalMSum = BhQ2EffektHalMSum + (BhQ2EffektM(PbYearx)) / (BhLangd * BhBorrhalAntal)

        Next

        ' Månadsmedelvärde för effekt
        BhQ2EffektMeterAr.Text = Format(BhQ2EffektHalMSum / 12, "0.00")
        BhQ2EnergiuttagArTxt.Text = Format(VPQ2energiAr, "0.00")

        Label134.Text = Format(VPQ2energiAr, "0.0")
        ' Label133 shows January's power only, not an annual figure.
        Label133.Text = Format(BhQ2EffektM(1), "0.0")
        ' BhQ2arMedel is the annual energy times 1,000,000 spread over the 8760 hours of a year;
        ' 20 gives about 2283. If BhTimManad is 730 (12 × 730 = 8760), the twelve monthly
        ' differences from it sum to zero.
        Label131.Text = Format(BhQ2arMedel, "0.0")
        ' Annual energy times 1000 per metre of total length; 20 over 200 m gives 100.
        Label173.Text = Format(VPQ2energiAr * 1000 / (BhLangd * BhBorrhalAntal), "0")


        Label53.Text = CStr(BhTid)
        ' BhSekManad is only displayed here; no calculation in this method reads it.
        Label33.Text = CStr(BhSekManad)
        Label55.Text = CStr(BhQ2arMedel)

        ' This box shows BhTrTransientTerm, the transient temperature drop.
        BhTrTransientTermTxt.Text = CStr(BhTrTransientTerm)
    End Sub

End Class
