Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Partial Class Varmepump
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As Varmepump
	Private Shared m_InitializingDefInstance As Boolean
	Private isInitializingComponent As Boolean

	Public Shared Property DefInstance() As Varmepump
		Get
			' The form is rebuilt whenever the cached one is missing or disposed. Closing the form
			' disposes it, so the next access returns a new form with its fields back at their
			' starting values.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' While this flag is True, the constructor stores the new object as the default
				' instance itself. The assignment on the next line then stores the same object
				' again.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Varmepump()
				m_InitializingDefInstance = False
			End If
			Return m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Varmepump)
			' Setting Nothing here makes the next read of DefInstance build a fresh form.
			m_vb6FormDefInstance = Value
		End Set
	End Property

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first instance can become the default. Later calls to New leave the cached form
		' alone unless it was cleared first.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the running assembly has no entry point, so reading
				' DeclaringType throws. The empty Catch ignores that case and the form is still
				' built, just not registered as the default.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						' When this form is the application's start-up form, the instance the
						' runtime creates becomes the default. DefInstance then returns the form
						' already on screen instead of building a second one.
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		isInitializingComponent = True
		InitializeComponent()
		' The flag is True only while InitializeComponent runs. Form_Initialize is called after it
		' is cleared, so changes made there are not seen as designer setup.
		isInitializingComponent = False
		'The Form_Initialize event (FormInitialize method) happens before
		'the InitializeComponent call in VB6 (i.e. before the controls are
		'created).  The VB6 Form_Initialize should be placed inside the
		'constructor, AFTER the InitializeComponent() call.
		Form_Initialize()
	End Sub
	''' <summary>
	''' Disposing on Closed is what makes DefInstance treat this form as gone. Any values still
	''' needed from the controls must be read before the form closes.
	''' </summary>
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		Dispose(True)
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The component container is released only on an explicit dispose. On the finalizer path
		' it is skipped, because those objects may already have been collected.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form must always be disposed, whether or not Disposing is True, so its window
		' handle is released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTipMain As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents knpVisaVPTabell As System.Windows.Forms.Button
	Public WithEvents KomptypScOpt As System.Windows.Forms.RadioButton
	Public WithEvents KomptypHeOpt As System.Windows.Forms.RadioButton
	Public WithEvents KomptypSeOpt As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' These four fields have no month number, unlike the M1 to M12 rows below.
	''' </summary>
	Public WithEvents COPVVTxt As System.Windows.Forms.TextBox
	Public WithEvents EVVTxt As System.Windows.Forms.TextBox
	Public WithEvents Q2VVTxt As System.Windows.Forms.TextBox
	Public WithEvents Q1VVTxt As System.Windows.Forms.TextBox
	Public WithEvents COPM12Txt As System.Windows.Forms.TextBox
	Public WithEvents COPM11Txt As System.Windows.Forms.TextBox
	Public WithEvents COPM10Txt As System.Windows.Forms.TextBox
	Public WithEvents KB5Opt As System.Windows.Forms.RadioButton
	Public WithEvents R410AOpt As System.Windows.Forms.RadioButton
	Public WithEvents FramlFastTxt As System.Windows.Forms.TextBox
#End Region 
End Class
