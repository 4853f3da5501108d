' Handles keyboard entry and focus changes for numeric fee boxes on the Energtaxor form: monthly
' demand-charge boxes that feed EffektavgiftFJVM, one demand-charge box that feeds EffektAvgift,
' and monthly high-rate electricity boxes that feed ElHogAvgiftM. Each box has up to three
' handlers. Enter selects the box's whole text. KeyPress lets only digits, comma and backspace
' through and moves focus to a fixed next box on Return. Leave parses the text into the array slot
' or field behind the box, and box Mn always writes index n-1. The single demand-charge box and
' the high-rate boxes also reject values over a limit, restore the stored value, and otherwise
' store the new value and call recalculation routines.
Imports Artinsoft.VB6.Utils

Partial Friend Class Energtaxor
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keystroke filter for the first monthly demand-charge box; every other KeyPress handler here
    ''' repeats it and differs only in the box that Return moves focus to. Each step can set
    ''' KeyAscii to 0, and 0 means the key is swallowed.
    ''' </summary>
    Private Sub EffektavgiftM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM1Txt.KeyPress
        ' Every test below works on this integer code, and the final line writes it back, so any
        ' substitution made along the way reaches the TextBox.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Keys.Return is 13, the same as the carriage-return character code, so the comparison
        ' matches the Enter key. Zeroing it swallows the key, and because the filter below
        ' requires KeyAscii <> 0, pressing Return never shows the digits warning.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM2Txt.Focus()
        End If
        ' A period (46) becomes a comma (44), so either decimal key puts a comma in the box;
        ' typing 2.5 leaves "2,5".
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        ' And binds tighter than Or, so a key is rejected if it is above '9' (57), or below ','
        ' (44) and not backspace (8), or is '/' (47). Only 8, 44, 45 and 48–57 get through. For
        ' example, 'a' (97) fails on > 57 and shows the warning, while backspace (8) passes.
        If (KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 8 Or KeyAscii = 47) And KeyAscii <> 0 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        ' A minus sign (45) gets past the filter but is dropped here without a message, so a
        ' negative value cannot be typed.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        ' Setting Handled stops the TextBox from inserting the character, which covers Return,
        ' rejected keys and the minus sign alike.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' Writing the code back is what turns a typed period into a comma. For swallowed keys this
        ' writes character 0, but Handled is already set, so nothing is inserted.
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Parses the box into slot 0 of EffektavgiftFJVM when focus leaves. There is no upper-limit
    ''' check and no recalculation call here, unlike the EffektAvgiftTxt and ElHogavgift handlers
    ''' further down.
    ''' </summary>
    Private Sub EffektavgiftM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM1Txt.Leave
        EffektavgiftFJVM(0) = StringsHelper.ToDoubleSafe(EffektavgiftM1Txt.Text)
    End Sub

    ''' <summary>
    ''' Home followed by Shift+End selects the box's entire text on entry, so the first digit typed
    ''' replaces the old value instead of being added to it. SendKeys delivers the keys to whichever
    ''' control has focus when they are processed.
    ''' </summary>
    Private Sub EffektavgiftM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM2Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as the first box; Return moves on to the third monthly box.
    ''' </summary>
    Private Sub EffektavgiftM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM2Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM3Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 2 into index 1 of EffektavgiftFJVM, without range checking.
    ''' </summary>
    Private Sub EffektavgiftM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM2Txt.Leave
        EffektavgiftFJVM(1) = StringsHelper.ToDoubleSafe(EffektavgiftM2Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry, the same way as box 2.
    ''' </summary>
    Private Sub EffektavgiftM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM3Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 4.
    ''' </summary>
    Private Sub EffektavgiftM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM3Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM4Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 3 into index 2.
    ''' </summary>
    Private Sub EffektavgiftM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM3Txt.Leave
        EffektavgiftFJVM(2) = StringsHelper.ToDoubleSafe(EffektavgiftM3Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM4Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 5.
    ''' </summary>
    Private Sub EffektavgiftM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM4Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM5Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 4 into index 3.
    ''' </summary>
    Private Sub EffektavgiftM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM4Txt.Leave
        EffektavgiftFJVM(3) = StringsHelper.ToDoubleSafe(EffektavgiftM4Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM5Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 6.
    ''' </summary>
    Private Sub EffektavgiftM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM5Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM6Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 5 into index 4.
    ''' </summary>
    Private Sub EffektavgiftM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM5Txt.Leave
        EffektavgiftFJVM(4) = StringsHelper.ToDoubleSafe(EffektavgiftM5Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM6Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 7.
    ''' </summary>
    Private Sub EffektavgiftM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM6Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM7Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 6 into index 5.
    ''' </summary>
    Private Sub EffektavgiftM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM6Txt.Leave
        EffektavgiftFJVM(5) = StringsHelper.ToDoubleSafe(EffektavgiftM6Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM7Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 8.
    ''' </summary>
    Private Sub EffektavgiftM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM7Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM8Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 7 into index 6.
    ''' </summary>
    Private Sub EffektavgiftM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM7Txt.Leave
        EffektavgiftFJVM(6) = StringsHelper.ToDoubleSafe(EffektavgiftM7Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM8Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 9.
    ''' </summary>
    Private Sub EffektavgiftM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM8Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM9Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 8 into index 7.
    ''' </summary>
    Private Sub EffektavgiftM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM8Txt.Leave
        EffektavgiftFJVM(7) = StringsHelper.ToDoubleSafe(EffektavgiftM8Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry.
    ''' </summary>
    Private Sub EffektavgiftM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM9Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to EffektavgiftM10Txt, continuing the monthly chain.
    ''' </summary>
    Private Sub EffektavgiftM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektavgiftM9Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM10Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Stores box 9 into index 8 of EffektavgiftFJVM.
    ''' </summary>
    Private Sub EffektavgiftM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektavgiftM9Txt.Leave
        EffektavgiftFJVM(8) = StringsHelper.ToDoubleSafe(EffektavgiftM9Txt.Text)
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the single demand-charge box.
    ''' </summary>
    Private Sub EffektAvgiftTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektAvgiftTxt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter, but Return moves to EffektavgiftM1Txt, so this box heads the chain of monthly
    ''' demand-charge boxes.
    ''' </summary>
    Private Sub EffektAvgiftTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EffektAvgiftTxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call EffektavgiftM1Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Accepts at most 1000, because the test is strictly greater than. If 1500 is entered, a
    ''' warning appears and the box reverts to the current EffektAvgift; 1000 is stored. Either way,
    ''' focus still leaves the box.
    ''' </summary>
    Private Sub EffektAvgiftTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektAvgiftTxt.Leave
        If StringsHelper.ToDoubleSafe(EffektAvgiftTxt.Text) > 1000 Then
            ' Msg receives the dialog result, but the dialog offers only OK, so the result carries
            ' no choice; the question icon only flags the value as doubtful.
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Rewrites the box from the unchanged EffektAvgift field so the text and the stored
            ' value match again. The format shows one or two decimal places.
            EffektAvgiftTxt.Text = StringsHelper.Format(EffektAvgift, "# ##0.0#")
        Else
            ' The field is assigned before either call, so both routines run after EffektAvgift
            ' already holds the new value.
            EffektAvgift = StringsHelper.ToDoubleSafe(EffektAvgiftTxt.Text)
            Call EffektAvgiftFJVPrd()
            ' Reaches the Energiberakningar form through its My.Forms default instance, so costs
            ' on that form are refreshed from this form.
            Call My.Forms.Energiberakningar.KostnaderPrd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the tenth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM10Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to the eleventh high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM10Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM11Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Limit of 10, tested as strictly greater, so 10 is stored while 12,5 triggers the warning and
    ''' the box reverts to ElHogAvgiftM(9). Box 10 maps to index 9.
    ''' </summary>
    Private Sub ElHogavgiftM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM10Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM10Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM10Txt.Text = StringsHelper.Format(ElHogAvgiftM(9), "# ##0.0#")
        Else
            ' Stores before Elkost1Prd runs, so the new value is in place when the recalculation
            ' is called. A rejected value leaves the array slot and the recalculation untouched.
            ElHogAvgiftM(9) = StringsHelper.ToDoubleSafe(ElHogavgiftM10Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the eleventh high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM11Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to the twelfth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM11Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM12Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 11 maps to index 10 and reverts to that slot when rejected.
    ''' </summary>
    Private Sub ElHogavgiftM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM11Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM11Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM11Txt.Text = StringsHelper.Format(ElHogAvgiftM(10), "# ##0.0#")
        Else
            ElHogAvgiftM(10) = StringsHelper.ToDoubleSafe(ElHogavgiftM11Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the twelfth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM12Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter, but Return leaves the high-rate set and moves to ElLogavgiftM1Txt, so the last
    ''' month leads into the low-rate boxes.
    ''' </summary>
    Private Sub ElHogavgiftM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM12Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElLogavgiftM1Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 12 maps to index 11, the last month in the array.
    ''' </summary>
    Private Sub ElHogavgiftM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM12Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM12Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM12Txt.Text = StringsHelper.Format(ElHogAvgiftM(11), "# ##0.0#")
        Else
            ElHogAvgiftM(11) = StringsHelper.ToDoubleSafe(ElHogavgiftM12Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the first high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM1Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to the second high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM1Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM2Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 1 maps to index 0. On rejection it reverts to ElHogAvgiftM(0), otherwise
    ''' it stores the value and calls Elkost1Prd.
    ''' </summary>
    Private Sub ElHogavgiftM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM1Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM1Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM1Txt.Text = StringsHelper.Format(ElHogAvgiftM(0), "# ##0.0#")
        Else
            ElHogAvgiftM(0) = StringsHelper.ToDoubleSafe(ElHogavgiftM1Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the second high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM2Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 3.
    ''' </summary>
    Private Sub ElHogavgiftM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM2Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM3Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 2 maps to index 1.
    ''' </summary>
    Private Sub ElHogavgiftM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM2Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM2Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM2Txt.Text = StringsHelper.Format(ElHogAvgiftM(1), "# ##0.0#")
        Else
            ElHogAvgiftM(1) = StringsHelper.ToDoubleSafe(ElHogavgiftM2Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the third high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM3Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 4.
    ''' </summary>
    Private Sub ElHogavgiftM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM3Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM4Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 3 maps to index 2.
    ''' </summary>
    Private Sub ElHogavgiftM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM3Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM3Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM3Txt.Text = StringsHelper.Format(ElHogAvgiftM(2), "# ##0.0#")
        Else
            ElHogAvgiftM(2) = StringsHelper.ToDoubleSafe(ElHogavgiftM3Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the fourth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM4Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 5.
    ''' </summary>
    Private Sub ElHogavgiftM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM4Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM5Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 4 maps to index 3.
    ''' </summary>
    Private Sub ElHogavgiftM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM4Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM4Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM4Txt.Text = StringsHelper.Format(ElHogAvgiftM(3), "# ##0.0#")
        Else
            ElHogAvgiftM(3) = StringsHelper.ToDoubleSafe(ElHogavgiftM4Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the fifth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM5Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Return moves on to box 6.
    ''' </summary>
    Private Sub ElHogavgiftM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM5Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM6Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same 10 limit; box 5 maps to index 4, and an accepted value triggers Elkost1Prd.
    ''' </summary>
    Private Sub ElHogavgiftM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM5Txt.Leave
        If StringsHelper.ToDoubleSafe(ElHogavgiftM5Txt.Text) > 10 Then
            Msg = MessageBox.Show("Felaktigt värde angivet?", "Kontrollera inslaget värde", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ElHogavgiftM5Txt.Text = StringsHelper.Format(ElHogAvgiftM(4), "# ##0.0#")
        Else
            ElHogAvgiftM(4) = StringsHelper.ToDoubleSafe(ElHogavgiftM5Txt.Text)
            Call Elkost1Prd()
        End If
    End Sub

    ''' <summary>
    ''' Selects all text on entry to the sixth high-rate box.
    ''' </summary>
    Private Sub ElHogavgiftM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElHogavgiftM6Txt.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as the others; Return moves on to the seventh high-rate box, keeping the
    ''' month-by-month Return chain going.
    ''' </summary>
    Private Sub ElHogavgiftM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ElHogavgiftM6Txt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            KeyAscii = 0
            Call ElHogavgiftM7Txt.Focus()
        End If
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
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub

End Class
