' Copies computed values from fields of this form into text boxes on the Energtaxor and Panna
' forms, and sets up a print preview. Each monthly array is read at indices 0 to 11, and index n
' goes to the box numbered n+1. Text is formatted with StringsHelper.Format using VB6-style format
' strings. The display methods read the fields only at the moment of the call, so later changes to
' the arrays do not show until they are called again. SkrivUtPrd sets page flags and a page
' counter before it opens the preview, because the preview renders PrintDocument1 during
' ShowDialog.
Option Strict Off
Option Explicit On

Imports Artinsoft.VB6.Utils

Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the tariff result boxes with five monthly series and five single yearly amounts. It
    ''' does no calculation itself and changes none of the source fields.
    ''' </summary>
    Public Sub VisaResultatKostnader()
        'Ange resultat
        Energtaxor.FlodesavgiftM1Txt.Text = StringsHelper.Format(FlodesavgiftM(0), "# ##0.00#")
        Energtaxor.FlodesavgiftM2Txt.Text = StringsHelper.Format(FlodesavgiftM(1), "# ##0.00#")
        Energtaxor.FlodesavgiftM3Txt.Text = StringsHelper.Format(FlodesavgiftM(2), "# ##0.00#")
        Energtaxor.FlodesavgiftM4Txt.Text = StringsHelper.Format(FlodesavgiftM(3), "# ##0.00#")
        Energtaxor.FlodesavgiftM5Txt.Text = StringsHelper.Format(FlodesavgiftM(4), "# ##0.00#")
        Energtaxor.FlodesavgiftM6Txt.Text = StringsHelper.Format(FlodesavgiftM(5), "# ##0.00#")
        Energtaxor.FlodesavgiftM7Txt.Text = StringsHelper.Format(FlodesavgiftM(6), "# ##0.00#")
        Energtaxor.FlodesavgiftM8Txt.Text = StringsHelper.Format(FlodesavgiftM(7), "# ##0.00#")
        Energtaxor.FlodesavgiftM9Txt.Text = StringsHelper.Format(FlodesavgiftM(8), "# ##0.00#")
        Energtaxor.FlodesavgiftM10Txt.Text = StringsHelper.Format(FlodesavgiftM(9), "# ##0.00#")
        Energtaxor.FlodesavgiftM11Txt.Text = StringsHelper.Format(FlodesavgiftM(10), "# ##0.00#")
        Energtaxor.FlodesavgiftM12Txt.Text = StringsHelper.Format(FlodesavgiftM(11), "# ##0.00#")

        ' The energy charges have no decimal placeholder, so they are rounded to whole numbers.
        ' For example, 1234.6 shows as the digits 1235.
        Energtaxor.EnergiavgiftM1Txt.Text = StringsHelper.Format(EnergiavgiftM(0), "# ##0")
        Energtaxor.EnergiavgiftM2Txt.Text = StringsHelper.Format(EnergiavgiftM(1), "# ##0")
        Energtaxor.EnergiavgiftM3Txt.Text = StringsHelper.Format(EnergiavgiftM(2), "# ##0")
        Energtaxor.EnergiavgiftM4Txt.Text = StringsHelper.Format(EnergiavgiftM(3), "# ##0")
        Energtaxor.EnergiavgiftM5Txt.Text = StringsHelper.Format(EnergiavgiftM(4), "# ##0")
        Energtaxor.EnergiavgiftM6Txt.Text = StringsHelper.Format(EnergiavgiftM(5), "# ##0")
        Energtaxor.EnergiavgiftM7Txt.Text = StringsHelper.Format(EnergiavgiftM(6), "# ##0")
        Energtaxor.EnergiavgiftM8Txt.Text = StringsHelper.Format(EnergiavgiftM(7), "# ##0")
        Energtaxor.EnergiavgiftM9Txt.Text = StringsHelper.Format(EnergiavgiftM(8), "# ##0")
        Energtaxor.EnergiavgiftM10Txt.Text = StringsHelper.Format(EnergiavgiftM(9), "# ##0")
        Energtaxor.EnergiavgiftM11Txt.Text = StringsHelper.Format(EnergiavgiftM(10), "# ##0")
        Energtaxor.EnergiavgiftM12Txt.Text = StringsHelper.Format(EnergiavgiftM(11), "# ##0")

        Energtaxor.ElHogavgiftM1Txt.Text = StringsHelper.Format(ElHogAvgiftM(0), "# ##0.00#")
        Energtaxor.ElHogavgiftM2Txt.Text = StringsHelper.Format(ElHogAvgiftM(1), "# ##0.00#")
        Energtaxor.ElHogavgiftM3Txt.Text = StringsHelper.Format(ElHogAvgiftM(2), "# ##0.00#")
        Energtaxor.ElHogavgiftM4Txt.Text = StringsHelper.Format(ElHogAvgiftM(3), "# ##0.00#")
        Energtaxor.ElHogavgiftM5Txt.Text = StringsHelper.Format(ElHogAvgiftM(4), "# ##0.00#")
        Energtaxor.ElHogavgiftM6Txt.Text = StringsHelper.Format(ElHogAvgiftM(5), "# ##0.00#")
        Energtaxor.ElHogavgiftM7Txt.Text = StringsHelper.Format(ElHogAvgiftM(6), "# ##0.00#")
        Energtaxor.ElHogavgiftM8Txt.Text = StringsHelper.Format(ElHogAvgiftM(7), "# ##0.00#")
        Energtaxor.ElHogavgiftM9Txt.Text = StringsHelper.Format(ElHogAvgiftM(8), "# ##0.00#")
        Energtaxor.ElHogavgiftM10Txt.Text = StringsHelper.Format(ElHogAvgiftM(9), "# ##0.00#")
        Energtaxor.ElHogavgiftM11Txt.Text = StringsHelper.Format(ElHogAvgiftM(10), "# ##0.00#")
        Energtaxor.ElHogavgiftM12Txt.Text = StringsHelper.Format(ElHogAvgiftM(11), "# ##0.00#")

        Energtaxor.ElLogavgiftM1Txt.Text = StringsHelper.Format(ElLogAvgiftM(0), "# ##0.00#")
        Energtaxor.ElLogavgiftM2Txt.Text = StringsHelper.Format(ElLogAvgiftM(1), "# ##0.00#")
        Energtaxor.ElLogavgiftM3Txt.Text = StringsHelper.Format(ElLogAvgiftM(2), "# ##0.00#")
        Energtaxor.ElLogavgiftM4Txt.Text = StringsHelper.Format(ElLogAvgiftM(3), "# ##0.00#")
        Energtaxor.ElLogavgiftM5Txt.Text = StringsHelper.Format(ElLogAvgiftM(4), "# ##0.00#")
        Energtaxor.ElLogavgiftM6Txt.Text = StringsHelper.Format(ElLogAvgiftM(5), "# ##0.00#")
        Energtaxor.ElLogavgiftM7Txt.Text = StringsHelper.Format(ElLogAvgiftM(6), "# ##0.00#")
        Energtaxor.ElLogavgiftM8Txt.Text = StringsHelper.Format(ElLogAvgiftM(7), "# ##0.00#")
        Energtaxor.ElLogavgiftM9Txt.Text = StringsHelper.Format(ElLogAvgiftM(8), "# ##0.00#")
        Energtaxor.ElLogavgiftM10Txt.Text = StringsHelper.Format(ElLogAvgiftM(9), "# ##0.00#")
        Energtaxor.ElLogavgiftM11Txt.Text = StringsHelper.Format(ElLogAvgiftM(10), "# ##0.00#")
        Energtaxor.ElLogavgiftM12Txt.Text = StringsHelper.Format(ElLogAvgiftM(11), "# ##0.00#")

        ' The "##0" format has no separator placeholder and no decimals, so each month's time
        ' value shows as a plain rounded whole number.
        Energtaxor.ElLogTidM1Txt.Text = StringsHelper.Format(ElLogTidM(0), "##0")
        Energtaxor.ElLogTidM2Txt.Text = StringsHelper.Format(ElLogTidM(1), "##0")
        Energtaxor.ElLogTidM3Txt.Text = StringsHelper.Format(ElLogTidM(2), "##0")
        Energtaxor.ElLogTidM4Txt.Text = StringsHelper.Format(ElLogTidM(3), "##0")
        Energtaxor.ElLogTidM5Txt.Text = StringsHelper.Format(ElLogTidM(4), "##0")
        Energtaxor.ElLogTidM6Txt.Text = StringsHelper.Format(ElLogTidM(5), "##0")
        Energtaxor.ElLogTidM7Txt.Text = StringsHelper.Format(ElLogTidM(6), "##0")
        Energtaxor.ElLogTidM8Txt.Text = StringsHelper.Format(ElLogTidM(7), "##0")
        Energtaxor.ElLogTidM9Txt.Text = StringsHelper.Format(ElLogTidM(8), "##0")
        Energtaxor.ElLogTidM10Txt.Text = StringsHelper.Format(ElLogTidM(9), "##0")
        Energtaxor.ElLogTidM11Txt.Text = StringsHelper.Format(ElLogTidM(10), "##0")
        Energtaxor.ElLogTidM12Txt.Text = StringsHelper.Format(ElLogTidM(11), "##0")

        ' The fixed, electricity fixed and power charges keep one mandatory digit, so a zero
        ' amount still shows as 0.
        Energtaxor.FastAvgiftTxt.Text = StringsHelper.Format(FastAvgift, "# ##0")
        Energtaxor.FastAvgiftElTxt.Text = StringsHelper.Format(FastAvgiftEl, "# ##0")
        Energtaxor.EffektAvgiftTxt.Text = StringsHelper.Format(EffektAvgift, "# ##0")
        ' "# ###" has no mandatory 0 placeholder, so under VB6 format rules a zero oil cost or
        ' fixed gas charge shows as an empty box rather than 0.
        Energtaxor.OljekostTxt.Text = StringsHelper.Format(Oljekost, "# ###")
        Energtaxor.FastAvgiftGasTxt.Text = StringsHelper.Format(FastAvgiftGas, "# ###")


    End Sub
	
	''' <summary>
	''' Marks which pages to print and counts them, then shows the preview dialog for
	''' PrintDocument1.
	''' </summary>
	Public Sub SkrivUtPrd()
		'Utskrift av tidsprodiler och andra uppgifter
		'sammanställs i egna formulär

        SkrivutSida1 = True
        ' ToPrintNum is only incremented in this method and never reset here, so it counts on from
        ' whatever value it already holds. Ticking both energy and VSVV adds 3 to it.
        ToPrintNum += 1
        ' A page flag is only ever set to True here. A box left unchecked leaves that flag as it
        ' was before the call.
        If SkrivutFrm.energiprodChb.Checked = True Then
            SkrivutSida2 = True
            ToPrintNum += 1
        End If
        If SkrivutFrm.VSVVChb.Checked = True Then
            SkrivutSida3 = True
            ToPrintNum += 1
        End If
        If SkrivutFrm.VPDpChb.Checked = True Then
            SkrivutSida4 = True
            ToPrintNum += 1
        End If
        If SkrivutFrm.VPEffChb.Checked = True Then
        End If

        ' The document must be assigned before ShowDialog, since the dialog renders that document
        ' for display.
        Try
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            ' Any exception from showing or rendering the preview ends up in this message box. The
            ' page flags and the counter stay as set above.
            MsgBox("Failed to print document." & _
                   vbCrLf & ex.Message)
        End Try

	End Sub
	
	''' <summary>
	''' Shows the boiler's monthly values on the Panna form. The first box's control name differs in
	''' case from the others, which VB resolves the same way.
	''' </summary>
	Sub VisaPannaVerkn()
		
		' "0.0#" gives one mandatory decimal and an optional second one, so 0.9 shows as 0.9 and
		' 0.857 is rounded to 0.86.
		Panna.PannaverknM1Txt.Text = StringsHelper.Format(PannaVerknM(0), "# ##0.0#")
		Panna.PannaVerknM2Txt.Text = StringsHelper.Format(PannaVerknM(1), "# ##0.0#")
		Panna.PannaVerknM3Txt.Text = StringsHelper.Format(PannaVerknM(2), "# ##0.0#")
		Panna.PannaVerknM4Txt.Text = StringsHelper.Format(PannaVerknM(3), "# ##0.0#")
		Panna.PannaVerknM5Txt.Text = StringsHelper.Format(PannaVerknM(4), "# ##0.0#")
		Panna.PannaVerknM6Txt.Text = StringsHelper.Format(PannaVerknM(5), "# ##0.0#")
		Panna.PannaVerknM7Txt.Text = StringsHelper.Format(PannaVerknM(6), "# ##0.0#")
		Panna.PannaVerknM8Txt.Text = StringsHelper.Format(PannaVerknM(7), "# ##0.0#")
		Panna.PannaVerknM9Txt.Text = StringsHelper.Format(PannaVerknM(8), "# ##0.0#")
		Panna.PannaVerknM10Txt.Text = StringsHelper.Format(PannaVerknM(9), "# ##0.0#")
		Panna.PannaVerknM11Txt.Text = StringsHelper.Format(PannaVerknM(10), "# ##0.0#")
		Panna.PannaVerknM12Txt.Text = StringsHelper.Format(PannaVerknM(11), "# ##0.0#")
		
	End Sub
	
End Class
