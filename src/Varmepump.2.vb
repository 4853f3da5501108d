' A form for one calculation step: the user either lets the program fill a table of values or
' types their own, and the operating point is shown in a label. Choosing automatic calculation
' runs IndataKompr1 and then Prestanda, and builds the label text from values read after those
' calls return. Every table text box follows the same cycle: Enter selects its whole text,
' KeyPress filters keys and moves focus on Enter, and Leave writes the value into a shared array
' (COPM, EM or COPVVM) or restores the stored value. A value stored by a Leave handler sets
' EgnavardenFlagga, and BerOpt_CheckedChanged checks that flag before replacing the table with
' calculated values.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Artinsoft.VB6.Gui
Imports Artinsoft.VB6.Utils
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Varmepump
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the form becomes active. It records the form as the active one and counts
    ''' activations in the shared Forstagangen counter.
    ''' </summary>
    Private Sub Varmepump_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Assigns only when the active form changes, so activating the same form again leaves the
        ' helper's reference as it is.
        If ActivateHelper.myActiveForm IsNot eventSender Then
            ActivateHelper.myActiveForm = eventSender
        End If

        ' This handler only ever increments the counter, so the wait dialog below is triggered by
        ' the activation that brings it to exactly 2. With a counter starting at 0, that is the
        ' second activation, and later activations skip it.
        Forstagangen = Forstagangen + 1
        ' Uses an equality test rather than >= so that the modal dialog opens once and not on
        ' every later activation.
        If Forstagangen = 2 Then
            '-----------------beräkna energianvändning (ger felmeddelande i Visual Basic express 2010 om användaren klickar på VD-label, ärvd-inställning)----------------------------------------------
            BeraknaVanta.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Switches the table to calculated values. CheckedChanged also fires for the radio button that
    ''' becomes unchecked, so the Checked test keeps the work to the button that was just selected.
    ''' </summary>
    Private Sub BerOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BerOpt.CheckedChanged
        ' eventSender is late-bound here (Option Strict Off), so Checked is resolved at run time
        ' on the radio button that raised the event.
        If eventSender.Checked Then
            ' Designer initialization can set Checked before the shared data exists, so nothing is
            ' calculated while the form is still being built.
            If isInitializingComponent Then Exit Sub
            Dim Button As System.Windows.Forms.DialogResult
     
            ' The flag is True only after some Leave handler has stored a typed value. In that
            ' case the user is asked before the typed values are overwritten.
            If EgnavardenFlagga = True Then
                Button = MessageBox.Show("Alla värden i tabellen kommer ersättas. Vill du fortsätta?", "Beräkna automatiskt.", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                ' Yes recalculates and clears the flag. No takes the Else branch and switches back
                ' to own values.
                If Button = Windows.Forms.DialogResult.Yes Then

                    'Nollställer flaggorna för de olika enegianvändningar: räknat eller egna värden
                    IndataKompr1()

                    ' The label text below reads VPQ1, VPQ2, VPE, VPCOP, Forangning and
                    ' Kondensering after this call returns, so the call has to come first. The
                    ' text has four lines: Q1 and Q2, E and COP, evaporation, condensation.
                    Prestanda()
                    'Visa driftpunkt 
                    VisaDriftpunkt = "Q1 = " & StringsHelper.Format(VPQ1, "# ##0.0#") & " kW   "
                    VisaDriftpunkt = VisaDriftpunkt & "Q2 = " & StringsHelper.Format(VPQ2, "# ##0.0#") & " kW" & Microsoft.VisualBasic.Chr(10).ToString
                    VisaDriftpunkt = VisaDriftpunkt & "E = " & StringsHelper.Format(VPE, "# ##0.0#") & " kW   "
                    VisaDriftpunkt = VisaDriftpunkt & "COP = " & StringsHelper.Format(VPCOP, "# ##0.0#") & " kW" & Microsoft.VisualBasic.Chr(10).ToString
                    VisaDriftpunkt = VisaDriftpunkt & "Förångning = " & Forangning & " " & "°C" & " "
                    VisaDriftpunkt = VisaDriftpunkt & Microsoft.VisualBasic.Chr(10).ToString & "Kondensering = " & Kondensering & " " & "°C" & " "
                    VisaDriftpunktLabel.Text = VisaDriftpunkt 'Skriv ut driftpunkt i formuläret
                    ' The table now holds calculated values again, so a later switch to this
                    ' option recalculates without asking.
                    EgnavardenFlagga = False

                Else
                    ' Checking EgnaOpt unchecks BerOpt and raises EgnaOpt_CheckedChanged. That
                    ' handler runs IndataKompr1 and blanks the operating-point label, so the typed
                    ' values are kept.
                    EgnaOpt.Checked = True
                End If
            Else
                ' With no typed values to lose, the calculation runs at once. This branch builds
                ' the same four-line label text as the Yes branch but leaves the flag unchanged.
                IndataKompr1()
                Prestanda()
                'Visa driftpunkt 
                VisaDriftpunkt = "Q1 = " & StringsHelper.Format(VPQ1, "# ##0.0#") & " kW   "
                VisaDriftpunkt = VisaDriftpunkt & "Q2 = " & StringsHelper.Format(VPQ2, "# ##0.0#") & " kW" & Microsoft.VisualBasic.Chr(10).ToString
                VisaDriftpunkt = VisaDriftpunkt & "E = " & StringsHelper.Format(VPE, "# ##0.0#") & " kW   "
                VisaDriftpunkt = VisaDriftpunkt & "COP = " & StringsHelper.Format(VPCOP, "# ##0.0#") & " kW" & Microsoft.VisualBasic.Chr(10).ToString
                VisaDriftpunkt = VisaDriftpunkt & "Förångning = " & Forangning & " " & "°C" & " "
                VisaDriftpunkt = VisaDriftpunkt & Microsoft.VisualBasic.Chr(10).ToString & "Kondensering = " & Kondensering & " " & "°C" & " "
                VisaDriftpunktLabel.Text = VisaDriftpunkt 'Skriv ut driftpunkt i formuläret
            End If

        End If

    End Sub

    ''' <summary>
    ''' Hides this form rather than closing it, so its field values and shared state survive, and
    ''' brings the intro form to the front.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Hide()
        VarmepumpIntro.Show()
        VarmepumpIntro.BringToFront()
    End Sub

    ''' <summary>
    ''' Prints the form. Prestanda runs first so the printed table reflects a fresh calculation.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Prestanda()
        FormHelper.PrintForm(Me)
    End Sub

    ''' <summary>
    ''' Sends Home and then Shift+End, which selects the whole text so the first key typed replaces
    ''' the old value.
    ''' </summary>
    Private Sub COPM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM10Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Filters keystrokes for the first COP box in this group. After filtering, only digits, comma
    ''' and backspace reach the box, and Enter moves focus to COPM11Txt.
    ''' </summary>
    Private Sub COPM10Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM10Txt.KeyPress
        ' Works on the character code so that a code of 0 can mark a key as rejected. Every later
        ' test checks for 0.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        ' Enter (13) is swallowed and moves focus along the fixed order COPVVTxt, COPM1Txt to
        ' COPM12Txt, then TidReduM1Txt.
        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM11Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            ' A point (46) is turned into a comma (44), so both keys give the same decimal mark.
            KeyAscii = 44
        End If
        ' And binds tighter than Or, so this rejects codes above 57, codes below 44 other than
        ' backspace (8), and slash (47). Example: "a" (97) is above 57, so it is rejected with a
        ' message, while "5" (53) passes. The <> 0 test keeps an Enter already cleared above from
        ' showing the message.
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        ' Minus (45) passes the test above, so it is dropped here without a message. Negative
        ' values cannot be typed.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        ' Handled keeps a rejected key out of the box, even though KeyChar is still set to
        ' character 0 below.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        ' Writes back the possibly converted character, which is how a typed point appears as a
        ' comma.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores the value only when own values are selected and the text is numeric. The box number
    ''' minus one gives the array index, so COPM10Txt writes COPM(9).
    ''' </summary>
    Private Sub COPM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM10Txt.Leave
        ' CDbl parses with the current culture, so the comma inserted by KeyPress is read as a
        ' decimal mark only where the culture uses it as one.
        If EgnaOpt.Checked = True And IsNumeric(COPM10Txt.Text) Then
            COPM(9) = CDbl(COPM10Txt.Text)
            ' Marks that the table holds a typed value, which makes BerOpt_CheckedChanged ask
            ' before recalculating.
            EgnavardenFlagga = True
        Else
            ' Otherwise the edit is discarded and the stored value is shown again. This also
            ' reformats the box when automatic calculation is selected, so typing has no lasting
            ' effect in that mode.
            COPM10Txt.Text = StringsHelper.Format(COPM(9), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM11Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as COPM10Txt. Enter continues to COPM12Txt.
    ''' </summary>
    Private Sub COPM11Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM11Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM12Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores into COPM(10) under the same rule as the other COP boxes. Non-numeric or blank text,
    ''' or automatic mode, restores COPM(10).
    ''' </summary>
    Private Sub COPM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM11Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM11Txt.Text) Then
            COPM(10) = CDbl(COPM11Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM11Txt.Text = StringsHelper.Format(COPM(10), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM12Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' The last COP box in the group. Enter leaves the group and moves to TidReduM1Txt.
    ''' </summary>
    Private Sub COPM12Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM12Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            TidReduM1Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(11), the last of the twelve entries indexed 0 to 11.
    ''' </summary>
    Private Sub COPM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM12Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM12Txt.Text) Then
            COPM(11) = CDbl(COPM12Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM12Txt.Text = StringsHelper.Format(COPM(11), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM1Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' First box of the table after COPVVTxt. Enter moves to COPM2Txt.
    ''' </summary>
    Private Sub COPM1Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM1Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM2Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(0). Like every Leave handler, it never clears EgnavardenFlagga, which only
    ''' BerOpt_CheckedChanged resets.
    ''' </summary>
    Private Sub COPM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM1Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM1Txt.Text) Then
            COPM(0) = CDbl(COPM1Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM1Txt.Text = StringsHelper.Format(COPM(0), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM2Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM3Txt. The key filter is the same as in the other boxes.
    ''' </summary>
    Private Sub COPM2Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM2Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM3Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(1) when the text is numeric in own-values mode, otherwise restores it.
    ''' </summary>
    Private Sub COPM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM2Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM2Txt.Text) Then
            COPM(1) = CDbl(COPM2Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM2Txt.Text = StringsHelper.Format(COPM(1), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM3Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM4Txt.
    ''' </summary>
    Private Sub COPM3Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM3Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM4Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(2) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM3Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM3Txt.Text) Then
            COPM(2) = CDbl(COPM3Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM3Txt.Text = StringsHelper.Format(COPM(2), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM4Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM5Txt.
    ''' </summary>
    Private Sub COPM4Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM4Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM5Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(3) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM4Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM4Txt.Text) Then
            COPM(3) = CDbl(COPM4Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM4Txt.Text = StringsHelper.Format(COPM(3), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM5Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM6Txt.
    ''' </summary>
    Private Sub COPM5Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM5Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM6Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(4) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM5Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM5Txt.Text) Then
            COPM(4) = CDbl(COPM5Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM5Txt.Text = StringsHelper.Format(COPM(4), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM6Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM7Txt.
    ''' </summary>
    Private Sub COPM6Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM6Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM7Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(5) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM6Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM6Txt.Text) Then
            COPM(5) = CDbl(COPM6Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM6Txt.Text = StringsHelper.Format(COPM(5), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM7Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM8Txt.
    ''' </summary>
    Private Sub COPM7Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM7Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM8Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(6) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM7Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM7Txt.Text) Then
            COPM(6) = CDbl(COPM7Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM7Txt.Text = StringsHelper.Format(COPM(6), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM8Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM9Txt.
    ''' </summary>
    Private Sub COPM8Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM8Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM9Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(7) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM8Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM8Txt.Text) Then
            COPM(7) = CDbl(COPM8Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM8Txt.Text = StringsHelper.Format(COPM(7), "# ##0.0#")
        End If
    End Sub

    Private Sub COPM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM9Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Enter moves to COPM10Txt, continuing the chain in box-number order.
    ''' </summary>
    Private Sub COPM9Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPM9Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM10Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes COPM(8) under the shared Leave rule.
    ''' </summary>
    Private Sub COPM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPM9Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(COPM9Txt.Text) Then
            COPM(8) = CDbl(COPM9Txt.Text)
            EgnavardenFlagga = True
        Else
            COPM9Txt.Text = StringsHelper.Format(COPM(8), "# ##0.0#")
        End If
    End Sub

    Private Sub COPVVTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPVVTxt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Head of the focus chain. Enter moves to COPM1Txt.
    ''' </summary>
    Private Sub COPVVTxt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles COPVVTxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            COPM1Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' One typed value fills all twelve COPVVM entries and COPAr, so they hold equal values after a
    ''' valid entry.
    ''' </summary>
    Private Sub COPVVTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPVVTxt.Leave
        Dim i As Integer
        If EgnaOpt.Checked = True And IsNumeric(COPVVTxt.Text) Then
            ' The loop runs from 1 to 12 and writes index i - 1, covering COPVVM(0) through
            ' COPVVM(11). For example, i = 12 writes COPVVM(11).
            For i = 1 To 12
                COPVVM(i - 1) = CDbl(COPVVTxt.Text)
            Next i
            ' COPAr is the value shown when this box is restored, so it is set together with the
            ' array.
            COPAr = CDbl(COPVVTxt.Text)
            EgnavardenFlagga = True
        Else
            ' Restores from COPAr rather than from the array. If the array entries were later
            ' changed one by one elsewhere, this box shows only COPAr.
            COPVVTxt.Text = StringsHelper.Format(COPAr, "# ##0.0#")
        End If
    End Sub

    ''' <summary>
    ''' Switches to own values. The shared setup is rerun and the operating-point label is blanked,
    ''' because it no longer matches the table once values can be typed.
    ''' </summary>
    Private Sub EgnaOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EgnaOpt.CheckedChanged
        ' As with BerOpt, only the newly selected button acts, and this handler is also reached
        ' when BerOpt_CheckedChanged sets Checked after a No answer.
        If eventSender.Checked Then
            ' Skips the work during designer initialization. EgnavardenFlagga is not set here, so
            ' it becomes True only after a Leave handler stores a value.
            If isInitializingComponent Then Exit Sub
            'Nollställer flaggorna för de olika enegianvändningar: räknat eller egna värden
            IndataKompr1()
            'VD-Visning rensas vid klick på egna värden
            VisaDriftpunktLabel.Text = " "
          
        End If

    End Sub

    ''' <summary>
    ''' Selects the whole text on entry, as the COP boxes do.
    ''' </summary>
    Private Sub EM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM10Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Filters keys for the EM table with the same rules as the COP boxes. Enter moves to EM11Txt.
    ''' </summary>
    Private Sub EM10Txt_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EM10Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            EM11Txt.Focus()
        End If
        'Kollar att det är numeriskt tecken med tab:en 
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Writes EM(9) when the text is numeric in own-values mode and sets the flag, so EM edits are
    ''' also protected by the overwrite prompt.
    ''' </summary>
    Private Sub EM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM10Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(EM10Txt.Text) Then
            EM(9) = CDbl(EM10Txt.Text)
            EgnavardenFlagga = True
        Else
            EM10Txt.Text = StringsHelper.Format(EM(9), "# ##0.0#")
        End If
    End Sub

    ''' <summary>
    ''' Same select-all on entry as the other table boxes.
    ''' </summary>
    Private Sub EM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EM11Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub


End Class
