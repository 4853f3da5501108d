Imports Microsoft.VisualBasic.Compatibility
Imports System.IO.StringReader
Imports System.Math
Imports System.Drawing.Printing
Imports Artinsoft.VB6.Utils

Partial Friend Class Energiberakningar
    Inherits System.Windows.Forms.Form
#Region "Printareoption"
    ' Page counter of the print job, kept between PrintPage calls.
    Private a As Integer

    ''' <summary>
    ''' Handles one PrintPage event and draws exactly one page: the first of the four pages whose
    ''' SkrivutSida flag is still set, which it then clears. Successive calls in one job therefore
    ''' print pages 1, 2, 3 and 4 in that order, skipping any page whose flag was not set. The job
    ''' ends when the counter a reaches ToPrintNum, so ToPrintNum has to equal the number of flags
    ''' set before printing starts.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Set before any MeasureString call, so measured widths and drawn text use the same
        ' rendering.
        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
        Dim P As Integer
        Dim sX As Integer
        Dim sY As Integer
        ' In VB.NET one As clause types every name in the list, so all four margins are Integer.
        ' PrintDocument gives margins and paper sizes in hundredths of an inch, and printer
        ' graphics draw in that unit by default. Every coordinate and offset in this method is
        ' therefore in hundredths of an inch, and a font change does not scale any of them.
        Dim Mclm, Mcrm, Mctm, Mcbm As Integer
        With PrintDocument1.DefaultPageSettings.Margins
            Mclm = .Left
            Mcrm = .Right
            Mctm = .Top
            Mcbm = .Bottom
        End With
        ' The margins read from the page settings above are replaced by a fixed 75 on every side,
        ' in hundredths of an inch. Every x and y below is an offset from these values, so
        ' changing them moves the whole layout.
        Mclm = 75
        Mcrm = 75
        Mctm = 75
        Mcbm = 75
        ' Wcm and Hcm hold the width and height left inside the four margins. Wcm feeds xR, so it
        ' decides where every full-width rule ends and where the date is right-aligned. The
        ' vertical positions below are fixed offsets from Mctm and are not derived from Hcm, so a
        ' shorter sheet does not compress the layout.
        Dim Wcm, Hcm As Integer
        ' PaperSize does not swap with orientation, so this is the printable area of a portrait
        ' page. Letter example (850 x 1100): Wcm = 700, Hcm = 950, and xR below becomes 775.
        With PrintDocument1.DefaultPageSettings.PaperSize
            ' A4 example, with PaperSize 827 x 1169: Wcm = 827 - 150 = 677 and Hcm = 1169 - 150 =
            ' 1019, so xR lands at 75 + 677 = 752.
            Wcm = .Width - Mclm - Mcrm
            Hcm = .Height - Mctm - Mcbm
        End With
        'Landscape-mode
        If e.PageSettings.Landscape Then
            ' In landscape the long side becomes the width, so paper height and width swap roles
            ' here. sY and sX are set only in this branch. Pages 2 to 4 centre on sY, so they
            ' expect landscape; in portrait sY stays 0 and x025 becomes (0 - 75 - 75) / 2 = -75.
            ' Letter landscape example: Wcm = 1100 - 150 = 950, xR = 1025, x025 = 475.
            With PrintDocument1.DefaultPageSettings.PaperSize
                ' A4 landscape example: Wcm = 1169 - 150 = 1019 and xR = 1094. sY becomes 1169, so
                ' x025 further down is (1169 - 150) / 2 = 509.5, which rounds to 510 when stored
                ' in the Integer.
                Wcm = .Height - Mctm - Mcbm
                Hcm = .Width - Mcrm - Mclm
                sY = .Height
                sX = .Width
            End With
        End If
        '
        Dim xR, x0, x20, x120, x250, x400, x475, x575, x625 As Integer
        ' The xM columns lay out the twelve-month tables on pages 2 to 4, which are wider than the
        ' x columns of page 1. Each name gives the column's offset from the left margin.
        Dim xM0, xM20, xM125, xM155, xM220, xM350, xM425, xM435, xM525, xM660, xM710, xM760, xM770, xM845, xM955 As Integer
        Dim x025 As Integer
        ' xR is the right edge of the printable area. Heading rules end there and the date is
        ' right-aligned to it.
        xR = Mclm + Wcm
        ' Page 1 columns. Row labels start at x20 and the value columns sit at x250, x400 and
        ' x575. x475 serves the Bryttemp. field and the middle reference column of the key
        ' figures, x120 is only the base of the Ort field, and x0 places the closing disclaimer.
        ' Moving one of these moves that column in every section of page 1 at once.
        x0 = Mclm
        x20 = Mclm + 20
        x120 = Mclm + 120
        x250 = Mclm + 250
        x400 = Mclm + 400
        x475 = Mclm + 475
        x575 = Mclm + 575
        x625 = Mclm + 625
        ' The xM offsets reach 955 units from the left margin, more than the 677 to 700 units of
        ' printable width that a portrait A4 or Letter page gives. The month tables of pages 2 to
        ' 4 therefore need the wider landscape sheet to keep their right-hand columns on the
        ' paper.
        xM0 = Mclm + 0
        xM20 = Mclm + 20
        xM125 = Mclm + 125
        xM155 = Mclm + 155
        xM220 = Mclm + 220
        xM350 = Mclm + 350
        xM425 = Mclm + 425
        xM435 = Mclm + 435
        xM525 = Mclm + 525
        xM660 = Mclm + 660
        xM710 = Mclm + 710
        xM760 = Mclm + 760
        xM770 = Mclm + 770
        xM845 = Mclm + 845
        xM955 = Mclm + 955
        ' Taken on each PrintPage call, so pages of one job can show different minutes if the job
        ' runs past a minute boundary.
        Dim M As String = DateTime.Now.ToString("yyyy-MM-dd  HH:mm")

        'sidan 1
        If energimodul.SkrivutSida1 = True Then
            ' Each page branch declares its own local called Font. It is reassigned at every
            ' change of size or style, and each reassignment comes right after Font.Dispose(). As
            ' a result only one font created here is alive at a time, and the last one is disposed
            ' before the page flag is cleared.
            Dim Font As New Font("Times New Roman", 32, FontStyle.Bold)
            ' Msg is a field of energimodul that is used here as scratch text. It is overwritten
            ' many times per page, so after a page is drawn it holds the last string built in this
            ' method rather than any value set elsewhere. Code that reads Msg after printing sees
            ' that leftover text.
            energimodul.Msg = My.Application.Info.Title
            ' Page 1 centres on the paper width rather than on the margin area; with equal left
            ' and right margins both give the same centre. Letter portrait example: 850 / 2 = 425.
            Dim pageWidth As Integer = Convert.ToInt32(e.PageSettings.PaperSize.Width / 2)
            ' The offset comes from the width of this literal, not of Msg. The title is therefore
            ' centred only as far as both strings have the same width in this font.
            P = e.Graphics.MeasureString("Energiberäkningar ver 3.0", Font).Width / 2
            ' The title's top edge sits on the top margin. The header lines below it follow at
            ' fixed offsets of 50 and 90, so a larger title font would need those offsets moved as
            ' well.
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, pageWidth - P, Mctm)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            energimodul.Msg = "Copyright 2000, Anna Exempel  Tel 08-0000000."
            ' Unlike the title, this line is centred on the width of the exact string it draws, so
            ' it stays centred whatever its text is.
            P = e.Graphics.MeasureString(energimodul.Msg, Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, pageWidth - P, Mctm + 50)
            ' Project, object and date share the row at Mctm + 90: the project is left-aligned at
            ' the margin, the object is centred and the date is right-aligned. DrawString gets
            ' only a starting point here, so none of them is wrapped or clipped. A long name
            ' extends as far as its text reaches.
            e.Graphics.DrawString("Projekt: " + energimodul.proj, Font, Brushes.Black, Mclm, Mctm + 90)
            P = e.Graphics.MeasureString("Objekt: " + energimodul.objekt, Font).Width / 2
            e.Graphics.DrawString("Objekt: " + energimodul.objekt, Font, Brushes.Black, pageWidth - P - 20, Mctm + 90)
            Dim IntStrla As Integer
            IntStrla = e.Graphics.MeasureString("Datum: " + M, Font).Width
            ' Right-aligned by subtracting the measured width from xR, so a longer date string
            ' grows to the left and never past the right margin.
            e.Graphics.DrawString("Datum: " + M, Font, Brushes.Black, xR - IntStrla, Mctm + 90)
            Font.Dispose()
            ' Every section heading on this page uses 14 point bold at the left margin, and the
            ' body text goes back to 14 point regular right after the heading's rule is drawn.
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            e.Graphics.DrawString("indata", Font, Brushes.Black, Mclm, Mctm + 130)
            Dim Strla, halvStrlh As Integer
            ' Measured with a trailing space so the rule starts one space after the heading.
            ' halvStrlh places the rule at half the text height, level with the middle of the
            ' heading. Every section heading repeats this pattern.
            Strla = e.Graphics.MeasureString("indata ", Font).Width
            ' Height / 2 gives a Single, and storing it in the Integer rounds it. A heading 21.5
            ' units high gives 10.75, which is stored as 11, so the rule is drawn 11 units below
            ' the heading's top edge.
            halvStrlh = e.Graphics.MeasureString("indata ", Font).Height / 2
            ' Worked example: if "indata " measures 62 wide and 22 high, the rule runs from Mclm +
            ' 62 to xR at Mctm + 141. It starts just after the word and ends at the right margin.
            e.Graphics.DrawLine(Pens.Black, Mclm + Strla, Mctm + 130 + halvStrlh, xR, Mctm + 130 + halvStrlh)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' Label4.Text is reused below as a column header and a row label, so the printout
            ' follows whatever caption the form shows.
            e.Graphics.DrawString("Energityp = " + Label4.Text, Font, Brushes.Black, x20, Mctm + 160)
            ' The four input fields share row +160, starting at Mclm + 20, Mclm + 225, Mclm + 380
            ' and Mclm + 530. Their positions are fixed and do not depend on the length of the
            ' text before them.
            e.Graphics.DrawString("Ort = " + energimodul.OrtInfo, Font, Brushes.Black, x120 + 105, Mctm + 160)
            e.Graphics.DrawString("Dim ute = " + energimodul.DimUteInfo, Font, Brushes.Black, x250 + 130, Mctm + 160)
            ' Innetemperatur is joined with & and no format pattern, unlike the formatted figures
            ' further down. If it is numeric, the conversion follows the current culture.
            e.Graphics.DrawString("Bryttemp. = " & energimodul.Innetemperatur & "°C", Font, Brushes.Black, x475 + 55, Mctm + 160)
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            e.Graphics.DrawString("Avläsningsvärden", Font, Brushes.Black, Mclm, Mctm + 200)
            Strla = e.Graphics.MeasureString("Avläsningsvärden ", Font).Width
            halvStrlh = e.Graphics.MeasureString("Avläsningsvärden ", Font).Height / 2
            e.Graphics.DrawLine(Pens.Black, Mclm + Strla, Mctm + 200 + halvStrlh, xR, Mctm + 200 + halvStrlh)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' Readings table layout: a header row at +230, the two meter readings at +255 and
            ' +280, a rule at +303 and the period difference at +310. The columns hold the date at
            ' x20, the quantity named by Label4 at x250, the quantity named by Label15 at x400,
            ' and electricity at x575.
            e.Graphics.DrawString("Datum/tid", Font, Brushes.Black, x20, Mctm + 230)
            e.Graphics.DrawString(Label4.Text, Font, Brushes.Black, x250, Mctm + 230)
            e.Graphics.DrawString(Label15.Text, Font, Brushes.Black, x400, Mctm + 230)
            e.Graphics.DrawString("El", Font, Brushes.Black, x575, Mctm + 230)
            ' Dat1 and Dat2 are drawn without any format pattern applied here, so the dates appear
            ' as they are held in energimodul.
            e.Graphics.DrawString(energimodul.Dat1, Font, Brushes.Black, x20, Mctm + 255)
            ' The pattern "0.###" shows up to three decimals and drops trailing zeros, so 12.5
            ' prints as 12.5 and 12.125 as 12.125. Each column is left-aligned at its x, which
            ' means the digits do not line up on the decimal point. The decimal separator comes
            ' from the current culture.
            e.Graphics.DrawString(Format(energimodul.Energi1N, "# ##0.###"), Font, Brushes.Black, x250, Mctm + 255)
            e.Graphics.DrawString(Format(energimodul.Flode1N, "# ##0.###"), Font, Brushes.Black, x400, Mctm + 255)
            e.Graphics.DrawString(Format(energimodul.El1, "# ##0.###"), Font, Brushes.Black, x575, Mctm + 255)
            e.Graphics.DrawString(energimodul.Dat2, Font, Brushes.Black, x20, Mctm + 280)
            e.Graphics.DrawString(Format(energimodul.Energi2N, "# ##0.###"), Font, Brushes.Black, x250, Mctm + 280)
            e.Graphics.DrawString(Format(energimodul.Flode2N, "# ##0.###"), Font, Brushes.Black, x400, Mctm + 280)
            e.Graphics.DrawString(Format(energimodul.El2, "# ##0.###"), Font, Brushes.Black, x575, Mctm + 280)
            ' Short 90-wide rules under each column separate the two readings from the period row
            ' beneath them.
            e.Graphics.DrawLine(Pens.Black, x20, Mctm + 303, x20 + 90, Mctm + 303)
            e.Graphics.DrawLine(Pens.Black, x250, Mctm + 303, x250 + 90, Mctm + 303)
            e.Graphics.DrawLine(Pens.Black, x400, Mctm + 303, x400 + 90, Mctm + 303)
            e.Graphics.DrawLine(Pens.Black, x575, Mctm + 303, x575 + 90, Mctm + 303)
            ' antaldagar is joined as it stands, while tid is rounded to whole hours by the
            ' format.
            e.Graphics.DrawString(energimodul.antaldagar & " dagar eller " & Format(energimodul.tid, "# ##0") & " tim", Font, Brushes.Black, x20, Mctm + 310)
            ' The energy difference takes its unit from Label12, so that unit follows the form,
            ' while flow and electricity carry the fixed units m³ and kWh. The pattern "0.0#" asks
            ' for at least one and at most two decimals.
            e.Graphics.DrawString(StringsHelper.Format(energimodul.Energiv, "# ##0.0#") + " " + Label12.Text, Font, Brushes.Black, x250, Mctm + 310)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.Flode, "# ##0.0#") + " m³", Font, Brushes.Black, x400, Mctm + 310)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.Elforbr, "# ##0.0#") + " kWh", Font, Brushes.Black, x575, Mctm + 310)
            ' The mean outdoor temperature row sits 35 below the period row, at +345. It is
            ' printed for every energy type and does not depend on the heat-pump test.
            e.Graphics.DrawString("Medeltemperaturen under avläsningsperioden: " + StringsHelper.Format(energimodul.Utemedel, "# ##0.0#") + " °C ", Font, Brushes.Black, x20, Mctm + 310 + 35)
            '
            If energimodul.VPQ1 <> 0 Then
                e.Graphics.DrawString("Värmepumpens medeleffekt(Q1) under avläsningsperioden: " + StringsHelper.Format(energimodul.VPQ1Per, "# ##0.0#") + " kW", Font, Brushes.Black, x20, Mctm + 310 + 60)
            End If
            ' Energy types 3 to 6 add a boiler-efficiency line. Its row depends on the heat-pump
            ' line: it goes at +85 when that line fills +60, and moves up to +60 when there is no
            ' heat-pump line, so no gap is left. The two branches also print a different number of
            ' decimals.
            If energimodul.Energityp > 2 And energimodul.Energityp < 7 And Not (energimodul.VPQ1 = 0) Then
                ' VB's And evaluates every operand without short-circuiting. The two boiler
                ' conditions differ only in their VPQ1 test, so at most one boiler-efficiency line
                ' prints. For an energy type of 2 or 7, neither condition holds and no boiler line
                ' appears.
                e.Graphics.DrawString("Värmepannans verkningsgrad under avläsningsperioden: " + StringsHelper.Format(energimodul.PannaV, "# ##0.0#") + " % ", Font, Brushes.Black, x20, Mctm + 310 + 85)
            End If
            If energimodul.Energityp > 2 And energimodul.Energityp < 7 And energimodul.VPQ1 = 0 Then
                e.Graphics.DrawString("Värmepannans verkningsgrad under avläsningsperioden: " + StringsHelper.Format(energimodul.PannaV, "# ##0.#") + " % ", Font, Brushes.Black, x20, Mctm + 310 + 60)
            End If
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            ' Resultat starts at +435, below the lowest optional line at +395. Its position does
            ' not change when the optional lines are left out; their rows simply stay blank.
            e.Graphics.DrawString("Resultat", Font, Brushes.Black, Mclm, Mctm + 435)
            Strla = e.Graphics.MeasureString("Resultat ", Font).Width
            halvStrlh = e.Graphics.MeasureString("Resultat ", Font).Height / 2
            e.Graphics.DrawLine(Pens.Black, Mclm + Strla, Mctm + 435 + halvStrlh, xR, Mctm + 435 + halvStrlh)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' Result table layout: power values at x250, energy labels at x400, energy values at
            ' x575 and row labels at x20. Rows are at +490, +515 and +540, a pair of short rules
            ' at +563 and the sum row at +570.
            e.Graphics.DrawString("Effekt", Font, Brushes.Black, x250, Mctm + 465)
            e.Graphics.DrawString("Energi", Font, Brushes.Black, x575, Mctm + 465)
            e.Graphics.DrawString("Medeleffekt, VS/period", Font, Brushes.Black, x20, Mctm + 490)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.Medeleffekt, "# ##0.#") + " kW", Font, Brushes.Black, x250, Mctm + 490)
            e.Graphics.DrawString(Label4.Text + "/period", Font, Brushes.Black, x400, Mctm + 490)
            ' Unit switch for the whole energy column of the result block. Below 50 MWh per year
            ' in total, every energy value is shown in kWh without decimals; from 50 MWh up it is
            ' shown in MWh with one decimal. All four rows test ToteneAr rather than the value
            ' they print, so they always share one unit. Example: 12.3 MWh is printed as 12300 kWh
            ' before grouping.
            If energimodul.ToteneAr < 50 Then
                ' Worked example: with ToteneAr = 40 and EnergiP = 3.2, this branch prints 3200
                ' kWh. With ToteneAr = 50 exactly the test fails, and the MWh branch prints 3.2
                ' MWh for the same EnergiP.
                e.Graphics.DrawString(StringsHelper.Format((energimodul.EnergiP * 1000), "# ##0") + " kWh", Font, Brushes.Black, x575, Mctm + 490)
            Else
                e.Graphics.DrawString(StringsHelper.Format((energimodul.EnergiP), "# ##0.#") + " MWh", Font, Brushes.Black, x575, Mctm + 490)
            End If
            ' This row pairs the power labelled Maxeffekt, VS with the yearly space-heating
            ' energy. The two values are unrelated except that they share the row.
            e.Graphics.DrawString("Maxeffekt, VS", Font, Brushes.Black, x20, Mctm + 515)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.Maxeffekt, "# ##0.#") + " kW", Font, Brushes.Black, x250, Mctm + 515)
            e.Graphics.DrawString("Energi/år, VS", Font, Brushes.Black, x400, Mctm + 515)
            If energimodul.ToteneAr < 50 Then
                ' The same kWh/MWh switch applies here. Multiplying by 1000 turns the MWh figure
                ' into kWh: 18.4 becomes 18400 before formatting, and the "0" pattern drops any
                ' decimals.
                e.Graphics.DrawString(StringsHelper.Format((energimodul.VSenergiAr * 1000), "# ##0") + " kWh", Font, Brushes.Black, x575, Mctm + 515)
            Else
                e.Graphics.DrawString(StringsHelper.Format((energimodul.VSenergiAr), "# ##0.#") + " MWh", Font, Brushes.Black, x575, Mctm + 515)
            End If
            ' The hot-water row pairs the 24-hour mean power VVeffekt with the yearly hot-water
            ' energy VVenergiAr.
            e.Graphics.DrawString("Medeleffekt 24h, VV", Font, Brushes.Black, x20, Mctm + 540)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.VVeffekt, "# ##0.#") + " kW", Font, Brushes.Black, x250, Mctm + 540)
            e.Graphics.DrawString("Energi/år, VV", Font, Brushes.Black, x400, Mctm + 540)
            If energimodul.ToteneAr < 50 Then
                e.Graphics.DrawString(StringsHelper.Format((energimodul.VVenergiAr * 1000), "# ##0") + " kWh", Font, Brushes.Black, x575, Mctm + 540)
            Else
                e.Graphics.DrawString(StringsHelper.Format((energimodul.VVenergiAr), "# ##0.#") + " MWh", Font, Brushes.Black, x575, Mctm + 540)
            End If
            ' The short rules mark a sum under the power and energy columns only. The label column
            ' of the sum row stays empty.
            e.Graphics.DrawLine(Pens.Black, x250, Mctm + 563, x250 + 90, Mctm + 563)
            e.Graphics.DrawLine(Pens.Black, x575, Mctm + 563, x575 + 90, Mctm + 563)
            ' Sum of peak space-heating power and 24 h hot-water power. The Totalt row of the
            ' production table prints the same sum.
            e.Graphics.DrawString(StringsHelper.Format((energimodul.Maxeffekt + energimodul.VVeffekt), "# ##0.#") + " kW", Font, Brushes.Black, x250, Mctm + 570)
            If energimodul.ToteneAr < 50 Then
                ' The total energy printed is ToteneAr itself, not a sum formed here. It matches
                ' the rows above only as far as ToteneAr equals VSenergiAr plus VVenergiAr where
                ' those values are computed.
                e.Graphics.DrawString(StringsHelper.Format((energimodul.ToteneAr * 1000), "# ##0") + " kWh", Font, Brushes.Black, x575, Mctm + 570)
            Else
                e.Graphics.DrawString(StringsHelper.Format((energimodul.ToteneAr), "# ##0.#") + " MWh", Font, Brushes.Black, x575, Mctm + 570)
            End If
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            ' The production section starts at +610. Its four columns reuse the page 1 x columns,
            ' except that power moves to x20 + 100.
            e.Graphics.DrawString("Energiproduktion", Font, Brushes.Black, Mclm, Mctm + 610)
            Strla = e.Graphics.MeasureString("Energiproduktion ", Font).Width
            halvStrlh = e.Graphics.MeasureString("Energiproduktion ", Font).Height / 2
            e.Graphics.DrawLine(Pens.Black, Mclm + Strla, Mctm + 610 + halvStrlh, xR, Mctm + 610 + halvStrlh)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' The production table takes its energy and cost figures from the Arstabell form
            ' fields as text. It shows whatever that form last computed and is not affected by the
            ' kWh/MWh switch above.
            e.Graphics.DrawString("Effekt (kW)", Font, Brushes.Black, x20 + 100, Mctm + 640)
            e.Graphics.DrawString("Energi (MWh)", Font, Brushes.Black, x250, Mctm + 640)
            e.Graphics.DrawString("Köpt energi (MWh)", Font, Brushes.Black, x400, Mctm + 640)
            e.Graphics.DrawString("Kostnad (Kr)", Font, Brushes.Black, x575, Mctm + 640)
            ' The Värmepump label prints even when VPQ1 is 0. Only its figures depend on the
            ' heat-pump test, so without a heat pump this row shows the label alone.
            e.Graphics.DrawString("Värmepump", Font, Brushes.Black, Mclm, Mctm + 665)
            If energimodul.VPQ1 <> 0 Then
                ' Heat-pump power is printed with its share of the total power in percent, and
                ' heat-pump energy with its share of the yearly energy, each with one decimal.
                energimodul.Msg = StringsHelper.Format(energimodul.Q1Medel, "# ##0.#") + " (" + StringsHelper.Format(energimodul.Effekttackning, "# ##0.0") + "%)"
                e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x20 + 100, Mctm + 665)
                ' The energy part of this cell is text taken from Arstabell, while its share comes
                ' from energimodul. The two parts agree only when both came from the same
                ' calculation run.
                energimodul.Msg = Arstabell.VPenergiArTxt.Text + " (" + StringsHelper.Format(energimodul.EnergitackningTxt, "# ##0.0") + "%)"
                e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x250, Mctm + 665)
                ' Heat-pump electricity and cost are copied from the Arstabell text as they are,
                ' with no unit added and no formatting applied.
                e.Graphics.DrawString(Arstabell.VPElenergiArTxt.Text, Font, Brushes.Black, x400, Mctm + 665)
                e.Graphics.DrawString(Arstabell.VPkostArTxt.Text, Font, Brushes.Black, x575, Mctm + 665)
            End If

            ' The row label repeats the form's Label4 caption, as in the readings table and the
            ' result block.
            e.Graphics.DrawString(Label4.Text, Font, Brushes.Black, Mclm, Mctm + 690)
            ' The power in this row is the total minus the heat-pump mean power, so the heat-pump
            ' row and this row add up to the Totalt row. When VPQ1 is 0 the heat-pump row is not
            ' printed, but Q1Medel is still subtracted here.
            energimodul.Msg = StringsHelper.Format((energimodul.Maxeffekt + energimodul.VVeffekt - energimodul.Q1Medel), "# ##0.#") + " kW"
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x20 + 100, Mctm + 690)
            ' The same Arstabell field fills both the energy column and the bought-energy column
            ' of this row.
            e.Graphics.DrawString(Arstabell.FJVenergiArTxt.Text, Font, Brushes.Black, x250, Mctm + 690)
            e.Graphics.DrawString(Arstabell.FJVenergiArTxt.Text, Font, Brushes.Black, x400, Mctm + 690)
            ' The cost for this row comes from the Arstabell year field, which is also what the
            ' page 2 Totalt row prints in its cost column.
            e.Graphics.DrawString(Arstabell.kostArTxt.Text, Font, Brushes.Black, x575, Mctm + 690)
            ' The four rules at +713 close the two production rows and mark the Totalt row below
            ' them.
            e.Graphics.DrawLine(Pens.Black, x20 + 100, Mctm + 713, x20 + 100 + 90, Mctm + 713)
            e.Graphics.DrawLine(Pens.Black, x250, Mctm + 713, x250 + 90, Mctm + 713)
            e.Graphics.DrawLine(Pens.Black, x400, Mctm + 713, x400 + 90, Mctm + 713)
            e.Graphics.DrawLine(Pens.Black, x575, Mctm + 713, x575 + 90, Mctm + 713)
            e.Graphics.DrawString("Totalt", Font, Brushes.Black, Mclm, Mctm + 720)
            ' This sum is the same Maxeffekt + VVeffekt as the result block's total power. It is
            ' computed again here rather than stored, so both places change together if either
            ' input changes.
            energimodul.Msg = StringsHelper.Format((energimodul.Maxeffekt + energimodul.VVeffekt), "# ##0.#") + " kW"
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x20 + 100, Mctm + 720)
            ' Units are appended only in the Totalt row; the rows above rely on the column
            ' headings for MWh and Kr.
            e.Graphics.DrawString(Arstabell.ToteneArTxt.Text + " MWh", Font, Brushes.Black, x250, Mctm + 720)
            ' The bought-energy total comes from energimodul as ready text, while its three
            ' neighbours in this row come from Arstabell.
            e.Graphics.DrawString(energimodul.FJVVPEnergiArTxt + " MWh", Font, Brushes.Black, x400, Mctm + 720)
            e.Graphics.DrawString(Arstabell.TotkostArTxt.Text + " Kr", Font, Brushes.Black, x575, Mctm + 720)
            If energimodul.VPQ1 <> 0 Then
                ' The annual COP uses one or two decimals and appears at +755 only when there is a
                ' heat pump. Nyckeltal follows at +795 either way, leaving the row blank when COP
                ' is absent.
                energimodul.Msg = "Värmepumpen årsvärmefaktor: " + StringsHelper.Format(energimodul.COPMedel, "# ##0.0#")
                e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm, Mctm + 755)
            End If
            '
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            e.Graphics.DrawString("Nyckeltal", Font, Brushes.Black, Mclm, Mctm + 795)
            Strla = e.Graphics.MeasureString("Nyckeltal ", Font).Width
            halvStrlh = e.Graphics.MeasureString("Nyckeltal ", Font).Height / 2
            e.Graphics.DrawLine(Pens.Black, Mclm + Strla, Mctm + 795 + halvStrlh, xR, Mctm + 795 + halvStrlh)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' Key-figure rows run from +825 in steps of 25. The label column is at the margin, the
            ' building value at x250, and the low, medium and high references at x400, x475 and
            ' x575.
            e.Graphics.DrawString("Boarea ", Font, Brushes.Black, Mclm, Mctm + 825)
            ' BOA is joined with & and printed unformatted, unlike the figures next to it.
            e.Graphics.DrawString(energimodul.BOA & " m² BOA", Font, Brushes.Black, x250, Mctm + 825)
            ' These three headers stand over the reference figures of the energy, cost and water
            ' rows below them.
            e.Graphics.DrawString("Låg", Font, Brushes.Black, x400, Mctm + 825)
            e.Graphics.DrawString("Medel", Font, Brushes.Black, x475, Mctm + 825)
            e.Graphics.DrawString("Hög", Font, Brushes.Black, x575, Mctm + 825)
            ' For energy types 3 to 6 the per-area figure comes from NyckEneOlja in l/m²/år;
            ' otherwise it comes from NyckEne in kWh/m²/år. The low, medium and high reference
            ' figures print the same way in both branches.
            If energimodul.Energityp > 2 And energimodul.Energityp < 7 Then
                e.Graphics.DrawString("Energiförbrukning, VS+VV  ", Font, Brushes.Black, Mclm, Mctm + 850)
                ' In this branch the per-area figure has one decimal and the unit l/m²/år. The
                ' other branch shows NyckEne with no decimals and the unit kWh/m²/år.
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneOlja, "# ##0.0") + " l/m²/år", Font, Brushes.Black, x250, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneLog, "# ##0"), Font, Brushes.Black, x400, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneMed, "# ##0"), Font, Brushes.Black, x475, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneHog, "# ##0"), Font, Brushes.Black, x575, Mctm + 850)
            Else
                e.Graphics.DrawString("Energiförbrukning, VS+VV  ", Font, Brushes.Black, Mclm, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEne, "# ##0") + " kWh/m²/år", Font, Brushes.Black, x250, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneLog, "# ##0"), Font, Brushes.Black, x400, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneMed, "# ##0"), Font, Brushes.Black, x475, Mctm + 850)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneHog, "# ##0"), Font, Brushes.Black, x575, Mctm + 850)
            End If
            e.Graphics.DrawString("Energiförbrukning, VS ", Font, Brushes.Black, Mclm, Mctm + 875)
            ' The space-heating-only row has no reference values, so its Låg, Medel and Hög cells
            ' stay empty.
            energimodul.Msg = StringsHelper.Format(energimodul.NyckEneVS, "# ##0") + " kWh/m²/år"
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x250, Mctm + 875)
            e.Graphics.DrawString("Uppvärmningseffekt ", Font, Brushes.Black, Mclm, Mctm + 900)
            ' The heating-power figure is given in W per m² and kelvin, with one or two decimals.
            energimodul.Msg = StringsHelper.Format(energimodul.UppEff, "# ##0.0#") + " W/m²/K"
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, x250, Mctm + 900)
            e.Graphics.DrawString("Årskostnad, VV+VS", Font, Brushes.Black, Mclm, Mctm + 925)
            ' The cost row carries its own low, medium and high references from energimodul, drawn
            ' in the same three columns as the energy references.
            e.Graphics.DrawString(StringsHelper.Format(energimodul.ArskostEnearea, "# ##0") + " kr/m²/år", Font, Brushes.Black, x250, Mctm + 925)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneKostLog, "# ##0"), Font, Brushes.Black, x400, Mctm + 925)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneKostMed, "# ##0"), Font, Brushes.Black, x475, Mctm + 925)
            e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckEneKostHog, "# ##0"), Font, Brushes.Black, x575, Mctm + 925)
            ' The reference values for water use are fixed text with a decimal comma, so they
            ' print the same under any culture setting. When VVOpt is checked only the hot-water
            ' row prints; when it is unchecked the cold-water row is added with its own reference
            ' values.
            If VVOpt.Checked = True Then
                e.Graphics.DrawString("Varmvattenförbrukning ", Font, Brushes.Black, Mclm, Mctm + 950)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckVVattF, "# ##0.0#") + " m³/m²/år", Font, Brushes.Black, x250, Mctm + 950)
                e.Graphics.DrawString("0,6", Font, Brushes.Black, x400, Mctm + 950)
                e.Graphics.DrawString("0,9", Font, Brushes.Black, x475, Mctm + 950)
                e.Graphics.DrawString("1,5", Font, Brushes.Black, x575, Mctm + 950)
            Else
                e.Graphics.DrawString("Varmvattenförbrukning ", Font, Brushes.Black, Mclm, Mctm + 950)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckVVattF, "# ##0.0#") + " m³/m²/år", Font, Brushes.Black, x250, Mctm + 950)
                e.Graphics.DrawString("0,6", Font, Brushes.Black, x400, Mctm + 950)
                e.Graphics.DrawString("0,9", Font, Brushes.Black, x475, Mctm + 950)
                e.Graphics.DrawString("1,5", Font, Brushes.Black, x575, Mctm + 950)
                ' The cold-water row sits at +975. It is the last data row before the closing rule
                ' at +1010.
                e.Graphics.DrawString("Kallvattenförbrukning ", Font, Brushes.Black, Mclm, Mctm + 975)
                e.Graphics.DrawString(StringsHelper.Format(energimodul.NyckVattF, "# ##0.0#") + " m³/m²/år", Font, Brushes.Black, x250, Mctm + 975)
                e.Graphics.DrawString("0,9", Font, Brushes.Black, x400, Mctm + 975)
                e.Graphics.DrawString("1,5", Font, Brushes.Black, x475, Mctm + 975)
                e.Graphics.DrawString("2,4", Font, Brushes.Black, x575, Mctm + 975)
            End If
            ' The closing rule and the disclaimer sit at fixed offsets, so content added below
            ' +1000 would overlap them.
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 1010, xR, Mctm + 1010)
            ' x0 equals the left margin, so the disclaimer starts where every section heading
            ' starts.
            e.Graphics.DrawString("Användaren ansvarar ensam för resultatet.", Font, Brushes.Black, x0, Mctm + 1020)

            ' Clearing the flag is what moves the next PrintPage call on to the following page.
            ' Without it page 1 would print on every call.
            Font.Dispose()
            energimodul.SkrivutSida1 = False
        ElseIf SkrivutSida2 = True Then
            ' Page 2 starts with the same title and header lines as page 1. The difference is that
            ' they are centred on Mclm + x025 instead of half the paper width.
            Dim Font As New Font("Times New Roman", 32, FontStyle.Bold)
            energimodul.Msg = My.Application.Info.Title
            ' x025 is recomputed in each of the three landscape branches from the same sY and
            ' margins, so all three branches get the same value.
            x025 = ((sY - Mclm - Mcrm) / 2)
            P = e.Graphics.MeasureString("Energiberäkningar ver 3.0", Font).Width / 2
            ' The title's centre is Mclm + x025, which is 585 for A4 landscape per the example
            ' above.
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            energimodul.Msg = "Copyright 2000, Anna Exempel  Tel 08-0000000."
            P = e.Graphics.MeasureString(energimodul.Msg, Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm + 50)
            ' xM0 equals Mclm, so the project text starts at the left margin as on page 1.
            e.Graphics.DrawString("Projekt: " + energimodul.proj, Font, Brushes.Black, xM0, Mctm + 90)
            P = e.Graphics.MeasureString("Objekt: " + energimodul.objekt, Font).Width / 2
            e.Graphics.DrawString("Objekt: " + energimodul.objekt, Font, Brushes.Black, x025 - P, Mctm + 90)
            Dim IntStrla As Integer
            IntStrla = e.Graphics.MeasureString("Datum: " + M, Font).Width
            ' In landscape, xR is the left margin plus the long side minus both margins, so the
            ' date's right edge follows the paper height read from PaperSize.
            e.Graphics.DrawString("Datum: " + M, Font, Brushes.Black, xR - IntStrla, Mctm + 90)
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            ' Pages 2 to 4 share one layout: a bold heading, then a full-width rule at +155. Two
            ' or three header lines follow, taken from the labels of the matching form, then a
            ' rule at +270. After that come twelve month rows spaced 25 apart starting at +280, a
            ' closing rule and a Totalt row.
            e.Graphics.DrawString("Tabell, Energiproduktion", Font, Brushes.Black, xM0, Mctm + 130)
            ' This full-width rule at +155 separates the page heading from the table header.
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 155, xR, Mctm + 155)
            ' Headers and cells come from the Arstabell controls, so that form has to hold
            ' computed values before printing. This code only reads their text.
            e.Graphics.DrawString(Arstabell.Label15.Text, Font, Brushes.Black, xM155, Mctm + 180)
            e.Graphics.DrawString(Arstabell.Label14.Text, Font, Brushes.Black, xM425, Mctm + 180)
            e.Graphics.DrawString(Arstabell.Label24.Text, Font, Brushes.Black, xM770, Mctm + 180)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            ' The second and third header lines, at +205 and +230, give each of the nine value
            ' columns a two-line caption taken from Arstabell labels.
            e.Graphics.DrawString(Arstabell.Label16.Text, Font, Brushes.Black, xM125, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label25.Text, Font, Brushes.Black, xM220, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label26.Text, Font, Brushes.Black, xM350, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label32.Text, Font, Brushes.Black, xM435, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label27.Text, Font, Brushes.Black, xM525, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label29.Text, Font, Brushes.Black, xM660, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label30.Text, Font, Brushes.Black, xM760, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label28.Text, Font, Brushes.Black, xM845, Mctm + 205)
            ' This header is drawn 20 left of the column start that its values use in the rows
            ' below.
            e.Graphics.DrawString(Arstabell.Label31.Text, Font, Brushes.Black, xM955 - 20, Mctm + 205)
            e.Graphics.DrawString(Arstabell.Label13.Text, Font, Brushes.Black, xM125, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label23.Text, Font, Brushes.Black, xM220, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label17.Text, Font, Brushes.Black, xM350, Mctm + 230)
            ' Label33 is moved 15 units right of its column, while Label32 above it uses xM435
            ' without a shift.
            e.Graphics.DrawString(Arstabell.Label33.Text, Font, Brushes.Black, xM435 + 15, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label18.Text, Font, Brushes.Black, xM525, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label19.Text, Font, Brushes.Black, xM660, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label20.Text, Font, Brushes.Black, xM760, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label21.Text, Font, Brushes.Black, xM845, Mctm + 230)
            e.Graphics.DrawString(Arstabell.Label22.Text, Font, Brushes.Black, xM955 - 20, Mctm + 230)
            ' The rule at +270 closes the table header, and the first month row starts 10 units
            ' below it.
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 270, xR, Mctm + 270)
            ' Rows are written out month by month. A change to one column has to be repeated in
            ' all twelve rows and in the Totalt row.
            e.Graphics.DrawString("Januari", Font, Brushes.Black, xM20, Mctm + 280)
            ' Every month row and the Totalt row use the same column order: totene, TotkostM,
            ' FJVenergiM, mangd, kostM, VPenergiM, VPElenergiM, VPkostM and VPtimM. The number
            ' inside each control name is the month, from 1 to 12.
            e.Graphics.DrawString(Arstabell.totene1Txt.Text, Font, Brushes.Black, xM125, Mctm + 280)
            e.Graphics.DrawString(Arstabell.TotkostM1Txt.Text, Font, Brushes.Black, xM220, Mctm + 280)
            e.Graphics.DrawString(Arstabell.FJVenergiM1Txt.Text, Font, Brushes.Black, xM350, Mctm + 280)
            e.Graphics.DrawString(Arstabell.mangd1Txt.Text, Font, Brushes.Black, xM435, Mctm + 280)
            e.Graphics.DrawString(Arstabell.kostM1Txt.Text, Font, Brushes.Black, xM525, Mctm + 280)
            e.Graphics.DrawString(Arstabell.VPenergiM1Txt.Text, Font, Brushes.Black, xM660, Mctm + 280)
            e.Graphics.DrawString(Arstabell.VPElenergiM1Txt.Text, Font, Brushes.Black, xM760, Mctm + 280)
            e.Graphics.DrawString(Arstabell.VPkostM1Txt.Text, Font, Brushes.Black, xM845, Mctm + 280)
            e.Graphics.DrawString(Arstabell.VPtimM1Txt.Text, Font, Brushes.Black, xM955, Mctm + 280)
            ' Month rows are 25 units apart, so month m sits at Mctm + 280 + 25 × (m − 1). For
            ' February, m = 2 gives 305.
            e.Graphics.DrawString("Februari", Font, Brushes.Black, xM20, Mctm + 305)
            e.Graphics.DrawString(Arstabell.totene2Txt.Text, Font, Brushes.Black, xM125, Mctm + 305)
            e.Graphics.DrawString(Arstabell.TotkostM2Txt.Text, Font, Brushes.Black, xM220, Mctm + 305)
            e.Graphics.DrawString(Arstabell.FJVenergiM2Txt.Text, Font, Brushes.Black, xM350, Mctm + 305)
            e.Graphics.DrawString(Arstabell.mangd2Txt.Text, Font, Brushes.Black, xM435, Mctm + 305)
            e.Graphics.DrawString(Arstabell.kostM2Txt.Text, Font, Brushes.Black, xM525, Mctm + 305)
            e.Graphics.DrawString(Arstabell.VPenergiM2Txt.Text, Font, Brushes.Black, xM660, Mctm + 305)
            e.Graphics.DrawString(Arstabell.VPElenergiM2Txt.Text, Font, Brushes.Black, xM760, Mctm + 305)
            e.Graphics.DrawString(Arstabell.VPkostM2Txt.Text, Font, Brushes.Black, xM845, Mctm + 305)
            e.Graphics.DrawString(Arstabell.VPtimM2Txt.Text, Font, Brushes.Black, xM955, Mctm + 305)
            '
            e.Graphics.DrawString("Mars", Font, Brushes.Black, xM20, Mctm + 330)
            e.Graphics.DrawString(Arstabell.totene3Txt.Text, Font, Brushes.Black, xM125, Mctm + 330)
            e.Graphics.DrawString(Arstabell.TotkostM3Txt.Text, Font, Brushes.Black, xM220, Mctm + 330)
            e.Graphics.DrawString(Arstabell.FJVenergiM3Txt.Text, Font, Brushes.Black, xM350, Mctm + 330)
            e.Graphics.DrawString(Arstabell.mangd3Txt.Text, Font, Brushes.Black, xM435, Mctm + 330)
            e.Graphics.DrawString(Arstabell.kostM3Txt.Text, Font, Brushes.Black, xM525, Mctm + 330)
            e.Graphics.DrawString(Arstabell.VPenergiM3Txt.Text, Font, Brushes.Black, xM660, Mctm + 330)
            e.Graphics.DrawString(Arstabell.VPElenergiM3Txt.Text, Font, Brushes.Black, xM760, Mctm + 330)
            e.Graphics.DrawString(Arstabell.VPkostM3Txt.Text, Font, Brushes.Black, xM845, Mctm + 330)
            e.Graphics.DrawString(Arstabell.VPtimM3Txt.Text, Font, Brushes.Black, xM955, Mctm + 330)
            '
            e.Graphics.DrawString("April", Font, Brushes.Black, xM20, Mctm + 355)
            e.Graphics.DrawString(Arstabell.totene4Txt.Text, Font, Brushes.Black, xM125, Mctm + 355)
            e.Graphics.DrawString(Arstabell.TotkostM4Txt.Text, Font, Brushes.Black, xM220, Mctm + 355)
            e.Graphics.DrawString(Arstabell.FJVenergiM4Txt.Text, Font, Brushes.Black, xM350, Mctm + 355)
            e.Graphics.DrawString(Arstabell.mangd4Txt.Text, Font, Brushes.Black, xM435, Mctm + 355)
            e.Graphics.DrawString(Arstabell.kostM4Txt.Text, Font, Brushes.Black, xM525, Mctm + 355)
            e.Graphics.DrawString(Arstabell.VPenergiM4Txt.Text, Font, Brushes.Black, xM660, Mctm + 355)
            e.Graphics.DrawString(Arstabell.VPElenergiM4Txt.Text, Font, Brushes.Black, xM760, Mctm + 355)
            e.Graphics.DrawString(Arstabell.VPkostM4Txt.Text, Font, Brushes.Black, xM845, Mctm + 355)
            e.Graphics.DrawString(Arstabell.VPtimM4Txt.Text, Font, Brushes.Black, xM955, Mctm + 355)
            '
            e.Graphics.DrawString("Maj", Font, Brushes.Black, xM20, Mctm + 380)
            e.Graphics.DrawString(Arstabell.totene5Txt.Text, Font, Brushes.Black, xM125, Mctm + 380)
            e.Graphics.DrawString(Arstabell.TotkostM5Txt.Text, Font, Brushes.Black, xM220, Mctm + 380)
            e.Graphics.DrawString(Arstabell.FJVenergiM5Txt.Text, Font, Brushes.Black, xM350, Mctm + 380)
            e.Graphics.DrawString(Arstabell.mangd5Txt.Text, Font, Brushes.Black, xM435, Mctm + 380)
            e.Graphics.DrawString(Arstabell.kostM5Txt.Text, Font, Brushes.Black, xM525, Mctm + 380)
            e.Graphics.DrawString(Arstabell.VPenergiM5Txt.Text, Font, Brushes.Black, xM660, Mctm + 380)
            e.Graphics.DrawString(Arstabell.VPElenergiM5Txt.Text, Font, Brushes.Black, xM760, Mctm + 380)
            e.Graphics.DrawString(Arstabell.VPkostM5Txt.Text, Font, Brushes.Black, xM845, Mctm + 380)
            e.Graphics.DrawString(Arstabell.VPtimM5Txt.Text, Font, Brushes.Black, xM955, Mctm + 380)
            e.Graphics.DrawString("Juni", Font, Brushes.Black, xM20, Mctm + 405)
            e.Graphics.DrawString(Arstabell.totene6Txt.Text, Font, Brushes.Black, xM125, Mctm + 405)
            e.Graphics.DrawString(Arstabell.TotkostM6Txt.Text, Font, Brushes.Black, xM220, Mctm + 405)
            e.Graphics.DrawString(Arstabell.FJVenergiM6Txt.Text, Font, Brushes.Black, xM350, Mctm + 405)
            e.Graphics.DrawString(Arstabell.mangd6Txt.Text, Font, Brushes.Black, xM435, Mctm + 405)
            e.Graphics.DrawString(Arstabell.kostM6Txt.Text, Font, Brushes.Black, xM525, Mctm + 405)
            e.Graphics.DrawString(Arstabell.VPenergiM6Txt.Text, Font, Brushes.Black, xM660, Mctm + 405)
            e.Graphics.DrawString(Arstabell.VPElenergiM6Txt.Text, Font, Brushes.Black, xM760, Mctm + 405)
            e.Graphics.DrawString(Arstabell.VPkostM6Txt.Text, Font, Brushes.Black, xM845, Mctm + 405)
            e.Graphics.DrawString(Arstabell.VPtimM6Txt.Text, Font, Brushes.Black, xM955, Mctm + 405)
            '
            e.Graphics.DrawString("Juli", Font, Brushes.Black, xM20, Mctm + 430)
            e.Graphics.DrawString(Arstabell.totene7Txt.Text, Font, Brushes.Black, xM125, Mctm + 430)
            e.Graphics.DrawString(Arstabell.TotkostM7Txt.Text, Font, Brushes.Black, xM220, Mctm + 430)
            e.Graphics.DrawString(Arstabell.FJVenergiM7Txt.Text, Font, Brushes.Black, xM350, Mctm + 430)
            e.Graphics.DrawString(Arstabell.mangd7Txt.Text, Font, Brushes.Black, xM435, Mctm + 430)
            e.Graphics.DrawString(Arstabell.kostM7Txt.Text, Font, Brushes.Black, xM525, Mctm + 430)
            e.Graphics.DrawString(Arstabell.VPenergiM7Txt.Text, Font, Brushes.Black, xM660, Mctm + 430)
            e.Graphics.DrawString(Arstabell.VPElenergiM7Txt.Text, Font, Brushes.Black, xM760, Mctm + 430)
            e.Graphics.DrawString(Arstabell.VPkostM7Txt.Text, Font, Brushes.Black, xM845, Mctm + 430)
            e.Graphics.DrawString(Arstabell.VPtimM7Txt.Text, Font, Brushes.Black, xM955, Mctm + 430)
            '
            e.Graphics.DrawString("Augusti", Font, Brushes.Black, xM20, Mctm + 455)
            e.Graphics.DrawString(Arstabell.totene8Txt.Text, Font, Brushes.Black, xM125, Mctm + 455)
            e.Graphics.DrawString(Arstabell.TotkostM8Txt.Text, Font, Brushes.Black, xM220, Mctm + 455)
            e.Graphics.DrawString(Arstabell.FJVenergiM8Txt.Text, Font, Brushes.Black, xM350, Mctm + 455)
            e.Graphics.DrawString(Arstabell.mangd8Txt.Text, Font, Brushes.Black, xM435, Mctm + 455)
            e.Graphics.DrawString(Arstabell.kostM8Txt.Text, Font, Brushes.Black, xM525, Mctm + 455)
            e.Graphics.DrawString(Arstabell.VPenergiM8Txt.Text, Font, Brushes.Black, xM660, Mctm + 455)
            e.Graphics.DrawString(Arstabell.VPElenergiM8Txt.Text, Font, Brushes.Black, xM760, Mctm + 455)
            e.Graphics.DrawString(Arstabell.VPkostM8Txt.Text, Font, Brushes.Black, xM845, Mctm + 455)
            e.Graphics.DrawString(Arstabell.VPtimM8Txt.Text, Font, Brushes.Black, xM955, Mctm + 455)
            '
            e.Graphics.DrawString("September", Font, Brushes.Black, xM20, Mctm + 480)
            e.Graphics.DrawString(Arstabell.totene9Txt.Text, Font, Brushes.Black, xM125, Mctm + 480)
            e.Graphics.DrawString(Arstabell.TotkostM9Txt.Text, Font, Brushes.Black, xM220, Mctm + 480)
            e.Graphics.DrawString(Arstabell.FJVenergiM9Txt.Text, Font, Brushes.Black, xM350, Mctm + 480)
            e.Graphics.DrawString(Arstabell.mangd9Txt.Text, Font, Brushes.Black, xM435, Mctm + 480)
            e.Graphics.DrawString(Arstabell.kostM9Txt.Text, Font, Brushes.Black, xM525, Mctm + 480)
            e.Graphics.DrawString(Arstabell.VPenergiM9Txt.Text, Font, Brushes.Black, xM660, Mctm + 480)
            e.Graphics.DrawString(Arstabell.VPElenergiM9Txt.Text, Font, Brushes.Black, xM760, Mctm + 480)
            e.Graphics.DrawString(Arstabell.VPkostM9Txt.Text, Font, Brushes.Black, xM845, Mctm + 480)
            e.Graphics.DrawString(Arstabell.VPtimM9Txt.Text, Font, Brushes.Black, xM955, Mctm + 480)
            '
            e.Graphics.DrawString("Oktober", Font, Brushes.Black, xM20, Mctm + 505)
            e.Graphics.DrawString(Arstabell.totene10Txt.Text, Font, Brushes.Black, xM125, Mctm + 505)
            e.Graphics.DrawString(Arstabell.TotkostM10Txt.Text, Font, Brushes.Black, xM220, Mctm + 505)
            e.Graphics.DrawString(Arstabell.FJVenergiM10Txt.Text, Font, Brushes.Black, xM350, Mctm + 505)
            e.Graphics.DrawString(Arstabell.mangd10Txt.Text, Font, Brushes.Black, xM435, Mctm + 505)
            e.Graphics.DrawString(Arstabell.kostM10Txt.Text, Font, Brushes.Black, xM525, Mctm + 505)
            e.Graphics.DrawString(Arstabell.VPenergiM10Txt.Text, Font, Brushes.Black, xM660, Mctm + 505)
            e.Graphics.DrawString(Arstabell.VPElenergiM10Txt.Text, Font, Brushes.Black, xM760, Mctm + 505)
            e.Graphics.DrawString(Arstabell.VPkostM10Txt.Text, Font, Brushes.Black, xM845, Mctm + 505)
            e.Graphics.DrawString(Arstabell.VPtimM10Txt.Text, Font, Brushes.Black, xM955, Mctm + 505)
            '
            e.Graphics.DrawString("November", Font, Brushes.Black, xM20, Mctm + 530)
            e.Graphics.DrawString(Arstabell.totene11Txt.Text, Font, Brushes.Black, xM125, Mctm + 530)
            e.Graphics.DrawString(Arstabell.TotkostM11Txt.Text, Font, Brushes.Black, xM220, Mctm + 530)
            e.Graphics.DrawString(Arstabell.FJVenergiM11Txt.Text, Font, Brushes.Black, xM350, Mctm + 530)
            e.Graphics.DrawString(Arstabell.mangd11Txt.Text, Font, Brushes.Black, xM435, Mctm + 530)
            e.Graphics.DrawString(Arstabell.kostM11Txt.Text, Font, Brushes.Black, xM525, Mctm + 530)
            e.Graphics.DrawString(Arstabell.VPenergiM11Txt.Text, Font, Brushes.Black, xM660, Mctm + 530)
            e.Graphics.DrawString(Arstabell.VPElenergiM11Txt.Text, Font, Brushes.Black, xM760, Mctm + 530)
            e.Graphics.DrawString(Arstabell.VPkostM11Txt.Text, Font, Brushes.Black, xM845, Mctm + 530)
            e.Graphics.DrawString(Arstabell.VPtimM11Txt.Text, Font, Brushes.Black, xM955, Mctm + 530)
            '
            e.Graphics.DrawString("December", Font, Brushes.Black, xM20, Mctm + 555)
            e.Graphics.DrawString(Arstabell.totene12Txt.Text, Font, Brushes.Black, xM125, Mctm + 555)
            e.Graphics.DrawString(Arstabell.TotkostM12Txt.Text, Font, Brushes.Black, xM220, Mctm + 555)
            e.Graphics.DrawString(Arstabell.FJVenergiM12Txt.Text, Font, Brushes.Black, xM350, Mctm + 555)
            e.Graphics.DrawString(Arstabell.mangd12Txt.Text, Font, Brushes.Black, xM435, Mctm + 555)
            e.Graphics.DrawString(Arstabell.kostM12Txt.Text, Font, Brushes.Black, xM525, Mctm + 555)
            e.Graphics.DrawString(Arstabell.VPenergiM12Txt.Text, Font, Brushes.Black, xM660, Mctm + 555)
            e.Graphics.DrawString(Arstabell.VPElenergiM12Txt.Text, Font, Brushes.Black, xM760, Mctm + 555)
            e.Graphics.DrawString(Arstabell.VPkostM12Txt.Text, Font, Brushes.Black, xM845, Mctm + 555)
            e.Graphics.DrawString(Arstabell.VPtimM12Txt.Text, Font, Brushes.Black, xM955, Mctm + 555)
            '
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 595, xR, Mctm + 595)
            e.Graphics.DrawString("Totalt", Font, Brushes.Black, xM20, Mctm + 610)
            ' The Totalt cells come from the Arstabell year fields, with TotmangdArTxt in the
            ' quantity column. Nothing is summed here, so the totals are whatever that form holds.
            e.Graphics.DrawString(Arstabell.ToteneArTxt.Text, Font, Brushes.Black, xM125, Mctm + 610)
            e.Graphics.DrawString(Arstabell.TotkostArTxt.Text, Font, Brushes.Black, xM220, Mctm + 610)
            e.Graphics.DrawString(Arstabell.FJVenergiArTxt.Text, Font, Brushes.Black, xM350, Mctm + 610)
            e.Graphics.DrawString(Arstabell.TotmangdArTxt.Text, Font, Brushes.Black, xM435, Mctm + 610)
            e.Graphics.DrawString(Arstabell.kostArTxt.Text, Font, Brushes.Black, xM525, Mctm + 610)
            e.Graphics.DrawString(Arstabell.VPenergiArTxt.Text, Font, Brushes.Black, xM660, Mctm + 610)
            e.Graphics.DrawString(Arstabell.VPElenergiArTxt.Text, Font, Brushes.Black, xM760, Mctm + 610)
            e.Graphics.DrawString(Arstabell.VPkostArTxt.Text, Font, Brushes.Black, xM845, Mctm + 610)
            e.Graphics.DrawString(Arstabell.VPtimArTxt.Text, Font, Brushes.Black, xM955, Mctm + 610)
            ' The disclaimer at +650 ends the page. It is drawn in the regular font because the
            ' bold font was disposed after the group captions.
            e.Graphics.DrawString("Användaren ansvarar ensam för resultatet.", Font, Brushes.Black, Mclm, Mctm + 650)
            ' Clears page 2 so the next call moves on to page 3 or 4.
            Font.Dispose()
            SkrivutSida2 = False
        ElseIf SkrivutSida3 = True Then
            ' Page 3 repeats the header block of page 2 but fills its table from the VSVVtabell
            ' controls. That form must therefore hold its values before printing.
            Dim Font As New Font("Times New Roman", 32, FontStyle.Bold)
            energimodul.Msg = My.Application.Info.Title
            x025 = ((sY - Mclm - Mcrm) / 2)
            P = e.Graphics.MeasureString("Energiberäkningar ver 3.0", Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            energimodul.Msg = "Copyright 2000, Anna Exempel  Tel 08-0000000."
            P = e.Graphics.MeasureString(energimodul.Msg, Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm + 50)
            e.Graphics.DrawString("Projekt: " + energimodul.proj, Font, Brushes.Black, xM0, Mctm + 90)
            P = e.Graphics.MeasureString("Objekt: " + energimodul.objekt, Font).Width / 2
            e.Graphics.DrawString("Objekt: " + energimodul.objekt, Font, Brushes.Black, x025 - P, Mctm + 90)
            Dim IntStrla As Integer
            IntStrla = e.Graphics.MeasureString("Datum: " + M, Font).Width
            e.Graphics.DrawString("Datum: " + M, Font, Brushes.Black, xR - IntStrla, Mctm + 90)
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            ' Same grid as page 2 but without the xM660 column. The hot-water block of energy,
            ' quantity and cost is followed directly by space heating at xM760.
            e.Graphics.DrawString("Tabell, Värme & varmvatten.", Font, Brushes.Black, xM0, Mctm + 130)
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 155, xR, Mctm + 155)
            ' The captions use VSVVtabell labels with the same names as on page 2, so each caption
            ' shows whatever text that form displays.
            e.Graphics.DrawString(VSVVtabell.Label15.Text, Font, Brushes.Black, xM155, Mctm + 180)
            e.Graphics.DrawString(VSVVtabell.Label14.Text, Font, Brushes.Black, xM425, Mctm + 180)
            e.Graphics.DrawString(VSVVtabell.Label24.Text, Font, Brushes.Black, xM770, Mctm + 180)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            e.Graphics.DrawString(VSVVtabell.Label16.Text, Font, Brushes.Black, xM125, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label25.Text, Font, Brushes.Black, xM220, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label26.Text, Font, Brushes.Black, xM350, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label32.Text, Font, Brushes.Black, xM435, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label27.Text, Font, Brushes.Black, xM525, Mctm + 205)
            ' Here Label29 is placed at xM760, where page 2 uses xM660. Label30 and Label20 have
            ' no place in this table.
            e.Graphics.DrawString(VSVVtabell.Label29.Text, Font, Brushes.Black, xM760, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label28.Text, Font, Brushes.Black, xM845, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label31.Text, Font, Brushes.Black, xM955 - 20, Mctm + 205)
            e.Graphics.DrawString(VSVVtabell.Label13.Text, Font, Brushes.Black, xM125, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label23.Text, Font, Brushes.Black, xM220, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label17.Text, Font, Brushes.Black, xM350, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label33.Text, Font, Brushes.Black, xM435 + 15, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label18.Text, Font, Brushes.Black, xM525, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label19.Text, Font, Brushes.Black, xM760, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label21.Text, Font, Brushes.Black, xM845, Mctm + 230)
            e.Graphics.DrawString(VSVVtabell.Label22.Text, Font, Brushes.Black, xM955 - 20, Mctm + 230)
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 270, xR, Mctm + 270)
            e.Graphics.DrawString("Januari", Font, Brushes.Black, xM20, Mctm + 280)
            ' Each month row and the Totalt row use the column order totene, TotkostM, EnergiVVM,
            ' VVMangdM, VVkostM, EnergiVSM, VSkostM and VStimM. That gives eight value columns,
            ' one fewer than page 2.
            e.Graphics.DrawString(VSVVtabell.totene1Txt.Text, Font, Brushes.Black, xM125, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.TotkostM1Txt.Text, Font, Brushes.Black, xM220, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM1Txt.Text, Font, Brushes.Black, xM350, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.VVMangdM1Txt.Text, Font, Brushes.Black, xM435, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.VVkostM1Txt.Text, Font, Brushes.Black, xM525, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM1Txt.Text, Font, Brushes.Black, xM760, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.VSkostM1Txt.Text, Font, Brushes.Black, xM845, Mctm + 280)
            e.Graphics.DrawString(VSVVtabell.VStimM1Txt.Text, Font, Brushes.Black, xM955, Mctm + 280)
            ' The rows use the same 25-unit step as page 2, so month m sits at Mctm + 280 + 25 ×
            ' (m − 1).
            e.Graphics.DrawString("Februari", Font, Brushes.Black, xM20, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.totene2Txt.Text, Font, Brushes.Black, xM125, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.TotkostM2Txt.Text, Font, Brushes.Black, xM220, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM2Txt.Text, Font, Brushes.Black, xM350, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.VVMangdM2Txt.Text, Font, Brushes.Black, xM435, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.VVkostM2Txt.Text, Font, Brushes.Black, xM525, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM2Txt.Text, Font, Brushes.Black, xM760, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.VSkostM2Txt.Text, Font, Brushes.Black, xM845, Mctm + 305)
            e.Graphics.DrawString(VSVVtabell.VStimM2Txt.Text, Font, Brushes.Black, xM955, Mctm + 305)
            e.Graphics.DrawString("Mars", Font, Brushes.Black, xM20, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.totene3Txt.Text, Font, Brushes.Black, xM125, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.TotkostM3Txt.Text, Font, Brushes.Black, xM220, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM3Txt.Text, Font, Brushes.Black, xM350, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.VVMangdM3Txt.Text, Font, Brushes.Black, xM435, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.VVkostM3Txt.Text, Font, Brushes.Black, xM525, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM3Txt.Text, Font, Brushes.Black, xM760, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.VSkostM3Txt.Text, Font, Brushes.Black, xM845, Mctm + 330)
            e.Graphics.DrawString(VSVVtabell.VStimM3Txt.Text, Font, Brushes.Black, xM955, Mctm + 330)
            e.Graphics.DrawString("April", Font, Brushes.Black, xM20, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.totene4Txt.Text, Font, Brushes.Black, xM125, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.TotkostM4Txt.Text, Font, Brushes.Black, xM220, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM4Txt.Text, Font, Brushes.Black, xM350, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.VVMangdM4Txt.Text, Font, Brushes.Black, xM435, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.VVkostM4Txt.Text, Font, Brushes.Black, xM525, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM4Txt.Text, Font, Brushes.Black, xM760, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.VSkostM4Txt.Text, Font, Brushes.Black, xM845, Mctm + 355)
            e.Graphics.DrawString(VSVVtabell.VStimM4Txt.Text, Font, Brushes.Black, xM955, Mctm + 355)
            e.Graphics.DrawString("Maj", Font, Brushes.Black, xM20, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.totene5Txt.Text, Font, Brushes.Black, xM125, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.TotkostM5Txt.Text, Font, Brushes.Black, xM220, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM5Txt.Text, Font, Brushes.Black, xM350, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.VVMangdM5Txt.Text, Font, Brushes.Black, xM435, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.VVkostM5Txt.Text, Font, Brushes.Black, xM525, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM5Txt.Text, Font, Brushes.Black, xM760, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.VSkostM5Txt.Text, Font, Brushes.Black, xM845, Mctm + 380)
            e.Graphics.DrawString(VSVVtabell.VStimM5Txt.Text, Font, Brushes.Black, xM955, Mctm + 380)
            e.Graphics.DrawString("Juni", Font, Brushes.Black, xM20, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.totene6Txt.Text, Font, Brushes.Black, xM125, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.TotkostM6Txt.Text, Font, Brushes.Black, xM220, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM6Txt.Text, Font, Brushes.Black, xM350, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.VVMangdM6Txt.Text, Font, Brushes.Black, xM435, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.VVkostM6Txt.Text, Font, Brushes.Black, xM525, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM6Txt.Text, Font, Brushes.Black, xM760, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.VSkostM6Txt.Text, Font, Brushes.Black, xM845, Mctm + 405)
            e.Graphics.DrawString(VSVVtabell.VStimM6Txt.Text, Font, Brushes.Black, xM955, Mctm + 405)
            e.Graphics.DrawString("Juli", Font, Brushes.Black, xM20, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.totene7Txt.Text, Font, Brushes.Black, xM125, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.TotkostM7Txt.Text, Font, Brushes.Black, xM220, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM7Txt.Text, Font, Brushes.Black, xM350, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.VVMangdM7Txt.Text, Font, Brushes.Black, xM435, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.VVkostM7Txt.Text, Font, Brushes.Black, xM525, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM7Txt.Text, Font, Brushes.Black, xM760, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.VSkostM7Txt.Text, Font, Brushes.Black, xM845, Mctm + 430)
            e.Graphics.DrawString(VSVVtabell.VStimM7Txt.Text, Font, Brushes.Black, xM955, Mctm + 430)
            e.Graphics.DrawString("Augusti", Font, Brushes.Black, xM20, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.totene8Txt.Text, Font, Brushes.Black, xM125, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.TotkostM8Txt.Text, Font, Brushes.Black, xM220, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM8Txt.Text, Font, Brushes.Black, xM350, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.VVMangdM8Txt.Text, Font, Brushes.Black, xM435, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.VVkostM8Txt.Text, Font, Brushes.Black, xM525, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM8Txt.Text, Font, Brushes.Black, xM760, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.VSkostM8Txt.Text, Font, Brushes.Black, xM845, Mctm + 455)
            e.Graphics.DrawString(VSVVtabell.VStimM8Txt.Text, Font, Brushes.Black, xM955, Mctm + 455)
            e.Graphics.DrawString("September", Font, Brushes.Black, xM20, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.totene9Txt.Text, Font, Brushes.Black, xM125, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.TotkostM9Txt.Text, Font, Brushes.Black, xM220, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM9Txt.Text, Font, Brushes.Black, xM350, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.VVMangdM9Txt.Text, Font, Brushes.Black, xM435, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.VVkostM9Txt.Text, Font, Brushes.Black, xM525, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM9Txt.Text, Font, Brushes.Black, xM760, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.VSkostM9Txt.Text, Font, Brushes.Black, xM845, Mctm + 480)
            e.Graphics.DrawString(VSVVtabell.VStimM9Txt.Text, Font, Brushes.Black, xM955, Mctm + 480)
            e.Graphics.DrawString("Oktober", Font, Brushes.Black, xM20, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.totene10Txt.Text, Font, Brushes.Black, xM125, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.TotkostM10Txt.Text, Font, Brushes.Black, xM220, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM10Txt.Text, Font, Brushes.Black, xM350, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.VVMangdM10Txt.Text, Font, Brushes.Black, xM435, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.VVkostM10Txt.Text, Font, Brushes.Black, xM525, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM10Txt.Text, Font, Brushes.Black, xM760, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.VSkostM10Txt.Text, Font, Brushes.Black, xM845, Mctm + 505)
            e.Graphics.DrawString(VSVVtabell.VStimM10Txt.Text, Font, Brushes.Black, xM955, Mctm + 505)
            e.Graphics.DrawString("November", Font, Brushes.Black, xM20, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.totene11Txt.Text, Font, Brushes.Black, xM125, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.TotkostM11Txt.Text, Font, Brushes.Black, xM220, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM11Txt.Text, Font, Brushes.Black, xM350, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.VVMangdM11Txt.Text, Font, Brushes.Black, xM435, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.VVkostM11Txt.Text, Font, Brushes.Black, xM525, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM11Txt.Text, Font, Brushes.Black, xM760, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.VSkostM11Txt.Text, Font, Brushes.Black, xM845, Mctm + 530)
            e.Graphics.DrawString(VSVVtabell.VStimM11Txt.Text, Font, Brushes.Black, xM955, Mctm + 530)
            ' December again lands at 280 + 25 × 11 = 555.
            e.Graphics.DrawString("December", Font, Brushes.Black, xM20, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.totene12Txt.Text, Font, Brushes.Black, xM125, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.TotkostM12Txt.Text, Font, Brushes.Black, xM220, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.EnergiVVM12Txt.Text, Font, Brushes.Black, xM350, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.VVMangdM12Txt.Text, Font, Brushes.Black, xM435, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.VVkostM12Txt.Text, Font, Brushes.Black, xM525, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.EnergiVSM12Txt.Text, Font, Brushes.Black, xM760, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.VSkostM12Txt.Text, Font, Brushes.Black, xM845, Mctm + 555)
            e.Graphics.DrawString(VSVVtabell.VStimM12Txt.Text, Font, Brushes.Black, xM955, Mctm + 555)
            ' The closing rule at +590 and the Totalt row at +600 sit 5 and 10 units higher than
            ' on page 2.
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 590, xR, Mctm + 590)
            e.Graphics.DrawString("Totalt", Font, Brushes.Black, xM20, Mctm + 600)
            ' The Totalt cells come from the VSVVtabell year fields, among them VVenergiArTxt,
            ' TotVVMangdTxt and VSenergiArTxt. None of them is summed here.
            e.Graphics.DrawString(VSVVtabell.ToteneArTxt.Text, Font, Brushes.Black, xM125, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.TotkostArTxt.Text, Font, Brushes.Black, xM220, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.VVenergiArTxt.Text, Font, Brushes.Black, xM350, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.TotVVMangdTxt.Text, Font, Brushes.Black, xM435, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.VVkostArTxt.Text, Font, Brushes.Black, xM525, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.VSenergiArTxt.Text, Font, Brushes.Black, xM760, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.VSkostArTxt.Text, Font, Brushes.Black, xM845, Mctm + 600)
            e.Graphics.DrawString(VSVVtabell.VStimArTxt.Text, Font, Brushes.Black, xM955, Mctm + 600)
            '
            e.Graphics.DrawString("Användaren ansvarar ensam för resultatet.", Font, Brushes.Black, Mclm, Mctm + 650)
            ' Clears page 3 so the next call moves on to page 4.
            Font.Dispose()
            SkrivutSida3 = False

        ElseIf SkrivutSida4 = True Then
            ' Page 4 uses the same header block and fills a table from the VPtabell controls, with
            ' six value columns per row.
            Dim Font As New Font("Times New Roman", 32, FontStyle.Bold)
            energimodul.Msg = My.Application.Info.Title
            x025 = ((sY - Mclm - Mcrm) / 2)
            P = e.Graphics.MeasureString("Energiberäkningar ver 3.0", Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            energimodul.Msg = "Copyright 2000, Anna Exempel  Tel 08-0000000."
            P = e.Graphics.MeasureString(energimodul.Msg, Font).Width / 2
            e.Graphics.DrawString(energimodul.Msg, Font, Brushes.Black, Mclm + x025 - P, Mctm + 50)
            e.Graphics.DrawString("Projekt: " + energimodul.proj, Font, Brushes.Black, xM0, Mctm + 90)
            P = e.Graphics.MeasureString("Objekt: " + energimodul.objekt, Font).Width / 2
            e.Graphics.DrawString("Objekt: " + energimodul.objekt, Font, Brushes.Black, x025 - P, Mctm + 90)
            Dim IntStrla As Integer
            IntStrla = e.Graphics.MeasureString("Datum: " + M, Font).Width
            e.Graphics.DrawString("Datum: " + M, Font, Brushes.Black, xR - IntStrla, Mctm + 90)
            Font.Dispose()
            Font = New Font("Times New Roman", 14, FontStyle.Bold)
            ' Temperature table from VPtabell. Its header offsets differ from pages 2 and 3, while
            ' the month rows keep the xM columns, with running times at xM710 and xM845.
            e.Graphics.DrawString("Värmepumpens medeltemperaturer för värmesystemet.", Font, Brushes.Black, xM0, Mctm + 130)
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 155, xR, Mctm + 155)
            ' Two of the bold group captions are moved left of their columns: Label15 by 35 units
            ' from xM155 and Label14 by 30 units from xM350. Label24 stays at xM770.
            e.Graphics.DrawString(VPtabell.Label15.Text, Font, Brushes.Black, xM155 - 35, Mctm + 180)
            e.Graphics.DrawString(VPtabell.Label14.Text, Font, Brushes.Black, xM350 - 30, Mctm + 180)
            e.Graphics.DrawString(VPtabell.Label24.Text, Font, Brushes.Black, xM770, Mctm + 180)
            Font.Dispose()
            Font = New Font("Times New Roman", 14)
            e.Graphics.DrawString(VPtabell.Label16.Text, Font, Brushes.Black, xM155, Mctm + 205)
            ' The second header line mixes shifts. Label26 is at xM350 − 40, Label30 at xM845 − 40
            ' and LabelVBUT at xM955 − 20, while Label16, Label32 and Label29 start at their
            ' column.
            e.Graphics.DrawString(VPtabell.Label26.Text, Font, Brushes.Black, xM350 - 40, Mctm + 205)
            e.Graphics.DrawString(VPtabell.Label32.Text, Font, Brushes.Black, xM435, Mctm + 205)
            e.Graphics.DrawString(VPtabell.Label29.Text, Font, Brushes.Black, xM660, Mctm + 205)
            e.Graphics.DrawString(VPtabell.Label30.Text, Font, Brushes.Black, xM845 - 40, Mctm + 205)
            e.Graphics.DrawString(VPtabell.LabelVBUT.Text, Font, Brushes.Black, xM955 - 20, Mctm + 205)
            ' The third header line places Label13 at xM155, Label17 at xM350, Label33 at xM435 +
            ' 10, Label19 at xM710, Label20 at xM845 and Label21 at xM955.
            e.Graphics.DrawString(VPtabell.Label13.Text, Font, Brushes.Black, xM155, Mctm + 230)
            e.Graphics.DrawString(VPtabell.Label17.Text, Font, Brushes.Black, xM350, Mctm + 230)
            e.Graphics.DrawString(VPtabell.Label33.Text, Font, Brushes.Black, xM435 + 10, Mctm + 230)
            e.Graphics.DrawString(VPtabell.Label19.Text, Font, Brushes.Black, xM710, Mctm + 230)
            e.Graphics.DrawString(VPtabell.Label20.Text, Font, Brushes.Black, xM845, Mctm + 230)
            e.Graphics.DrawString(VPtabell.Label21.Text, Font, Brushes.Black, xM955, Mctm + 230)
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 270, xR, Mctm + 270)
            e.Graphics.DrawString("Januari", Font, Brushes.Black, xM20, Mctm + 280)
            ' The value columns are MedelutetempM at xM155, FramledningM at xM350, ReturM at
            ' xM435, DriftT1M at xM710, DriftT2M at xM845 and VPVBUtM at xM955. xM660 carries only
            ' the Label29 caption.
            e.Graphics.DrawString(VPtabell.MedelutetempM1Txt.Text, Font, Brushes.Black, xM155, Mctm + 280)
            e.Graphics.DrawString(VPtabell.FramledningM1Txt.Text, Font, Brushes.Black, xM350, Mctm + 280)
            e.Graphics.DrawString(VPtabell.ReturM1Txt.Text, Font, Brushes.Black, xM435, Mctm + 280)
            e.Graphics.DrawString(VPtabell.DriftT1M1Txt.Text, Font, Brushes.Black, xM710, Mctm + 280)
            e.Graphics.DrawString(VPtabell.DriftT2M1Txt.Text, Font, Brushes.Black, xM845, Mctm + 280)
            e.Graphics.DrawString(VPtabell.VPVBUtM1Txt.Text, Font, Brushes.Black, xM955, Mctm + 280)
            ' The 25-unit row step of the other tables applies here too, so February sits at +305.
            e.Graphics.DrawString("Februari", Font, Brushes.Black, xM20, Mctm + 305)
            e.Graphics.DrawString(VPtabell.MedelutetempM2Txt.Text, Font, Brushes.Black, xM155, Mctm + 305)
            e.Graphics.DrawString(VPtabell.FramledningM2Txt.Text, Font, Brushes.Black, xM350, Mctm + 305)
            e.Graphics.DrawString(VPtabell.ReturM2Txt.Text, Font, Brushes.Black, xM435, Mctm + 305)
            e.Graphics.DrawString(VPtabell.DriftT1M2Txt.Text, Font, Brushes.Black, xM710, Mctm + 305)
            e.Graphics.DrawString(VPtabell.DriftT2M2Txt.Text, Font, Brushes.Black, xM845, Mctm + 305)
            e.Graphics.DrawString(VPtabell.VPVBUtM2Txt.Text, Font, Brushes.Black, xM955, Mctm + 305)
            '
            e.Graphics.DrawString("Mars", Font, Brushes.Black, xM20, Mctm + 330)
            e.Graphics.DrawString(VPtabell.MedelutetempM3Txt.Text, Font, Brushes.Black, xM155, Mctm + 330)
            e.Graphics.DrawString(VPtabell.FramledningM3Txt.Text, Font, Brushes.Black, xM350, Mctm + 330)
            e.Graphics.DrawString(VPtabell.ReturM3Txt.Text, Font, Brushes.Black, xM435, Mctm + 330)
            e.Graphics.DrawString(VPtabell.DriftT1M3Txt.Text, Font, Brushes.Black, xM710, Mctm + 330)
            e.Graphics.DrawString(VPtabell.DriftT2M3Txt.Text, Font, Brushes.Black, xM845, Mctm + 330)
            e.Graphics.DrawString(VPtabell.VPVBUtM3Txt.Text, Font, Brushes.Black, xM955, Mctm + 330)
            '
            e.Graphics.DrawString("April", Font, Brushes.Black, xM20, Mctm + 355)
            e.Graphics.DrawString(VPtabell.MedelutetempM4Txt.Text, Font, Brushes.Black, xM155, Mctm + 355)
            e.Graphics.DrawString(VPtabell.FramledningM4Txt.Text, Font, Brushes.Black, xM350, Mctm + 355)
            e.Graphics.DrawString(VPtabell.ReturM4Txt.Text, Font, Brushes.Black, xM435, Mctm + 355)
            e.Graphics.DrawString(VPtabell.DriftT1M4Txt.Text, Font, Brushes.Black, xM710, Mctm + 355)
            e.Graphics.DrawString(VPtabell.DriftT2M4Txt.Text, Font, Brushes.Black, xM845, Mctm + 355)
            e.Graphics.DrawString(VPtabell.VPVBUtM4Txt.Text, Font, Brushes.Black, xM955, Mctm + 355)
            '
            e.Graphics.DrawString("Maj", Font, Brushes.Black, xM20, Mctm + 380)
            e.Graphics.DrawString(VPtabell.MedelutetempM5Txt.Text, Font, Brushes.Black, xM155, Mctm + 380)
            e.Graphics.DrawString(VPtabell.FramledningM5Txt.Text, Font, Brushes.Black, xM350, Mctm + 380)
            e.Graphics.DrawString(VPtabell.ReturM5Txt.Text, Font, Brushes.Black, xM435, Mctm + 380)
            e.Graphics.DrawString(VPtabell.DriftT1M5Txt.Text, Font, Brushes.Black, xM710, Mctm + 380)
            e.Graphics.DrawString(VPtabell.DriftT2M5Txt.Text, Font, Brushes.Black, xM845, Mctm + 380)
            e.Graphics.DrawString(VPtabell.VPVBUtM5Txt.Text, Font, Brushes.Black, xM955, Mctm + 380)
            '
            e.Graphics.DrawString("Juni", Font, Brushes.Black, xM20, Mctm + 405)
            e.Graphics.DrawString(VPtabell.MedelutetempM6Txt.Text, Font, Brushes.Black, xM155, Mctm + 405)
            e.Graphics.DrawString(VPtabell.FramledningM6Txt.Text, Font, Brushes.Black, xM350, Mctm + 405)
            e.Graphics.DrawString(VPtabell.ReturM6Txt.Text, Font, Brushes.Black, xM435, Mctm + 405)
            e.Graphics.DrawString(VPtabell.DriftT1M6Txt.Text, Font, Brushes.Black, xM710, Mctm + 405)
            e.Graphics.DrawString(VPtabell.DriftT2M6Txt.Text, Font, Brushes.Black, xM845, Mctm + 405)
            e.Graphics.DrawString(VPtabell.VPVBUtM6Txt.Text, Font, Brushes.Black, xM955, Mctm + 405)
            '
            e.Graphics.DrawString("Juli", Font, Brushes.Black, xM20, Mctm + 430)
            e.Graphics.DrawString(VPtabell.MedelutetempM7Txt.Text, Font, Brushes.Black, xM155, Mctm + 430)
            e.Graphics.DrawString(VPtabell.FramledningM7Txt.Text, Font, Brushes.Black, xM350, Mctm + 430)
            e.Graphics.DrawString(VPtabell.ReturM7Txt.Text, Font, Brushes.Black, xM435, Mctm + 430)
            e.Graphics.DrawString(VPtabell.DriftT1M7Txt.Text, Font, Brushes.Black, xM710, Mctm + 430)
            e.Graphics.DrawString(VPtabell.DriftT2M7Txt.Text, Font, Brushes.Black, xM845, Mctm + 430)
            e.Graphics.DrawString(VPtabell.VPVBUtM7Txt.Text, Font, Brushes.Black, xM955, Mctm + 430)
            '
            e.Graphics.DrawString("Augusti", Font, Brushes.Black, xM20, Mctm + 455)
            e.Graphics.DrawString(VPtabell.MedelutetempM8Txt.Text, Font, Brushes.Black, xM155, Mctm + 455)
            e.Graphics.DrawString(VPtabell.FramledningM8Txt.Text, Font, Brushes.Black, xM350, Mctm + 455)
            e.Graphics.DrawString(VPtabell.ReturM8Txt.Text, Font, Brushes.Black, xM435, Mctm + 455)
            e.Graphics.DrawString(VPtabell.DriftT1M8Txt.Text, Font, Brushes.Black, xM710, Mctm + 455)
            e.Graphics.DrawString(VPtabell.DriftT2M8Txt.Text, Font, Brushes.Black, xM845, Mctm + 455)
            e.Graphics.DrawString(VPtabell.VPVBUtM8Txt.Text, Font, Brushes.Black, xM955, Mctm + 455)
            '
            e.Graphics.DrawString("September", Font, Brushes.Black, xM20, Mctm + 480)
            e.Graphics.DrawString(VPtabell.MedelutetempM9Txt.Text, Font, Brushes.Black, xM155, Mctm + 480)
            e.Graphics.DrawString(VPtabell.FramledningM9Txt.Text, Font, Brushes.Black, xM350, Mctm + 480)
            e.Graphics.DrawString(VPtabell.ReturM9Txt.Text, Font, Brushes.Black, xM435, Mctm + 480)
            e.Graphics.DrawString(VPtabell.DriftT1M9Txt.Text, Font, Brushes.Black, xM710, Mctm + 480)
            e.Graphics.DrawString(VPtabell.DriftT2M9Txt.Text, Font, Brushes.Black, xM845, Mctm + 480)
            e.Graphics.DrawString(VPtabell.VPVBUtM9Txt.Text, Font, Brushes.Black, xM955, Mctm + 480)
            '
            e.Graphics.DrawString("Oktober", Font, Brushes.Black, xM20, Mctm + 505)
            e.Graphics.DrawString(VPtabell.MedelutetempM10Txt.Text, Font, Brushes.Black, xM155, Mctm + 505)
            e.Graphics.DrawString(VPtabell.FramledningM10Txt.Text, Font, Brushes.Black, xM350, Mctm + 505)
            e.Graphics.DrawString(VPtabell.ReturM10Txt.Text, Font, Brushes.Black, xM435, Mctm + 505)
            e.Graphics.DrawString(VPtabell.DriftT1M10Txt.Text, Font, Brushes.Black, xM710, Mctm + 505)
            e.Graphics.DrawString(VPtabell.DriftT2M10Txt.Text, Font, Brushes.Black, xM845, Mctm + 505)
            e.Graphics.DrawString(VPtabell.VPVBUtM10Txt.Text, Font, Brushes.Black, xM955, Mctm + 505)
            '
            e.Graphics.DrawString("November", Font, Brushes.Black, xM20, Mctm + 530)
            e.Graphics.DrawString(VPtabell.MedelutetempM11Txt.Text, Font, Brushes.Black, xM155, Mctm + 530)
            e.Graphics.DrawString(VPtabell.FramledningM11Txt.Text, Font, Brushes.Black, xM350, Mctm + 530)
            e.Graphics.DrawString(VPtabell.ReturM11Txt.Text, Font, Brushes.Black, xM435, Mctm + 530)
            e.Graphics.DrawString(VPtabell.DriftT1M11Txt.Text, Font, Brushes.Black, xM710, Mctm + 530)
            e.Graphics.DrawString(VPtabell.DriftT2M11Txt.Text, Font, Brushes.Black, xM845, Mctm + 530)
            e.Graphics.DrawString(VPtabell.VPVBUtM11Txt.Text, Font, Brushes.Black, xM955, Mctm + 530)
            '
            e.Graphics.DrawString("December", Font, Brushes.Black, xM20, Mctm + 555)
            e.Graphics.DrawString(VPtabell.MedelutetempM12Txt.Text, Font, Brushes.Black, xM155, Mctm + 555)
            e.Graphics.DrawString(VPtabell.FramledningM12Txt.Text, Font, Brushes.Black, xM350, Mctm + 555)
            e.Graphics.DrawString(VPtabell.ReturM12Txt.Text, Font, Brushes.Black, xM435, Mctm + 555)
            e.Graphics.DrawString(VPtabell.DriftT1M12Txt.Text, Font, Brushes.Black, xM710, Mctm + 555)
            e.Graphics.DrawString(VPtabell.DriftT2M12Txt.Text, Font, Brushes.Black, xM845, Mctm + 555)
            e.Graphics.DrawString(VPtabell.VPVBUtM12Txt.Text, Font, Brushes.Black, xM955, Mctm + 555)
            '
            e.Graphics.DrawLine(Pens.Black, Mclm, Mctm + 590, xR, Mctm + 590)
            e.Graphics.DrawString("Totalt", Font, Brushes.Black, xM20, Mctm + 600)
            ' The Totalt cells come from the VPtabell Tot fields as text. Nothing is averaged or
            ' summed here.
            e.Graphics.DrawString(VPtabell.MedelutetempTotTxt.Text, Font, Brushes.Black, xM155, Mctm + 600)
            e.Graphics.DrawString(VPtabell.FramledningMTotTxt.Text, Font, Brushes.Black, xM350, Mctm + 600)
            e.Graphics.DrawString(VPtabell.ReturMTotTxt.Text, Font, Brushes.Black, xM435, Mctm + 600)
            e.Graphics.DrawString(VPtabell.DriftT1MTotTxt.Text, Font, Brushes.Black, xM710, Mctm + 600)
            e.Graphics.DrawString(VPtabell.DriftT2MTotTxt.Text, Font, Brushes.Black, xM845, Mctm + 600)
            e.Graphics.DrawString(VPtabell.VPVBUtMTotTxt.Text, Font, Brushes.Black, xM955, Mctm + 600)
            '
            e.Graphics.DrawString("Användaren ansvarar ensam för resultatet.", Font, Brushes.Black, Mclm, Mctm + 650)
            ' Last page of the chain. With no flag left set, any further calls in this job draw
            ' nothing.
            Font.Dispose()
            SkrivutSida4 = False
        End If
        ' a counts the pages already printed in this job and keeps its value between calls. If
        ' ToPrintNum is larger than the number of set flags, the extra calls draw nothing and
        ' empty pages come out. If it is smaller, the remaining flags stay set and those pages
        ' print first in the next job.
        a = a + 1
        ' Worked example: with ToPrintNum = 3 and flags 1, 2 and 4 set, the calls print pages 1, 2
        ' and 4. The counter a goes 1, 2 and 3, and the third call fails 3 < 3, which ends the
        ' job. With ToPrintNum = 0, the first call gives a = 1, 1 < 0 fails, and the job stops
        ' after one page.
        If a < ToPrintNum Then
            ' Setting HasMorePages to True makes the PrintDocument raise PrintPage again for a
            ' further page, and the flags decide which page that call draws. Setting it to False
            ' makes the current page the last one of the job.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting both counters here makes the next job start from zero. A job that stops
            ' before reaching this branch leaves a and ToPrintNum at their old values.
            a = 0
            ToPrintNum = 0
        End If
    End Sub
#End Region
End Class
