''' <summary>
''' Starts the program through Energiberakningar.Main after closing any open forms, then checks that
''' exactly two notices were recorded, that the main window's menu reads Arkiv, Visa, Om, and that
''' Command5 leaves no Energiberakningar open. A 200 ms WinForms timer, started before Main is
''' called, reads the menu and closes the window once it is up.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub Start_visar_notiserna_och_huvudfonstret_som_Avsluta_stanger()
        Dim meny As String = ""
        Gui.Kor(Sub()
                    ' A fresh start: no window yet and no results from earlier tests.
                    For Each gammalt As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        gammalt.Close()
                    Next
                    energimodul.Medeleffekt = 0
                    Gui.Meddelanden.Clear()
                    Dim stangIgen As New System.Windows.Forms.Timer With {.Interval = 200}
                    AddHandler stangIgen.Tick, Sub()
                                                   Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) TypeOf x Is Energiberakningar AndAlso x.Visible)
                                                   ' Until a visible main window exists and no modal
                                                   ' form is open, the tick returns and tries again 200
                                                   ' ms later.
                                                   If f Is Nothing OrElse Application.OpenForms.Cast(Of Form)().Any(Function(x) x.Modal) Then Exit Sub
                                                   ' Stopped first so the tick cannot act again on the
                                                   ' closed window.
                                                   stangIgen.Stop()
                                                   meny = String.Join(",", CType(f, Energiberakningar).MainMenu1.Items.Cast(Of ToolStripItem)().Select(Function(m) m.Text))
                                                   CType(f, Energiberakningar).Command5.PerformClick()
                                               End Sub
                    stangIgen.Start()
                    Energiberakningar.Main()
                End Sub)
        Assert.Equal(2, Gui.Meddelanden.Count)
        Assert.Contains("betaversion", Gui.Meddelanden(0))
        Assert.Contains("ANVÄNDAREN ENSAMT ANSVARAR", Gui.Meddelanden(1))
        Assert.Equal("Arkiv,Visa,Om", meny)
        Assert.Empty(Application.OpenForms.OfType(Of Energiberakningar)())
    End Sub

End Class
