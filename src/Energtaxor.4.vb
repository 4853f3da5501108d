' Handles numeric entry for a group of fee text boxes on the form and switches the look of three
' twelve-box monthly series. Each box follows the same cycle: Enter selects its whole text,
' KeyPress filters keys and turns the Enter key into a jump to the next box, and Leave copies the
' typed value into a class field or a zero-based array slot that the rest of the class reads. The
' Visa and Dolj methods change only BackColor, either restoring the system window colour or
' painting alternating grey stripes. Option Strict Off lets the Leave handlers convert between
' text and numbers without casts. The class body compiles only when OVERVIEWPRES is not defined.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
#If Not OVERVIEWPRES Then
Partial Friend Class Energtaxor
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Selecting the whole text on entry means the first keystroke replaces the old value. Home
	''' puts the caret at the start, and Shift+End then extends the selection to the end, so the two
	''' sends must stay in this order. SendKeys types into whichever control has focus, which is
	''' this box because Enter has just fired for it.
	''' </summary>
	Private Sub FastAvgiftGasTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftGasTxt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Filters one keystroke by its character code, either remapping it or swallowing it. Only
	''' digits 48 to 57, comma 44 and Backspace 8 reach the box. Example: '.' (46) becomes ',' and
	''' is inserted as a comma; 'a' (97) fails the range test, is zeroed and shows the digits-only
	''' warning; '-' (45) passes the range test and is then dropped without a message.
	''' </summary>
	Private Sub FastAvgiftGasTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FastAvgiftGasTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		' The Enter key (13) is consumed and moves focus on to FastAvgiftElTxt. Zeroing it first
		' also keeps the warning test below from firing, because that test skips a code of 0.
		If KeyAscii = 13 Then
			KeyAscii = 0
			FastAvgiftElTxt.Focus()
		End If
		
		' Code 46 would pass the test below anyway, so this remap only changes which character
		' lands in the box: both the period and the comma keys enter a comma.
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		' Rejects codes above 57, codes below 44 other than Backspace, and '/' (47), which leaves
		' 44 to 46 and the digits. The trailing check on 0 stops a key that was already consumed,
		' such as Enter, from showing the warning.
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		
		' Minus lies inside the 44 to 57 band, so it survives the test above and is removed here
		' silently. As a result a negative value can never be typed into the box.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If

        ' Setting Handled stops the text box from inserting anything for a key that was zeroed.
        If KeyAscii = 0 Then eventArgs.Handled = True

        ' Writing the code back is what turns a typed period into a comma. For a handled key the
        ' NUL character written here is never inserted.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' When the text parses, the box keeps exactly what was typed. When it does not, both the field
    ''' and the box are reset to 0, so after leaving the display matches the stored value.
    ''' </summary>
    Private Sub FastAvgiftGasTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftGasTxt.Leave
        ' TestNummer only receives the parse result. What gets stored is the text itself.
        Dim TestNummer As Double = Nothing
		
		' Parsing follows the current culture, so "12,5" reads as a decimal only where comma is
		' that culture's decimal separator. NumberStyles.Number also accepts group separators,
		' surrounding white space and a leading sign, while empty text fails and takes the reset
		' branch.
		If Double.TryParse(FastAvgiftGasTxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, TestNummer) Then
			FastAvgiftGas = FastAvgiftGasTxt.Text
		Else
			FastAvgiftGas = 0
			' With Option Strict Off, the numeric 0 is converted implicitly to the text "0" for
			' the box.
			FastAvgiftGasTxt.Text = FastAvgiftGas
		End If
	End Sub

    ''' <summary>
    ''' This handler and the FastAvgiftTxt handlers below work like the FastAvgiftGasTxt ones above.
    ''' </summary>
    Private Sub FastAvgiftTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftTxt.Enter
		
		' Same selection trick as FastAvgiftGasTxt_Enter; without it, new digits would be added to
		' the old value.
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Runs the same filter as FastAvgiftGasTxt_KeyPress, but the Enter key starts the monthly
	''' energy series.
	''' </summary>
	Private Sub FastAvgiftTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FastAvgiftTxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		' Focus goes to EnergiavgiftM1Txt, the first box of the twelve energy months.
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM1Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Unlike FastAvgiftGasTxt_Leave, this handler does not write the text back, so an entry that
	''' fails to convert stays visible while the field holds the converted number.
	''' </summary>
	Private Sub FastAvgiftTxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FastAvgiftTxt.Leave
		' Text that does not parse, such as an empty box, gives 0, as in FastAvgiftGasTxt.
		FastAvgift = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FastAvgiftTxt.Text)
	End Sub
	''' <summary>
	''' Whole-text selection on entry for month 10 of the flow series.
	''' </summary>
	Private Sub FlodesavgiftM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM10Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as the other boxes; the Enter key moves on to month 11 of the flow series.
	''' </summary>
	Private Sub FlodesavgiftM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM11Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Box number N writes array index N-1, so month 10 fills FlodesavgiftM(9). The value is stored
	''' only when focus leaves the box, not on each keystroke.
	''' </summary>
	Private Sub FlodesavgiftM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM10Txt.Leave
		FlodesavgiftM(9) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM10Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 11.
	''' </summary>
	Private Sub FlodesavgiftM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM11Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Flow-series filter; the Enter key moves on to month 12.
	''' </summary>
	Private Sub FlodesavgiftM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM12Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 11 maps to index 10 of FlodesavgiftM.
	''' </summary>
	Private Sub FlodesavgiftM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM11Txt.Leave
		FlodesavgiftM(10) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM11Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for the last flow month.
	''' </summary>
	Private Sub FlodesavgiftM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM12Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Last box of the flow chain: the Enter key leaves the monthly series and jumps to
	''' EffektAvgiftTxt.
	''' </summary>
	Private Sub FlodesavgiftM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		' This is the end of the chain that started at EnergiavgiftM1Txt and ran through both
		' twelve-month series.
		If KeyAscii = 13 Then
			KeyAscii = 0
			EffektAvgiftTxt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 12 maps to index 11, the last slot that this file writes in FlodesavgiftM.
	''' </summary>
	Private Sub FlodesavgiftM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM12Txt.Leave
		FlodesavgiftM(11) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM12Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for the first flow month, which EnergiavgiftM12Txt hands focus
	''' to.
	''' </summary>
	Private Sub FlodesavgiftM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM1Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' First flow box; the Enter key advances to month 2.
	''' </summary>
	Private Sub FlodesavgiftM1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM1Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM2Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 1 maps to index 0 of FlodesavgiftM.
	''' </summary>
	Private Sub FlodesavgiftM1Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM1Txt.Leave
		FlodesavgiftM(0) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM1Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 2.
	''' </summary>
	Private Sub FlodesavgiftM2Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM2Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 2 to month 3.
	''' </summary>
	Private Sub FlodesavgiftM2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM2Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM3Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 2 maps to index 1.
	''' </summary>
	Private Sub FlodesavgiftM2Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM2Txt.Leave
		FlodesavgiftM(1) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM2Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 3.
	''' </summary>
	Private Sub FlodesavgiftM3Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM3Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 3 to month 4.
	''' </summary>
	Private Sub FlodesavgiftM3Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM3Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM4Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 3 maps to index 2.
	''' </summary>
	Private Sub FlodesavgiftM3Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM3Txt.Leave
		FlodesavgiftM(2) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM3Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 4.
	''' </summary>
	Private Sub FlodesavgiftM4Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM4Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 4 to month 5.
	''' </summary>
	Private Sub FlodesavgiftM4Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM4Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM5Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 4 maps to index 3.
	''' </summary>
	Private Sub FlodesavgiftM4Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM4Txt.Leave
		FlodesavgiftM(3) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM4Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 5.
	''' </summary>
	Private Sub FlodesavgiftM5Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM5Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 5 to month 6.
	''' </summary>
	Private Sub FlodesavgiftM5Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM5Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM6Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 5 maps to index 4.
	''' </summary>
	Private Sub FlodesavgiftM5Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM5Txt.Leave
		FlodesavgiftM(4) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM5Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 6.
	''' </summary>
	Private Sub FlodesavgiftM6Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM6Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 6 to month 7.
	''' </summary>
	Private Sub FlodesavgiftM6Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM6Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM7Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 6 maps to index 5.
	''' </summary>
	Private Sub FlodesavgiftM6Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM6Txt.Leave
		FlodesavgiftM(5) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM6Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 7.
	''' </summary>
	Private Sub FlodesavgiftM7Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM7Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 7 to month 8.
	''' </summary>
	Private Sub FlodesavgiftM7Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM7Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM8Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 7 maps to index 6.
	''' </summary>
	Private Sub FlodesavgiftM7Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM7Txt.Leave
		FlodesavgiftM(6) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM7Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 8.
	''' </summary>
	Private Sub FlodesavgiftM8Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM8Txt.Enter

		
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 8 to month 9.
	''' </summary>
	Private Sub FlodesavgiftM8Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM8Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM9Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 8 maps to index 7.
	''' </summary>
	Private Sub FlodesavgiftM8Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM8Txt.Leave
		FlodesavgiftM(7) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM8Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 9.
	''' </summary>
	Private Sub FlodesavgiftM9Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM9Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key advances from month 9 to month 10, continuing the chain after the month 10 to
	''' 12 handlers above.
	''' </summary>
	Private Sub FlodesavgiftM9Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FlodesavgiftM9Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM10Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 9 maps to index 8.
	''' </summary>
	Private Sub FlodesavgiftM9Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FlodesavgiftM9Txt.Leave
		FlodesavgiftM(8) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(FlodesavgiftM9Txt.Text)
	End Sub
	''' <summary>
	''' Restores the system window background on all twelve energy boxes and FJVEnergiTxtbox,
	''' undoing the stripes from DoljEnergiAvgift. Only colour changes here; the text and the stored
	''' values are left as they are.
	''' </summary>
	Public Sub VisaEnergiAvgift()
		
        EnergiavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        EnergiavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        FJVEnergiTxtbox.BackColor = System.Drawing.SystemColors.Window

	End Sub
	''' <summary>
	''' Restores the window background on the twelve flow boxes, undoing DoljFlodesavgift. Unlike
	''' the energy pair, no extra box belongs to this series.
	''' </summary>
	Public Sub VisaFlodesavgift()
		
        FlodesavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        FlodesavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
		
	End Sub
	''' <summary>
	''' Restores the window background on the twelve ElHogavgift boxes, undoing DoljCOP.
	''' </summary>
	Public Sub VisaCOP()
        ElHogavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        ElHogavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
		
	End Sub
	''' <summary>
	''' Paints the energy boxes in alternating stripes: odd months get Silver and even months get
	''' the lighter RGB 224,224,224, while FJVEnergiTxtbox is painted Silver. Only BackColor is set,
	''' so entry and the Leave handlers are not affected by this method.
	''' </summary>
	Public Sub DoljEnergiAvgift()
		
		EnergiavgiftM1Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM2Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		EnergiavgiftM3Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM4Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		EnergiavgiftM5Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM6Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		EnergiavgiftM7Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM8Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		EnergiavgiftM9Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM10Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		EnergiavgiftM11Txt.BackColor = System.Drawing.Color.Silver
		EnergiavgiftM12Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FJVEnergiTxtbox.BackColor = System.Drawing.Color.Silver
		
		EnergiavgiftM12Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
	End Sub
	''' <summary>
	''' Applies the same odd-Silver, even-light-grey striping to the twelve flow boxes.
	''' </summary>
	Public Sub DoljFlodesavgift()
		
		FlodesavgiftM1Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM2Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FlodesavgiftM3Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM4Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FlodesavgiftM5Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM6Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FlodesavgiftM7Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM8Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FlodesavgiftM9Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM10Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		FlodesavgiftM11Txt.BackColor = System.Drawing.Color.Silver
		FlodesavgiftM12Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		
	End Sub
	''' <summary>
	''' Applies the same odd-Silver, even-light-grey striping to the twelve ElHogavgift boxes.
	''' </summary>
	Public Sub DoljCOP()
		
		ElHogavgiftM1Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM2Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		ElHogavgiftM3Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM4Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		ElHogavgiftM5Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM6Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		ElHogavgiftM7Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM8Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		ElHogavgiftM9Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM10Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		ElHogavgiftM11Txt.BackColor = System.Drawing.Color.Silver
		ElHogavgiftM12Txt.BackColor = System.Drawing.Color.FromArgb((CInt(224)), (CInt(224)), (CInt(224)))
		
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for month 10 of the energy series.
	''' </summary>
	Private Sub EnergiavgiftM10Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM10Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Energy-series filter; the Enter key moves on to month 11.
	''' </summary>
	Private Sub EnergiavgiftM10Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM10Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM11Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Month 10 of the energy series maps to EnergiavgiftM(9), using the same N-1 rule as the flow
	''' series.
	''' </summary>
	Private Sub EnergiavgiftM10Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM10Txt.Leave
		
		EnergiavgiftM(9) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EnergiavgiftM10Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for energy month 11.
	''' </summary>
	Private Sub EnergiavgiftM11Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM11Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key moves from energy month 11 to month 12.
	''' </summary>
	Private Sub EnergiavgiftM11Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM11Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			EnergiavgiftM12Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Energy month 11 maps to index 10.
	''' </summary>
	Private Sub EnergiavgiftM11Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM11Txt.Leave
		EnergiavgiftM(10) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EnergiavgiftM11Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for the last energy month.
	''' </summary>
	Private Sub EnergiavgiftM12Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM12Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' The Enter key links the two series here: the last energy month hands focus to the first flow
	''' month.
	''' </summary>
	Private Sub EnergiavgiftM12Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles EnergiavgiftM12Txt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		
		If KeyAscii = 13 Then
			KeyAscii = 0
			FlodesavgiftM1Txt.Focus()
		End If
		
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		
		If (KeyAscii > 57 Or (KeyAscii < 44 And Not KeyAscii = 8) Or KeyAscii = 47) And Not KeyAscii = 0 Then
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
	''' Energy month 12 maps to index 11.
	''' </summary>
	Private Sub EnergiavgiftM12Txt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM12Txt.Leave
		EnergiavgiftM(11) = Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(EnergiavgiftM12Txt.Text)
	End Sub
	
	''' <summary>
	''' Whole-text selection on entry for the first energy month, which FastAvgiftTxt hands focus to
	''' when the Enter key is pressed.
	''' </summary>
	Private Sub EnergiavgiftM1Txt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiavgiftM1Txt.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
End Class
#End If
