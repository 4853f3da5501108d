Imports System.Reflection
Imports energibehov10B.energimodul

''' <summary>
''' The borehole form as Varmepump's "Bergvärme beräkna" opens it: its recalculation, Optimera, the
''' hand-over of the collector temperatures to the heat pump, the ways back and its range check.
''' </summary>
Public Class BorrhalFrmTest
    Implements IDisposable

    ' Heat taken from the ground per month, MWh (VPQ2energiM), 21.5 MWh in the year.
    Private Shared ReadOnly Uttag As Double() = {3, 3, 2.5, 2, 1, 0.5, 0.5, 0.5, 1, 2, 2.5, 3}

    ''' <summary>The form shown, with a known borehole: granite, PE 40 single, water, 115 mm,
    ''' 5 years, 8 °C ground, 0.5 l/s in one 150 m hole, manifold PE 40 of 10 m.</summary>
    Private Shared Function Borrhal() As BorrhalFrm
        Gui.Huvudfonster()
        Dim b As BorrhalFrm = Gui.Fonster.BorrhalFrm
        b.Show()
        BhMarkTemp = 8 : BhBorrhalAntal = 1 : BhLangd = 150 : BhLangdEjAkt = 6
        BhRorLangdGem = 10 : BhRorGemDNDi = 0.0352 : BhKBTryckfallOvrigt = 0 : BhKBPumpVerkn = 30
        For i As Integer = 0 To 11
            VPQ2energiM(i) = Uttag(i)
        Next
        VPQ2energiAr = 21.5
        b.BergartCBox.SelectedIndex = 1
        b.BhKollektorCBox.SelectedIndex = 1
        b.BhKBCBox.SelectedIndex = 4
        b.BhBorrhalCBox.SelectedIndex = 1
        b.BhTidCBox.SelectedIndex = 4
        Lamna(b.BhKBFlodeTxt, "0,5")
        Gui.Meddelanden.Clear()
        Return b
    End Function

    ''' <summary>The heat pump form shown and computed for the normal ground collector (KB4).</summary>
    Private Shared Function Varmepumpen() As Varmepump
        Gui.Huvudfonster()
        Dim vp As Varmepump = Gui.Fonster.Varmepump
        Medeleffekt = 5 : Maxeffekt = 10 : Utemedel = 0 : VPQ2 = 6 : VPE = 2
        vp.Show()
        vp.KB4Opt.Checked = True
        KBX = 4
        vp.Prestanda()
        Return vp
    End Function

    ''' <summary>Closes the main window, so that a test after this one starts the program afresh.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Gui.Kor(AddressOf StangHuvudfonstret)
    End Sub

    Private Shared Sub StangHuvudfonstret()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is Energiberakningar).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Raises the event that the window system or a focus change would raise.</summary>
    Private Shared Sub Fyr(ByVal c As Control, ByVal metod As String)
        c.GetType().GetMethod(metod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub Lamna(ByVal ruta As TextBox, ByVal text As String)
        ruta.Text = text
        Fyr(ruta, "OnLeave")
    End Sub

    Private Shared Function Tal(ByVal text As String) As String
        Return text.Replace(" ", "").Replace(ChrW(160), "")
    End Function

    <Fact>
    Public Sub Bergvarme_berakna_oppnar_formen_dimensionerar_och_uppdaterar_efter_StartDelay()
        Gui.Kor(Sub()
                    Dim vp As Varmepump = Varmepumpen()
                    Dim b As BorrhalFrm = Gui.Fonster.BorrhalFrm
                    b.Hide()
                    b.BhKollektorCBox.SelectedIndex = 1
                    b.BhKBCBox.SelectedIndex = 1
                    ForstagangenBorr = 0
                    ' A count left by an earlier, larger borehole.
                    BhBorrhalAntal = 3
                    Dim energi As Double = VPQ2energiAr
                    For m As Integer = 0 To 11
                        VPTyp(4, m) = 99
                    Next

                    vp.KB5Opt.PerformClick()
                    ' Xvfb has no window manager, so the activation that follows Show is raised here.
                    Fyr(b, "OnActivated")

                    Assert.True(b.Visible)
                    Assert.Equal(Format(energi * 1000 / 160, "0"), b.BhLangdTxt.Text)
                    ' Flow for Re 2800 in PE 40 (fluid choice 1, ν 7.11e-6): 0.5656 m/s × π·0.0352²/4 = 0.55 l/s.
                    Assert.Equal("0,55", b.BhKBFlodeTxt.Text)
                    Assert.Contains("Projekt:", b.Text)
                    Assert.Equal("1", b.BhBorrhalAntalTxt.Text)
                    ' A length typed, then the form activated again (after a message, or from
                    ' another window): the opening keeps what was typed.
                    Lamna(b.BhLangdTxt, "180")
                    Fyr(b, "OnActivated")
                    Assert.Equal("180", b.BhLangdTxt.Text)

                    Dim slut As DateTime = DateTime.Now.AddSeconds(3)
                    While b.StartDelay.Enabled AndAlso DateTime.Now < slut
                        Application.DoEvents()
                        Threading.Thread.Sleep(10)
                    End While
                    Assert.False(b.StartDelay.Enabled)
                    Assert.Equal(5, KBX)
                    For m As Integer = 0 To 11
                        Assert.InRange(VPTyp(4, m), -20, 20)
                        Assert.Equal(VPTyp(4, m) - DeltaKB, DriftT2(m), 9)
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub Langd_och_bergart_ger_tryckfall_och_kollektortemperaturer_enligt_formlerna()
        Gui.Kor(Sub()
                    Dim b As BorrhalFrm = Borrhal()
                    Lamna(b.BhLangdTxt, "150")
                    Assert.Equal("35", Tal(b.BhKBTryckfallSlangTxt.Text))
                    Assert.Equal(-2.3977, BhKBnerM(1), 3)

                    ' Water 0.5 l/s in 35.2 mm: v 0.5138 m/s, Re 11906, Haaland f 0.02982;
                    ' hose 0.0005·1000·v²·f·2·(200 + 6)/0.0352 = 46.07 kPa, manifold 1.12 kPa.
                    ' Line source over 5 years with λ 3.4, superposed monthly steps, Rb 0.1047 m K/W:
                    ' fluid to the hole -0.042 °C in January, 5.829 °C in July.
                    Lamna(b.BhLangdTxt, "200")
                    Assert.Equal("46", Tal(b.BhKBTryckfallSlangTxt.Text))
                    Assert.Equal("47", Tal(b.BhKBTryckfallTxt.Text))
                    Assert.Equal(-0.0421, BhKBnerM(1), 3)
                    Assert.Equal(5.8292, BhKBnerM(7), 3)
                    Assert.Equal("5,8", b.BhKBnerM7Txt.Text)
                    Assert.Equal("200", Tal(b.BhdjupLabel2.Text))

                    ' Quartzite (λ 6) warms the ground; the pressure drop stays.
                    b.BergartCBox.SelectedIndex = 2
                    Assert.Equal("6", b.BhVarmeledTxt.Text)
                    Assert.Equal(1.9363, BhKBnerM(1), 3)
                    Assert.Equal(6.5188, BhKBnerM(7), 3)
                    Assert.Equal("46", Tal(b.BhKBTryckfallSlangTxt.Text))
                    Assert.Empty(Gui.Meddelanden)
                End Sub)
    End Sub

    <Fact>
    Public Sub Vid_start_raknar_formen_med_den_KB_vatska_som_visas()
        Gui.Kor(Sub()
                    StangHuvudfonstret()
                    Gui.Fonster.BorrhalFrm = Nothing
                    Gui.Huvudfonster()
                    Application.DoEvents()
                    Dim b As BorrhalFrm = Gui.Fonster.BorrhalFrm
                    b.Show()
                    BhBorrhalAntal = 1
                    b.OptimeraFlode.PerformClick()
                    ' Re 2800 in PE 40: ν·2800/0.0352 m/s over π·0.0352²/4 m², ν 6.02e-6 or 7.11e-6 for choice 0 or 1.
                    Dim nu As Double = {0.00000602, 0.00000711}(b.BhKBCBox.SelectedIndex)
                    Assert.Equal(nu * 2800 * Math.PI * 0.0352 / 4 * 1000, BhKBFlode, 6)
                End Sub)
    End Sub

    <Fact>
    Public Sub Optimera_satter_flodet_for_Reynolds_2800_och_raknar_om()
        Gui.Kor(Sub()
                    Dim b As BorrhalFrm = Borrhal()
                    Lamna(b.BhLangdTxt, "150")
                    b.OptimeraFlode.PerformClick()
                    ' Water: v = 1.519e-6·2800/0.0352 = 0.12083 m/s, flow v·π·0.0352²/4 = 0.1176 l/s.
                    Assert.Equal(0.11758, BhKBFlode, 5)
                    Assert.Equal("0,12", b.BhKBFlodeTxt.Text)
                    Assert.Equal("2800", Tal(b.BhKBReTxt.Text))
                    ' Hose 0.0005·1000·0.12083²·f·2·156/0.0352 with f(Re 2800) = 0.0455: 2.95 kPa.
                    Assert.Equal("3", Tal(b.BhKBTryckfallTxt.Text))
                End Sub)
    End Sub

    <Fact>
    Public Sub Uppdatera_ger_varmepumpen_kollektortemperaturerna()
        Gui.Kor(Sub()
                    Dim vp As Varmepump = Varmepumpen()
                    Dim fore As Double = Q2M(0)
                    Dim foreText As String = vp.Q2M1Txt.Text
                    vp.KB5Opt.Checked = True
                    Dim b As BorrhalFrm = Borrhal()
                    For m As Integer = 0 To 11
                        VPTyp(4, m) = 99
                    Next

                    b.Button1.PerformClick()

                    ' Month m + 1 of the fluid to the hole goes to column m. The heat pump's recalculation
                    ' between the passes moves the shown temperatures by less than 0.25 K.
                    For m As Integer = 0 To 11
                        Assert.InRange(VPTyp(4, m) - BhKBnerM(m + 1), -0.25, 0.25)
                        Assert.Equal(VPTyp(4, m) - DeltaKB, DriftT2(m), 9)
                    Next
                    Assert.NotEqual(fore, Q2M(0))
                    Assert.NotEqual(foreText, vp.Q2M1Txt.Text)
                    Assert.True(b.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub Atergang_med_uppdatering_lamnar_temperaturerna_utan_och_Avsluta_inte()
        Gui.Kor(Sub()
                    Dim vp As Varmepump = Varmepumpen()
                    vp.KB5Opt.Checked = True
                    Dim b As BorrhalFrm = Borrhal()
                    VPTyp(4, 0) = 99

                    b.BeraknaUtanAterga.PerformClick()
                    Assert.False(b.Visible)
                    Assert.True(vp.Visible)
                    b.Show()
                    b.AvslutaBorr.PerformClick()
                    Assert.False(b.Visible)
                    Assert.Equal(99, VPTyp(4, 0))

                    b.Show()
                    b.BeraknaAterga.PerformClick()
                    Assert.False(b.Visible)
                    Assert.True(vp.Visible)
                    Assert.InRange(VPTyp(4, 0), -20, 20)
                End Sub)
    End Sub

    <Fact>
    Public Sub Linjen_ritas_i_sin_ShapeContainer()
        Gui.Kor(Sub()
                    Dim b As BorrhalFrm = Borrhal()
                    Dim yta As Control = b.ShapeContainer1
                    Using bild As New Bitmap(yta.Width, yta.Height)
                        yta.DrawToBitmap(bild, New Rectangle(0, 0, yta.Width, yta.Height))
                        ' LineShape1 runs from (480, 46) to (626, 46).
                        Assert.Equal(SystemColors.WindowText.ToArgb(), bild.GetPixel(550, 46).ToArgb())
                        Assert.NotEqual(SystemColors.WindowText.ToArgb(), bild.GetPixel(550, 40).ToArgb())
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub Slangavstand_utanfor_granserna_ger_meddelande_och_tas_inte()
        Gui.Kor(Sub()
                    Dim b As BorrhalFrm = Borrhal()
                    ' PE 40 (outer radius 20 mm) in 115 mm: 40 to 75 mm between the hoses.
                    Lamna(b.BhKBAvstRorTxt, "30")
                    Assert.Equal(1, Gui.Meddelanden.Count)
                    Assert.Contains("för lågt", Gui.Meddelanden(0))
                    Assert.Equal("40", b.BhKBAvstRorTxt.Text)
                    Assert.Equal(0.04, BhKBAvstRor, 9)

                    Lamna(b.BhKBAvstRorTxt, "50")
                    Assert.Equal(1, Gui.Meddelanden.Count)
                    Assert.Equal(0.05, BhKBAvstRor, 9)

                    ' An emptied box, or no boreholes at all, leaves the value as it was.
                    Lamna(b.BhMarkTempTxt, "")
                    Lamna(b.BhBorrhalAntalTxt, "0")
                    Assert.Equal(8, BhMarkTemp)
                    Assert.Equal(1, BhBorrhalAntal)
                End Sub)
    End Sub

End Class
