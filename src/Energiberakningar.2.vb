' Main form of an energy calculation program. On load it fills its combo boxes with energy types,
' places and building years, and writes fixed climate, monthly and fee tables into arrays declared
' outside this file. It then sets start values on this form and on other forms, and selects
' Stockholm last, so the place handler runs against the filled tables. Afterwards the event
' handlers copy control values into variables such as Ort, Graddagar, BhMarkTemp, PannaV and
' Utemedel, and call the recalculation routines MaxeffektPrd, Energimangd and vveffektPrd. Menu
' and button handlers open the other forms.
Imports Microsoft.VisualBasic.PowerPacks
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Windows.Forms


Partial Class Energiberakningar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to these controls;
    ''' KVOpt_CheckedChanged toggles Label15, Label21 and VVAndelTxt.
    ''' </summary>
    Public WithEvents DimuteValj As System.Windows.Forms.ComboBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents DTVVTxt As System.Windows.Forms.TextBox
    Public WithEvents VVAndelTxt As System.Windows.Forms.TextBox
    Public WithEvents KVOpt As System.Windows.Forms.RadioButton
    Public WithEvents OrtValjare As System.Windows.Forms.ComboBox
    Public WithEvents UtetemperaturTxt As System.Windows.Forms.TextBox
    Public WithEvents EnergiCP As System.Windows.Forms.ComboBox
    Public WithEvents PannaVTxT As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents UppvStartTempTxt As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Order matters here: setting SelectedIndex, Checked or Text can run this form's change
    ''' handlers, so the tables those handlers read are filled before the controls that trigger them
    ''' are set.
    ''' </summary>
    Private Sub Energiberakningar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim byggarindex As Integer = -1
        Dim avgiftindex As Integer = -1
        Dim MaterielTyp As Integer
        Dim bla As String
        Dim klimatindex As Integer = -1
        MaterielTyp = -1

        ' Any |DataDirectory| path used later resolves to an Energi folder under the user's
        ' roaming application data folder, so this must run before such a path is opened.
        AppDomain.CurrentDomain.SetData("DataDirectory", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Energi")
        Me.Text = My.Application.Info.Title & proj
        'Variabler för arbetsmappen lagras
        Sokvag = My.Application.Info.DirectoryPath

        'Kombobox med energityper
        MaterielTyp = EnergiCP.Items.Add("Fjärrvärme")
        ' Each energy type gets an ItemData code from 1 to 7 in list order, so the code is always
        ' the list index plus 1; code that reads the choice should use the code, not the index.
        VB6.SetItemData(EnergiCP, MaterielTyp, 1)
        MaterielTyp = EnergiCP.Items.Add("El")
        VB6.SetItemData(EnergiCP, MaterielTyp, 2)
        MaterielTyp = EnergiCP.Items.Add("Olja EO1")
        VB6.SetItemData(EnergiCP, MaterielTyp, 3)
        MaterielTyp = EnergiCP.Items.Add("Olja EO2")
        VB6.SetItemData(EnergiCP, MaterielTyp, 4)
        MaterielTyp = EnergiCP.Items.Add("Olja EO3")
        VB6.SetItemData(EnergiCP, MaterielTyp, 5)
        MaterielTyp = EnergiCP.Items.Add("Olja EO4")
        VB6.SetItemData(EnergiCP, MaterielTyp, 6)
        MaterielTyp = EnergiCP.Items.Add("Gas")
        VB6.SetItemData(EnergiCP, MaterielTyp, 7)

        EnergiCP.SelectedIndex = 0

        'Kombobox med orter
        klimatindex = OrtValjare.Items.Add("Kiruna")
        ' Place codes 1 to 6 follow list order; OrtValjare_SelectedIndexChanged uses the code both
        ' to pick DimuteValj and, minus 1, as the column in klimatdata.
        VB6.SetItemData(OrtValjare, klimatindex, 1)
        klimatindex = OrtValjare.Items.Add("Umeå")
        VB6.SetItemData(OrtValjare, klimatindex, 2)
        klimatindex = OrtValjare.Items.Add("Uppsala")
        VB6.SetItemData(OrtValjare, klimatindex, 3)
        klimatindex = OrtValjare.Items.Add("Stockholm")
        VB6.SetItemData(OrtValjare, klimatindex, 4)
        klimatindex = OrtValjare.Items.Add("Göteborg")
        VB6.SetItemData(OrtValjare, klimatindex, 5)
        klimatindex = OrtValjare.Items.Add("Malmö")
        VB6.SetItemData(OrtValjare, klimatindex, 6)

        ' A provisional choice; selecting a place later overwrites DimuteValj (Stockholm sets it
        ' to 4 again).
        DimuteValj.SelectedIndex = 4

        'Något årtal anges som startvärde i markvärmeberäkningen, värden från IV101 sid 25
        'Kombobox med byggnadsår
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("-1940")
        ' ItemData runs from 3 for the oldest band down to -3 for the newest, so 1961-1970,
        ' selected below, carries 0.
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, 3)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1941-1950")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, 2)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1951-1960")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, 1)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1961-1970")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, 0)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1971-1980")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, -1)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1981-1990")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, -2)
        byggarindex = ProjektFrm.ByggnadArValj.Items.Add("1991-")
        VB6.SetItemData(ProjektFrm.ByggnadArValj, byggarindex, -3)

        ProjektFrm.ByggnadArValj.SelectedIndex = 3

        'Lägger in värdena för graddagar, C-dagar, soltimmar mha CTRL-EXECEL, 12/8-2005
        klimatdata(0, 0) = 6674
        klimatdata(0, 1) = 4999
        klimatdata(0, 2) = 3944
        klimatdata(0, 3) = 3764
        klimatdata(0, 4) = 3307
        klimatdata(0, 5) = 3105
        klimatdata(1, 0) = -1.2
        klimatdata(1, 1) = 3.4
        klimatdata(1, 2) = 5.7
        klimatdata(1, 3) = 6.6
        klimatdata(1, 4) = 7.9
        klimatdata(1, 5) = 8.0
        klimatdata(2, 0) = -12.2
        klimatdata(2, 1) = -7.8
        klimatdata(2, 2) = -4.4
        klimatdata(2, 3) = -2.9
        klimatdata(2, 4) = -0.9
        klimatdata(2, 5) = -0.5
        klimatdata(3, 0) = -12.4
        klimatdata(3, 1) = -7.7
        klimatdata(3, 2) = -4.5
        klimatdata(3, 3) = -3.1
        klimatdata(3, 4) = -1.2
        klimatdata(3, 5) = -0.7
        klimatdata(4, 0) = -8.9
        klimatdata(4, 1) = -4.4
        klimatdata(4, 2) = -1.7
        klimatdata(4, 3) = -0.7
        klimatdata(4, 4) = 1.3
        klimatdata(4, 5) = 1.4
        klimatdata(5, 0) = -3.5
        klimatdata(5, 1) = 1.3
        klimatdata(5, 2) = 3.9
        klimatdata(5, 3) = 4.4
        klimatdata(5, 4) = 6.0
        klimatdata(5, 5) = 6.0
        klimatdata(6, 0) = 2.7
        klimatdata(6, 1) = 7.5
        klimatdata(6, 2) = 9.9
        klimatdata(6, 3) = 10.1
        klimatdata(6, 4) = 11.5
        klimatdata(6, 5) = 11.0
        klimatdata(7, 0) = 9.2
        klimatdata(7, 1) = 12.7
        klimatdata(7, 2) = 14.4
        klimatdata(7, 3) = 14.9
        klimatdata(7, 4) = 15.2
        klimatdata(7, 5) = 15.0
        klimatdata(8, 0) = 12.9
        klimatdata(8, 1) = 16.3
        klimatdata(8, 2) = 17.2
        klimatdata(8, 3) = 17.8
        klimatdata(8, 4) = 17.5
        klimatdata(8, 5) = 17.2
        klimatdata(9, 0) = 10.5
        klimatdata(9, 1) = 14.6
        klimatdata(9, 2) = 15.8
        klimatdata(9, 3) = 16.6
        klimatdata(9, 4) = 16.8
        klimatdata(9, 5) = 16.7
        klimatdata(10, 0) = 5.1
        klimatdata(10, 1) = 9.5
        klimatdata(10, 2) = 11.2
        klimatdata(10, 3) = 12.2
        klimatdata(10, 4) = 13.1
        klimatdata(10, 5) = 13.5
        klimatdata(11, 0) = -1.5
        klimatdata(11, 1) = 3.5
        klimatdata(11, 2) = 5.9
        klimatdata(11, 3) = 7.1
        klimatdata(11, 4) = 8.6
        klimatdata(11, 5) = 8.9
        klimatdata(12, 0) = -6.8
        klimatdata(12, 1) = -0.9
        klimatdata(12, 2) = 1.6
        klimatdata(12, 3) = 2.8
        klimatdata(12, 4) = 4.5
        klimatdata(12, 5) = 4.9
        klimatdata(13, 0) = -10.1
        klimatdata(13, 1) = -4.3
        klimatdata(13, 2) = -1.3
        klimatdata(13, 3) = 0.1
        klimatdata(13, 4) = 1.8
        klimatdata(13, 5) = 2.0
        klimatdata(14, 0) = -26
        klimatdata(14, 1) = -22
        klimatdata(14, 2) = -20
        klimatdata(14, 3) = -18
        klimatdata(14, 4) = -16
        klimatdata(14, 5) = -14.0

        'Lägger in värdena från klimatdata
        graddagManad(0, 0) = 956
        graddagManad(1, 0) = 849
        graddagManad(2, 0) = 803
        graddagManad(3, 0) = 615
        graddagManad(4, 0) = 428
        graddagManad(5, 0) = 187
        graddagManad(6, 0) = 80
        graddagManad(7, 0) = 181
        graddagManad(8, 0) = 368
        graddagManad(9, 0) = 582
        graddagManad(10, 0) = 742
        graddagManad(11, 0) = 883

        graddagManad(0, 1) = 806
        graddagManad(1, 1) = 746
        graddagManad(2, 1) = 643
        graddagManad(3, 1) = 487
        graddagManad(4, 1) = 278
        graddagManad(5, 1) = 39
        graddagManad(6, 1) = 3
        graddagManad(7, 1) = 30
        graddagManad(8, 1) = 232
        graddagManad(9, 1) = 433
        graddagManad(10, 1) = 590
        graddagManad(11, 1) = 712

        graddagManad(0, 2) = 653
        graddagManad(1, 2) = 612
        graddagManad(2, 2) = 560
        graddagManad(3, 2) = 390
        graddagManad(4, 2) = 156
        graddagManad(5, 2) = 10
        graddagManad(6, 2) = 1
        graddagManad(7, 2) = 7
        graddagManad(8, 2) = 147
        graddagManad(9, 2) = 327
        graddagManad(10, 2) = 471
        graddagManad(11, 2) = 610

        graddagManad(0, 3) = 632
        graddagManad(1, 3) = 593
        graddagManad(2, 3) = 547
        graddagManad(3, 3) = 384
        graddagManad(4, 3) = 148
        graddagManad(5, 3) = 7
        graddagManad(6, 3) = 1
        graddagManad(7, 3) = 2
        graddagManad(8, 3) = 123
        graddagManad(9, 3) = 305
        graddagManad(10, 3) = 443
        graddagManad(11, 3) = 579

        graddagManad(0, 4) = 579
        graddagManad(1, 4) = 532
        graddagManad(2, 4) = 500
        graddagManad(3, 4) = 346
        graddagManad(4, 4) = 109
        graddagManad(5, 4) = 2
        graddagManad(6, 4) = 0
        graddagManad(7, 4) = 0
        graddagManad(8, 4) = 65
        graddagManad(9, 4) = 253
        graddagManad(10, 4) = 395
        graddagManad(11, 4) = 526

        graddagManad(0, 5) = 538
        graddagManad(1, 5) = 496
        graddagManad(2, 5) = 474
        graddagManad(3, 5) = 337
        graddagManad(4, 5) = 103
        graddagManad(5, 5) = 4
        graddagManad(6, 5) = 0
        graddagManad(7, 5) = 0
        graddagManad(8, 5) = 60
        graddagManad(9, 5) = 238
        graddagManad(10, 5) = 361
        graddagManad(11, 5) = 494

        'Lägger in värdena för antal timmar/manad
        TimM(0) = 744.0#
        TimM(1) = 672.0#
        TimM(2) = 744.0#
        TimM(3) = 720.0#
        TimM(4) = 744.0#
        TimM(5) = 720.0#
        TimM(6) = 744.0#
        TimM(7) = 744.0#
        TimM(8) = 720.0#
        TimM(9) = 744.0#
        TimM(10) = 720.0#
        TimM(11) = 744.0#

        'Lägger in korrektionsfaktorer för varmvattenlast (SVEBY rapport 93, sid 41)
        VVKorr(0) = 10.5#
        VVKorr(1) = 10.1#
        VVKorr(2) = 10.4#
        VVKorr(3) = 9.2#
        VVKorr(4) = 7.5#
        VVKorr(5) = 6.7#
        VVKorr(6) = 5.0#
        VVKorr(7) = 5.8#
        VVKorr(8) = 6.7#
        VVKorr(9) = 8.4#
        VVKorr(10) = 9.2#
        VVKorr(11) = 10.5#

        'Lägger in värdena för energiskattevärdet/manad
        EnergiavgiftM(0) = 750.0#
        EnergiavgiftM(1) = 750.0#
        EnergiavgiftM(2) = 750.0#
        EnergiavgiftM(3) = 750.0#
        EnergiavgiftM(4) = 750.0#
        EnergiavgiftM(5) = 750.0#
        EnergiavgiftM(6) = 750.0#
        EnergiavgiftM(7) = 750.0#
        EnergiavgiftM(8) = 750.0#
        EnergiavgiftM(9) = 750.0#
        EnergiavgiftM(10) = 750.0#
        EnergiavgiftM(11) = 750.0#

        'Lägger in värdena för flödesavgiften/manad
        FlodesavgiftM(0) = 0.0#
        FlodesavgiftM(1) = 0.0#
        FlodesavgiftM(2) = 0.0#
        FlodesavgiftM(3) = 0.0#
        FlodesavgiftM(4) = 0.0#
        FlodesavgiftM(5) = 0.0#
        FlodesavgiftM(6) = 0.0#
        FlodesavgiftM(7) = 0.0#
        FlodesavgiftM(8) = 0.0#
        FlodesavgiftM(9) = 0.0#
        FlodesavgiftM(10) = 0.0#
        FlodesavgiftM(11) = 0.0#

        'Lägger in värden för korrektions-/sammansättningsfaktor (VP timkorr)
        'SVEBY rapport 93, sid 47
        'Timvärde till medelvärde manad
        VPtimKorr(0) = 0.94
        VPtimKorr(1) = 0.94
        VPtimKorr(2) = 0.95
        VPtimKorr(3) = 0.97
        VPtimKorr(4) = 0.97
        VPtimKorr(5) = 0.97
        VPtimKorr(6) = 0.97
        VPtimKorr(7) = 0.97
        VPtimKorr(8) = 0.97
        VPtimKorr(9) = 0.97
        VPtimKorr(10) = 0.96
        VPtimKorr(11) = 0.95


        'Lägger in värden för korrektions-/sammansättningsfaktor (Verknings grad i % panna)
        'SVEBY rapport 93, sid 45
        PannaVerknM(0) = 90.0#
        PannaVerknM(1) = 91.0#
        PannaVerknM(2) = 90.0#
        PannaVerknM(3) = 88.0#
        PannaVerknM(4) = 83.0#
        PannaVerknM(5) = 82.0#
        PannaVerknM(6) = 77.0#
        PannaVerknM(7) = 78.0#
        PannaVerknM(8) = 82.0#
        PannaVerknM(9) = 83.0#
        PannaVerknM(10) = 88.0#
        PannaVerknM(11) = 89.0#

        'Lägger in värden för COP, värmefaktor
        Dim q As Integer
        ' The loop counts 1 to 12 and writes index q - 1, so indices 0 to 11 all get COP 3.0.
        For q = 1 To 12
            COPM(q - 1) = 3.0
        Next

        'Lägger in värden för antal timmar per vecka för förlagstemperaturen vid P(dim).
        Dim A2 As Integer
        ' Every month first gets 6 hours.
        For A2 = 1 To 12
            ElLogTidM(A2 - 1) = 6
        Next
        Dim iElLogTidM As Integer
        ' Runs after the loop above and overwrites indices 4 to 8 (May to September in TimM's
        ' order) with 24; swapping the two loops would leave all months at 6.
        For iElLogTidM = 5 To 9
            ElLogTidM(iElLogTidM - 1) = 24
        Next
        'Lägger in lågtid för avgift i timmar/dag
        Dim A9 As Integer
        ' ElLogAvgiftM is 1 and ElHogAvgiftM is 1.2 for all twelve months.
        For A9 = 1 To 12
            ElLogAvgiftM(A9 - 1) = 1
        Next

        Dim A10 As Integer
        For A10 = 1 To 12
            ElHogAvgiftM(A10 - 1) = 1.2
        Next

        'Lägger in primärtemperatur i °C vid beräkningen av dim for fjärrvärme
        Dim A As Integer
        ' Each month gets a fjärrvärme primary temperature of 45.
        For A = 1 To 12
            FJVPrimarDTM(A - 1) = 45
        Next

        'Startvärden för borrhålsberäkningen som sätts vid uppstart
        BorrhalFrm.BergartCBox.SelectedIndex = 1
        BorrhalFrm.BhKollektorCBox.SelectedIndex = 1
        BorrhalFrm.BhKBCBox.SelectedIndex = 1
        BorrhalFrm.BhBorrhalCBox.SelectedIndex = 1
        BorrhalFrm.BhTidCBox.SelectedIndex = 4
        BhTid = 126489600
        BhBorrhalAntal = 1
        'Lägger in värden för mängden vatten, q, i borrhålens kollektor
        BhVarmeledVatten = 0.6
        'Lägger in längden på icke aktiv bergrad
        BhLangdEjAkt = 6

        BhVolymCBerg = 2160000

        BhSekManad = 2635200

        ' 2635200 / 3600 gives 732, so BhTimManad always follows BhSekManad and must be computed
        ' after it.
        BhTimManad = BhSekManad / 3600

        BhKBAlfaRor = 0.42
        BhKBYtrahet = 0.01
        BhKBPumpVerkn = 30

        'Sätter defaultvärdet till Stockholm
        OrtValjare.SelectedIndex = 3
        'Kod centrerar formen
        Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
        'Startinnetemperaturen (Önskad) har befaningsvärdet 17 grader..
        Innetemperatur = 17
        UppvStartTempTxt.Text = 17

        'Initierar utetemperaturen för modulerna till 0 grader
        Utetemperaturtxt.Text = 0
        'Initerar värden för VPQ1 och VPQ1per
        VPQ1 = 0
        VPQ1Per = 0

        'Initierar andelen varmvatten för modulerna till 25 %
        VVAndelTxt.Text = 25
        ' VVAndel is kept equal to the value shown in VVAndelTxt.
        VVAndel = 25
        ' Raises KVOpt_CheckedChanged only if KVOpt was not already checked, since that event
        ' fires on a change.
        KVOpt.Checked = True

        'Initierar temperaturskillnaden för varmvattnet
        DTVVTxt.Text = 45
        DTVV = 45


        'Initierar årskostnaderna vid uppstart av programmet
        FastAvgift = 5625
        FastAvgiftEl = 3000
        FastAvgiftGas = 500
        EffektAvgift = 545

        'Sätter oljekostnad (pris/m3)
        Oljekost = 12000

        'Mängden öppet vatten anges vid start av programmet till 0
        BOA = 0

        'Initierar projekt och objektnamn
        proj = "Projekt"
        objekt = "Objekt"

        'Initierar att energiskatt skall beräknas för byggnaden
        Energtaxor.EavgiftBerOpt.Checked = True

        'Initierar pannan och varmvattnet
        Forangning = -3
        Kondensering = 47
        VarmepumpIntro.Q1Ckb.CheckState = CheckState.Checked
        VarmepumpIntro.Q2Ckb.CheckState = CheckState.Checked

        'Initierar avancerat läge i pannberäkning
        FlaggaAvancerat = False

        'Initierar ToPrintNum , används för att hänvisa till rätt avdelnings
        'statistik i SkrivutB9, värden: (1=värme, 2=vatten)
        ToPrintNum = 0

        ' Compares today against a fixed cutoff date; from that day on a notice is shown, and
        ' loading then continues as usual.
        If DateTime.Parse("03-28-2011") <= DateTime.Parse(Artinsoft.VB6.Utils.DateTimeHelper.ToString(Date.Today)) Then

            MessageBox.Show("Denna betaversion av Energiberäkningar är snart inaktuell. Kontrollera om det finns uppdatering på www.exempelforetag.example", My.Application.Info.Title)

        End If

        ' The notice is built from several lines joined with line feeds (Chr(10)) and shown as an
        ' information box before the form is shown.
        bla = "Detta program är utvecklat av Per Exempelsson och beräknar energibehovet för en byggnad via korttidsmätningar."
        bla = bla & Chr(10).ToString & "För att göra datorprogrammet enkelt att använda har vissa förenklingar"
        bla = bla & " gjords i beräkningar och antal indataparametrar."
        bla = bla & Chr(10).ToString & "Detta medför att användaren måste kontrollera resultatet och att"
        bla = bla & Chr(10).ToString & "ANVÄNDAREN ENSAMT ANSVARAR FÖR RIKTIGHETEN I RESULTATET."
        bla = bla & Chr(10).ToString & "Hoppas att programmet underlättar era energiberäkningar "
        bla = bla & "och om ni har frågor om detta program kan ni maila dataprogram@exempelforetag.example"
        MessageBox.Show(bla, "Viktig information", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Show()

    End Sub


    ''' <summary>
    ''' Both routines run before ShowDialog, which blocks until Panna closes.
    ''' </summary>
    Public Sub Installningarmnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Installningarmnu.Click

        VisaVVkorrPrd()
        VisaPannaVerkn()
        ' Mono's ShowDialog keeps the DialogResult that the last showing left, and a form hidden
        ' with one already set is closed, and so disposed by ReleaseResources, when its modal loop
        ' ends. It is set back to None first, as .NET's ShowDialog does.
        Panna.DialogResult = DialogResult.None
        Panna.ShowDialog()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck; only the checked case acts, and only outside
    ''' component initialisation.
    ''' </summary>
    Private Sub KVOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KVOpt.CheckedChanged
        ' eventSender is Object, so Checked is resolved at run time against the RadioButton.
        If eventSender.Checked Then
            If Not isInitializingComponent Then
                Label15.Text = "Kallvatten"
                Label21.Visible = True
                VVAndelTxt.Visible = True

                ' Recalculates after the varmvatten share field is shown.
                vveffektPrd()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the same Panna dialog as Installningarmnu_Click, but calls the two routines in the
    ''' reverse order.
    ''' </summary>
    Private Sub OljeKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OljeKnp.Click

        VisaPannaVerkn()
        VisaVVkorrPrd()
        ' DialogResult is reset before every modal showing, as in Installningarmnu_Click.
        Panna.DialogResult = DialogResult.None
        Panna.ShowDialog()

    End Sub

    Public Sub Om_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Om.Click

        ' Show, not ShowDialog, so this form stays usable while omenergi is open.
        omenergi.Show()

    End Sub

    Public Sub OppnaMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OppnaMnu.Click


        Oppnabort.ShowDialog()

    End Sub
    ''' <summary>
    ''' The place code is read from ItemData, not from the list index.
    ''' </summary>
    Private Sub OrtValjare_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OrtValjare.SelectedIndexChanged

        ' Ort holds the place code, 1 to 6.
        Ort = VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex)

        ' Each place code sets its own DimuteValj index and BhMarkTemp; DimuteValj index 1 is
        ' never chosen here, and codes outside 1 to 6 leave both unchanged.
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 1 Then
            DimuteValj.SelectedIndex = 0
            BhMarkTemp = 2
        End If
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 2 Then
            DimuteValj.SelectedIndex = 2
            BhMarkTemp = 4.5
        End If
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 3 Then
            DimuteValj.SelectedIndex = 3
            BhMarkTemp = 6
        End If
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 4 Then
            DimuteValj.SelectedIndex = 4
            BhMarkTemp = 6.6
        End If
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 5 Then
            DimuteValj.SelectedIndex = 5
            BhMarkTemp = 7.1
        End If
        If VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) = 6 Then
            DimuteValj.SelectedIndex = 6
            BhMarkTemp = 9
        End If

        ' OrtInfo keeps the place's display text, e.g. "Stockholm".
        OrtInfo = VB6.GetItemString(OrtValjare, OrtValjare.SelectedIndex)

        ' The column is the code minus 1, e.g. Malmö (code 6) reads klimatdata(0, 5) = 3105.
        Graddagar = klimatdata(0, VB6.GetItemData(OrtValjare, OrtValjare.SelectedIndex) - 1)

        ' Runs last, so MaxeffektPrd sees the new Ort, BhMarkTemp and Graddagar.
        MaxeffektPrd()

    End Sub

    Private Sub PannaVTxT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVTxT.TextChanged


        If isInitializingComponent Then
            Exit Sub
        End If

        Dim textIsDecemalZip As Double

        ' Parsing uses the current culture, so with a decimal-comma culture "2,5" passes; text
        ' that fails, such as an empty box while typing, leaves PannaV unchanged and skips
        ' Energimangd.
        If Double.TryParse(PannaVTxT.Text, System.Globalization.NumberStyles.Number, _
                            System.Globalization.CultureInfo.CurrentCulture.NumberFormat, textIsDecemalZip) Then

            ' Assigns the text, which is converted to PannaV's type on assignment.
            PannaV = PannaVTxT.Text
            Energimangd()

        End If

    End Sub

    Private Sub PannaVTxT_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PannaVTxT.Enter

        ' Home, then Shift+End, selects the whole text, so typing replaces the old value.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")

    End Sub

    ''' <summary>
    ''' Works on character codes: 13 is Enter, 8 Backspace, 44 comma, 45 minus, 46 period, 47 slash,
    ''' and 48 to 57 the digits 0 to 9.
    ''' </summary>
    Private Sub PannaVTxT_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PannaVTxT.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        ' Enter is swallowed and focus moves to Command3.
        If KeyAscii = 13 Then
            KeyAscii = 0
            Command3.Focus()
        Else
            ' A period is turned into a comma, so "2.5" is typed as "2,5".
            If KeyAscii = 46 Then KeyAscii = 44 '.& , ersätts
            ' Only Backspace and codes 44 to 57 pass this check, and of those 47 is rejected with
            ' a message; e.g. "a" (97) is greater than 57, so it is blocked.
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or _
                KeyAscii = 47 Then
                KeyAscii = 0
                System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' A minus sign passes the range check but is dropped here without a message, so
            ' negative values cannot be typed.
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        End If
        ' A zeroed code marks the key as handled, so nothing is inserted.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' Writes the possibly replaced character back, which is how the period-to-comma swap takes
        ' effect.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub

    Public Sub ProjektMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ProjektMnu.Click

        ' DialogResult is reset before the modal showing, as in Installningarmnu_Click.
        ProjektFrm.DialogResult = DialogResult.None
        ProjektFrm.ShowDialog()

    End Sub

    Public Sub Skrivut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Skrivut.Click

        SkrivutFrm.DialogResult = DialogResult.None
        SkrivutFrm.ShowDialog()

    End Sub
    Public Sub SparaMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SparaMnu.Click

        SparaProj.ShowDialog()


    End Sub

    Public Sub SparaSomMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SparaSomMnu.Click

        SparaSomProj.ShowDialog()

    End Sub


    ''' <summary>
    ''' No parsing happens here; any text change triggers vveffektPrd.
    ''' </summary>
    Private Sub TidTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TidTxt.TextChanged

        If isInitializingComponent Then
            Exit Sub
        End If

        vveffektPrd()

    End Sub

    Private Sub UtetemperaturTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UtetemperaturTxt.TextChanged

        If isInitializingComponent Then
            Exit Sub
        End If

        Dim textIsDecemalZip As Double

        ' A failed parse keeps the previous Utemedel.
        If Double.TryParse(UtetemperaturTxt.Text, System.Globalization.NumberStyles.Number, _
                           System.Globalization.CultureInfo.CurrentCulture.NumberFormat, textIsDecemalZip) Then

            Utemedel = UtetemperaturTxt.Text

        End If

        ' This call sits outside the If, so it runs even when the text did not parse, using the
        ' old Utemedel.
        MaxeffektPrd()

    End Sub
    Private Sub UtetemperaturTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UtetemperaturTxt.Enter

        ' Same select-all-on-enter as PannaVTxT_Enter.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")

    End Sub

End Class
