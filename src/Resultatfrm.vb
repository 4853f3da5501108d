' Keeps one lazily created default instance of this form, reachable through DefInstance, and lets
' the user print the form or hide it and bring Energiberakningar forward. The getter and
' constructor share the initializing flag, so a form the getter creates registers itself as the
' default.
Option Strict Off
Option Explicit On

Partial Friend Class Resultatfrm
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Resultatfrm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Resultatfrm
		Get
			' A disposed form cannot be shown again, so after the default form is closed the next
			' access builds a replacement.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' While this flag is set, the constructor stores the new form as the default
				' instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Resultatfrm()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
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
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub
	''' <summary>
	''' Closing disposes the form, which makes the DefInstance getter create a fresh form on its
	''' next access.
	''' </summary>
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Dispose(True)
	End Sub
#End Region 
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Hiding keeps this form and its displayed values alive, whereas closing would dispose it
        ' through ReleaseResources.
        Me.Hide()
        Energiberakningar.BringToFront()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Artinsoft.VB6.Gui.FormHelper.PrintForm(Me)
    End Sub

    Private Sub NyckVVVattfLbl_Click(sender As System.Object, e As System.EventArgs) Handles NyckVVVattfLbl.Click

    End Sub

    Private Sub EnergiVVArlbl_Click(sender As System.Object, e As System.EventArgs) Handles EnergiVVArlbl.Click

    End Sub

    Private Sub EffektVVlbl_Click(sender As System.Object, e As System.EventArgs) Handles EffektVVlbl.Click

    End Sub

    Private Sub Medeleffektlbl_Click(sender As System.Object, e As System.EventArgs) Handles Medeleffektlbl.Click

    End Sub

    Private Sub NyckVattfLbl_Click(sender As System.Object, e As System.EventArgs) Handles NyckVattfLbl.Click

    End Sub

    Private Sub BOALbl_Click(sender As System.Object, e As System.EventArgs) Handles BOALbl.Click

    End Sub
End Class
