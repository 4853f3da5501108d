' Collects a heat pump operating point (Q1, Q2, E, COP, evaporation and condensing temperature),
' keeps at most two of the four quantity check boxes selected, derives the other two quantities
' from them, and then passes control to other forms. Text and numeric-box handlers parse each
' entry into shared energimodul fields and then call IndataKompr. IndataKompr recomputes the
' unchecked quantities from the checked pair, writes them back into their boxes, rebuilds the
' operating-point summary and fills the per-slot arrays. The check-box handlers stamp each change
' with a shared counter, so when a third box is checked, the older of the other two is cleared.
' Command1 and Command2 validate the shared fields before handing over to Energiberakningar or
' Varmepump, and the form is reached through a lazily created shared DefInstance.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.PowerPacks
Partial Friend Class VarmepumpIntro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared default instance returned by DefInstance; it is rebuilt on demand once the form has
    ''' been disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As VarmepumpIntro
    ''' <summary>
    ''' True only while DefInstance is running the constructor of a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' While True, every TextChanged handler here returns at once, so text set during control setup
    ''' neither writes into energimodul nor runs IndataKompr.
    ''' </summary>
    Private isInitializingComponent As Boolean

    Public Shared Property DefInstance() As VarmepumpIntro
        Get
            ' A disposed form cannot be shown again, so a form closed through ReleaseResources is
            ' replaced by a newly constructed one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New VarmepumpIntro()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As VarmepumpIntro)
            ' Replaces the shared instance without any check; assigning Nothing makes the next Get
            ' build a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Disposing on Closed makes IsDisposed true, which is what lets DefInstance build a fresh form
    ''' the next time it is read.
    ''' </summary>
    Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Me.Dispose(True)
    End Sub

    Private Sub VarmepumpIntro_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Records this form as the active one in the helper's shared field, writing only when the
        ' stored form differs.
        If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm IsNot eventSender Then
            Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
        End If
    End Sub


    ''' <summary>
    ''' Validates the operating point before moving on to the energy-calculation form. With a
    ''' nonzero Q1, the COP must be above 1 and at most 10, and a period output without Q1 is
    ''' rejected. When Q1 is set but the period output is zero, the user must confirm, and only Yes
    ''' continues. The final Else covers both fields zero, or both nonzero with an accepted COP.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Dim meddelande As String = ""

        ' And evaluates both sides. Example: Q1 = 10 with COP = 1 is rejected, while COP = 1.01
        ' passes.
        If energimodul.VPQ1 <> 0 And (energimodul.VPCOP <= 1 Or energimodul.VPCOP > 10) Then
            meddelande = "Orimliga värden, kontrollera inslagna värden."
            MessageBox.Show(meddelande, "Glömt ange värden?", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        ElseIf energimodul.VPQ1Per <> 0 And energimodul.VPQ1 = 0 Then
            meddelande = "Du måste ange värmepumpens effekt i en driftpunkt"
            MessageBox.Show(meddelande, "Glömt ange värden?", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf energimodul.VPQ1Per = 0 And energimodul.VPQ1 <> 0 Then
            meddelande = "Du har angivit att du har en värmepump men att den inte har avgivit någon effekt under mätperioden. Stämmer det?"
            Dim avgor As DialogResult
            ' MsgBox returns a MsgBoxResult whose Yes, No and Cancel values equal the matching
            ' DialogResult members, so the cast keeps their meaning. DefaultButton3 makes Cancel
            ' the default, so pressing Enter leaves everything as it is.
            avgor = CType(MsgBox(meddelande, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.DefaultButton3, "Glömt ange effekt för värmepumpen under mätperioden?"), DialogResult)
            If avgor = System.Windows.Forms.DialogResult.Yes Then
                ' Same continuation as the final Else: recompute the period mean output on
                ' Energiberakningar, then hide this form and bring that one to the front.
                Energiberakningar.MedeleffektPrd()
                Me.Hide()
                Energiberakningar.BringToFront()
            End If
            ' No and Cancel both leave this form open with nothing changed.
            If avgor = System.Windows.Forms.DialogResult.No Then
                'Fortsätt utan mätvärden
                Exit Sub
            End If
            If avgor = System.Windows.Forms.DialogResult.Cancel Then
                'Avbryt
                Exit Sub
            End If
        Else
            Energiberakningar.MedeleffektPrd()
            Me.Hide()
            Energiberakningar.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Opens the Varmepump form with the current operating-point summary. Its COP window is 1 to 8
    ''' with both ends allowed, which differs from Command1's. It also requires either a nonzero
    ''' Energiv or a nonzero period output.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim meddelande As String = ""


        ' This branch has no Exit Sub, but the Else is skipped anyway, so Varmepump is not shown.
        If energimodul.VPQ1 <> 0 And (energimodul.VPCOP < 1 Or energimodul.VPCOP > 8) Then
            meddelande = "Orimliga värden, kontrollera inslagna värden."
            MessageBox.Show(meddelande, "Glömt ange värden?", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf energimodul.Energiv = 0 And energimodul.VPQ1Per = 0 Then
            meddelande = "Ingen energiförbrukning är beräknad, kontrollera angivna värden"
            MessageBox.Show(meddelande, "Glömt ange värden?", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' VisaDriftpunkt is rebuilt by every IndataKompr call, so the label receives the
            ' latest derived values.
            Varmepump.VisaDriftpunktLabel.Text = energimodul.VisaDriftpunkt
            Varmepump.Visible = True
            Varmepump.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Keeps at most two of the four quantity boxes checked. raknare2 is a shared stamp that only
    ''' grows. Each box stores the stamp of its last change (COPD here; Q1A, Q2B and EC in the
    ''' sibling handlers). raknare1 is recounted from scratch on every call. When three boxes are
    ''' checked, whichever of the two other checked boxes has the lower stamp, meaning it changed
    ''' longer ago, is unchecked.
    ''' </summary>
    Private Sub COPCkb_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COPCkb.CheckStateChanged

        ' Reset before counting because raknare1 is shared and every sibling handler reuses it.
        energimodul.raknare1 = 0
        energimodul.raknare2 = energimodul.raknare2 + 1
        energimodul.COPD = energimodul.raknare2
        'Räknar markerade
        If Q1Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If Q2Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If ElCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If COPCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If

        ' Example: Q1 checked at stamp 1, El at stamp 2, then COP at stamp 3 leaves Q2 unchecked.
        ' EC 2 > Q1A 1, so Q1 is unchecked and El plus COP remain. Each branch is keyed on the
        ' single unchecked box, so when all four are checked none of them applies.
        If energimodul.raknare1 > 2 Then
            'Rangordning
            If Q2Ckb.CheckState = 0 Then
                ' Unchecking a box here raises that box's own CheckStateChanged. That handler
                ' takes a newer stamp, counts two checked boxes and runs IndataKompr before this
                ' handler resumes.
                If energimodul.EC > energimodul.Q1A Then
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                End If
            ElseIf ElCkb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.Q1A Then
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            ElseIf Q1Ckb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.EC Then
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            End If
        End If

        ' Runs after any unchecking, so the recalculation sees the final pair of checked boxes,
        ' possibly for a second time after the nested handler.
        IndataKompr()

    End Sub


    ''' <summary>
    ''' Same two-box rule as COPCkb_CheckStateChanged, with EC as this box's stamp. Of the other two
    ''' checked boxes, the one with the lower stamp is unchecked.
    ''' </summary>
    Private Sub ElCkb_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ElCkb.CheckStateChanged

        energimodul.raknare1 = 0
        energimodul.raknare2 = energimodul.raknare2 + 1
        energimodul.EC = energimodul.raknare2
        'Räknar markerade
        If Q1Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If Q2Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If ElCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If COPCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If

        If energimodul.raknare1 > 2 Then
            'Rangordning
            If Q2Ckb.CheckState = 0 Then
                ' With Q1, El and COP checked, COP is dropped if Q1 changed after it; otherwise Q1
                ' is dropped.
                If energimodul.Q1A > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                End If
            ElseIf Q1Ckb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            ElseIf COPCkb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.Q1A Then
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            End If
        End If

        IndataKompr()


    End Sub

    ''' <summary>
    ''' Character filter for a numeric entry box. Enter moves focus on (here to Command1), a point
    ''' becomes a comma, and digits, comma and backspace pass. A minus is dropped silently, and any
    ''' other key is dropped with a warning.
    ''' </summary>
    Private Sub ForangTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Enter (13) is zeroed so it never reaches the text; only the focus moves.
        If KeyAscii = 13 Then
            KeyAscii = 0
            Command1.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            ' Because the point was already mapped, only codes 44 to 57 other than 47 survive this
            ' test, plus backspace (8). That is comma, minus and the digits 0 to 9.
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' Minus got through the range test above, so it is removed separately and without a
            ' message.
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        ' Handled = True stops a zeroed key. KeyChar is also replaced, which turns a typed point
        ' into the comma that actually reaches the box.
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub
    ''' <summary>
    ''' Load runs once per form instance, so a form rebuilt by DefInstance also starts with the
    ''' advanced path off.
    ''' </summary>
    Private Sub VarmepumpIntro_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Flaggan ska vara falsk när man kommer in i programmet
        energimodul.FlaggaAvancerat = False
    End Sub

    ''' <summary>
    ''' Parses the COP box into VPCOP, treating empty text as 0. It then updates the estimated
    ''' period electricity VPEPer and recomputes the operating point.
    ''' </summary>
    Private Sub IndataCOPTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IndataCOPTxt.TextChanged
        If isInitializingComponent Then Return
        Dim meddelande As String = ""

        On Error GoTo ERRHAND

        If IndataCOPTxt.Text <> "" Then
            ' Option Strict Off lets the text convert implicitly to the numeric field. Text that
            ' does not convert raises error 13 (type mismatch), which is handled below.
            energimodul.VPCOP = IndataCOPTxt.Text
        Else
            energimodul.VPCOP = 0

        End If
        'Ändra effektförbrukningen för värmepumpen
        If IndataCOPTxt.Text <> "" And energimodul.VPCOP <> 0 Then
            ' VPCOP is nonzero here, so the test holds whenever VPQ1PerTxt has any text or VPQ1Per
            ' is zero. Example: a period output of 30 with COP 3 gives VPEPer 10.
            If VPQ1PerTxt.Text <> "" Or VPQ1PerTxt.Text = "0" Or energimodul.VPCOP = 0 Or energimodul.VPQ1Per = 0 Then
                energimodul.VPEPer = energimodul.VPQ1Per / energimodul.VPCOP
            End If
        End If

        IndataKompr()
        Exit Sub

ERRHAND:
        ' Resume Next continues at the statement after the failing one. On a bad entry the field
        ' therefore keeps its previous value, and IndataKompr still runs.
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden 6", Application.ProductName)
            Resume Next
        Else
            meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MessageBox.Show(meddelande, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub


    ''' <summary>
    ''' Same character filter as ForangTxt_KeyPress; Enter moves on to KondNumUpDown.
    ''' </summary>
    Private Sub IndataCOPTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IndataCOPTxt.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            KondNumUpDown.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub


    ''' <summary>
    ''' Parses the E box into VPE, treating empty text as 0, and recomputes.
    ''' </summary>
    Private Sub IndataETxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IndataETxt.TextChanged
        If isInitializingComponent Then Return
        Dim meddelande As String = ""

        On Error GoTo ERRHAND

        If IndataETxt.Text <> "" Then
            energimodul.VPE = IndataETxt.Text
        Else
            energimodul.VPE = 0
        End If
        IndataKompr()
        Exit Sub

ERRHAND:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden 3", Application.ProductName)
            Resume Next
        Else
            meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MessageBox.Show(meddelande, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Same filter; Enter moves to IndataCOPTxt. The full Enter order is VPQ1PerTxt, IndataQ1Txt,
    ''' IndataQ2Txt, IndataETxt, IndataCOPTxt, KondNumUpDown.
    ''' </summary>
    Private Sub IndataETxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IndataETxt.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            IndataCOPTxt.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub

    ''' <summary>
    ''' Parses the Q1 box into VPQ1, which is the field Command1 and Command2 test to decide whether
    ''' a heat pump has been entered.
    ''' </summary>
    Private Sub IndataQ1Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IndataQ1Txt.TextChanged
        If isInitializingComponent Then Return
        Dim meddelande As String = ""

        On Error GoTo ERRHAND

        If IndataQ1Txt.Text <> "" Then
            energimodul.VPQ1 = IndataQ1Txt.Text
        Else
            energimodul.VPQ1 = 0
        End If
        IndataKompr()
        Exit Sub

ERRHAND:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden 5", Application.ProductName)
            Resume Next
        Else
            meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MessageBox.Show(meddelande, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Same filter; Enter moves to IndataQ2Txt.
    ''' </summary>
    Private Sub IndataQ1Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IndataQ1Txt.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            IndataQ2Txt.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub


    ''' <summary>
    ''' Parses the Q2 box into VPQ2, treating empty text as 0, then recomputes.
    ''' </summary>
    Private Sub IndataQ2Txt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IndataQ2Txt.TextChanged
        If isInitializingComponent Then Return
        Dim meddelande As String = ""

        On Error GoTo ERRHAND

        If IndataQ2Txt.Text <> "" Then
            energimodul.VPQ2 = IndataQ2Txt.Text
        Else
            energimodul.VPQ2 = 0
        End If
        IndataKompr()
        Exit Sub

ERRHAND:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden 4", Application.ProductName)
            Resume Next
        Else
            meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MessageBox.Show(meddelande, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Same filter; Enter moves to IndataETxt.
    ''' </summary>
    Private Sub IndataQ2Txt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IndataQ2Txt.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            IndataETxt.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub
    ''' <summary>
    ''' Same filter; Enter moves to ForangNumUpDow.
    ''' </summary>
    Private Sub KondTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            ForangNumUpDow.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub

    ''' <summary>
    ''' Same two-box rule, with Q1A as this box's stamp.
    ''' </summary>
    Private Sub Q1Ckb_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q1Ckb.CheckStateChanged

        energimodul.raknare1 = 0
        energimodul.raknare2 = energimodul.raknare2 + 1
        energimodul.Q1A = energimodul.raknare2
        'Räknar markerade
        If Q1Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If Q2Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If ElCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If COPCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If

        If energimodul.raknare1 > 2 Then
            'Rangordning
            If Q2Ckb.CheckState = 0 Then
                ' With Q1, El and COP checked, whichever of El (EC) and COP (COPD) changed earlier
                ' is unchecked.
                If energimodul.EC > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                End If
            ElseIf ElCkb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            ElseIf COPCkb.CheckState = 0 Then
                If energimodul.Q2B > energimodul.EC Then
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q2
                    Q2Ckb.CheckState = CheckState.Unchecked
                End If
            End If
        End If


        IndataKompr()

    End Sub

    ''' <summary>
    ''' Same two-box rule, with Q2B as this box's stamp.
    ''' </summary>
    Private Sub Q2Ckb_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Q2Ckb.CheckStateChanged

        energimodul.raknare1 = 0
        energimodul.raknare2 = energimodul.raknare2 + 1
        energimodul.Q2B = energimodul.raknare2
        'Räknar markerade
        If Q1Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If Q2Ckb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If ElCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If
        If COPCkb.CheckState <> 0 Then
            energimodul.raknare1 = (energimodul.raknare1 + 1)
        End If

        If energimodul.raknare1 > 2 Then
            'Rangordning
            If Q1Ckb.CheckState = 0 Then
                If energimodul.EC > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                End If
            ElseIf ElCkb.CheckState = 0 Then
                If energimodul.Q1A > energimodul.COPD Then
                    'Markera bort COP
                    COPCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                End If
            ElseIf COPCkb.CheckState = 0 Then
                If energimodul.Q1A > energimodul.EC Then
                    'Markera bort EC
                    ElCkb.CheckState = CheckState.Unchecked
                Else
                    'Markera bort Q1
                    Q1Ckb.CheckState = CheckState.Unchecked
                End If
            End If
        End If


        IndataKompr()

    End Sub

    ''' <summary>
    ''' Central recalculation, called by every input handler. It greys the boxes of unchecked
    ''' quantities and encodes the checked set as a bit mask (Q1 1, Q2 2, E 4, COP 8). For each of
    ''' the six two-box masks, it derives the other two quantities from Q1 = Q2 + E and COP = Q1 / E
    ''' and writes them back; any other mask leaves the fields untouched. It then rebuilds the
    ''' summary text and the period electricity note, which shows VPEPer times tid rounded to whole
    ''' kWh (2 × 720 gives 1440). Finally it either fills the slot arrays or hands over to
    ''' Varmepump.Prestanda.
    ''' </summary>
    Public Sub IndataKompr()

        ' The resultC to resultN variables only receive TryParse output; the calculations read the
        ' energimodul fields that the TextChanged handlers set.
        Dim resultC As Double
        Dim resultD As Double
        Dim resultE As Double
        Dim resultF As Double
        Dim resultG As Double
        Dim resultH As Double
        Dim resultI As Double
        Dim resultJ As Double
        Dim resultK As Double
        Dim resultL As Double
        Dim resultM As Double
        Dim resultN As Double



        ' Checked boxes get the normal window colour and unchecked ones a light grey.
        If Q1Ckb.CheckState <> 0 Then
            IndataQ1Txt.BackColor = SystemColors.Window
        Else
            IndataQ1Txt.BackColor = Color.FromArgb(&HE0, &HE0, &HE0)
        End If


        If Q2Ckb.CheckState <> 0 Then
            IndataQ2Txt.BackColor = SystemColors.Window
        Else
            IndataQ2Txt.BackColor = Color.FromArgb(&HE0, &HE0, &HE0)
        End If

        If ElCkb.CheckState <> 0 Then
            IndataETxt.BackColor = SystemColors.Window
        Else
            IndataETxt.BackColor = Color.FromArgb(&HE0, &HE0, &HE0)
        End If

        If COPCkb.CheckState <> 0 Then
            IndataCOPTxt.BackColor = SystemColors.Window
        Else
            IndataCOPTxt.BackColor = Color.FromArgb(&HE0, &HE0, &HE0)
        End If

        Dim i As Integer = 0

        ' Example: Q2 and COP checked gives 2 + 8 = 10. Three or more checked, or fewer than two,
        ' match none of the cases below.
        If Q1Ckb.CheckState <> 0 Then i = (1 + i)
        If Q2Ckb.CheckState <> 0 Then i = (2 + i)
        If ElCkb.CheckState <> 0 Then i = (4 + i)
        If COPCkb.CheckState <> 0 Then i = (8 + i)


        If i = 3 Then

            ' Both boxes must parse as numbers in the current culture, otherwise nothing is
            ' recomputed. Example: Q1 = 10, Q2 = 7.5 gives E = 2.5 and COP = 4. Writing a box's
            ' Text raises its TextChanged handler when the text differs, which parses the value
            ' rounded to two decimals back into its field and calls this method again.
            If Double.TryParse(IndataQ1Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultC) And Double.TryParse(IndataQ2Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultD) Then
                'Beräkna energi;
                energimodul.VPE = (energimodul.VPQ1) - (energimodul.VPQ2)
                'Beräkna COP
                energimodul.VPCOP = IIf(energimodul.VPE <> 0, energimodul.VPQ1 / energimodul.VPE, 0)
                'Ändra värdeinmatning i COP - fönster
                IndataCOPTxt.Text = Format(energimodul.VPCOP, "# ##0.##")
                'Ändra värdeinmatning i E - fönster
                IndataETxt.Text = Format(energimodul.VPE, "# ##0.##")
            End If
        End If ' i = 3
        If i = 5 Then

            ' Q1 = 10, E = 2.5 gives Q2 = 7.5 and COP = 4; an E of 0 sets COP to 0 instead of
            ' dividing.
            If Double.TryParse(IndataQ1Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultE) And Double.TryParse(IndataETxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultF) Then
                'Q2 = Q1 - E
                energimodul.VPQ2 = (energimodul.VPQ1) - (energimodul.VPE)
                'Beräkna COP
                energimodul.VPCOP = IIf(energimodul.VPE <> 0, energimodul.VPQ1 / (energimodul.VPE), 0)
                'Ändra värdeinmatning i COP - fönster
                IndataCOPTxt.Text = Format(energimodul.VPCOP, "# ##0.##")
                'Ändra värdeinmatning i Q2 - fönster
                IndataQ2Txt.Text = Format(energimodul.VPQ2, "# ##0.##")
            End If
        End If ' i = 5

        If i = 6 Then
            ' E = 2.5, Q2 = 7.5 gives Q1 = 10 and COP = 4.
            If Double.TryParse(IndataETxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultG) And Double.TryParse(IndataQ2Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultH) Then

                ''Beräkna Q1;
                energimodul.VPQ1 = energimodul.VPQ2 + energimodul.VPE
                ''Beräkna COP
                energimodul.VPCOP = IIf(energimodul.VPE <> 0, (energimodul.VPQ1) / (energimodul.VPE), 0)
                'Ändra värdeinmatning i Q1 - fönster
                IndataQ1Txt.Text = Format(energimodul.VPQ1, "# ##0.##")
                'Ändra värdeinmatning i COP - fönster
                IndataCOPTxt.Text = Format(energimodul.VPCOP, "# ##0.##")
            End If
        End If 'i = 6

        If i = 9 Then
            ' Q1 = 10, COP = 4 gives E = 2.5 and Q2 = 7.5.
            If Double.TryParse(IndataQ1Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultI) And Double.TryParse(IndataCOPTxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultJ) Then
                ''Beräkna E;
                If energimodul.VPCOP <> 0 Then
                    energimodul.VPE = (energimodul.VPQ1) / (energimodul.VPCOP)
                Else
                    ' With COP 0, E keeps its previous value, and Q2 is computed from that old E.
                    energimodul.VPCOP = 0
                End If
                ''Beräkna Q2   Q2= Q1 - E
                energimodul.VPQ2 = energimodul.VPQ1 - energimodul.VPE
                'Ändra värdeinmatning i E - fönster
                IndataETxt.Text = Format(energimodul.VPE, "# ##0.##")
                'Ändra värdeinmatning i Q2 - fönster
                IndataQ2Txt.Text = Format(energimodul.VPQ2, "# ##0.##")
            End If
        End If 'i = 9

        ' From Q1 = Q2 + E and COP = Q1 / E it follows that E = Q2 / (COP - 1). Example: Q2 = 7.5,
        ' COP = 4 gives E = 2.5 and Q1 = 10. A COP of exactly 1 would make the divisor zero, so it
        ' is treated like 0 and E keeps its value; Command1 rejects COP <= 1.
        If i = 10 Then
            If Double.TryParse(IndataQ2Txt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultK) And Double.TryParse(IndataCOPTxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultL) Then
                ''Beräkna E;
                If energimodul.VPCOP <> 0 And energimodul.VPCOP <> 1 Then

                    energimodul.VPE = (energimodul.VPQ2) / ((energimodul.VPCOP) - 1)

                Else
                    ' A COP of 1 is also set to 0 here, but only in the field; the COP box keeps
                    ' the text as typed because this case does not write it.
                    energimodul.VPCOP = 0
                End If
                ''Beräkna Q1 Q1 = Q2 + E
                energimodul.VPQ1 = energimodul.VPQ2 + energimodul.VPE
                'Ändra värdeinmatning i Q1 - fönster
                IndataQ1Txt.Text = Format(energimodul.VPQ1, "# ##0.##")
                'Ändra värdeinmatning i E - fönster
                IndataETxt.Text = Format(energimodul.VPE, "# ##0.##")
            End If
        End If ' i = 10

        If i = 12 Then
            ' E = 2.5, COP = 4 gives Q1 = 10 and Q2 = 7.5. No division is involved, so a COP of 0
            ' yields Q1 = 0 and Q2 = -E.
            If Double.TryParse(IndataETxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultM) And Double.TryParse(IndataCOPTxt.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture.NumberFormat, resultN) Then
                ''Beräkna Q1
                energimodul.VPQ1 = energimodul.VPCOP * energimodul.VPE
                ''Beräkna Q2   Q2 = Q1 - E
                energimodul.VPQ2 = energimodul.VPQ1 - energimodul.VPE
                'Ändra värdeinmatning i Q1 - fönster
                IndataQ1Txt.Text = Format(energimodul.VPQ1, "# ##0.##")
                'Ändra värdeinmatning i Q2 - fönster
                IndataQ2Txt.Text = Format(energimodul.VPQ2, "# ##0.##")
            End If

        End If ' i = 12

        ''Visa driftpunkt Q1,Q2, E COP
        Dim w As Integer

        ' Rebuilt on every call from the current fields, whichever case ran. ControlChars.Lf
        ' splits it into lines for Q1/Q2, E/COP, evaporation temperature and condensing
        ' temperature.
        energimodul.VisaDriftpunkt = "Q1 = " & Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.VPQ1, "# ##0.0#") & " kW   "
        energimodul.VisaDriftpunkt = energimodul.VisaDriftpunkt & "Q2 = " & Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.VPQ2, "# ##0.0#") & " kW"
        energimodul.VisaDriftpunkt = energimodul.VisaDriftpunkt & ControlChars.Lf & "E = " & Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.VPE, "# ##0.0#") & " kW   "
        energimodul.VisaDriftpunkt = energimodul.VisaDriftpunkt & "COP = " & Artinsoft.VB6.Utils.StringsHelper.Format(energimodul.VPCOP, "# ##0.0#") & " kW"
        energimodul.VisaDriftpunkt = energimodul.VisaDriftpunkt & ControlChars.Lf & "Förångning = " & energimodul.Forangning & " °C "
        energimodul.VisaDriftpunkt = energimodul.VisaDriftpunkt & ControlChars.Lf & "Kondensering = " & energimodul.Kondensering & " °C "

        'Beräkna elförbrukning om förlust bortses från
        Energiberakningar.VPElPeriod.Text = "Värmepumpens uppskattade elförbrukning på " & Format((energimodul.VPEPer * energimodul.tid), "0") & " kWh ska inte ingå i ovan förbrukning"


        ''Avancerat
        If energimodul.FlaggaAvancerat = True Then
            ' In advanced mode the per-slot figures come from Varmepump.Prestanda instead of the
            ' single operating point.
            Varmepump.Prestanda()
        Else

            ' Each of the twelve slots (indices 0 to 11) in all eight arrays receives the same Q1,
            ' Q2, E and COP.
            For w = 1 To 12
                energimodul.COPM(w - 1) = energimodul.VPCOP
                energimodul.Q1M(w - 1) = energimodul.VPQ1
                energimodul.Q2M(w - 1) = energimodul.VPQ2
                energimodul.EM(w - 1) = energimodul.VPE
                energimodul.Q1VVM(w - 1) = energimodul.VPQ1
                energimodul.Q2VVM(w - 1) = energimodul.VPQ2
                energimodul.EVVM(w - 1) = energimodul.VPE
                energimodul.COPVVM(w - 1) = energimodul.VPCOP

            Next

        End If

    End Sub

    ''' <summary>
    ''' Parses the period output into VPQ1Per and derives VPEPer from it. It divides by the entered
    ''' COP when there is one and by 3 otherwise, so 12 gives 4. The note on Energiberakningar is
    ''' shown only when the selected EnergiCP item has item data 2 and the text is not exactly "0".
    ''' </summary>
    Private Sub VPQ1PerTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VPQ1PerTxt.TextChanged
        If isInitializingComponent Then Return
        Dim meddelande As String = ""

        On Error GoTo ERRHAND

        ' The second test is contained in the first, so this only checks for non-empty text; empty
        ' text zeroes the period output and hides the note.
        If VPQ1PerTxt.Text <> "" Or VPQ1PerTxt.Text = "0" Then
            energimodul.VPQ1Per = VPQ1PerTxt.Text

            If IndataCOPTxt.Text <> "" And energimodul.VPCOP <> 0 Then
                energimodul.VPEPer = energimodul.VPQ1Per / energimodul.VPCOP
            Else
                energimodul.VPEPer = energimodul.VPQ1Per / 3
            End If
            If VB6.GetItemData(Energiberakningar.EnergiCP, Energiberakningar.EnergiCP.SelectedIndex) = 2 And Not VPQ1PerTxt.Text = "0" Then
                Energiberakningar.VPElPeriod.Visible = True
            Else
                Energiberakningar.VPElPeriod.Visible = False
            End If
        Else
            energimodul.VPQ1Per = 0
            Energiberakningar.VPElPeriod.Visible = False
        End If
        IndataKompr()
        Exit Sub

ERRHAND:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden 3", Application.ProductName)
            Resume Next
        Else
            meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            MessageBox.Show(meddelande, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub


    ''' <summary>
    ''' Same filter; Enter moves to IndataQ1Txt, the first quantity box.
    ''' </summary>
    Private Sub VPQ1PerTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VPQ1PerTxt.KeyPress

        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            IndataQ1Txt.Focus()
        Else
            If KeyAscii = 46 Then KeyAscii = 44 'Tillåt decimaltecknet punkt
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then KeyAscii = 0 'Tillåt ej minustecknet -
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub

    ''' <summary>
    ''' Stores the condensing temperature and recomputes so that VisaDriftpunkt shows the new value.
    ''' </summary>
    Private Sub KondNumUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KondNumUpDown.ValueChanged
        energimodul.Kondensering = KondNumUpDown.Value
        IndataKompr()
    End Sub

    ''' <summary>
    ''' Stores the evaporation temperature and recomputes so that VisaDriftpunkt shows the new
    ''' value.
    ''' </summary>
    Private Sub ForangNumUpDow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForangNumUpDow.ValueChanged
        energimodul.Forangning = ForangNumUpDow.Value
        IndataKompr()

    End Sub

    ''' <summary>
    ''' After Yes, it zeroes the four quantities in both field and box. Each Text assignment that
    ''' changes the text raises that box's TextChanged handler, which rereads the field and runs
    ''' IndataKompr, so derived boxes can be rewritten between steps. FlaggaAvancerat is cleared
    ''' last, so those intermediate recalculations still take the advanced path if it was on.
    ''' </summary>
    Private Sub TaBortVP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaBortVP.Click
        'Ta bort värmepump, omstart av värden
        Dim meddelande As String = ""
        Dim avgor As DialogResult

        meddelande = "Ta bort värmepumpen"
        ' The Yes and No values of MsgBoxResult match DialogResult, so the comparison below works
        ' after the cast.
        avgor = CType(MsgBox(meddelande, MsgBoxStyle.YesNo, "Vill ni ta bort värmepumpen?"), DialogResult)
        If avgor = System.Windows.Forms.DialogResult.Yes Then
            energimodul.VPQ1 = 0
            IndataQ1Txt.Text = "0"
            energimodul.VPQ2 = 0
            IndataQ2Txt.Text = "0"
            energimodul.VPE = 0
            IndataETxt.Text = "0"
            energimodul.VPCOP = 0
            IndataCOPTxt.Text = "0"
            energimodul.FlaggaAvancerat = False
        End If
    End Sub

    Private Sub ElCkb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElCkb.CheckedChanged

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub
End Class
