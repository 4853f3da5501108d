' Lets the user enter and review their own monthly values on the heat pump form, and fills the
' separate table form. Each Q2 text box works in three steps. Enter selects its contents, KeyPress
' filters keystrokes and moves focus on Return, and Leave writes the value into the matching
' energimodul array or puts back the stored value. The refrigerant and temperature option handlers
' store a choice and call a recalculation routine. They skip that work while the designer code is
' still setting initial states. VPTabellData copies monthly arrays to VPtabell and computes yearly
' averages.
#Region "Imports statements"
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports Artinsoft.VB6.Utils
#End Region
Partial Class Varmepump
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
    ''' <summary>
    ''' Home followed by Shift+End selects the whole text, so the first digit typed replaces the old
    ''' value instead of being added to it.
    ''' </summary>
    Private Sub Q2M5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M5Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Keystroke filter for this box; the other Q2 boxes below use the same filter and differ only
    ''' in which box gets focus on Return.
    ''' </summary>
    Private Sub Q2M5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M5Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Return is turned into code 0, which later marks the key as handled, so it moves focus
        ' without a warning and is never inserted into the text.
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M6Txt.Focus()
        End If
        ' A typed period becomes a comma, so either key gives the comma that this form uses as the
        ' decimal separator.
        If KeyAscii = 46 Then KeyAscii = 44
        ' And binds tighter than Or, so this rejects codes above 57, codes below 44 except
        ' backspace (8), and the slash (47). What passes is backspace, comma (44), minus (45) and
        ' the digits 48 to 57. For example, a letter "a" (97) gets the warning, while "7" (55)
        ' passes.
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' Minus gets through the check above but is dropped here without a message, so negative
        ' values cannot be typed.
        If KeyAscii = 45 Then KeyAscii = 0
        ' Handled stops the TextBox from inserting the character, and the KeyChar below is then
        ' ChrW(0) for every rejected key.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' Leave also fires when Return moves focus, so pressing Return commits the value just like
    ''' tabbing away.
    ''' </summary>
    Private Sub Q2M5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M5Txt.Leave
        ' Text box number N maps to array index N minus 1, so Q2M5Txt writes Q2M(4).
        If EgnaOpt.Checked = True And IsNumeric(Q2M5Txt.Text) Then
            ' Empty text or a lone comma, which the KeyPress filter lets through, is not numeric
            ' and goes to the Else branch, so CDbl never sees it.
            energimodul.Q2M(4) = CDbl(Q2M5Txt.Text)
            ' The flag is set only when a typed value is accepted; the Else branch never clears
            ' it.
            energimodul.EgnavardenFlagga = True
        Else
            ' The box is reset from the stored value when EgnaOpt is off or the text is not
            ' numeric, so typed text is discarded. The "0.0#" format shows one or two decimals, so
            ' 3.456 appears as 3.46 and 3 as 3.0.
            Q2M5Txt.Text = StringsHelper.Format(energimodul.Q2M(4), "# ##0.0#")
        End If
    End Sub
    Private Sub Q2M6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M6Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Return moves focus on to Q2M7Txt; the filter itself matches the one in Q2M5Txt_KeyPress.
    ''' </summary>
    Private Sub Q2M6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M6Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M7Txt.Focus()
        End If

        If KeyAscii = 46 Then KeyAscii = 44
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' Stores into Q2M(5); apart from the index and the box, this is the same store-or-revert logic
    ''' as Q2M5Txt_Leave.
    ''' </summary>
    Private Sub Q2M6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M6Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(Q2M6Txt.Text) Then
            energimodul.Q2M(5) = CDbl(Q2M6Txt.Text)
            energimodul.EgnavardenFlagga = True
        Else
            Q2M6Txt.Text = StringsHelper.Format(energimodul.Q2M(5), "# ##0.0#")
        End If
    End Sub
    Private Sub Q2M7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M7Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Return moves on to Q2M8Txt.
    ''' </summary>
    Private Sub Q2M7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M7Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M8Txt.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' Q2M7Txt maps to Q2M(6).
    ''' </summary>
    Private Sub Q2M7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M7Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(Q2M7Txt.Text) Then
            energimodul.Q2M(6) = CDbl(Q2M7Txt.Text)
            energimodul.EgnavardenFlagga = True
        Else
            Q2M7Txt.Text = StringsHelper.Format(energimodul.Q2M(6), "# ##0.0#")
        End If
    End Sub
    Private Sub Q2M8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M8Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Return moves on to Q2M9Txt.
    ''' </summary>
    Private Sub Q2M8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M8Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M9Txt.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' Q2M8Txt maps to Q2M(7).
    ''' </summary>
    Private Sub Q2M8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M8Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(Q2M8Txt.Text) Then
            energimodul.Q2M(7) = CDbl(Q2M8Txt.Text)
            energimodul.EgnavardenFlagga = True
        Else
            Q2M8Txt.Text = StringsHelper.Format(energimodul.Q2M(7), "# ##0.0#")
        End If
    End Sub
    Private Sub Q2M9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M9Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Return moves on to Q2M10Txt, so the boxes form a focus chain in month order.
    ''' </summary>
    Private Sub Q2M9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2M9Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M10Txt.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' Q2M9Txt maps to Q2M(8).
    ''' </summary>
    Private Sub Q2M9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2M9Txt.Leave
        If EgnaOpt.Checked = True And IsNumeric(Q2M9Txt.Text) Then
            energimodul.Q2M(8) = CDbl(Q2M9Txt.Text)
            energimodul.EgnavardenFlagga = True
        Else
            Q2M9Txt.Text = StringsHelper.Format(energimodul.Q2M(8), "# ##0.0#")
        End If
    End Sub
    ''' <summary>
    ''' Same select-all-on-entry behaviour as the monthly boxes.
    ''' </summary>
    Private Sub Q2VVTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2VVTxt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Return from the yearly box jumps to Q2M1Txt, the start of the monthly chain.
    ''' </summary>
    Private Sub Q2VVTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Q2VVTxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Q2M1Txt.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If KeyAscii = 45 Then KeyAscii = 0
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    ''' <summary>
    ''' A single yearly figure is spread over all twelve months, and is also kept as the yearly
    ''' value Q2Ar.
    ''' </summary>
    Private Sub Q2VVTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2VVTxt.Leave
        Dim i As Integer
        If EgnaOpt.Checked = True And IsNumeric(Q2VVTxt.Text) Then
            ' The loop runs over months 1 to 12 and writes indexes 0 to 11. Entering 3,5 sets
            ' Q2VVM(0) through Q2VVM(11) all to 3.5.
            For i = 1 To 12
                energimodul.Q2VVM(i - 1) = CDbl(Q2VVTxt.Text)
            Next i
            ' Q2Ar gets the same value, not a sum of the months, so 3,5 gives Q2Ar = 3.5.
            energimodul.Q2Ar = CDbl(Q2VVTxt.Text)
            energimodul.EgnavardenFlagga = True
        Else
            ' On revert the box shows Q2Ar, not any single entry of Q2VVM.
            Q2VVTxt.Text = StringsHelper.Format(energimodul.Q2Ar, "# ##0.0#")
        End If
    End Sub
    ''' <summary>
    ''' Each refrigerant option stores its own code in VPRTyp before calling VPKorr, so VPKorr runs
    ''' after the new code is in place. The codes are R134 1, R404 3, R407 4, R22 5 and R410A 6.
    ''' </summary>
    Private Sub R134Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R134Opt.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set, so
        ' only the newly checked button acts. With Option Strict Off, Checked is read from the
        ' Object sender by late binding.
        If eventSender.Checked Then
            ' While the designer code sets the initial Checked state, the handler exits so that no
            ' code is stored and VPKorr does not run.
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            energimodul.VPRTyp = 1
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Code 5, with the same guard and call order as the R134 handler.
    ''' </summary>
    Private Sub R22Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R22Opt.CheckedChanged
        If eventSender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            energimodul.VPRTyp = 5
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Code 3.
    ''' </summary>
    Private Sub R404Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R404Opt.CheckedChanged
        If eventSender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            energimodul.VPRTyp = 3
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Code 4.
    ''' </summary>
    Private Sub R407Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R407Opt.CheckedChanged
        If eventSender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            energimodul.VPRTyp = 4
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Code 6; only the parameter names differ from the other refrigerant handlers.
    ''' </summary>
    Private Sub R410AOpt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles R410AOpt.CheckedChanged
        If sender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            energimodul.VPRTyp = 6
            VPKorr()
        End If
    End Sub
    ''' <summary>
    ''' Fills VPtabell with twelve monthly values from each of six energimodul arrays, then computes
    ''' and stores yearly averages for five of them. The average fields are written back into
    ''' energimodul, so calling this also updates them for any other code that reads them.
    ''' </summary>
    Public Sub VPTabellData()
        ' The table uses "0.0", which always rounds to one decimal, unlike the input boxes'
        ' "0.0#".
        VPtabell.DriftT1M1Txt.Text = StringsHelper.Format(energimodul.DriftT1(0), "# ##0.0")
        VPtabell.DriftT1M2Txt.Text = StringsHelper.Format(energimodul.DriftT1(1), "# ##0.0")
        VPtabell.DriftT1M3Txt.Text = StringsHelper.Format(energimodul.DriftT1(2), "# ##0.0")
        VPtabell.DriftT1M4Txt.Text = StringsHelper.Format(energimodul.DriftT1(3), "# ##0.0")
        VPtabell.DriftT1M5Txt.Text = StringsHelper.Format(energimodul.DriftT1(4), "# ##0.0")
        VPtabell.DriftT1M6Txt.Text = StringsHelper.Format(energimodul.DriftT1(5), "# ##0.0")
        VPtabell.DriftT1M7Txt.Text = StringsHelper.Format(energimodul.DriftT1(6), "# ##0.0")
        VPtabell.DriftT1M8Txt.Text = StringsHelper.Format(energimodul.DriftT1(7), "# ##0.0")
        VPtabell.DriftT1M9Txt.Text = StringsHelper.Format(energimodul.DriftT1(8), "# ##0.0")
        VPtabell.DriftT1M10Txt.Text = StringsHelper.Format(energimodul.DriftT1(9), "# ##0.0")
        VPtabell.DriftT1M11Txt.Text = StringsHelper.Format(energimodul.DriftT1(10), "# ##0.0")
        VPtabell.DriftT1M12Txt.Text = StringsHelper.Format(energimodul.DriftT1(11), "# ##0.0")
        VPtabell.DriftT2M1Txt.Text = StringsHelper.Format(energimodul.DriftT2(0), "# ##0.0")
        VPtabell.DriftT2M2Txt.Text = StringsHelper.Format(energimodul.DriftT2(1), "# ##0.0")
        VPtabell.DriftT2M3Txt.Text = StringsHelper.Format(energimodul.DriftT2(2), "# ##0.0")
        VPtabell.DriftT2M4Txt.Text = StringsHelper.Format(energimodul.DriftT2(3), "# ##0.0")
        VPtabell.DriftT2M5Txt.Text = StringsHelper.Format(energimodul.DriftT2(4), "# ##0.0")
        VPtabell.DriftT2M6Txt.Text = StringsHelper.Format(energimodul.DriftT2(5), "# ##0.0")
        VPtabell.DriftT2M7Txt.Text = StringsHelper.Format(energimodul.DriftT2(6), "# ##0.0")
        VPtabell.DriftT2M8Txt.Text = StringsHelper.Format(energimodul.DriftT2(7), "# ##0.0")
        VPtabell.DriftT2M9Txt.Text = StringsHelper.Format(energimodul.DriftT2(8), "# ##0.0")
        VPtabell.DriftT2M10Txt.Text = StringsHelper.Format(energimodul.DriftT2(9), "# ##0.0")
        VPtabell.DriftT2M11Txt.Text = StringsHelper.Format(energimodul.DriftT2(10), "# ##0.0")
        VPtabell.DriftT2M12Txt.Text = StringsHelper.Format(energimodul.DriftT2(11), "# ##0.0")

        ' The flow and return temperature rows fill the same way, index 0 to box M1 through index
        ' 11 to box M12.
        VPtabell.FramledningM1Txt.Text = StringsHelper.Format(energimodul.FramledningM(0), "# ##0.0")
        VPtabell.FramledningM2Txt.Text = StringsHelper.Format(energimodul.FramledningM(1), "# ##0.0")
        VPtabell.FramledningM3Txt.Text = StringsHelper.Format(energimodul.FramledningM(2), "# ##0.0")
        VPtabell.FramledningM4Txt.Text = StringsHelper.Format(energimodul.FramledningM(3), "# ##0.0")
        VPtabell.FramledningM5Txt.Text = StringsHelper.Format(energimodul.FramledningM(4), "# ##0.0")
        VPtabell.FramledningM6Txt.Text = StringsHelper.Format(energimodul.FramledningM(5), "# ##0.0")
        VPtabell.FramledningM7Txt.Text = StringsHelper.Format(energimodul.FramledningM(6), "# ##0.0")
        VPtabell.FramledningM8Txt.Text = StringsHelper.Format(energimodul.FramledningM(7), "# ##0.0")
        VPtabell.FramledningM9Txt.Text = StringsHelper.Format(energimodul.FramledningM(8), "# ##0.0")
        VPtabell.FramledningM10Txt.Text = StringsHelper.Format(energimodul.FramledningM(9), "# ##0.0")
        VPtabell.FramledningM11Txt.Text = StringsHelper.Format(energimodul.FramledningM(10), "# ##0.0")
        VPtabell.FramledningM12Txt.Text = StringsHelper.Format(energimodul.FramledningM(11), "# ##0.0")
        VPtabell.ReturM1Txt.Text = StringsHelper.Format(energimodul.ReturM(0), "# ##0.0")
        VPtabell.ReturM2Txt.Text = StringsHelper.Format(energimodul.ReturM(1), "# ##0.0")
        VPtabell.ReturM3Txt.Text = StringsHelper.Format(energimodul.ReturM(2), "# ##0.0")
        VPtabell.ReturM4Txt.Text = StringsHelper.Format(energimodul.ReturM(3), "# ##0.0")
        VPtabell.ReturM5Txt.Text = StringsHelper.Format(energimodul.ReturM(4), "# ##0.0")
        VPtabell.ReturM6Txt.Text = StringsHelper.Format(energimodul.ReturM(5), "# ##0.0")
        VPtabell.ReturM7Txt.Text = StringsHelper.Format(energimodul.ReturM(6), "# ##0.0")
        VPtabell.ReturM8Txt.Text = StringsHelper.Format(energimodul.ReturM(7), "# ##0.0")
        VPtabell.ReturM9Txt.Text = StringsHelper.Format(energimodul.ReturM(8), "# ##0.0")
        VPtabell.ReturM10Txt.Text = StringsHelper.Format(energimodul.ReturM(9), "# ##0.0")
        VPtabell.ReturM11Txt.Text = StringsHelper.Format(energimodul.ReturM(10), "# ##0.0")
        VPtabell.ReturM12Txt.Text = StringsHelper.Format(energimodul.ReturM(11), "# ##0.0")
        ' The monthly mean outdoor temperatures are shown here, but unlike the other rows they are
        ' not averaged below.
        VPtabell.MedelutetempM1Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(0), "# ##0.0")
        VPtabell.MedelutetempM2Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(1), "# ##0.0")
        VPtabell.MedelutetempM3Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(2), "# ##0.0")
        VPtabell.MedelutetempM4Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(3), "# ##0.0")
        VPtabell.MedelutetempM5Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(4), "# ##0.0")
        VPtabell.MedelutetempM6Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(5), "# ##0.0")
        VPtabell.MedelutetempM7Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(6), "# ##0.0")
        VPtabell.MedelutetempM8Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(7), "# ##0.0")
        VPtabell.MedelutetempM9Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(8), "# ##0.0")
        VPtabell.MedelutetempM10Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(9), "# ##0.0")
        VPtabell.MedelutetempM11Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(10), "# ##0.0")
        VPtabell.MedelutetempM12Txt.Text = StringsHelper.Format(energimodul.Medelutetemp(11), "# ##0.0")
        ' VPVBUt is the last of the six monthly rows and is averaged below like the others.
        VPtabell.VPVBUtM1Txt.Text = StringsHelper.Format(energimodul.VPVBUt(0), "# ##0.0")
        VPtabell.VPVBUtM2Txt.Text = StringsHelper.Format(energimodul.VPVBUt(1), "# ##0.0")
        VPtabell.VPVBUtM3Txt.Text = StringsHelper.Format(energimodul.VPVBUt(2), "# ##0.0")
        VPtabell.VPVBUtM4Txt.Text = StringsHelper.Format(energimodul.VPVBUt(3), "# ##0.0")
        VPtabell.VPVBUtM5Txt.Text = StringsHelper.Format(energimodul.VPVBUt(4), "# ##0.0")
        VPtabell.VPVBUtM6Txt.Text = StringsHelper.Format(energimodul.VPVBUt(5), "# ##0.0")
        VPtabell.VPVBUtM7Txt.Text = StringsHelper.Format(energimodul.VPVBUt(6), "# ##0.0")
        VPtabell.VPVBUtM8Txt.Text = StringsHelper.Format(energimodul.VPVBUt(7), "# ##0.0")
        VPtabell.VPVBUtM9Txt.Text = StringsHelper.Format(energimodul.VPVBUt(8), "# ##0.0")
        VPtabell.VPVBUtM10Txt.Text = StringsHelper.Format(energimodul.VPVBUt(9), "# ##0.0")
        VPtabell.VPVBUtM11Txt.Text = StringsHelper.Format(energimodul.VPVBUt(10), "# ##0.0")
        VPtabell.VPVBUtM12Txt.Text = StringsHelper.Format(energimodul.VPVBUt(11), "# ##0.0")

        ' Each average is reset to zero before summing, so repeated calls do not add onto the
        ' previous result.
        energimodul.DriftT1Medel = 0
        Dim i As Integer
        For i = 1 To 12
            energimodul.DriftT1Medel = energimodul.DriftT1(i - 1) + energimodul.DriftT1Medel
        Next i
        ' Plain mean over twelve months. For example, monthly values summing to 60 give
        ' DriftT1Medel = 5.0, shown as "5.0".
        energimodul.DriftT1Medel = energimodul.DriftT1Medel / 12
        VPtabell.DriftT1MTotTxt.Text = StringsHelper.Format(energimodul.DriftT1Medel, "# ##0.0")
        ' Same reset, sum over indexes 0 to 11, and divide by 12 for each remaining row.
        energimodul.DriftT2Medel = 0
        For i = 1 To 12
            energimodul.DriftT2Medel = energimodul.DriftT2(i - 1) + energimodul.DriftT2Medel
        Next i
        energimodul.DriftT2Medel = energimodul.DriftT2Medel / 12
        VPtabell.DriftT2MTotTxt.Text = StringsHelper.Format(energimodul.DriftT2Medel, "# ##0.0")
        energimodul.FramledningMMedel = 0
        For i = 1 To 12
            energimodul.FramledningMMedel = energimodul.FramledningM(i - 1) + energimodul.FramledningMMedel
        Next i
        energimodul.FramledningMMedel = energimodul.FramledningMMedel / 12
        VPtabell.FramledningMTotTxt.Text = StringsHelper.Format(energimodul.FramledningMMedel, "# ##0.0")
        energimodul.ReturMMedel = 0
        For i = 1 To 12
            energimodul.ReturMMedel = energimodul.ReturM(i - 1) + energimodul.ReturMMedel
        Next i
        energimodul.ReturMMedel = energimodul.ReturMMedel / 12
        VPtabell.ReturMTotTxt.Text = StringsHelper.Format(energimodul.ReturMMedel, "# ##0.0")
        energimodul.VPVBUtMedel = 0
        For i = 1 To 12
            energimodul.VPVBUtMedel = energimodul.VPVBUt(i - 1) + energimodul.VPVBUtMedel
        Next i
        energimodul.VPVBUtMedel = energimodul.VPVBUtMedel / 12
        VPtabell.VPVBUtMTotTxt.Text = StringsHelper.Format(energimodul.VPVBUtMedel, "# ##0.0")
        ' The yearly outdoor temperature is read from row 1 of klimatdata at column Ort minus 1,
        ' so Ort is 1-based here. With Ort = 3 the value comes from klimatdata(1, 2).
        VPtabell.MedelutetempTotTxt.Text = StringsHelper.Format(energimodul.klimatdata(1, energimodul.Ort - 1), "# ##0.0")
    End Sub
    ''' <summary>
    ''' Choosing this temperature option hides FramlFastTxt and calls Prestanda, after the same
    ''' initialization guard as the refrigerant handlers.
    ''' </summary>
    Private Sub R5545Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R5545Opt.CheckedChanged
        If eventSender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            FramlFastTxt.Visible = False
            Prestanda()
        End If
    End Sub
    ''' <summary>
    ''' Same as R5545Opt; both options hide FramlFastTxt before Prestanda runs.
    ''' </summary>
    Private Sub R6040Opt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R6040Opt.CheckedChanged
        If eventSender.Checked Then
            If Me.isInitializingComponent Then
                Exit Sub
            End If
            FramlFastTxt.Visible = False
            Prestanda()
        End If
    End Sub
End Class
