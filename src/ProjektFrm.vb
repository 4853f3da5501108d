' Lets the user enter a project name, an object name and a heated floor area (BOA), and stores
' each edit straight into the shared fields of energimodul. Each edit is also copied into labels
' on Resultatfrm, and a BOA change makes Energiberakningar recompute through vveffektPrd. When the
' form is activated it reloads its text boxes from energimodul, so the fields stay in step both
' ways. A shared default instance lets other code reach the form without creating one, and the
' button hides the form and moves on to Energiberakningar.
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class ProjektFrm
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As ProjektFrm
	Private Shared m_InitializingDefInstance As Boolean
	Private isInitializingComponent As Boolean

	Public Shared Property DefInstance() As ProjektFrm
		Get
			' Closing the form disposes it through ReleaseResources, so the next access to
			' DefInstance builds a fresh form instead of returning a disposed one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag tells the constructor that it is being called from DefInstance, so the
				' new form registers itself as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ProjektFrm()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ProjektFrm)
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
					' A form built directly registers itself only when its type declares the
					' program's entry point; any failure of this check is swallowed by the empty
					' Catch.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		' While this flag is set, the TextChanged handlers return early, so the text the designer
		' assigns does not overwrite energimodul.
		isInitializingComponent = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		isInitializingComponent = False
	End Sub

	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Dispose(True)
	End Sub

	Private Sub BOATxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOATxt.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		
        Dim sMessage As String = ""
		' If the text cannot be converted to a number (error 13, for example an empty box), Resume
		' Next skips only the assignment. The label and vveffektPrd still run, using the previous
		' BOA value.
		On Error GoTo Err_BOATxt_TextChanged
        energimodul.BOA = CDbl(BOATxt.Text)
        Resultatfrm.BOALbl.Text = "Boarea BOA: " & BOATxt.Text & " m²"
        Energiberakningar.vveffektPrd()
EventExitSub: 
		Exit Sub
Err_BOATxt_TextChanged: 
		If Err.Number = 13 Then 'Type mismatch...
			MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		sMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
		MessageBox.Show(sMessage, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
		Resume Next
	End Sub
	
	Private Sub BOATxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BOATxt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		'KeyAscii %> Textbox returnerar en kod som bestäms av det tryckta tecknet
		If KeyAscii = 13 Then
			' KeyAscii %> Moves the cursor when Enter is pressed
			KeyAscii = 0
			ProjektTxt.Focus()
		Else
			If KeyAscii = 46 Then
				'replace . with ,
				KeyAscii = 44
			End If
			' And binds tighter than Or, so only digits 48–57, comma 44, minus 45 and backspace 8
			' get through. For example, 'a' (97) is rejected with a message, while '7' (55)
			' passes.
			If KeyAscii > 57 Or KeyAscii < 44 And Not (KeyAscii = 8) Or KeyAscii = 47 Then
				KeyAscii = 0
				MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			End If
			' A minus sign passes the test above but is then dropped silently, without a message.
			If KeyAscii = 45 Then
				KeyAscii = 0
			End If
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		' Writing the code back passes on the change from '.' to ','.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub ByggnadArValj_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ByggnadArValj.SelectedIndexChanged
        ' Stores the item data attached to the chosen entry, not its index or its text.
        energimodul.ByggAr = VB6.GetItemData(Me.ByggnadArValj, ByggnadArValj.SelectedIndex)
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' For example, proj "A" and objekt "B" give "   Projekt: A, B", which is appended to the
        ' application title.
        energimodul.Titel = "   Projekt: " & energimodul.proj & ", " & energimodul.objekt
        Energiberakningar.Text = My.Application.Info.Title & energimodul.Titel
        'Anropas för att Sändalänsen blir korrekt
        Me.Hide()
        ' Visar skärmbilden Energiberäkningar
        Energiberakningar.NyckeltalPrd()
        Energiberakningar.BringToFront()
    End Sub
	
	Private Sub ProjektFrm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        ' Returns early while this form is still recorded as the active one, so repeated Activated
        ' events do not reload the boxes. A reload fires the TextChanged handlers again, which
        ' write the same values back.
        If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSender Then Exit Sub
        Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = eventSender
        ProjektTxt.Text = energimodul.proj
        ObjektTxt.Text = energimodul.objekt
        BOATxt.Text = CStr(energimodul.BOA)
    End Sub

    Private Sub ProjektFrm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' This centres the form; for example, a screen width of 1920 and a form width of 600 give
        ' a Left of 660.
        Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
        Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
    End Sub
	
	Private Sub ObjektTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ObjektTxt.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
        Resultatfrm.ObjektLbl.Text = "Objekt: " & ObjektTxt.Text
        energimodul.objekt = ObjektTxt.Text
	End Sub
	
	Private Sub ProjektTxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ProjektTxt.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
        Resultatfrm.ProjektLbl.Text = "Projekt: " & ProjektTxt.Text
        energimodul.proj = ProjektTxt.Text
	End Sub
	
	Private Sub Frame1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame1.Enter
		
	End Sub
End Class
