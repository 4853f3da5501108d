' Defines the main window and the shared default instance through which the rest of the program
' can reach it. DefInstance creates a form on demand. The constructor registers itself as that
' instance when DefInstance is building it, or when this class declares the program's entry point.
' Main starts the message loop on My.Forms.Energiberakningar. Closing the window disposes it
' together with its component container, so the next DefInstance read builds a fresh form.
Imports Microsoft.VisualBasic.Compatibility

#Disable Warning IDE1006 ' Namngivningsstilar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Energiberakningar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the default form. DefInstance fills it lazily, and the constructor may also fill it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Energiberakningar
    ''' <summary>
    ''' True only while DefInstance's getter runs New, so the constructor knows to claim the default
    ''' slot unconditionally.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Owns the components that Dispose releases when this is non-null.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents ProjektMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents OppnaMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SparaMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SparaSomMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Skrivut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Avsluta As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Arkiv As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents VarmepumpMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents EnergitaxorMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents VisatabellVSVPMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents VisatabellFJVVPMnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Visaresultatmnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Installningarmnu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Visa As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Om As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents OljeKnp As System.Windows.Forms.Button
    Public WithEvents EnergiPerlbl As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents EnergiVSArlbl As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents EnergiVVArlbl As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents EnergiArlbl As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Maxeffektlbl As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents EffektVVlbl As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents MaxeffektVSlbl As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EffektFrm As System.Windows.Forms.GroupBox
    Friend WithEvents Command4 As System.Windows.Forms.Button
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents FlodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents DagTxt As System.Windows.Forms.TextBox
    Friend WithEvents Flode2 As System.Windows.Forms.TextBox
    Friend WithEvents Flode1 As System.Windows.Forms.TextBox
    Public CMDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CMDialog1Save As System.Windows.Forms.SaveFileDialog
    Public CMDialog1Font As System.Windows.Forms.FontDialog
    Public CMDialog1Color As System.Windows.Forms.ColorDialog
    Public CMDialog1Print As System.Windows.Forms.PrintDialog
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UteLab As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set only around the InitializeComponent call in the constructor, so other code can tell the
    ''' form is still being built.
    ''' </summary>
    Private isInitializingComponent As Boolean

    ''' <summary>
    ''' Windows Forms and the common file, print and colour dialogs require a single-threaded
    ''' apartment.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run returns, and the program ends, when this form closes.
        Application.Run(My.Forms.Energiberakningar)
    End Sub

    Public Shared Property DefInstance() As Energiberakningar
        Get
            ' A closed form is disposed by ReleaseResources, so checking IsDisposed keeps a dead
            ' window from ever being returned.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Setting the flag before New makes the constructor assign Me. The assignment on
                ' the next line then stores that same object again.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Energiberakningar()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Energiberakningar)
            ' Assigning Nothing here makes the next Get create a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Runs only while no default is held. A second form created alongside a live or disposed
        ' default leaves the field unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Outside DefInstance, the form claims the default only if Main's declaring
                    ' type is this class, which holds when the program starts through Main.
                    ' EntryPoint is Nothing when hosted as a library; the resulting exception is
                    ' swallowed, and the field stays Nothing.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        ' The flag stays True for the whole of InitializeComponent and is cleared only after it
        ' returns.
        isInitializingComponent = True
        InitializeComponent()
        isInitializingComponent = False
    End Sub

    Private Sub ReleaseResources(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Disposes as soon as the window closes. The object can't be shown again, and DefInstance
        ' will replace it on next use.
        Dispose(True)
    End Sub

    'Formuläret överlagrar dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' When Disposing is False (finalizer path), managed components aren't touched, and only
        ' the base class cleans up.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class

#Enable Warning IDE1006 ' Namngivningsstilar
