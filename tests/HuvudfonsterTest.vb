Public Class HuvudfonsterTest

    ''' <summary>Readings of January 2013 typed into the main window, as a user types them.</summary>
    Private Shared Sub SkrivAvlasningar(ByVal f As Energiberakningar, ByVal energi2 As String)
        f.OrtValjare.SelectedIndex = 3
        f.EnergiCP.SelectedIndex = 0
        f.datum1.Text = "2013-01-01"
        f.datum2.Text = "2013-01-31"
        f.Energi1.Text = "1000"
        f.Energi2.Text = energi2
        f.Flode1.Text = "100"
        f.Flode2.Text = "130"
    End Sub

    <Fact>
    Public Sub Avlasningar_ger_energi_effekt_och_arstabell()
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = Gui.Huvudfonster()
                    SkrivAvlasningar(f, "1036")
                    ' 30 days = 720 h; 36 MWh of district heating.
                    Assert.Equal("30", f.DagTxt.Text)
                    Assert.Equal("720", f.TidTxt.Text)
                    Assert.Equal("36 MWh", f.EnergiPerlbl.Text)
                    ' Hot water: 25 % of 30 m³ heated 45 K over 720 h = 7.5 × 1000 × 45 × 4.18 / 2 592 000 = 0.54 kW.
                    Assert.Equal("0,5 kW", f.EffektVVlbl.Text)
                    ' Space heating: 36 MWh / 720 h − 0.54 kW = 49.46 kW; peak × (17 + 18) / (17 − 0) = 101.8 kW.
                    Assert.Equal("49,5 kW", f.Medeleffektlbl.Text)
                    Assert.Equal("101,8 kW", f.MaxeffektVSlbl.Text)
                    Assert.Equal(f.Medeleffektlbl.Text, Gui.Fonster.Resultatfrm.Medeleffektlbl.Text)
                    ' Hot water a year: 0.25 × 30 × 8.333 / 10.5 (January's share) / 720 h × 8760 h = 72.4 m³.
                    Assert.Equal("72,4", Gui.Fonster.VSVVtabell.TotVVMangdTxt.Text)
                    ' Without heat-pump output the pump covers nothing; gas has no key-figure median,
                    ' however often it is recalculated, and keeps no band or cost of the fuel before.
                    energimodul.Energitackning = 40
                    Array.Clear(energimodul.Q1M, 0, 12)
                    f.EnergiCP.SelectedIndex = 6
                    f.UAPrd()
                    f.UAPrd()
                    Assert.Equal(0, energimodul.Energitackning)
                    Assert.Equal(0, energimodul.NyckEneMed)
                    Assert.Equal(0, energimodul.NyckEneHog)
                    Assert.Equal(0, energimodul.NyckEneKostMed)
                End Sub)
    End Sub

    <Fact>
    Public Sub En_felaktig_avlasning_lamnar_resultaten()
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = Gui.Huvudfonster()
                    SkrivAvlasningar(f, "1036")
                    f.Energi2.Text = "10x6"
                    Assert.Equal("36 MWh", f.EnergiPerlbl.Text)
                    f.Energi2.Text = ""
                    Assert.Equal("49,5 kW", f.Medeleffektlbl.Text)
                End Sub)
    End Sub

    ''' <summary>A click, then the idle moment that the message loop has before the next one.</summary>
    Private Shared Sub Klicka(ByVal knapp As Object)
        knapp.PerformClick()
        Application.RaiseIdle(EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Knappar_och_menyer_oppnar_sina_fonster()
        Dim oppnade As New List(Of String)
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = Gui.Huvudfonster()
                    SkrivAvlasningar(f, "1036")
                    For i As Integer = 1 To 6
                        Gui.Dialoger.Enqueue(Sub(d)
                                                 oppnade.Add(d.GetType().Name)
                                                 d.Hide()
                                             End Sub)
                    Next
                    Klicka(f.Command4)
                    Klicka(f.Command1)
                    Klicka(f.Command2)
                    Klicka(f.Command3)
                    Assert.True(Gui.Fonster.VarmepumpIntro.Visible)
                    Gui.Fonster.VarmepumpIntro.Hide()
                    Klicka(f.Installningarmnu)
                    Klicka(f.ProjektMnu)
                    Klicka(f.Visaresultatmnu)
                    Klicka(f.Om)
                    Assert.True(Gui.Fonster.omenergi.Visible)
                    Gui.Fonster.omenergi.Close()
                End Sub)
        Assert.Equal({"Energtaxor", "Arstabell", "VSVVtabell", "Panna", "ProjektFrm", "Resultatfrm"}, oppnade)
    End Sub

    ''' <summary>
    ''' Projekt (OK) and Energitaxor (Återgå) hide themselves and are shown again by their menus:
    ''' Projekt still holds the building decades that the main window's Load put in, and
    ''' Energitaxor the basis and value chosen for the effect fee.
    ''' </summary>
    <Fact>
    Public Sub Dialoger_som_doljer_sig_behaller_sitt_innehall()
        Dim decennier As New List(Of Integer)
        Dim effektavgift As New List(Of String)
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = Gui.Huvudfonster()
                    For i As Integer = 1 To 4
                        Gui.Dialoger.Enqueue(Sub(d)
                                                 Dim projekt As ProjektFrm = d
                                                 ' Each main window that a test starts adds the decades again.
                                                 decennier.Add(projekt.ByggnadArValj.Items.Cast(Of String)().Distinct().Count())
                                                 projekt.Command1.PerformClick()
                                             End Sub)
                        Klicka(f.ProjektMnu)
                    Next
                    Gui.Dialoger.Enqueue(Sub(d)
                                             Dim taxor As Energtaxor = d
                                             taxor.EavgiftEgetOpt.Checked = True
                                             taxor.EavgiftEgetTxt.Text = "150"
                                             taxor.Command1.PerformClick()
                                         End Sub)
                    Klicka(f.EnergitaxorMnu)
                    For i As Integer = 1 To 2
                        Gui.Dialoger.Enqueue(Sub(d)
                                                 Dim taxor As Energtaxor = d
                                                 effektavgift.Add(taxor.EavgiftEgetOpt.Checked & " " & taxor.EavgiftEgetTxt.Text)
                                                 taxor.Command1.PerformClick()
                                             End Sub)
                        Klicka(f.EnergitaxorMnu)
                    Next
                    ' The next test gets the tariff form as designed.
                    Gui.Fonster.Energtaxor = Nothing
                End Sub)
        Assert.Equal({7, 7, 7, 7}, decennier)
        Assert.Equal({"True 150", "True 150"}, effektavgift)
    End Sub

End Class
