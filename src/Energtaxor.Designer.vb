<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Energtaxor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Private Shared m_vb6FormDefInstance As Energtaxor
    Private Shared m_InitializingDefInstance As Boolean
    Private isInitializingComponent As Boolean
    Public Shared Property DefInstance() As Energtaxor
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Energtaxor()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Energtaxor)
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
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        isInitializingComponent = True
        InitializeComponent()
        isInitializingComponent = False
    End Sub
    Private Sub ReleaseResources(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Dispose(True)
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents FastAvgiftGasTxt As System.Windows.Forms.TextBox
    Public WithEvents FastAvgiftElTxt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM1Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM2Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM3Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM4Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM5Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM6Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM7Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM8Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM9Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM10Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM11Txt As System.Windows.Forms.TextBox
    Public WithEvents ElHogavgiftM12Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM1Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM2Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM3Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM4Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM5Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM6Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM7Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM8Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM9Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM10Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM11Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogavgiftM12Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM1Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM2Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM3Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM4Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM5Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM6Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM7Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM8Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM9Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM10Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM11Txt As System.Windows.Forms.TextBox
    Public WithEvents ElLogTidM12Txt As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents OljekostTxt As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents la1 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents EavgiftEgetOpt As System.Windows.Forms.RadioButton
    Public WithEvents EavgiftEgetTxt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM12Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM11Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM10Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM9Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM8Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM7Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM6Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM5Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM4Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM3Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM2Txt As System.Windows.Forms.TextBox
    Public WithEvents EffektavgiftM1Txt As System.Windows.Forms.TextBox
    Public WithEvents EavgiftEne21Opt As System.Windows.Forms.RadioButton
    Public WithEvents EavgiftEne22Opt As System.Windows.Forms.RadioButton
    Public WithEvents EavgiftBerOpt As System.Windows.Forms.RadioButton
    Public WithEvents EffektAvgiftTxt As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents EffektAvgiftFrame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents SkickaTid As System.Windows.Forms.Button
    Public WithEvents SkickaLog As System.Windows.Forms.Button
    Public WithEvents SkickaHog As System.Windows.Forms.Button
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents ElHogTxtbox As System.Windows.Forms.TextBox
    Public WithEvents ElLogTxtbox As System.Windows.Forms.TextBox
    Public WithEvents ElTidTxtbox As System.Windows.Forms.TextBox
    Public WithEvents EnergiFJVFrame As System.Windows.Forms.GroupBox
    Public WithEvents SkickaFlode As System.Windows.Forms.Button
    Public WithEvents SkickaEnergi As System.Windows.Forms.Button
    Public WithEvents FJVEnergiTxtbox As System.Windows.Forms.TextBox
    Public WithEvents FJVFlodeTxtbox As System.Windows.Forms.TextBox
    Public WithEvents FastAvgiftTxt As System.Windows.Forms.TextBox
    Public WithEvents FJVTaxaFrame As System.Windows.Forms.GroupBox
    Public WithEvents EnergiavgiftM1Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM2Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM3Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM4Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM5Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM6Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM7Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM8Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM9Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM10Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM11Txt As System.Windows.Forms.TextBox
    Public WithEvents EnergiavgiftM12Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM1Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM2Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM3Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM4Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM5Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM6Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM7Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM8Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM9Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM10Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM11Txt As System.Windows.Forms.TextBox
    Public WithEvents FlodesavgiftM12Txt As System.Windows.Forms.TextBox
    Public WithEvents EAvgiftLabel As System.Windows.Forms.Label
    Public WithEvents EnergiKostLabel As System.Windows.Forms.Label
    Public WithEvents KrEnergiLabel As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
#End Region
End Class
