' Holds the program's working state as public module fields, so every form reads and writes the
' same values without passing them as arguments. The form's input handlers parse a box, store the
' number here and then call a recalculation routine that reads these fields, so a value has to be
' stored before the routine that uses it runs. For example, the date handler sets Dat1, Dat2,
' antaldagar and tid before it writes TidTxt, whose own handler recalculates. The SkrivutSida
' flags and the margin and header fields near the end steer printing. Option Strict Off lets the
' Object fields below be used late-bound and lets box text be assigned straight to numeric fields.
Option Strict Off

Option Explicit On

Module energimodul
	''' <summary>
	''' Declared As Object, so any value can be stored and member calls on it bind at run time; it
	''' starts as Nothing.
	''' </summary>
	Public Msg As Object
	Public SI1 As Object
	Public SI2 As Object
	Public Titel As String = ""
	Public VisaDriftpunkt As String = ""
	Public Skrivut As Boolean
	Public SparaSomFlagga As Boolean
	Public EgnavardenFlagga As Boolean
	Public Ortvaljnr As Integer
	Public Sokpost As Integer
	Public Korrlista As Object
	Public Notmore As Object
	''' <summary>
	''' Dat1 and Dat2 are set together, and only when both date boxes hold valid dates; either may
	''' be the later one, since the day count uses the absolute difference.
	''' </summary>
	Public Dat1 As Date
	Public Dat2 As Date
	''' <summary>
	''' Whole-day absolute difference of Dat1 and Dat2; readings 30 days apart give 30, and tid then
	''' becomes 720.
	''' </summary>
	Public antaldagar As Integer
	Public Energityp As Integer
	Public AntalVeckor As Integer
	Public AntalMonader As Integer
	Public Ort As Integer
	Public raknare1 As Integer
	Public raknare2 As Integer
	Public XK As Integer
	Public EC As Integer
	Public Q1A As Integer
	Public Q2B As Integer
	Public KBX As Integer
	Public COPD As Double
	Public VPQ1T1 As Integer
	Public VPQ2T1 As Integer
	Public VPET1 As Integer
	Public VPQ2T2 As Integer
	Public VPQ1T2 As Integer
	Public VPET2 As Integer
	Public VPRTyp As Integer
	''' <summary>
	''' Set with Val on the selected item, which reads the leading number with its minus sign, so
	''' "-20°C" yields -20.
	''' </summary>
	Public Utedim As Double
	Public Energiv As Double
	Public Graddagar As Double
	Public Medeleffekt As Double
	Public Utemedel As Double
	''' <summary>
	''' Updated on every edit of the start-temperature box that is numeric; an empty box on leaving
	''' is filled with 17, which then reaches this field through the same handler. Values outside 5
	''' to 22 only raise a warning and are still stored.
	''' </summary>
	Public Innetemperatur As Double
	Public Maxeffekt As Double
	Public FlodeKorr As Double
	Public VVAndel As Double
	''' <summary>
	''' Only changes when its box parses as a number in the current culture; otherwise the previous
	''' value stays and no recalculation runs.
	''' </summary>
	Public DTVV As Double
	''' <summary>
	''' Absolute difference of Flode1N and Flode2N, so readings 120 and 145 give 25 in either order.
	''' </summary>
	Public Flode As Double
	Public VVKorrTot As Double
	Public VVSum As Double
	' Forudsättningar 
	Public NyckEneHog As Double
	Public NyckEneLog As Double
	Public NyckEneMed As Double
	Public ByggAr As Double
	Public NyckEneKostMed As Double
	Public NyckEneKostLog As Double
	Public NyckEneKostHog As Double
	Public VPE As Double
	Public VPQ1 As Double
	Public VPQ2 As Double
	Public VPCOP As Double
	Public KondVScrollTidigare As Double
	' Dessa är ett resultat av Varmepump PrintArray under Varje period och år 
	Public VPQ1Per As Double
	Public VPEPer As Double
	' Dessa är ett resultat av Varmepump PrintArray1 under Varje period och år 
	Public Q1VS As Double
	Public Q1K As Double
	' NyttaEini 
	Public EnergiP As Double
	Public VVeffekt As Double
	' Pannenergi 
	Public Energiinneh As Double
	' Pannan energi för att värma Inet 
	Public EnergiAr As Double
	Public EjVSTid As Double
	Public UA As Double
	''' <summary>
	''' Hours of the period, antaldagar times 24, refreshed only while both dates are valid.
	''' </summary>
	Public tid As Double
	Public VStid As Double
	Public PannaV As Double
	' Varmepump1 
	Public VPtimAr As Double
	Public ToteneAr As Double
	Public FJVenergiAr As Double
	Public VPElenergiAr As Double
	Public VPenergiAr As Double
	' Totala värmepumpens energiproduktion 
	Public VSenergiAr As Double
	' Totala energin som behöver tillföras p.g.a. underdimensionerad VP 
	Public VVMangdTim As Double
	Public VVenergiAr As Double
	Public TotmangdAr As Double
	Public totene12 As Double
	Public Effekttackning As Double
	Public Energitackning As Double
	Public FJVVPEnergiAr As Double
	Public FJVVPEnergiArTxt As String = "" 
	Public EnergitackningTxt As String = "" 
	' Värmepump2 
	Public VVVSFaktor As Double
	' Värmepumpens COP i värmeverkets drift 
	Public VSVVFaktor As Double
	' Värmeverkets COP i värmepumps drift 
	Public Q2VS As Double
	Public COPVS As Double
	Public Q1VSM As Double
	Public EMVS As Double
	Public EVV As Double
	' Värmeverket 
	Public Q1VV As Double
	Public Q2VV As Double
	Public COPVV As Double
	' Värmepumpen under värmeverket drift 
	Public EMedel As Double
	Public Q1Medel As Double
	' Värmepumptillverkarens skattning på värmepumpens avgivna värmeeffekt 
	Public Q2Medel As Double
	Public COPMedel As Double
	Public VSflode As Double
	Public DUTKorr As Double
	Public Kondensering As Double
	Public VPFlode As Double
	' Bergvarme 
	Public DeltaKB As Double
	Public Forangning As Double
	Public DeltaVS As Double
	Public DeltaVV As Double
	' Årsinfo 
	Public COPAr As Double
	Public Q1Ar As Double
	Public VVKondensering As Double
	Public Q2Ar As Double
	Public EAr As Double
	' Här fastställs korrektionsfaktor för driftstid för varje period som används i delberäkningarna 
	Public KorrVPQ2T1 As Double
	Public KorrVPQ2T2 As Double
	Public KorrVPET1 As Double
	Public KorrVPET2 As Double
	Public KorrVPQ1T2 As Double
	Public KorrVPQ1T1 As Double
	Public TidReduM3 As Double
	Public TidReduM1 As Double
	Public TidReduM2 As Double
	Public TidReduM4 As Double
	Public TidReduM7 As Double
	Public TidReduM5 As Double
	Public TidReduM6 As Double
	Public TidReduM8 As Double
	Public TidReduM11 As Double
	Public TidReduM9 As Double
	Public TidReduM10 As Double
	Public TidReduM12 As Double
	Public EffektAvgift As Double
	Public TotkostArEnergi As Double
	Public ArskostEnearea As Double
	' Uppvärmningskostnadj 
	Public El2 As Double
	Public El1 As Double
	Public Elforbr As Double
	Public Energi1N As Double
	Public Energi2N As Double
	''' <summary>
	''' Flode1N and Flode2N take the water meter texts by implicit conversion, and only after both
	''' texts parse as numbers.
	''' </summary>
	Public Flode1N As Double
	Public Flode2N As Double
	Public NyckVVattF As Double
	Public NyckVattF As Double
	Public EffektKost As Double
	Public FastAvgift As Double
	Public FastAvgiftGas As Double
	Public FastAvgiftEl As Double
	Public Oljekost As Double
	Public EavgiftEget As Double
	Public KostEnergiAr As Double
	Public MaxEffektBerKostn As Double
	Public VPElKostAr As Double
	Public FJVKostAr As Double
	Public NyckEneVS As Double
	' Nyckeltal värmeverk 
	Public BOA As Double
	Public NyckEne As Double
	Public UppEff As Double
	Public NyckEneOlja As Double
	Public DriftT1Medel As Double
	Public VPVBUtMedel As Double
	Public DriftT2Medel As Double
	Public FramledningMMedel As Double
	Public ReturMMedel As Double
	''' <summary>
	''' objekt and proj have no initializer and stay Nothing until assigned, unlike the strings set
	''' to "" above.
	''' </summary>
	Public objekt As String
	Public proj As String
	Public ReturFast As Double
	Public FramlFast As Double
	Public FlaggaAvancerat As Boolean
	Public PINrTaxa As Integer
	Public PINrProj As Integer
	Public PINrVP As Integer
	Public Forstagangen As Integer
	Public VarmeledBorrhal As Double
	Public BhVarmeledMark As Double
	Public BhVolymCBerg As Double
	Public BhKBYtrahet As Double
	Public BhVarmeledVatten As Double
	Public BhKBAlfaRor As Double
	Public BhMarkTemp As Double
	Public BhSekManad As Double
	Public BhTimManad As Double
	Public BhTid As Double
	Public BhKBMangd As Double
	Public BhKBAvstRor As Double
	Public BhKBFlode As Double
	Public BhLangd As Double
	Public BhLangdEjAkt As Double
	Public BhRorLangdGem As Double
	Public BhRorGemDNDi As Double
	Public BhKBTryckfallOvrigt As Double
	Public BhBorrhalAntal As Integer
	Public BhKBPumpVerkn As Double
	Public DimUteInfo As String = ""
	Public OrtInfo As String = ""
	''' <summary>
	''' Bounds are upper indexes, so klimatdata has 15 rows of 8 values and Korrfaktor below has 6
	''' rows of 13.
	''' </summary>
	Public klimatdata(14, 7) As Double
	Public Korrfaktor(5, 12) As Double
	Public Sokvag As String = "" 
	''' <summary>
	''' Holds 5 rows of 12 values.
	''' </summary>
	Public VPTyp(4, 11) As Double
	' E-kunder Varmepump2 
	Public Totene(11) As Double
	''' <summary>
	''' Integer, unlike the Double arrays around it, so any fractional value stored here is rounded
	''' to a whole number.
	''' </summary>
	Public graddagManad(11, 5) As Integer
	Public DatumMonad(11) As Integer
	Public DriftT2(11) As Double
	Public DriftT1(11) As Double
	Public ElLogTidM(11) As Double
	Public ElLogAvgiftM(11) As Double
	Public ElHogAvgiftM(11) As Double
	Public ElkostM(11) As Double
	Public FJVPrimarDTM(11) As Double
	Public FJVFlodeM(11) As Double
	Public FJVKostM(11) As Double
	Public VPElKostM(11) As Double
	Public TotKostM(11) As Double
	Public KostEnergiM(11) As Double
	Public FlodesKostnadM(11) As Double
	Public EffektavgiftFJVM(11) As Double
	' Här redovisas korrigerade nyttiga energibehovet per månad 
	Public TotKorrVPQ1T2(11) As Double
	Public TotKorrVPQ2T2(11) As Double
	Public TotKorrVPQ1T1(11) As Double
	Public TotKorrVPQ2T1(11) As Double
	Public TotKorrVPET1(11) As Double
	Public TotKorrVPET2(11) As Double
	Public TotKorrVVQ1T1(11) As Double
	Public TotKorrVVQ2T1(11) As Double
	Public ReturM(11) As Double
	Public FramledningM(11) As Double
	Public Medelutetemp(11) As Double
	Public VPVBUt(11) As Double
	Public EnergiVSM(11) As Double
	Public EnergiVVM(11) As Double
	Public TimM(11) As Double
	Public VVKorr(11) As Double
	Public VPenergiM(11) As Double
	Public VPQ2energiM(11) As Double
	Public VPElenergiM(11) As Double
	Public VPtimM(11) As Double
	Public VPtimKorr(11) As Double
	Public FJVenergiM(11) As Double
	''' <summary>
	''' Upper bound 12 gives thirteen slots, one more than the other arrays declared with (11).
	''' </summary>
	Public BhKBnerM(12) As Double
	Public COPM(11) As Double
	Public Q1M(11) As Double
	Public Q2M(11) As Double
	Public EM(11) As Double
	Public COPVVM(11) As Double
	Public Q1VVM(11) As Double
	Public Q2VVM(11) As Double
	Public EVVM(11) As Double
	Public VPtimMax(11) As Double
	Public VPMaxEnergiM(11) As Double
	Public MangdM(11) As Double
	Public EffektavgiftM(11) As Double
	Public EnergiavgiftM(11) As Double
	Public FlodesavgiftM(11) As Double
	' Panna 
	Public PannaVerknM(11) As Double
	' Värmepump 
	Public mFormVarmepumpLoaded As Boolean = False
	' För borrhålsbeskrivningar 
	Public ForstagangenBorr As Integer = 0
	Public VPQ2energiAr As Double
	' Layouten för utskrift av sidan nr enligt Visual Basic Textutskrift 
	Public SkrivutSida1 As Boolean
	Public SkrivutSida2 As Boolean
	Public SkrivutSida3 As Boolean
	Public SkrivutSida4 As Boolean
	Public ToPrintNum As Integer
	''' <summary>
	''' Default values kept as constants; MarginBottom, MarginTop, MarginLeft and MarginRight start
	''' at 0 and hold none of these until assigned.
	''' </summary>
	Public Const MARGIN_LEFT_DEFAULT As Double = 1.91
	Public Const MARGIN_RIGHT_DEFAULT As Double = 1.91
	Public Const MARGIN_TOP_DEFAULT As Double = 2.54
	Public Const MARGIN_BOTTOM_DEFAULT As Double = 2.54
	Public MarginBottom As Double
	Public MarginTop As Double
	Public MarginLeft As Double
	Public MarginRight As Double
	''' <summary>
	''' Default header and footer texts; PrintHeader and PrintFooter below are separate fields that
	''' start as Nothing.
	''' </summary>
	Public Const HEADER_DEFAULT As String = "&f"
	Public Const FOOTER_DEFAULT As String = "Sida &p"
	Public PrintHeader As String
	Public PrintFooter As String
	Public CancelPrinting As Integer
End Module
