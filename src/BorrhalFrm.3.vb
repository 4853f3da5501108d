Partial Public Class BorrhalFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles AvslutaBorr.Click
        ' Hiding keeps the form and its field values, so the Activated handler decides what is
        ' recalculated on the next opening.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Activated fires each time the form gains focus, including every return to it after Hide or
    ''' from another window, so this whole body runs many times per opening. ForstagangenBorrSatt
    ''' keeps the default reset to once per value of ForstagangenBorr, and the closing lines run on
    ''' every activation.
    ''' </summary>
    Private Sub BorrhalFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MinuteCount = 0
        StartDelay.Interval = 400

        ' Below 2, the first activation of an opening resets these defaults. Otherwise only a zero
        ' length is recomputed and the other fields keep their values.
        If ForstagangenBorr < 2 And ForstagangenBorr <> ForstagangenBorrSatt Then
            ' Storing the counter makes the test above false on later activations with the same
            ' counter value. Without it, each focus change would overwrite the user's entries with
            ' defaults again.
            ForstagangenBorrSatt = ForstagangenBorr

            ' Example: VPQ2energiAr 20 gives 20 × 1000 / 160 = 125.
            BhLangd = VPQ2energiAr * 1000 / 160
            ' One hole is assumed first. The length is split over more holes only when it passes
            ' 230.
            BhBorrhalAntal = 1

            ' Example: VPQ2energiAr 64 gives 400, which is above 230, so the count is 400 / 200 =
            ' 2 and each hole gets 400 / 2 = 200. The product of count and length stays equal to
            ' the computed total.
            If BhLangd > 230 Then
                BhBorrhalAntal = BhLangd / 200
                BhLangd = BhLangd / BhBorrhalAntal
            End If

            ' The "0" format shows whole metres in the box, while BhLangd itself keeps its
            ' fractions.
            BhLangdTxt.Text = Format(BhLangd, "0")

            BhBorrhalAntalTxt.Text = Format(BhBorrhalAntal, "0")

            BhMarkTempTxt.Text = BhMarkTemp
            ' Seconds divided by 3600 give hours.
            BhTimManad = BhSekManad / 3600
            ' The other pressure drop goes back to zero on every default reset, so a value entered
            ' earlier is lost at that point.
            BhKBTryckfallOvrigt = 0
            BhKBTryckfallOvrigtTxt.Text = BhKBTryckfallOvrigt
            ' The divisor is BhKBCp × 0.001 × 3. With the default BhKBCp 4287 it is 12.861, so
            ' VPQ2 5 gives about 0.389. This value is only provisional and is replaced further
            ' down by the velocity-based flow.
            BhKBFlode = VPQ2 / (BhKBCp * 0.001 * 3)
            BhKBFlodeTxt.Text = Format(BhKBFlode, "0.0")
            ' If the index changes, assigning it raises BhTidCBox_SelectedIndexChanged, which sets
            ' BhTid to 48 × BhSekManad and runs BhBerakning.
            BhTidCBox.SelectedIndex = 4
            ' The first entry of the pipe list and a pipe length of 10 are the defaults restored
            ' here.
            BhRorGemDNCBox.SelectedIndex = 0
            BhRorLangdGem = 10
            BhRorLangdGemTxt.Text = BhRorLangdGem

            ' KBTryckfall runs here while BhKBFlode still holds the provisional value from VPQ2.
            ' It runs again at the end of the handler, after the flow has been recomputed.
            KBTryckfall()

            ' This is the velocity at which v·d / ν equals 2800. Example: 7.11e-6 × 2800 / 0.0352
            ' ≈ 0.566.
            BhKBFlodeHast = BhKBKinVis * 2800 / BhKBRorDim
            ' 0.0012732395447351628 equals 4 / (1000·π), so dividing by it over BhKBRorDim²
            ' multiplies the velocity by the bore area π·d²/4 and by 1000. Example: 1 hole, 2
            ' pipes, 0.5656 at d 0.0352 gives 0.5656 × 0.000973 × 1000 ≈ 0.55. Only BhKBAntalRor /
            ' 2 of the pipes are counted.
            BhKBFlode = BhBorrhalAntal * (BhKBAntalRor / 2) * BhKBFlodeHast / (0.0012732395447351628 / BhKBRorDim / BhKBRorDim)
            ' The "0.0#" format shows one decimal, or two when the second is not zero.
            BhKBFlodeTxt.Text = Format(BhKBFlode, "0.0#")
            ' On this path BhBorrhalAntal is either 1 or the length divided by 200 with the length
            ' above 230, so it is above 1.15 and the division cannot be by zero.
            BhKBFlodebhTxt.Text = Format((BhKBFlode / BhBorrhalAntal), "0.0#")

        Else

            ' This branch runs on later activations, and whenever the counter is 2 or more. A zero
            ' BhLangd is the only trigger for recomputing here. Entering 0 in the length box
            ' therefore makes the next such activation rebuild length, count and flow from
            ' VPQ2energiAr.
            If BhLangd = 0 Then
                BhLangd = VPQ2energiAr * 1000 / 160
                BhBorrhalAntal = 1

                If BhLangd > 230 Then
                    BhBorrhalAntal = BhLangd / 200
                    BhLangd = BhLangd / BhBorrhalAntal
                End If


                BhLangdTxt.Text = Format(BhLangd, "0")

                BhBorrhalAntalTxt.Text = Format(BhBorrhalAntal, "0")

                ' Same velocity and flow formula as in the first branch, but using the collector
                ' and fluid values currently held. List choices made since then are therefore
                ' reflected. BhKBFlode is not first set from VPQ2 on this path.
                BhKBFlodeHast = BhKBKinVis * 2800 / BhKBRorDim
                BhKBFlode = BhBorrhalAntal * (BhKBAntalRor / 2) * BhKBFlodeHast / (0.0012732395447351628 / BhKBRorDim / BhKBRorDim)
                BhKBFlodeTxt.Text = Format(BhKBFlode, "0.0#")
                BhKBFlodebhTxt.Text = Format((BhKBFlode / BhBorrhalAntal), "0.0#")

            End If

        End If

        ForstaTxt.Text = ForstagangenBorr

        ' The leading spaces in Titel separate the project and object names from the application
        ' title they are appended to.
        Titel = "   Projekt: " & proj & ", " & objekt

        Me.Text = My.Application.Info.Title & Titel
        ' This final KBTryckfall runs on every activation, after whichever branch ran, so the
        ' pressure drop always reflects the current flow and length.
        KBTryckfall()


    End Sub

    ''' <summary>
    ''' Load runs once, before the first Activated. That puts BhKBKinVis, BhKBRorDim, BhKBAntalRor
    ''' and BhKBCp in place before the Activated handler divides and multiplies by them.
    ''' </summary>
    Private Sub BorrhalFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These defaults match collector choice 1 (402), fluid choice 1 and borehole choice 1. The
        ' form is therefore consistent with those entries before any list event fires.
        BhVarmeledMark = 3.4
        BhKollektor = 402
        BhKBRorDim = 0.0352
        BhKBRorDimRi = 0.0176
        BhKBRorDimRY = 0.02
        BhKBAntalRor = 2
        BhKBRorRHalvatten = 0.05120000000000001
        BhKBKinVis = 7.11 / 1000000.0
        BhKBDensitet = 973
        BhKBPrandtls = 70.1
        BhKBCp = 4287
        BhKBKoncVol = 3 / 10.0
        BhKBVled = 0.423
        BhDiameter = 0.115
        ' With the 0.115 diameter this gives a radius of 0.0575.
        BhRadie = BhDiameter / 2
        ' The default spacing equals BhRadie, which is 57.5 mm in a 0.115 hole.
        BhKBAvstRor = 0.0575
        BhKBAvstRorTxt.Text = "57.5"

    End Sub


    Private Sub VPenergiArBorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VPenergiArBorr.Click


    End Sub


    Private Sub BergartCBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BergartCBox.SelectedIndexChanged

        ' The box briefly receives the index text. It is replaced with the conductivity once the
        ' index has been matched.
        BhVarmeledTxt.Text = BergartCBox.SelectedIndex.ToString

        ' Any other index keeps the previous conductivity.
        If BergartCBox.SelectedIndex = 0 Then
            BhVarmeledMark = 2.9
        End If
        If BergartCBox.SelectedIndex = 1 Then
            BhVarmeledMark = 3.4
        End If
        If BergartCBox.SelectedIndex = 2 Then
            BhVarmeledMark = 6
        End If

        BhVarmeledTxt.Text = BhVarmeledMark

        ' Only BhBerakning reruns after a rock change. KBTryckfall is not called here.
        BhBerakning()

    End Sub

    ''' <summary>
    ''' Indexes 0 to 3 select collectors 401, 402, 501 and 502, and index 1 repeats the Load
    ''' defaults. Each sets the same six pipe fields. Any other index leaves the previous collector
    ''' values in place.
    ''' </summary>
    Private Sub BhKollektorCBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BhKollektorCBox.SelectedIndexChanged
        Dim AtaLdttx As String = ""

        AtaLdttx = BhKollektorCBox.SelectedItem.ToString
        If BhKollektorCBox.SelectedIndex = 0 Then
            BhKollektor = 401
            BhKBRorDim = 0.028
            BhKBRorDimRi = 0.014
            BhKBRorDimRY = 0.016
            BhKBAntalRor = 4
            BhKBRorRHalvatten = 0.084

        End If
        If BhKollektorCBox.SelectedIndex = 1 Then
            BhKollektor = 402
            BhKBRorDim = 0.0352
            BhKBRorDimRi = 0.0176
            BhKBRorDimRY = 0.02
            BhKBAntalRor = 2
            BhKBRorRHalvatten = 0.05120000000000001
        End If
        If BhKollektorCBox.SelectedIndex = 2 Then
            BhKollektor = 501
            BhKBRorDim = 0.0352
            BhKBRorDimRi = 0.0176
            BhKBRorDimRY = 0.02
            BhKBAntalRor = 4
            BhKBRorRHalvatten = 0.0596
        End If
        If BhKollektorCBox.SelectedIndex = 3 Then
            BhKollektor = 502
            BhKBRorDim = 0.044
            BhKBRorDimRi = 0.022
            BhKBRorDimRY = 0.025
            BhKBAntalRor = 2
            BhKBRorRHalvatten = 0.0859
        End If

        ' The spacing box is in millimetres and must lie between two outer pipe radii (2 × RY) and
        ' the hole diameter minus that amount. Example: collector 401 (RY 0.016) in a 0.115 hole
        ' gives 32 to 83, so the default 57.5 stands. An empty box skips the check.
        If BhKBAvstRorTxt.Text <> "" Then

            ' The text is converted to a number for this comparison, so the test is numeric and
            ' not a string comparison.
            If BhKBAvstRorTxt.Text < BhKBRorDimRY * 1000 * 2 Then
                BhKBAvstRorTxt.Text = BhKBRorDimRY * 1000 * 2
                ' BhKBAvstRor is held in metres, so here it is 2 × RY without the factor 1000.
                ' When the spacing is already inside the limits, BhKBAvstRor is not touched and
                ' keeps its earlier value.
                BhKBAvstRor = BhKBRorDimRY * 2
            End If
            If BhKBAvstRorTxt.Text > BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2 Then
                BhKBAvstRorTxt.Text = BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2
                BhKBAvstRor = BhDiameter - BhKBRorDimRY * 2
            End If

        End If

        ' With focus here, BhKBAvstRorTxt_Leave checks the spacing again when the user moves on.
        BhKBAvstRorTxt.Focus()

        ' As in the other list handlers, the pressure drop is recalculated first and BhBerakning
        ' second.
        KBTryckfall()
        BhBerakning()

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As System.EventArgs) Handles Button1.Click


        ' The second pass starts from the values the first one left.
        BeraknaBH_Update()
        BeraknaBH_Update()


    End Sub

    ''' <summary>
    ''' No Handles clause is attached to this method, so its declaration ties it to no event.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BhBerakning()
    End Sub

    ''' <summary>
    ''' In this and the other key filters, Keys.Enter (13) and Keys.Back (8) equal the character
    ''' codes that Enter and Backspace produce in KeyPress. That is why the key enum can be compared
    ''' with the character code. Enter here moves on to the ground temperature box.
    ''' </summary>
    Private Sub BhVarmeledTxt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BhVarmeledTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhMarkTempTxt.Focus()
        End If

        ' Typed points become commas, so the comma is always the decimal separator in these boxes.
        If keyAscii = 46 Then
            keyAscii = 44
        End If

        ' Key codes 0 and Back, comma and minus pass this test, and so do the digits 48 to 57.
        ' Everything else, including '/', is blocked with a message. Enter has already been set to
        ' 0, so it gets no message.
        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' A minus sign is dropped silently, so negative values cannot be typed here.
        If keyAscii = 45 Then
            keyAscii = 0
        End If
        ' Setting KeyChar to code 0 together with Handled keeps the rejected key out of the box.
        If keyAscii = 0 Then e.Handled = True
        ' Writing the code back into KeyChar is what turns a typed point into a comma in the box.
        ' A rejected key becomes character 0 and is marked handled.
        e.KeyChar = Convert.ToChar(keyAscii)


    End Sub

    Private Sub BhVarmeledTxt_Leave(sender As Object, e As System.EventArgs) Handles BhVarmeledTxt.Leave
        ' Non-numeric or empty text exits without storing, so BhVarmeledMark keeps its previous
        ' value and nothing is recalculated.
        If Not IsNumeric(BhVarmeledTxt.Text) Then Exit Sub

        ' A value outside 0 to 20 only warns. The value is still stored and used.
        If BhVarmeledTxt.Text > 20 Or BhVarmeledTxt.Text < 0 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If


        ' The text is converted implicitly to the numeric field.
        BhVarmeledMark = BhVarmeledTxt.Text
        BhBerakning()

    End Sub

    ''' <summary>
    ''' Indexes 0 to 4 each set all six fluid properties, and index 1 repeats the Load defaults. Any
    ''' other index keeps the previous fluid.
    ''' </summary>
    Private Sub BhKBCBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhKBCBox.SelectedIndexChanged


        If BhKBCBox.SelectedIndex = 0 Then 'EtanolRenodlad
            BhKBKinVis = 6.02 / 1000000.0
            BhKBDensitet = 972
            BhKBPrandtls = 59
            BhKBCp = 4288
            BhKBKoncVol = 30 / 100.0
            BhKBVled = 0.426
        End If
        If BhKBCBox.SelectedIndex = 1 Then '40EtanolRenodlad
            BhKBKinVis = 7.11 / 1000000.0
            BhKBDensitet = 973
            BhKBPrandtls = 70.1
            BhKBCp = 4287
            BhKBKoncVol = 3 / 10.0
            BhKBVled = 0.423
        End If

        If BhKBCBox.SelectedIndex = 2 Then 'EtanolIndustri
            BhKBKinVis = 5.48 / 1000000.0
            BhKBDensitet = 975
            BhKBPrandtls = 52.5
            BhKBCp = 4335
            BhKBKoncVol = 34 / 100.0
            BhKBVled = 0.441
        End If

        If BhKBCBox.SelectedIndex = 3 Then 'HMK30
            BhKBKinVis = 4.27 / 1000000.0
            BhKBDensitet = 973
            BhKBPrandtls = 40.4
            BhKBCp = 4333
            BhKBKoncVol = 34 / 100.0
            BhKBVled = 0.446
        End If

        If BhKBCBox.SelectedIndex = 4 Then 'Vatten
            BhKBKinVis = 1.519 / 1000000.0
            BhKBDensitet = 1000
            BhKBPrandtls = 11.2
            BhKBCp = 4202
            BhKBKoncVol = 0
            BhKBVled = 0.57
        End If

        ' BhKBFlode is not recomputed from the new viscosity here. Only the Activated handler
        ' derives the flow from BhKBKinVis, so the held flow stays until that handler rebuilds it
        ' or the user types a flow.
        KBTryckfall()
        BhBerakning()

    End Sub

    ''' <summary>
    ''' Same filter as the other numeric boxes. Enter moves on to BhLangdEjAktTxt.
    ''' </summary>
    Private Sub BhLangdTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhLangdTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhLangdEjAktTxt.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhLangdTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhLangdTxt.Leave


        If IsNumeric(BhLangdTxt.Text) Then

            ' A value outside 0 to 350 only warns. Empty or non-numeric text skips the update and
            ' leaves BhLangd unchanged.
            If BhLangdTxt.Text > 350 Or BhLangdTxt.Text < 0 Then
                MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            ' Only the length per hole changes here. BhBorrhalAntal and BhKBFlode keep their
            ' values.
            BhLangd = BhLangdTxt.Text

            KBTryckfall()
            BhBerakning()

        End If

    End Sub

    Private Sub BhLangdTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhLangdTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves on to the collector list.
    ''' </summary>
    Private Sub BhMarkTempTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhMarkTempTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhKollektorCBox.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' Unlike the other key filters, this one has no step that drops code 45. A minus sign
        ' passes the range test, so negative ground temperatures can be typed here.
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhMarkTempTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhMarkTempTxt.Leave
        If Not IsNumeric(BhMarkTempTxt.Text) Then Exit Sub

        ' Outside 0 to 15 only warns. The value is still stored and used.
        If BhMarkTempTxt.Text > 15 Or BhMarkTempTxt.Text < 0 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If


        BhMarkTemp = BhMarkTempTxt.Text

        BhBerakning()

    End Sub

    Private Sub BhMarkTempTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhMarkTempTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves on to the length box.
    ''' </summary>
    Private Sub BhKBFlodeTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhKBFlodeTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhLangdTxt.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhKBFlodeTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhKBFlodeTxt.Leave
        If Not IsNumeric(BhKBFlodeTxt.Text) Then Exit Sub


        ' A value outside 0 to 10 only warns, and the per-hole flow is refreshed from the new
        ' total.
        If BhKBFlodeTxt.Text > 10 Or BhKBFlodeTxt.Text < 0 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' A typed flow replaces the derived one and is kept until the Activated handler recomputes
        ' it.
        BhKBFlode = BhKBFlodeTxt.Text
        ' The per-hole flow divides by the current BhBorrhalAntal, which this handler does not
        ' change.
        BhKBFlodebhTxt.Text = Format((BhKBFlode / BhBorrhalAntal), "0.0#")


        KBTryckfall()

        BhBerakning()

    End Sub

    Private Sub BhKBFlodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhKBFlodeTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves on to the pipe DN list.
    ''' </summary>
    Private Sub BhLangdEjAktTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhLangdEjAktTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhRorGemDNCBox.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)
    End Sub

    Private Sub BhLangdEjAktTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhLangdEjAktTxt.Leave

        If IsNumeric(BhLangdEjAktTxt.Text) Then

            ' Outside 0 to 400 only warns. The value is still stored, and both the pressure drop
            ' and the main calculation rerun.
            If BhLangdEjAktTxt.Text > 400 Or BhLangdEjAktTxt.Text < 0 Then
                MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                   MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            BhLangdEjAkt = BhLangdEjAktTxt.Text


            KBTryckfall()
            BhBerakning()

        End If

    End Sub

    ''' <summary>
    ''' Indexes 0 to 4 select diameters 0.110, 0.115, 0.127, 0.14 and 0.165, each with the radius as
    ''' half. Any other index keeps the previous diameter.
    ''' </summary>
    Private Sub BhBorrhalCBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhBorrhalCBox.SelectedIndexChanged


        If BhBorrhalCBox.SelectedIndex = 0 Then
            BhDiameter = 0.110
            BhRadie = BhDiameter / 2

            ' A default spacing of half the diameter in mm is filled in only when the box is
            ' empty, so an entered spacing is kept.
            If BhKBAvstRorTxt.Text = "" Then
                BhKBAvstRor = 0.055
                BhKBAvstRorTxt.Text = "55"
            End If

        End If

        If BhBorrhalCBox.SelectedIndex = 1 Then
            BhDiameter = 0.115
            BhRadie = BhDiameter / 2
            If BhKBAvstRorTxt.Text = "" Then
                BhKBAvstRor = 0.0575
                BhKBAvstRorTxt.Text = "57.5"
            End If

        End If

        If BhBorrhalCBox.SelectedIndex = 2 Then
            BhDiameter = 0.127
            BhRadie = BhDiameter / 2
            If BhKBAvstRorTxt.Text = "" Then
                BhKBAvstRor = 0.0635
                BhKBAvstRorTxt.Text = "63.5"
            End If

        End If

        If BhBorrhalCBox.SelectedIndex = 3 Then
            BhDiameter = 0.14
            BhRadie = BhDiameter / 2
            If BhKBAvstRorTxt.Text = "" Then
                BhKBAvstRor = 0.07
                BhKBAvstRorTxt.Text = "70"
            End If

        End If

        If BhBorrhalCBox.SelectedIndex = 4 Then
            BhDiameter = 0.165
            BhRadie = BhDiameter / 2
            If BhKBAvstRorTxt.Text = "" Then
                BhKBAvstRor = 0.0825
                BhKBAvstRorTxt.Text = "82.5"
            End If

        End If


        ' The same limits apply after a diameter change. Example: collector 502 (RY 0.025) in a
        ' 0.110 hole allows 50 to 60, so the default 55 stands.
        If BhKBAvstRorTxt.Text <> "" Then

            If BhKBAvstRorTxt.Text < BhKBRorDimRY * 1000 * 2 Then
                BhKBAvstRorTxt.Text = BhKBRorDimRY * 1000 * 2
                BhKBAvstRor = BhKBRorDimRY * 2
            End If
            If BhKBAvstRorTxt.Text > BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2 Then
                BhKBAvstRorTxt.Text = BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2
                BhKBAvstRor = BhDiameter - BhKBRorDimRY * 2
            End If

        End If

        ' The diameter change is followed by the pressure drop and then the main calculation, the
        ' same order as for the collector list.
        KBTryckfall()
        BhBerakning()

    End Sub

    ''' <summary>
    ''' Enter moves on to BhVarmeledVattenTxt.
    ''' </summary>
    Private Sub BhKBAvstRorTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhKBAvstRorTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhVarmeledVattenTxt.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhKBAvstRorTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhKBAvstRorTxt.Leave
        If Not IsNumeric(BhKBAvstRorTxt.Text) Then Exit Sub


        ' Unlike the list handlers, this handler warns before clamping the spacing to the same
        ' limits.
        If BhKBAvstRorTxt.Text < BhKBRorDimRY * 1000 * 2 Then
            MessageBox.Show("Avståndet är för lågt, Kontrollera om värdet är rimlig", "Orimligt värde?",
                                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            BhKBAvstRorTxt.Text = BhKBRorDimRY * 1000 * 2
            BhKBAvstRor = BhKBRorDimRY * 2
        End If
        If BhKBAvstRorTxt.Text > BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2 Then
            MessageBox.Show("Avståndet är för högt, Kontrollera om värdet är rimlig", "Orimligt värde?",
                                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            BhKBAvstRorTxt.Text = BhDiameter * 1000 - BhKBRorDimRY * 1000 * 2
            BhKBAvstRor = BhDiameter - BhKBRorDimRY * 2
        End If

        ' The text has already been clamped, so this final conversion from millimetres gives the
        ' stored spacing whether or not a limit applied. Example: typing 30 with RY 0.02 warns,
        ' sets the box to 40 and stores 0.04. This handler does not rerun KBTryckfall.
        BhKBAvstRor = BhKBAvstRorTxt.Text / 1000

        BhBerakning()

    End Sub

    Private Sub BhKBAvstRorTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhKBAvstRorTxt.TextChanged

    End Sub

    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click

    End Sub

    Private Sub Label120_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label120.DragOver

    End Sub

    Private Sub Label120_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label120.Leave
    End Sub

    ''' <summary>
    ''' Enter moves on to the borehole count box.
    ''' </summary>
    Private Sub BhVarmeledVattenTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhVarmeledVattenTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhBorrhalAntalTxt.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhVarmeledVattenTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhVarmeledVattenTxt.Leave
        ' Non-numeric text exits with the old value kept.
        If Not IsNumeric(BhVarmeledVattenTxt.Text) Then Exit Sub


        ' There is no range warning for this box. Any numeric value is stored and used.
        BhVarmeledVatten = BhVarmeledVattenTxt.Text

        BhBerakning()


    End Sub

    Private Sub BhVarmeledVattenTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhVarmeledVattenTxt.TextChanged

    End Sub

    ''' <summary>
    ''' The same two BeraknaBH_Update passes as Button1_Click_1 run before leaving. This form is
    ''' then hidden, which keeps its fields for the next opening, and the Varmepump form on
    ''' energibehov10B is shown in front.
    ''' </summary>
    Private Sub BeraknaAterga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeraknaAterga.Click
        BeraknaBH_Update()
        BeraknaBH_Update()
        Me.Hide()
        energibehov10B.Varmepump.Show()
        energibehov10B.Varmepump.BringToFront()

    End Sub

    ''' <summary>
    ''' This returns without running BeraknaBH_Update, so the results are not passed on.
    ''' </summary>
    Private Sub BeraknaUtanAterga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeraknaUtanAterga.Click
        Me.Hide()
        energibehov10B.Varmepump.Show()
        energibehov10B.Varmepump.BringToFront()
    End Sub

    ''' <summary>
    ''' Loads a fixed set of hole, pipe, ground, fluid, time and monthly energy values and
    ''' recalculates. It sets fields only, not the matching boxes or lists, so the controls can show
    ''' other values than the ones used.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Each click halves BhDiameter again, while BhRadie is set to a fixed 0.07 whatever the
        ' diameter.
        BhDiameter = BhDiameter / 2
        BhKBRorDim = 0.0354
        BhRadie = 0.07
        BhKBAvstRor = 0.059
        BhVarmeledMark = 3.5
        ' 30.5 × 24 × 60 × 60 = 2,635,200.
        BhTid = 30.5 * 24 * 60 * 60

        BhKBKinVis = 7.91 / 1000000.0
        BhKBDensitet = 960
        BhKBPrandtls = 59
        BhKBCp = 4250
        BhKBVled = 0.44

        ' Twelve monthly values fill indexes 0 to 11 and replace whatever VPQ2energiM held before.
        VPQ2energiM(0) = 1.952
        VPQ2energiM(1) = 1.876
        VPQ2energiM(2) = 1.628
        VPQ2energiM(3) = 1.347
        VPQ2energiM(4) = 0.969
        VPQ2energiM(5) = 0.278
        VPQ2energiM(6) = 0.278
        VPQ2energiM(7) = 0.278
        VPQ2energiM(8) = 0.937
        VPQ2energiM(9) = 1.217
        VPQ2energiM(10) = 1.541
        VPQ2energiM(11) = 1.833

        ' The total is reset before summing, so repeated clicks do not accumulate. The twelve
        ' values sum to 14.134.
        VPQ2energiAr = 0
        Dim i As Integer
        ' The loop counter runs 1 to 12 and reads index i − 1, so it covers indexes 0 to 11.
        For i = 1 To 12
            VPQ2energiAr = VPQ2energiAr + VPQ2energiM(i - 1)
        Next

        KBTryckfall()

        BhBerakning()

    End Sub

    ''' <summary>
    ''' BhTid is a multiple of BhSekManad: 1, 12, 24, 36, 48, 108, 168, 228, 288 and 252 for indexes
    ''' 0 to 9. Index 9 is below index 8, and any other index keeps the previous BhTid.
    ''' </summary>
    Private Sub BhTidCBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BhTidCBox.SelectedIndexChanged
        If BhTidCBox.SelectedIndex = 0 Then
            BhTid = BhSekManad * 1
        End If
        If BhTidCBox.SelectedIndex = 1 Then
            BhTid = BhSekManad * 12
        End If
        If BhTidCBox.SelectedIndex = 2 Then
            BhTid = BhSekManad * 24
        End If
        If BhTidCBox.SelectedIndex = 3 Then
            BhTid = BhSekManad * 36
        End If
        If BhTidCBox.SelectedIndex = 4 Then
            BhTid = BhSekManad * 48
        End If
        If BhTidCBox.SelectedIndex = 5 Then
            BhTid = BhSekManad * 108
        End If
        If BhTidCBox.SelectedIndex = 6 Then
            BhTid = BhSekManad * 168
        End If
        If BhTidCBox.SelectedIndex = 7 Then
            BhTid = BhSekManad * 228
        End If
        If BhTidCBox.SelectedIndex = 8 Then
            BhTid = BhSekManad * 288
        End If
        If BhTidCBox.SelectedIndex = 9 Then
            BhTid = BhSekManad * 252
        End If

        BhBerakning()

    End Sub

    ''' <summary>
    ''' Enter moves on to the time list.
    ''' </summary>
    Private Sub BhKBPumpVerknTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BhKBPumpVerknTxt.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)
        If keyAscii = Keys.Enter Then
            keyAscii = 0
            BhTidCBox.Focus()
        End If

        If keyAscii = 46 Then
            keyAscii = 44
        End If

        If (keyAscii > 57 Or ((keyAscii < 44) And (keyAscii <> 0)) And (keyAscii <> Keys.Back) Or keyAscii = 47) Then
            keyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If keyAscii = 45 Then
            keyAscii = 0
        End If
        If keyAscii = 0 Then e.Handled = True
        e.KeyChar = Convert.ToChar(keyAscii)

    End Sub

    Private Sub BhKBPumpVerknTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BhKBPumpVerknTxt.Leave
        If Not IsNumeric(BhKBPumpVerknTxt.Text) Then Exit Sub


        ' A value outside 10 to 85 only warns. Only KBTryckfall reruns here, not BhBerakning.
        If BhKBPumpVerknTxt.Text > 85 Or BhKBPumpVerknTxt.Text < 10 Then
            MessageBox.Show("Kontrollera om värdet är rimlig", "Orimligt värde?",
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If


        ' The efficiency is stored even after a warning, and BhBerakning is not rerun, so other
        ' results keep their earlier values until another input triggers it.
        BhKBPumpVerkn = BhKBPumpVerknTxt.Text
        KBTryckfall()

    End Sub



End Class
