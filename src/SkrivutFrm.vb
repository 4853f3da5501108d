' Collects the object name, project name and living area (BOA) used for printing. Each edit writes
' the value into shared variables and into the labels on Resultatfrm, and an area edit also reruns
' Energiberakningar.vveffektPrd. Activation reloads the boxes from those shared variables. The
' print button hides the form and calls Energiberakningar.SkrivUtPrd.
Option Strict Off
Option Explicit On
Friend Class SkrivutFrm
	Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As SkrivutFrm
    Private Shared m_InitializingDefInstance As Boolean
    Private isInitializingComponent As Boolean

    Public Shared Property DefInstance() As SkrivutFrm
        Get
            ' The Closed handler disposes the form, so a disposed default instance is replaced
            ' with a new one rather than reused.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' While this flag is set, the constructor registers the new form as the default
                ' instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New SkrivutFrm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As SkrivutFrm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' A form built directly also becomes the default instance when its type
                    ' declares the entry point; any exception here is ignored.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        ' The TextChanged handlers check this flag so that text set in InitializeComponent never
        ' overwrites the shared values or labels.
        isInitializingComponent = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        isInitializingComponent = False
    End Sub

    Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Dispose(True)
    End Sub

    Private Sub BOATxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOATxt.TextChanged
        If Me.isInitializingComponent Then
            Exit Sub
        End If
        ' Non-numeric text leaves BOA unchanged, but the label still shows the raw text and the
        ' recalculation still runs.
        If IsNumeric(BOATxt.Text) Then energimodul.BOA = CDbl(BOATxt.Text)
        Resultatfrm.BOALbl.Text = "Boarea BOA: " & BOATxt.Text & " m²"
        Energiberakningar.vveffektPrd()
    End Sub

    Private Sub BOATxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BOATxt.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Return confirms the area by moving focus to the project box; the key itself is
        ' discarded.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            'bekräfta bruksarea med Return
            KeyAscii = 0
            ProjektTxt.Focus()
        End If
        'Ersätta punkt med komma vid decimaltalsinmatning
        If KeyAscii = 46 Then KeyAscii = 44
        ' After '.' is mapped to ',', only codes 44 to 57 and backspace (8) get through, with '/'
        ' (47) excluded. For example, 'a' (97) is rejected with a warning.
        If ((KeyAscii > 57) Or (KeyAscii < 44 And KeyAscii <> 8)) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' A minus sign (45) passes the range check but is dropped silently, so negative areas
        ' cannot be typed.
        If KeyAscii = 45 Then KeyAscii = 0

        If KeyAscii = 0 Then eventArgs.Handled = True
        ' The replacement character is written back, so a typed '.' reaches the box as ','.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        'Skrivut procedur
        Me.Hide()
        Energiberakningar.SkrivUtPrd()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Hiding instead of closing keeps this instance and its field values for the next display.
        Me.Hide()
    End Sub

    Private Sub SkrivutFrm_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The boxes refresh only when activation comes from another form. Reactivating the same
        ' form keeps unsaved edits.
        If Not Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSender Then
            Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
            ' Setting these texts fires the TextChanged handlers, which update the labels, and for
            ' BOA they rerun the calculation.
            ObjektTxt.Text = objekt
            ProjektTxt.Text = proj
            BOATxt.Text = BOA
        End If
    End Sub

    Private Sub SkrivutFrm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        With Me
            ' This centres the form on the primary screen.
            .Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
            .Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
        End With
    End Sub


    Private Sub ObjektTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ObjektTxt.TextChanged
        If Me.isInitializingComponent Then
            Exit Sub
        End If
        Resultatfrm.ObjektLbl.Text = "Objekt: " & ObjektTxt.Text
        objekt = ObjektTxt.Text
    End Sub

    Private Sub ProjektTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ProjektTxt.TextChanged
        If Me.isInitializingComponent Then
            Exit Sub
        End If
        Resultatfrm.ProjektLbl.Text = "Projekt: " & ProjektTxt.Text
        proj = ProjektTxt.Text
    End Sub
End Class
