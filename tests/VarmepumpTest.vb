Imports System.Reflection

''' <summary>
''' Värmepumpens fönster som programmet når dem: Visa ▸ Värmepump (VarmepumpIntro), Avancerad
''' (Varmepump), vänta-rutan (BeraknaVanta) och Visa Tabell (VPtabell). Stockholm, -18 °C, 50 MWh
''' på 720 h i januari 2013 och -3 °C ute; driftpunkt Q1 10 kW, COPv 4.
''' </summary>
Public Class VarmepumpTest
    Implements IClassFixture(Of VarmepumpTest.Stang)

    ''' <summary>Stänger huvudfönstret efter klassen, så att nästa test startar programmet på nytt.</summary>
    Public Class Stang
        Implements IDisposable
        Public Sub Dispose() Implements IDisposable.Dispose
            Gui.Kor(Sub() Gui.Fonster.Energiberakningar.Close())
        End Sub
    End Class

    ''' <summary>
    ''' These are functions, not stored instances: each call reads the current form from
    ''' Gui.Fonster, which matters once Varmepump is closed and a new instance takes its place.
    ''' </summary>
    Private Shared ReadOnly Intro As Func(Of VarmepumpIntro) = Function() Gui.Fonster.VarmepumpIntro
    Private Shared ReadOnly VP As Func(Of Varmepump) = Function() Gui.Fonster.Varmepump

    ''' <summary>Huvudfönstret med avläsningarna ifyllda och värmepumpens introfönster öppnat.</summary>
    Private Shared Function OppnaIntro() As VarmepumpIntro
        Dim f As Energiberakningar = Gui.Huvudfonster()
        ' The period is set both in energimodul and in the main window's boxes: 50 MWh over 720 h
        ' and -3 °C outside, with -18 °C as Utedim.
        energimodul.Utedim = -18
        energimodul.Energiv = 50
        energimodul.EnergiP = 50
        energimodul.tid = 720
        energimodul.Dat1 = #1/1/2013#
        energimodul.Dat2 = #1/31/2013#
        energimodul.FlaggaAvancerat = False
        f.datum1.Text = "2013-01-01"
        f.datum2.Text = "2013-01-31"
        f.UtetemperaturTxt.Text = "-3"
        f.EnergiTxt.Text = "50"
        f.TidTxt.Text = "720"
        f.VarmepumpMnu.PerformClick()
        Dim vi As VarmepumpIntro = Intro()
        ' All four input choices are cleared first so that, after the next two lines, Q1 and COPv
        ' are the only ones checked.
        For Each c As CheckBox In {vi.Q1Ckb, vi.Q2Ckb, vi.ElCkb, vi.COPCkb}
            c.Checked = False
        Next
        vi.Q1Ckb.Checked = True
        vi.COPCkb.Checked = True
        vi.IndataQ1Txt.Text = "10"
        vi.IndataCOPTxt.Text = "4"
        ' VPQ1PerTxt is set to 6 kW, the power behind the period energy and the mean power checked
        ' in the first test.
        vi.VPQ1PerTxt.Text = "6"
        Return vi
    End Function

    ''' <summary>Intro, Avancerad; Varmepump visas med beräknade värden.</summary>
    Private Shared Function OppnaAvancerad() As Varmepump
        Dim vi As VarmepumpIntro = OppnaIntro()
        ' Command2 opens the advanced window; the option buttons below are set so that every test
        ' of that window starts from the same choices.
        vi.Command2.PerformClick()
        Dim v As Varmepump = VP()
        v.R134Opt.Checked = True
        v.KomptypScOpt.Checked = True
        v.R5545Opt.Checked = True
        v.R6040Opt.Checked = True
        v.KB4Opt.Checked = True
        v.VPForeOpt.Checked = True
        v.BerOpt.Checked = True
        Return v
    End Function

    Private Shared Sub Utlos(ByVal c As Control, ByVal metod As String)
        ' Finds the non-public instance method, such as OnLeave or OnActivated, that takes one
        ' EventArgs, and calls it, raising that event without moving focus; a name with no such
        ' overload gives Nothing and Invoke throws.
        c.GetType().GetMethod(metod, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Intro_Q1_och_COPv_ger_Q2_och_El_och_Atergå_raknar_medeleffekten()
        Dim q2 As String = "", el As String = "", q1m As Double, driftpunkt As String = "", synlig As Boolean, medel As String = "", fel As String = ""
        Dim utanCop As String = ""
        Gui.Kor(Sub()
                    Dim vi As VarmepumpIntro = OppnaIntro()
                    ' Set to 50, which VisaDriftpunkt must then report as Kondensering = 50.
                    vi.KondNumUpDown.Value = 50
                    q2 = vi.IndataQ2Txt.Text.Trim()
                    el = vi.IndataETxt.Text.Trim()
                    ' Q1M(6) read back as 10 shows that the Q1 input reaches the monthly array.
                    q1m = energimodul.Q1M(6)
                    driftpunkt = energimodul.VisaDriftpunkt
                    fel = Gui.Fonster.Energiberakningar.VPElPeriod.Text
                    ' Command1 hides the intro and updates the main window's mean power label.
                    vi.Command1.PerformClick()
                    synlig = vi.Visible
                    medel = Gui.Fonster.Energiberakningar.Medeleffektlbl.Text
                    ' These two edits are not confirmed by any click, so VPElPeriod, read straight
                    ' after, must follow the box changes themselves: 3 kW × 720 h = 2160 kWh.
                    vi.IndataCOPTxt.Text = "0"
                    vi.VPQ1PerTxt.Text = "9"
                    utanCop = Gui.Fonster.Energiberakningar.VPElPeriod.Text
                End Sub)
        ' Q2 = Q1 - Q1 / COPv = 10 - 2,5; El = 10 / 4.
        Assert.Equal("7,5", q2)
        Assert.Equal("2,5", el)
        Assert.Equal(10, q1m)
        Assert.Contains("Kondensering = 50", driftpunkt)
        ' 6 kW / 4 = 1,5 kW under 720 h.
        Assert.Contains("1080 kWh", fel)
        Assert.False(synlig)
        ' 50 MWh / 720 h + 6 kW, utan varmvatten.
        Assert.Equal(Artinsoft.VB6.Utils.StringsHelper.Format(50 / 720 * 1000 + 6 - energimodul.VVeffekt, "# ##0.#") & " kW", medel)
        ' COPv 0 räknas som 3: 9 kW / 3 under 720 h.
        Assert.Contains("2160 kWh", utanCop)
    End Sub

    <Fact>
    Public Sub Intro_COPv_over_10_ger_meddelande_och_andrar_inget()
        Dim synlig As Boolean, medel As Double
        Gui.Kor(Sub()
                    Dim vi As VarmepumpIntro = OppnaIntro()
                    ' The value 1 is a marker; it is still 1 afterwards only if Command1 computed
                    ' nothing.
                    energimodul.Medeleffekt = 1
                    vi.IndataCOPTxt.Text = "12"
                    ' Cleared after setup so that only Command1's message is counted.
                    Gui.Meddelanden.Clear()
                    vi.Command1.PerformClick()
                    synlig = vi.Visible
                    medel = energimodul.Medeleffekt
                    ' Hidden here, since a rejected entry leaves the window open.
                    vi.Hide()
                End Sub)
        Assert.Equal({"Orimliga värden, kontrollera inslagna värden."}, Gui.Meddelanden)
        Assert.True(synlig)
        Assert.Equal(1, medel)
    End Sub

    <Fact>
    Public Sub Intro_Ta_bort_varmepump_fragar_och_nollstaller_driftpunkten()
        Dim q1 As Double, cop As Double, text As String = ""
        Gui.Kor(Sub()
                    Dim vi As VarmepumpIntro = OppnaIntro()
                    Gui.Meddelanden.Clear()
                    ' Removal asks one question, then zeroes VPQ1, VPCOP and the Q1 box.
                    vi.TaBortVP.PerformClick()
                    q1 = energimodul.VPQ1
                    cop = energimodul.VPCOP
                    text = vi.IndataQ1Txt.Text
                    vi.Hide()
                End Sub)
        Assert.Equal({"Ta bort värmepumpen"}, Gui.Meddelanden)
        Assert.Equal(0, q1)
        Assert.Equal(0, cop)
        Assert.Equal("0", text)
    End Sub

    <Fact>
    Public Sub Avancerad_koldmedium_och_varmesanka_raknar_om_manaderna_och_huvudfonstrets_VP_energi()
        Dim aktiv As Boolean, etikett As String = ""
        Dim cop134 As Double, cop22 As Double, copKB1 As Double, ruta As String = "", summa As Double
        Dim vpEnergi134 As String = "", vpEnergi22 As String = "", borrhal As Boolean, tillbaka As Boolean
        Dim varmvatten As Boolean, efter As Double = 1
        Gui.Kor(Sub()
                    Dim v As Varmepump = OppnaAvancerad()
                    ' And, not AndAlso, so both properties are read; the window must be both shown
                    ' and usable.
                    aktiv = v.Visible And v.Enabled
                    etikett = v.VisaDriftpunktLabel.Text
                    cop134 = energimodul.COPM(0)
                    vpEnergi134 = Gui.Fonster.Arstabell.VPenergiArTxt.Text
                    ' Switching from R134Opt to R22Opt must change month index 0's COP and the
                    ' year table's VP energy text.
                    v.R22Opt.Checked = True
                    cop22 = energimodul.COPM(0)
                    vpEnergi22 = Gui.Fonster.Arstabell.VPenergiArTxt.Text
                    v.KB1Opt.Checked = True
                    copKB1 = energimodul.COPM(0)
                    ' The month-1 box shows COPM(0) with format "# ##0.0#", meaning one or two
                    ' decimals.
                    ruta = v.COPM1Txt.Text
                    ' Energy balance for month index 0, which must be zero to nine decimals.
                    summa = energimodul.Q1M(0) - energimodul.Q2M(0) - energimodul.EM(0)
                    ' Varmvattnet följer varje månads köldbärartemperatur.
                    varmvatten = energimodul.Q2VVM(0) <> energimodul.Q2VVM(6)
                    ' Efterkopplad arbetar kondensorn vid framledningstemperaturen.
                    v.VPEfterOpt.Checked = True
                    ' Recomputes Q2M(0) from VPQ2 scaled by exp(KorrVPQ2T2 × (DriftT2(0) −
                    ' Forangning)) and exp(KorrVPQ2T1 × (DriftT1(0) − Kondensering)); a zero
                    ' difference shows that this mode uses these month temperatures.
                    efter = energimodul.Q2M(0) - energimodul.VPQ2 * Math.Exp(energimodul.KorrVPQ2T2 * (energimodul.DriftT2(0) - energimodul.Forangning)) * Math.Exp(energimodul.KorrVPQ2T1 * (energimodul.DriftT1(0) - energimodul.Kondensering))
                    v.VPForeOpt.Checked = True
                    ' PerformClick rather than Checked, so the click handler runs; it must show
                    ' BorrhalFrm and set KBX to 5.
                    v.KB5Opt.PerformClick()
                    borrhal = Gui.Fonster.BorrhalFrm.Visible And energimodul.KBX = 5
                    Gui.Fonster.BorrhalFrm.Hide()
                    v.Command1.PerformClick()
                    tillbaka = Not v.Visible And Intro().Visible
                    Intro().Hide()
                End Sub)
        Assert.True(aktiv)
        Assert.StartsWith("Q1 = 10,0 kW", etikett)
        Assert.NotEqual(cop134, cop22)
        Assert.NotEqual(vpEnergi134, vpEnergi22)
        Assert.NotEqual(cop22, copKB1)
        Assert.Equal(Artinsoft.VB6.Utils.StringsHelper.Format(copKB1, "# ##0.0#"), ruta)
        ' Q1 = Q2 + El varje månad.
        Assert.Equal(0, summa, 9)
        Assert.True(varmvatten)
        Assert.Equal(0, efter, 9)
        Assert.True(borrhal)
        ' Återgå döljer Varmepump och visar introfönstret igen.
        Assert.True(tillbaka)
    End Sub

    <Fact>
    Public Sub Avancerad_oppnas_igen_efter_att_fonstret_stangts_med_krysset()
        Dim ny As Boolean, rtyp As Integer
        Gui.Kor(Sub()
                    Dim v As Varmepump = OppnaAvancerad()
                    ' After Close, the intro's Command2 must give a new, visible Varmepump, which
                    ' VP() finds because it reads Gui.Fonster on each call.
                    v.Close()
                    Intro().Command2.PerformClick()
                    ' R22Opt on the new instance must still set VPRTyp, which is expected to be 5.
                    VP().R22Opt.Checked = True
                    ny = VP() IsNot v And VP().Visible
                    rtyp = energimodul.VPRTyp
                    VP().Command1.PerformClick()
                    Intro().Hide()
                End Sub)
        Assert.True(ny)
        Assert.Equal(5, rtyp)
    End Sub

    <Fact>
    Public Sub Avancerad_egna_manadsvarden_behalls_vid_omrakning_tills_berakna_ersatter_dem()
        Dim q1 As String = "", cop As Double, fraga As String = "", ersatt As Boolean, tom As Boolean
        Gui.Kor(Sub()
                    Dim v As Varmepump = OppnaAvancerad()
                    v.EgnaOpt.Checked = True
                    v.Q1M1Txt.Text = "12"
                    ' Values are taken on Leave; Utlos raises it directly because focus never
                    ' moves in the test.
                    Utlos(v.Q1M1Txt, "OnLeave")
                    v.EM1Txt.Text = "3"
                    Utlos(v.EM1Txt, "OnLeave")
                    ' En tömd ruta behåller sitt värde.
                    v.Q2M2Txt.Text = ""
                    Utlos(v.Q2M2Txt, "OnLeave")
                    ' The emptied box is refilled with the stored Q2M(1), formatted as the table
                    ' shows it.
                    tom = v.Q2M2Txt.Text = Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.Q2M(1), "# ##0.0#")
                    ' A recalculation triggered by another option keeps the own values, so the Q1
                    ' box stays 12,0 and COPM(0) is derived from them.
                    v.R22Opt.Checked = True
                    q1 = v.Q1M1Txt.Text
                    cop = energimodul.COPM(0)
                    Gui.Meddelanden.Clear()
                    ' Switching back to calculated values asks one question before the table is
                    ' overwritten.
                    v.BerOpt.Checked = True
                    fraga = String.Join("", Gui.Meddelanden)
                    ' Both conditions must hold: Q1M(0) is no longer the typed 12, and the box
                    ' shows the new value in table format.
                    ersatt = energimodul.Q1M(0) <> 12 And v.Q1M1Txt.Text = Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.Q1M(0), "# ##0.0#")
                    v.Command1.PerformClick()
                    Intro().Hide()
                End Sub)
        Assert.Equal("12,0", q1)
        Assert.True(tom)
        ' COPv = Q1 / El = 12 / 3.
        Assert.Equal(4, cop, 9)
        Assert.Equal("Alla värden i tabellen kommer ersättas. Vill du fortsätta?", fraga)
        ' Ja: tabellen räknas om från driftpunkten.
        Assert.True(ersatt)
    End Sub

    <Fact>
    Public Sub Vantarutan_vid_andra_aktiveringen_stangs_av_omrakningen()
        Dim uppe As Boolean, kvar As Boolean, aktiv As Boolean
        Gui.Kor(Sub()
                    Dim v As Varmepump = OppnaAvancerad()
                    ' With Forstagangen at 1, raising Activated shows BeraknaVanta, which the
                    ' queued handler receives.
                    energimodul.Forstagangen = 1
                    Gui.Dialoger.Enqueue(Sub(f)
                                             uppe = TypeOf f Is BeraknaVanta
                                             ' Checking KB1 inside the handler triggers the
                                             ' recalculation that must hide the waiting box and
                                             ' leave both windows enabled.
                                             v.KB1Opt.Checked = True
                                         End Sub)
                    ' Activated is raised through Utlos because no focus change re-activates the
                    ' window here.
                    Utlos(v, "OnActivated")
                    kvar = Gui.Fonster.BeraknaVanta.Visible
                    aktiv = v.Enabled And Gui.Fonster.Energiberakningar.Enabled
                    v.Command1.PerformClick()
                    Intro().Hide()
                End Sub)
        Assert.True(uppe)
        Assert.False(kvar)
        Assert.True(aktiv)
    End Sub

    <Fact>
    Public Sub Visa_tabell_visar_manadsvardena_som_VPTabellData_skrev()
        Dim rader As New List(Of String)
        Gui.Kor(Sub()
                    Dim v As Varmepump = OppnaAvancerad()
                    Gui.Dialoger.Enqueue(Sub(f)
                                             Dim t = CType(f, VPtabell)
                                             ' Month-1 values, the total mean outdoor temperature,
                                             ' the label and month-1 DriftT1 are collected in the
                                             ' order the assertion expects.
                                             rader.AddRange({t.MedelutetempM1Txt.Text, t.FramledningM1Txt.Text, t.ReturM1Txt.Text, t.DriftT2M1Txt.Text, t.MedelutetempTotTxt.Text, t.LabelVBUT.Text, t.DriftT1M1Txt.Text})
                                             f.Close()
                                         End Sub)
                    v.knpVisaVPTabell.PerformClick()
                    ' Added after the dialog has closed, as element 7, so the assertion compares
                    ' the table's DriftT1 box (element 6) with DriftT1(0) in the same format.
                    rader.Add(Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.DriftT1(0), "# ##0.0"))
                    v.Command1.PerformClick()
                    Intro().Hide()
                End Sub)
        ' Januari i Stockholm: -2,9 °C; 60/40 vid -18 °C: DTemp = (16,2 + 2,9) * 0,26316 + 1 = 6,026,
        ' fram -0,067 * 6,026² + 4,466 * 6,026 + 21,918 = 46,4 och retur 34,3; bergvärme normal
        ' -2,5 - 5 = -7,5.
        Assert.Equal({"-2,9", "46,4", "34,3", "-7,5", "6,6", "VB Ut", rader(7)}, rader.Take(7).ToArray())
    End Sub

End Class
