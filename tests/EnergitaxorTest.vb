Imports System.Reflection
Imports energibehov10B.energimodul

''' <summary>
''' The tariff form Energtaxor: a price typed into a box is stored when the box is left, and
''' "Återgå" runs KostnaderPrd, which writes the costs to Arstabell.
''' </summary>
Public Class EnergitaxorTest
    Implements IDisposable

    ''' <summary>Closes the main window and the tariff form, so the next test gets them as started.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Gui.Kor(Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If TypeOf f Is Energiberakningar OrElse TypeOf f Is Energtaxor Then f.Close()
                    Next
                End Sub)
    End Sub

    ''' <summary>
    ''' The main window with the energy type at the given list index, 20 MWh in January and no
    ''' other energy, and the tariff form shown.
    ''' </summary>
    Private Shared Function Taxor(ByVal typIndex As Integer) As Energtaxor
        Dim t As Energtaxor = Nothing
        Gui.Kor(Sub()
                    Dim h As Energiberakningar = Gui.Huvudfonster()
                    h.EnergiCP.SelectedIndex = typIndex
                    h.EnergitypPrd()
                    For m As Integer = 0 To 11
                        FJVenergiM(m) = 0 : FJVPrimarDTM(m) = 1 : EffektavgiftFJVM(m) = 0
                        VPElenergiM(m) = 0 : MangdM(m) = 0
                    Next
                    FJVenergiM(0) = 20
                    VPQ1 = 0
                    Gui.Meddelanden.Clear()
                    t = Gui.Fonster.Energtaxor
                    t.Show()
                End Sub)
        Return t
    End Function

    ''' <summary>Types the text into the box and leaves it for the "Återgå" button.</summary>
    Private Shared Sub Skriv(ByVal ruta As TextBox, ByVal text As String)
        Assert.True(ruta.Focus(), ruta.Name)
        ruta.Text = text
        CType(ruta.FindForm(), Energtaxor).Command1.Focus()
    End Sub

    ''' <summary>Presses a key in the box and returns what the box's KeyPress handlers left.</summary>
    Private Shared Function Tryck(ByVal ruta As TextBox, ByVal tecken As Char) As KeyPressEventArgs
        Dim e As New KeyPressEventArgs(tecken)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ruta, {e})
        Return e
    End Function

    Private Shared Function Arstabell() As Arstabell
        Return Gui.Fonster.Arstabell
    End Function

    <Fact>
    Public Sub Fjarrvarmeavgifterna_nar_arstabellen_via_Atergå()
        Dim t As Energtaxor = Taxor(0)
        Gui.Kor(Sub()
                    Skriv(t.EnergiavgiftM1Txt, "450")
                    Skriv(t.FlodesavgiftM1Txt, "756")
                    Skriv(t.EffektavgiftM1Txt, "2000")
                    Skriv(t.FastAvgiftTxt, "1200")
                    t.Command1.PerformClick()
                    ' January: 20 MWh × 450 + 756 × 20 / (15120 × 1) + 2000 + 1200 / 12 = 11 101 kr.
                    ' The other eleven months carry their twelfth of the fixed fee, 100 kr each.
                    Assert.Equal(11101, CDbl(Arstabell().kostM1Txt.Text))
                    Assert.Equal(100, CDbl(Arstabell().kostM7Txt.Text))
                    Assert.Equal(12201, CDbl(Arstabell().kostArTxt.Text))
                    Assert.False(t.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub Effektavgiftens_grund_ger_manadernas_effektavgifter()
        Dim t As Energtaxor = Taxor(0)
        Gui.Kor(Sub()
                    Maxeffekt = 300 : VVeffekt = 50 : FJVenergiAr = 2200 : EffektAvgift = 500
                    t.EavgiftEgetTxt.Text = ""
                    t.EavgiftEne22Opt.Checked = True
                    ' 2200 / 2.2 = 1000 kW at 500 kr, a fifth in each winter month.
                    Assert.Equal(100000, EffektavgiftFJVM(0), 6)
                    Assert.Equal(0, EffektavgiftFJVM(5))
                    Assert.Equal(500000, CDbl(t.Label24.Text))
                    t.EavgiftEne21Opt.Checked = True
                    Assert.Equal(2200 / 2.1 * 500 / 5, EffektavgiftFJVM(11), 6)
                    t.EavgiftBerOpt.Checked = True
                    Assert.Equal(350 * 500 / 5, EffektavgiftFJVM(1), 6)
                    t.EavgiftEgetOpt.Checked = True
                    Assert.Equal(350, CDbl(t.EavgiftEgetTxt.Text))
                    Skriv(t.EavgiftEgetTxt, "400")
                    Assert.Equal(400 * 500 / 5, EffektavgiftFJVM(2), 6)
                    Skriv(t.EffektAvgiftTxt, "600")
                    Assert.Equal(400 * 600 / 5, EffektavgiftFJVM(10), 6)
                    Assert.Equal(48000, CDbl(t.EffektavgiftM11Txt.Text))
                    t.EavgiftBerOpt.Checked = True
                End Sub)
    End Sub

    <Fact>
    Public Sub Elpriser_tider_och_fast_elavgift_nar_varmepumpens_elkostnad()
        Dim t As Energtaxor = Taxor(0)
        Gui.Kor(Sub()
                    VPQ1 = 1
                    VPElenergiM(0) = 10
                    Skriv(t.ElHogavgiftM1Txt, "2")
                    Skriv(t.ElLogavgiftM1Txt, "0,8")
                    Skriv(t.ElLogTidM1Txt, "6")
                    ' 6 of 24 hours at the off-peak price: 2 × 0.75 + 0.8 × 0.25 = 1.7 kr/kWh.
                    Assert.Equal(1.7, ElkostM(0), 6)
                    Skriv(t.FastAvgiftElTxt, "1200")
                    t.Command1.PerformClick()
                    ' 10 MWh × 1000 × 1.7 + 1200 / 12 = 17 100 kr in January, 100 kr in the others.
                    Assert.Equal(17100, CDbl(Arstabell().VPkostM1Txt.Text))
                    Assert.Equal(18200, VPElKostAr, 6)
                End Sub)
    End Sub

    <Fact>
    Public Sub Gaspriset_ger_gaskostnaden_och_rensar_fjarrvarmens_effektavgift()
        Dim t As Energtaxor = Taxor(6)
        Gui.Kor(Sub()
                    MangdM(0) = 2
                    EffektavgiftFJVM(0) = 5000
                    ' For gas the oil price box is labelled "Gaskostnad".
                    Skriv(t.OljekostTxt, "11000")
                    Skriv(t.FastAvgiftGasTxt, "700")
                    t.Command1.PerformClick()
                    Assert.Equal(22000, CDbl(Arstabell().kostM1Txt.Text))
                    Assert.Equal(0, EffektavgiftFJVM(0))
                    Assert.Equal(700, FastAvgiftGas)
                End Sub)
    End Sub

    <Fact>
    Public Sub Skicka_fyller_alla_tolv_manader_men_inte_fran_en_tom_ruta()
        Dim t As Energtaxor = Taxor(0)
        Gui.Kor(Sub()
                    t.FJVEnergiTxtbox.Text = "500"
                    t.SkickaEnergi.PerformClick()
                    Assert.All(EnergiavgiftM, Sub(v) Assert.Equal(500, v))
                    Assert.Equal("500", t.EnergiavgiftM12Txt.Text)
                    For m As Integer = 0 To 11
                        ElHogAvgiftM(m) = 1.2 : ElLogAvgiftM(m) = 1
                    Next
                    t.ElTidTxtbox.Text = "8"
                    t.SkickaTid.PerformClick()
                    ' 1.2 × 16/24 + 1 × 8/24
                    Assert.Equal(1.2 * 2 / 3 + 1 / 3, ElkostM(6), 6)
                    Assert.Equal("8", t.ElLogTidM7Txt.Text)
                    FlodesavgiftM(3) = 7
                    t.FJVFlodeTxtbox.Text = ""
                    t.SkickaFlode.PerformClick()
                    Assert.Equal(7, FlodesavgiftM(3))
                End Sub)
    End Sub

    <Fact>
    Public Sub Felaktiga_varden_ger_meddelande_och_det_gamla_vardet_star_kvar()
        Dim t As Energtaxor = Taxor(0)
        Gui.Kor(Sub()
                    ElHogAvgiftM(0) = 1.2
                    Skriv(t.ElHogavgiftM1Txt, "12")
                    Assert.Equal("Felaktigt värde angivet?", Gui.Meddelanden.Single())
                    Assert.Equal("1,2", t.ElHogavgiftM1Txt.Text)
                    Assert.Equal(1.2, ElHogAvgiftM(0))
                    Skriv(t.ElLogTidM2Txt, "30")
                    Assert.Equal("24", t.ElLogTidM2Txt.Text)
                    Assert.Equal(24, ElLogTidM(1))
                    Assert.True(Tryck(t.EnergiavgiftM5Txt, "a"c).Handled)
                    Assert.Equal("Använd endast siffror.", Gui.Meddelanden.Last())
                    Assert.Equal(","c, Tryck(t.FlodesavgiftM9Txt, "."c).KeyChar)
                    ' An emptied box, or one left with a comma only, counts as 0.
                    EffektavgiftFJVM(11) = 5 : ElHogAvgiftM(5) = 5 : FlodesavgiftM(0) = 5
                    Skriv(t.EffektavgiftM12Txt, "")
                    Skriv(t.ElHogavgiftM6Txt, ",")
                    Skriv(t.FlodesavgiftM1Txt, "")
                    Assert.Equal(New Double() {0, 0, 0}, {EffektavgiftFJVM(11), ElHogAvgiftM(5), FlodesavgiftM(0)})
                End Sub)
    End Sub

End Class
