Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Arkiv ▸ Skriv ut: the report in the print preview, and the printouts of a form's image.
''' Needs a printer known to CUPS (see README).
''' </summary>
Public Class UtskriftTest

    ' Copies of the pages that the preview has made through its PreviewPrintController.
    Private Shared Function Forhandsgranskade(ByVal f As Form) As Bitmap()
        ' The form must be the PrintPreviewDialog that the queued handler receives; any other form
        ' makes the cast throw.
        Dim kontroll As PrintPreviewControl = CType(f, PrintPreviewDialog).PrintPreviewControl
        kontroll.Refresh()
        ' The page list is the control's private field page_infos, so it is read by reflection; if
        ' the field is missing, GetField returns Nothing and GetValue throws.
        Dim sidor As PreviewPageInfo() = GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kontroll)
        ' Each page image is copied into a new Bitmap so the result stays usable after the caller
        ' closes the dialog.
        Return sidor.Select(Function(s) New Bitmap(s.Image)).ToArray()
    End Function

    ' True when the page shows text at x, y as PrintDocument1_PrintPage draws it (Times New Roman 14).
    Private Shared Function Visar(ByVal sida As Bitmap, ByVal text As String, ByVal x As Integer, ByVal y As Integer) As Boolean
        ' Draws the page into a copy, blanks the text's box in white and draws the text again with
        ' the same font; only if every pixel of that box then equals the page did the page already
        ' hold that exact text there.
        Dim bild As New Bitmap(sida.Width, sida.Height)
        Dim storlek As Size
        Using g As Graphics = Graphics.FromImage(bild), typsnitt As New Font("Times New Roman", 14)
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            storlek = g.MeasureString(text, typsnitt).ToSize()
            g.DrawImage(sida, 0, 0)
            ' One pixel wider and taller than the measured size because the loops below include
            ' both x and x + Width.
            g.FillRectangle(Brushes.White, x, y, storlek.Width + 1, storlek.Height + 1)
            g.DrawString(text, typsnitt, Brushes.Black, x, y)
        End Using
        ' Whole ARGB values are compared, so another string, font or rendering hint, or a shifted
        ' position, can make the check fail; a box reaching past the page makes GetPixel throw.
        For i As Integer = x To x + storlek.Width
            For j As Integer = y To y + storlek.Height
                If bild.GetPixel(i, j).ToArgb() <> sida.GetPixel(i, j).ToArgb() Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub Skriv_ut_med_alla_sidor_visar_rapporten_och_tabellerna_med_kalkylens_tal()
        Dim sidor As Bitmap() = Nothing
        Dim raknade As Integer
        Dim liggande As New List(Of Boolean)
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = Gui.Huvudfonster()
                    energimodul.ToPrintNum = 0
                    energimodul.Maxeffekt = 12.34
                    Gui.Fonster.Arstabell.ToteneArTxt.Text = "123,4"
                    Gui.Fonster.VSVVtabell.TotkostArTxt.Text = "5 678"
                    Gui.Fonster.VPtabell.MedelutetempTotTxt.Text = "6,5"
                    Dim sida As PrintPageEventHandler = Sub(s, e)
                                                            ' ToPrintNum, zeroed above, is read once at the
                                                            ' first page event and is expected to equal the
                                                            ' number of preview pages.
                                                            If liggande.Count = 0 Then raknade = energimodul.ToPrintNum
                                                            liggande.Add(e.PageSettings.Landscape)
                                                        End Sub
                    AddHandler f.PrintDocument1.PrintPage, sida
                    Gui.Dialoger.Enqueue(Sub(d)
                                             Dim val As SkrivutFrm = CType(d, SkrivutFrm)
                                             val.energiprodChb.Checked = True
                                             val.VSVVChb.Checked = True
                                             val.VPDpChb.Checked = True
                                             ' BeginInvoke posts the OK click to the message loop,
                                             ' so it runs after this handler has returned.
                                             val.BeginInvoke(New Action(AddressOf val.Command1.PerformClick))
                                         End Sub)
                    Gui.Dialoger.Enqueue(Sub(d)
                                             sidor = Forhandsgranskade(d)
                                             d.Close()
                                         End Sub)
                    ' The click drives both queued handlers in order: first the choice dialog,
                    ' then the preview.
                    f.Skrivut.PerformClick()
                    ' Removed so later tests print without this recorder.
                    RemoveHandler f.PrintDocument1.PrintPage, sida
                    ' Mono leaves the other forms disabled when a modal form is hidden (SkrivutFrm's OK).
                    For Each o As Form In Application.OpenForms
                        o.Enabled = True
                    Next
                End Sub)
        Assert.Equal(4, raknade)
        Assert.Equal(raknade, sidor.Length)
        ' Page 1 is portrait and the three table pages are landscape.
        Assert.Equal({False, True, True, True}, liggande)
        ' Page 1: Maxeffekt 12,34 kW with one decimal at x250, Mctm + 515; the tables' Totalt rows.
        Assert.True(Visar(sidor(0), "12,3 kW", 75 + 250, 75 + 515))
        ' 12,34 rounded to one decimal gives 12,3, so this negative check shows that Visar rejects
        ' a text that is not on the page.
        Assert.False(Visar(sidor(0), "12,4 kW", 75 + 250, 75 + 515))
        ' Pages 2 to 4 show the values written into the table boxes above.
        Assert.True(Visar(sidor(1), "123,4", 75 + 125, 75 + 610))
        Assert.True(Visar(sidor(2), "5 678", 75 + 220, 75 + 600))
        Assert.True(Visar(sidor(3), "6,5", 75 + 155, 75 + 600))
    End Sub

    <Fact>
    Public Sub Utskrift_pa_resultatet_visar_formularet_pa_en_sida()
        Dim sidor As Bitmap() = Nothing
        Dim bakgrund As Color
        Gui.Kor(Sub()
                    Gui.Huvudfonster()
                    Dim r As Resultatfrm = Gui.Fonster.Resultatfrm
                    r.Show()
                    bakgrund = r.BackColor
                    Gui.Dialoger.Enqueue(Sub(d)
                                             sidor = Forhandsgranskade(d)
                                             d.Close()
                                         End Sub)
                    r.Command2.PerformClick()
                    r.Hide()
                End Sub)
        Assert.Equal(1, sidor.Length)
        ' The form's image, with the texts of its controls, starts at the page's margin (100, 100).
        Assert.Equal(bakgrund.ToArgb(), sidor(0).GetPixel(102, 102).ToArgb())
        ' Somewhere in the area x 100 to 299, y 100 to 199, a pixel has brightness under 0.3,
        ' meaning dark text was drawn there.
        Assert.True(Enumerable.Range(100, 200).Any(Function(x) Enumerable.Range(100, 100).Any(Function(y) sidor(0).GetPixel(x, y).GetBrightness() < 0.3)))
    End Sub

    <Fact>
    Public Sub Skriv_ut_pa_borrhal_skriver_till_filen_som_PrintFileName_anger()
        Dim fil As String = IO.Path.Combine(IO.Path.GetTempPath(), "borrhal.ps")
        ' Deleted first so a file from an earlier run cannot satisfy the assertion; File.Delete
        ' does nothing when the file is absent.
        IO.File.Delete(fil)
        Gui.Kor(Sub()
                    Gui.Huvudfonster()
                    Dim b As BorrhalFrm = Gui.Fonster.BorrhalFrm
                    b.Show()
                    b.PrintFormBorr.PrintAction = PrintAction.PrintToFile
                    b.PrintFormBorr.PrintFileName = fil
                    b.PrintBorr.PerformClick()
                    ' Restored to preview so later tests still get a preview dialog.
                    b.PrintFormBorr.PrintAction = PrintAction.PrintToPreview
                    b.PrintFormBorr.PrintFileName = Nothing
                    b.Hide()
                End Sub)
        ' The PostScript page-count comment shows that one page was written.
        Assert.Contains("%%Pages: 1", IO.File.ReadAllText(fil))
    End Sub

End Class
