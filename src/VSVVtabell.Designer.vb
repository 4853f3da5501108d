<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VSVVtabell
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
	Public WithEvents totene1Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM1Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM1Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM1Txt As System.Windows.Forms.TextBox
	Public WithEvents totene2Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM2Txt As System.Windows.Forms.TextBox
	Public WithEvents totene3Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM3Txt As System.Windows.Forms.TextBox
	Public WithEvents totene4Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM4Txt As System.Windows.Forms.TextBox
	Public WithEvents totene5Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM5Txt As System.Windows.Forms.TextBox
	Public WithEvents totene6Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM6Txt As System.Windows.Forms.TextBox
	Public WithEvents totene7Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM7Txt As System.Windows.Forms.TextBox
	Public WithEvents totene8Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM8Txt As System.Windows.Forms.TextBox
	Public WithEvents totene9Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM9Txt As System.Windows.Forms.TextBox
	Public WithEvents totene10Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM10Txt As System.Windows.Forms.TextBox
	Public WithEvents totene11Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM11Txt As System.Windows.Forms.TextBox
	Public WithEvents totene12Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVVM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VVMangdM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VVkostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents EnergiVSM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VSkostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VStimM12Txt As System.Windows.Forms.TextBox
	Public WithEvents ToteneArTxt As System.Windows.Forms.TextBox
	Public WithEvents TotkostArTxt As System.Windows.Forms.TextBox
	Public WithEvents VVenergiArTxt As System.Windows.Forms.TextBox
	Public WithEvents TotVVMangdTxt As System.Windows.Forms.TextBox
	Public WithEvents VVkostArTxt As System.Windows.Forms.TextBox
	Public WithEvents VSenergiArTxt As System.Windows.Forms.TextBox
	Public WithEvents VSkostArTxt As System.Windows.Forms.TextBox
	Public WithEvents VStimArTxt As System.Windows.Forms.TextBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.totene1Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM1Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM1Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM1Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM1Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM1Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM1Txt = New System.Windows.Forms.TextBox()
		Me.VStimM1Txt = New System.Windows.Forms.TextBox()
		Me.totene2Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM2Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM2Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM2Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM2Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM2Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM2Txt = New System.Windows.Forms.TextBox()
		Me.VStimM2Txt = New System.Windows.Forms.TextBox()
		Me.totene3Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM3Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM3Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM3Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM3Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM3Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM3Txt = New System.Windows.Forms.TextBox()
		Me.VStimM3Txt = New System.Windows.Forms.TextBox()
		Me.totene4Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM4Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM4Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM4Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM4Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM4Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM4Txt = New System.Windows.Forms.TextBox()
		Me.VStimM4Txt = New System.Windows.Forms.TextBox()
		Me.totene5Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM5Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM5Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM5Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM5Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM5Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM5Txt = New System.Windows.Forms.TextBox()
		Me.VStimM5Txt = New System.Windows.Forms.TextBox()
		Me.totene6Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM6Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM6Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM6Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM6Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM6Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM6Txt = New System.Windows.Forms.TextBox()
		Me.VStimM6Txt = New System.Windows.Forms.TextBox()
		Me.totene7Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM7Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM7Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM7Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM7Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM7Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM7Txt = New System.Windows.Forms.TextBox()
		Me.VStimM7Txt = New System.Windows.Forms.TextBox()
		Me.totene8Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM8Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM8Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM8Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM8Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM8Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM8Txt = New System.Windows.Forms.TextBox()
		Me.VStimM8Txt = New System.Windows.Forms.TextBox()
		Me.totene9Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM9Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM9Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM9Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM9Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM9Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM9Txt = New System.Windows.Forms.TextBox()
		Me.VStimM9Txt = New System.Windows.Forms.TextBox()
		Me.totene10Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM10Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM10Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM10Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM10Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM10Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM10Txt = New System.Windows.Forms.TextBox()
		Me.VStimM10Txt = New System.Windows.Forms.TextBox()
		Me.totene11Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM11Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM11Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM11Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM11Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM11Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM11Txt = New System.Windows.Forms.TextBox()
		Me.VStimM11Txt = New System.Windows.Forms.TextBox()
		Me.totene12Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM12Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVVM12Txt = New System.Windows.Forms.TextBox()
		Me.VVMangdM12Txt = New System.Windows.Forms.TextBox()
		Me.VVkostM12Txt = New System.Windows.Forms.TextBox()
		Me.EnergiVSM12Txt = New System.Windows.Forms.TextBox()
		Me.VSkostM12Txt = New System.Windows.Forms.TextBox()
		Me.VStimM12Txt = New System.Windows.Forms.TextBox()
		Me.ToteneArTxt = New System.Windows.Forms.TextBox()
		Me.TotkostArTxt = New System.Windows.Forms.TextBox()
		Me.VVenergiArTxt = New System.Windows.Forms.TextBox()
		Me.TotVVMangdTxt = New System.Windows.Forms.TextBox()
		Me.VVkostArTxt = New System.Windows.Forms.TextBox()
		Me.VSenergiArTxt = New System.Windows.Forms.TextBox()
		Me.VSkostArTxt = New System.Windows.Forms.TextBox()
		Me.VStimArTxt = New System.Windows.Forms.TextBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Label28 = New System.Windows.Forms.Label()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'totene1Txt
		'
		Me.totene1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene1Txt.Location = New System.Drawing.Point(76, 68)
		Me.totene1Txt.Name = "totene1Txt"
		Me.totene1Txt.ReadOnly = True
		Me.totene1Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene1Txt.TabIndex = 0
		Me.totene1Txt.TabStop = False
		Me.totene1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM1Txt
		'
		Me.TotkostM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM1Txt.Location = New System.Drawing.Point(152, 68)
		Me.TotkostM1Txt.Name = "TotkostM1Txt"
		Me.TotkostM1Txt.ReadOnly = True
		Me.TotkostM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM1Txt.TabIndex = 1
		Me.TotkostM1Txt.TabStop = False
		Me.TotkostM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM1Txt
		'
		Me.EnergiVVM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM1Txt.Location = New System.Drawing.Point(234, 68)
		Me.EnergiVVM1Txt.Name = "EnergiVVM1Txt"
		Me.EnergiVVM1Txt.ReadOnly = True
		Me.EnergiVVM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM1Txt.TabIndex = 2
		Me.EnergiVVM1Txt.TabStop = False
		Me.EnergiVVM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM1Txt
		'
		Me.VVMangdM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM1Txt.Location = New System.Drawing.Point(310, 68)
		Me.VVMangdM1Txt.Name = "VVMangdM1Txt"
		Me.VVMangdM1Txt.ReadOnly = True
		Me.VVMangdM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM1Txt.TabIndex = 3
		Me.VVMangdM1Txt.TabStop = False
		Me.VVMangdM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM1Txt
		'
		Me.VVkostM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM1Txt.Location = New System.Drawing.Point(386, 68)
		Me.VVkostM1Txt.Name = "VVkostM1Txt"
		Me.VVkostM1Txt.ReadOnly = True
		Me.VVkostM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM1Txt.TabIndex = 4
		Me.VVkostM1Txt.TabStop = False
		Me.VVkostM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM1Txt
		'
		Me.EnergiVSM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM1Txt.Location = New System.Drawing.Point(468, 68)
		Me.EnergiVSM1Txt.Name = "EnergiVSM1Txt"
		Me.EnergiVSM1Txt.ReadOnly = True
		Me.EnergiVSM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM1Txt.TabIndex = 5
		Me.EnergiVSM1Txt.TabStop = False
		Me.EnergiVSM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM1Txt
		'
		Me.VSkostM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM1Txt.Location = New System.Drawing.Point(544, 68)
		Me.VSkostM1Txt.Name = "VSkostM1Txt"
		Me.VSkostM1Txt.ReadOnly = True
		Me.VSkostM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM1Txt.TabIndex = 6
		Me.VSkostM1Txt.TabStop = False
		Me.VSkostM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM1Txt
		'
		Me.VStimM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM1Txt.Location = New System.Drawing.Point(620, 68)
		Me.VStimM1Txt.Name = "VStimM1Txt"
		Me.VStimM1Txt.ReadOnly = True
		Me.VStimM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM1Txt.TabIndex = 7
		Me.VStimM1Txt.TabStop = False
		Me.VStimM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene2Txt
		'
		Me.totene2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene2Txt.Location = New System.Drawing.Point(76, 92)
		Me.totene2Txt.Name = "totene2Txt"
		Me.totene2Txt.ReadOnly = True
		Me.totene2Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene2Txt.TabIndex = 8
		Me.totene2Txt.TabStop = False
		Me.totene2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM2Txt
		'
		Me.TotkostM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM2Txt.Location = New System.Drawing.Point(152, 92)
		Me.TotkostM2Txt.Name = "TotkostM2Txt"
		Me.TotkostM2Txt.ReadOnly = True
		Me.TotkostM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM2Txt.TabIndex = 9
		Me.TotkostM2Txt.TabStop = False
		Me.TotkostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM2Txt
		'
		Me.EnergiVVM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM2Txt.Location = New System.Drawing.Point(234, 92)
		Me.EnergiVVM2Txt.Name = "EnergiVVM2Txt"
		Me.EnergiVVM2Txt.ReadOnly = True
		Me.EnergiVVM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM2Txt.TabIndex = 10
		Me.EnergiVVM2Txt.TabStop = False
		Me.EnergiVVM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM2Txt
		'
		Me.VVMangdM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM2Txt.Location = New System.Drawing.Point(310, 92)
		Me.VVMangdM2Txt.Name = "VVMangdM2Txt"
		Me.VVMangdM2Txt.ReadOnly = True
		Me.VVMangdM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM2Txt.TabIndex = 11
		Me.VVMangdM2Txt.TabStop = False
		Me.VVMangdM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM2Txt
		'
		Me.VVkostM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM2Txt.Location = New System.Drawing.Point(386, 92)
		Me.VVkostM2Txt.Name = "VVkostM2Txt"
		Me.VVkostM2Txt.ReadOnly = True
		Me.VVkostM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM2Txt.TabIndex = 12
		Me.VVkostM2Txt.TabStop = False
		Me.VVkostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM2Txt
		'
		Me.EnergiVSM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM2Txt.Location = New System.Drawing.Point(468, 92)
		Me.EnergiVSM2Txt.Name = "EnergiVSM2Txt"
		Me.EnergiVSM2Txt.ReadOnly = True
		Me.EnergiVSM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM2Txt.TabIndex = 13
		Me.EnergiVSM2Txt.TabStop = False
		Me.EnergiVSM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM2Txt
		'
		Me.VSkostM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM2Txt.Location = New System.Drawing.Point(544, 92)
		Me.VSkostM2Txt.Name = "VSkostM2Txt"
		Me.VSkostM2Txt.ReadOnly = True
		Me.VSkostM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM2Txt.TabIndex = 14
		Me.VSkostM2Txt.TabStop = False
		Me.VSkostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM2Txt
		'
		Me.VStimM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM2Txt.Location = New System.Drawing.Point(620, 92)
		Me.VStimM2Txt.Name = "VStimM2Txt"
		Me.VStimM2Txt.ReadOnly = True
		Me.VStimM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM2Txt.TabIndex = 15
		Me.VStimM2Txt.TabStop = False
		Me.VStimM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene3Txt
		'
		Me.totene3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene3Txt.Location = New System.Drawing.Point(76, 116)
		Me.totene3Txt.Name = "totene3Txt"
		Me.totene3Txt.ReadOnly = True
		Me.totene3Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene3Txt.TabIndex = 16
		Me.totene3Txt.TabStop = False
		Me.totene3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM3Txt
		'
		Me.TotkostM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM3Txt.Location = New System.Drawing.Point(152, 116)
		Me.TotkostM3Txt.Name = "TotkostM3Txt"
		Me.TotkostM3Txt.ReadOnly = True
		Me.TotkostM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM3Txt.TabIndex = 17
		Me.TotkostM3Txt.TabStop = False
		Me.TotkostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM3Txt
		'
		Me.EnergiVVM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM3Txt.Location = New System.Drawing.Point(234, 116)
		Me.EnergiVVM3Txt.Name = "EnergiVVM3Txt"
		Me.EnergiVVM3Txt.ReadOnly = True
		Me.EnergiVVM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM3Txt.TabIndex = 18
		Me.EnergiVVM3Txt.TabStop = False
		Me.EnergiVVM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM3Txt
		'
		Me.VVMangdM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM3Txt.Location = New System.Drawing.Point(310, 116)
		Me.VVMangdM3Txt.Name = "VVMangdM3Txt"
		Me.VVMangdM3Txt.ReadOnly = True
		Me.VVMangdM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM3Txt.TabIndex = 19
		Me.VVMangdM3Txt.TabStop = False
		Me.VVMangdM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM3Txt
		'
		Me.VVkostM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM3Txt.Location = New System.Drawing.Point(386, 116)
		Me.VVkostM3Txt.Name = "VVkostM3Txt"
		Me.VVkostM3Txt.ReadOnly = True
		Me.VVkostM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM3Txt.TabIndex = 20
		Me.VVkostM3Txt.TabStop = False
		Me.VVkostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM3Txt
		'
		Me.EnergiVSM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM3Txt.Location = New System.Drawing.Point(468, 116)
		Me.EnergiVSM3Txt.Name = "EnergiVSM3Txt"
		Me.EnergiVSM3Txt.ReadOnly = True
		Me.EnergiVSM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM3Txt.TabIndex = 21
		Me.EnergiVSM3Txt.TabStop = False
		Me.EnergiVSM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM3Txt
		'
		Me.VSkostM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM3Txt.Location = New System.Drawing.Point(544, 116)
		Me.VSkostM3Txt.Name = "VSkostM3Txt"
		Me.VSkostM3Txt.ReadOnly = True
		Me.VSkostM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM3Txt.TabIndex = 22
		Me.VSkostM3Txt.TabStop = False
		Me.VSkostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM3Txt
		'
		Me.VStimM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM3Txt.Location = New System.Drawing.Point(620, 116)
		Me.VStimM3Txt.Name = "VStimM3Txt"
		Me.VStimM3Txt.ReadOnly = True
		Me.VStimM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM3Txt.TabIndex = 23
		Me.VStimM3Txt.TabStop = False
		Me.VStimM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene4Txt
		'
		Me.totene4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene4Txt.Location = New System.Drawing.Point(76, 140)
		Me.totene4Txt.Name = "totene4Txt"
		Me.totene4Txt.ReadOnly = True
		Me.totene4Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene4Txt.TabIndex = 24
		Me.totene4Txt.TabStop = False
		Me.totene4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM4Txt
		'
		Me.TotkostM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM4Txt.Location = New System.Drawing.Point(152, 140)
		Me.TotkostM4Txt.Name = "TotkostM4Txt"
		Me.TotkostM4Txt.ReadOnly = True
		Me.TotkostM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM4Txt.TabIndex = 25
		Me.TotkostM4Txt.TabStop = False
		Me.TotkostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM4Txt
		'
		Me.EnergiVVM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM4Txt.Location = New System.Drawing.Point(234, 140)
		Me.EnergiVVM4Txt.Name = "EnergiVVM4Txt"
		Me.EnergiVVM4Txt.ReadOnly = True
		Me.EnergiVVM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM4Txt.TabIndex = 26
		Me.EnergiVVM4Txt.TabStop = False
		Me.EnergiVVM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM4Txt
		'
		Me.VVMangdM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM4Txt.Location = New System.Drawing.Point(310, 140)
		Me.VVMangdM4Txt.Name = "VVMangdM4Txt"
		Me.VVMangdM4Txt.ReadOnly = True
		Me.VVMangdM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM4Txt.TabIndex = 27
		Me.VVMangdM4Txt.TabStop = False
		Me.VVMangdM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM4Txt
		'
		Me.VVkostM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM4Txt.Location = New System.Drawing.Point(386, 140)
		Me.VVkostM4Txt.Name = "VVkostM4Txt"
		Me.VVkostM4Txt.ReadOnly = True
		Me.VVkostM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM4Txt.TabIndex = 28
		Me.VVkostM4Txt.TabStop = False
		Me.VVkostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM4Txt
		'
		Me.EnergiVSM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM4Txt.Location = New System.Drawing.Point(468, 140)
		Me.EnergiVSM4Txt.Name = "EnergiVSM4Txt"
		Me.EnergiVSM4Txt.ReadOnly = True
		Me.EnergiVSM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM4Txt.TabIndex = 29
		Me.EnergiVSM4Txt.TabStop = False
		Me.EnergiVSM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM4Txt
		'
		Me.VSkostM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM4Txt.Location = New System.Drawing.Point(544, 140)
		Me.VSkostM4Txt.Name = "VSkostM4Txt"
		Me.VSkostM4Txt.ReadOnly = True
		Me.VSkostM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM4Txt.TabIndex = 30
		Me.VSkostM4Txt.TabStop = False
		Me.VSkostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM4Txt
		'
		Me.VStimM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM4Txt.Location = New System.Drawing.Point(620, 140)
		Me.VStimM4Txt.Name = "VStimM4Txt"
		Me.VStimM4Txt.ReadOnly = True
		Me.VStimM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM4Txt.TabIndex = 31
		Me.VStimM4Txt.TabStop = False
		Me.VStimM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene5Txt
		'
		Me.totene5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene5Txt.Location = New System.Drawing.Point(76, 164)
		Me.totene5Txt.Name = "totene5Txt"
		Me.totene5Txt.ReadOnly = True
		Me.totene5Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene5Txt.TabIndex = 32
		Me.totene5Txt.TabStop = False
		Me.totene5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM5Txt
		'
		Me.TotkostM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM5Txt.Location = New System.Drawing.Point(152, 164)
		Me.TotkostM5Txt.Name = "TotkostM5Txt"
		Me.TotkostM5Txt.ReadOnly = True
		Me.TotkostM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM5Txt.TabIndex = 33
		Me.TotkostM5Txt.TabStop = False
		Me.TotkostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM5Txt
		'
		Me.EnergiVVM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM5Txt.Location = New System.Drawing.Point(234, 164)
		Me.EnergiVVM5Txt.Name = "EnergiVVM5Txt"
		Me.EnergiVVM5Txt.ReadOnly = True
		Me.EnergiVVM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM5Txt.TabIndex = 34
		Me.EnergiVVM5Txt.TabStop = False
		Me.EnergiVVM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM5Txt
		'
		Me.VVMangdM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM5Txt.Location = New System.Drawing.Point(310, 164)
		Me.VVMangdM5Txt.Name = "VVMangdM5Txt"
		Me.VVMangdM5Txt.ReadOnly = True
		Me.VVMangdM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM5Txt.TabIndex = 35
		Me.VVMangdM5Txt.TabStop = False
		Me.VVMangdM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM5Txt
		'
		Me.VVkostM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM5Txt.Location = New System.Drawing.Point(386, 164)
		Me.VVkostM5Txt.Name = "VVkostM5Txt"
		Me.VVkostM5Txt.ReadOnly = True
		Me.VVkostM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM5Txt.TabIndex = 36
		Me.VVkostM5Txt.TabStop = False
		Me.VVkostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM5Txt
		'
		Me.EnergiVSM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM5Txt.Location = New System.Drawing.Point(468, 164)
		Me.EnergiVSM5Txt.Name = "EnergiVSM5Txt"
		Me.EnergiVSM5Txt.ReadOnly = True
		Me.EnergiVSM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM5Txt.TabIndex = 37
		Me.EnergiVSM5Txt.TabStop = False
		Me.EnergiVSM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM5Txt
		'
		Me.VSkostM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM5Txt.Location = New System.Drawing.Point(544, 164)
		Me.VSkostM5Txt.Name = "VSkostM5Txt"
		Me.VSkostM5Txt.ReadOnly = True
		Me.VSkostM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM5Txt.TabIndex = 38
		Me.VSkostM5Txt.TabStop = False
		Me.VSkostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM5Txt
		'
		Me.VStimM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM5Txt.Location = New System.Drawing.Point(620, 164)
		Me.VStimM5Txt.Name = "VStimM5Txt"
		Me.VStimM5Txt.ReadOnly = True
		Me.VStimM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM5Txt.TabIndex = 39
		Me.VStimM5Txt.TabStop = False
		Me.VStimM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene6Txt
		'
		Me.totene6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene6Txt.Location = New System.Drawing.Point(76, 188)
		Me.totene6Txt.Name = "totene6Txt"
		Me.totene6Txt.ReadOnly = True
		Me.totene6Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene6Txt.TabIndex = 40
		Me.totene6Txt.TabStop = False
		Me.totene6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM6Txt
		'
		Me.TotkostM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM6Txt.Location = New System.Drawing.Point(152, 188)
		Me.TotkostM6Txt.Name = "TotkostM6Txt"
		Me.TotkostM6Txt.ReadOnly = True
		Me.TotkostM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM6Txt.TabIndex = 41
		Me.TotkostM6Txt.TabStop = False
		Me.TotkostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM6Txt
		'
		Me.EnergiVVM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM6Txt.Location = New System.Drawing.Point(234, 188)
		Me.EnergiVVM6Txt.Name = "EnergiVVM6Txt"
		Me.EnergiVVM6Txt.ReadOnly = True
		Me.EnergiVVM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM6Txt.TabIndex = 42
		Me.EnergiVVM6Txt.TabStop = False
		Me.EnergiVVM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM6Txt
		'
		Me.VVMangdM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM6Txt.Location = New System.Drawing.Point(310, 188)
		Me.VVMangdM6Txt.Name = "VVMangdM6Txt"
		Me.VVMangdM6Txt.ReadOnly = True
		Me.VVMangdM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM6Txt.TabIndex = 43
		Me.VVMangdM6Txt.TabStop = False
		Me.VVMangdM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM6Txt
		'
		Me.VVkostM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM6Txt.Location = New System.Drawing.Point(386, 188)
		Me.VVkostM6Txt.Name = "VVkostM6Txt"
		Me.VVkostM6Txt.ReadOnly = True
		Me.VVkostM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM6Txt.TabIndex = 44
		Me.VVkostM6Txt.TabStop = False
		Me.VVkostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM6Txt
		'
		Me.EnergiVSM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM6Txt.Location = New System.Drawing.Point(468, 188)
		Me.EnergiVSM6Txt.Name = "EnergiVSM6Txt"
		Me.EnergiVSM6Txt.ReadOnly = True
		Me.EnergiVSM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM6Txt.TabIndex = 45
		Me.EnergiVSM6Txt.TabStop = False
		Me.EnergiVSM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM6Txt
		'
		Me.VSkostM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM6Txt.Location = New System.Drawing.Point(544, 188)
		Me.VSkostM6Txt.Name = "VSkostM6Txt"
		Me.VSkostM6Txt.ReadOnly = True
		Me.VSkostM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM6Txt.TabIndex = 46
		Me.VSkostM6Txt.TabStop = False
		Me.VSkostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM6Txt
		'
		Me.VStimM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM6Txt.Location = New System.Drawing.Point(620, 188)
		Me.VStimM6Txt.Name = "VStimM6Txt"
		Me.VStimM6Txt.ReadOnly = True
		Me.VStimM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM6Txt.TabIndex = 47
		Me.VStimM6Txt.TabStop = False
		Me.VStimM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene7Txt
		'
		Me.totene7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene7Txt.Location = New System.Drawing.Point(76, 212)
		Me.totene7Txt.Name = "totene7Txt"
		Me.totene7Txt.ReadOnly = True
		Me.totene7Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene7Txt.TabIndex = 48
		Me.totene7Txt.TabStop = False
		Me.totene7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM7Txt
		'
		Me.TotkostM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM7Txt.Location = New System.Drawing.Point(152, 212)
		Me.TotkostM7Txt.Name = "TotkostM7Txt"
		Me.TotkostM7Txt.ReadOnly = True
		Me.TotkostM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM7Txt.TabIndex = 49
		Me.TotkostM7Txt.TabStop = False
		Me.TotkostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM7Txt
		'
		Me.EnergiVVM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM7Txt.Location = New System.Drawing.Point(234, 212)
		Me.EnergiVVM7Txt.Name = "EnergiVVM7Txt"
		Me.EnergiVVM7Txt.ReadOnly = True
		Me.EnergiVVM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM7Txt.TabIndex = 50
		Me.EnergiVVM7Txt.TabStop = False
		Me.EnergiVVM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM7Txt
		'
		Me.VVMangdM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM7Txt.Location = New System.Drawing.Point(310, 212)
		Me.VVMangdM7Txt.Name = "VVMangdM7Txt"
		Me.VVMangdM7Txt.ReadOnly = True
		Me.VVMangdM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM7Txt.TabIndex = 51
		Me.VVMangdM7Txt.TabStop = False
		Me.VVMangdM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM7Txt
		'
		Me.VVkostM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM7Txt.Location = New System.Drawing.Point(386, 212)
		Me.VVkostM7Txt.Name = "VVkostM7Txt"
		Me.VVkostM7Txt.ReadOnly = True
		Me.VVkostM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM7Txt.TabIndex = 52
		Me.VVkostM7Txt.TabStop = False
		Me.VVkostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM7Txt
		'
		Me.EnergiVSM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM7Txt.Location = New System.Drawing.Point(468, 212)
		Me.EnergiVSM7Txt.Name = "EnergiVSM7Txt"
		Me.EnergiVSM7Txt.ReadOnly = True
		Me.EnergiVSM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM7Txt.TabIndex = 53
		Me.EnergiVSM7Txt.TabStop = False
		Me.EnergiVSM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM7Txt
		'
		Me.VSkostM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM7Txt.Location = New System.Drawing.Point(544, 212)
		Me.VSkostM7Txt.Name = "VSkostM7Txt"
		Me.VSkostM7Txt.ReadOnly = True
		Me.VSkostM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM7Txt.TabIndex = 54
		Me.VSkostM7Txt.TabStop = False
		Me.VSkostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM7Txt
		'
		Me.VStimM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM7Txt.Location = New System.Drawing.Point(620, 212)
		Me.VStimM7Txt.Name = "VStimM7Txt"
		Me.VStimM7Txt.ReadOnly = True
		Me.VStimM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM7Txt.TabIndex = 55
		Me.VStimM7Txt.TabStop = False
		Me.VStimM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene8Txt
		'
		Me.totene8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene8Txt.Location = New System.Drawing.Point(76, 236)
		Me.totene8Txt.Name = "totene8Txt"
		Me.totene8Txt.ReadOnly = True
		Me.totene8Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene8Txt.TabIndex = 56
		Me.totene8Txt.TabStop = False
		Me.totene8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM8Txt
		'
		Me.TotkostM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM8Txt.Location = New System.Drawing.Point(152, 236)
		Me.TotkostM8Txt.Name = "TotkostM8Txt"
		Me.TotkostM8Txt.ReadOnly = True
		Me.TotkostM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM8Txt.TabIndex = 57
		Me.TotkostM8Txt.TabStop = False
		Me.TotkostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM8Txt
		'
		Me.EnergiVVM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM8Txt.Location = New System.Drawing.Point(234, 236)
		Me.EnergiVVM8Txt.Name = "EnergiVVM8Txt"
		Me.EnergiVVM8Txt.ReadOnly = True
		Me.EnergiVVM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM8Txt.TabIndex = 58
		Me.EnergiVVM8Txt.TabStop = False
		Me.EnergiVVM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM8Txt
		'
		Me.VVMangdM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM8Txt.Location = New System.Drawing.Point(310, 236)
		Me.VVMangdM8Txt.Name = "VVMangdM8Txt"
		Me.VVMangdM8Txt.ReadOnly = True
		Me.VVMangdM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM8Txt.TabIndex = 59
		Me.VVMangdM8Txt.TabStop = False
		Me.VVMangdM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM8Txt
		'
		Me.VVkostM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM8Txt.Location = New System.Drawing.Point(386, 236)
		Me.VVkostM8Txt.Name = "VVkostM8Txt"
		Me.VVkostM8Txt.ReadOnly = True
		Me.VVkostM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM8Txt.TabIndex = 60
		Me.VVkostM8Txt.TabStop = False
		Me.VVkostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM8Txt
		'
		Me.EnergiVSM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM8Txt.Location = New System.Drawing.Point(468, 236)
		Me.EnergiVSM8Txt.Name = "EnergiVSM8Txt"
		Me.EnergiVSM8Txt.ReadOnly = True
		Me.EnergiVSM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM8Txt.TabIndex = 61
		Me.EnergiVSM8Txt.TabStop = False
		Me.EnergiVSM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM8Txt
		'
		Me.VSkostM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM8Txt.Location = New System.Drawing.Point(544, 236)
		Me.VSkostM8Txt.Name = "VSkostM8Txt"
		Me.VSkostM8Txt.ReadOnly = True
		Me.VSkostM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM8Txt.TabIndex = 62
		Me.VSkostM8Txt.TabStop = False
		Me.VSkostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM8Txt
		'
		Me.VStimM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM8Txt.Location = New System.Drawing.Point(620, 236)
		Me.VStimM8Txt.Name = "VStimM8Txt"
		Me.VStimM8Txt.ReadOnly = True
		Me.VStimM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM8Txt.TabIndex = 63
		Me.VStimM8Txt.TabStop = False
		Me.VStimM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene9Txt
		'
		Me.totene9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene9Txt.Location = New System.Drawing.Point(76, 260)
		Me.totene9Txt.Name = "totene9Txt"
		Me.totene9Txt.ReadOnly = True
		Me.totene9Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene9Txt.TabIndex = 64
		Me.totene9Txt.TabStop = False
		Me.totene9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM9Txt
		'
		Me.TotkostM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM9Txt.Location = New System.Drawing.Point(152, 260)
		Me.TotkostM9Txt.Name = "TotkostM9Txt"
		Me.TotkostM9Txt.ReadOnly = True
		Me.TotkostM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM9Txt.TabIndex = 65
		Me.TotkostM9Txt.TabStop = False
		Me.TotkostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM9Txt
		'
		Me.EnergiVVM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM9Txt.Location = New System.Drawing.Point(234, 260)
		Me.EnergiVVM9Txt.Name = "EnergiVVM9Txt"
		Me.EnergiVVM9Txt.ReadOnly = True
		Me.EnergiVVM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM9Txt.TabIndex = 66
		Me.EnergiVVM9Txt.TabStop = False
		Me.EnergiVVM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM9Txt
		'
		Me.VVMangdM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM9Txt.Location = New System.Drawing.Point(310, 260)
		Me.VVMangdM9Txt.Name = "VVMangdM9Txt"
		Me.VVMangdM9Txt.ReadOnly = True
		Me.VVMangdM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM9Txt.TabIndex = 67
		Me.VVMangdM9Txt.TabStop = False
		Me.VVMangdM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM9Txt
		'
		Me.VVkostM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM9Txt.Location = New System.Drawing.Point(386, 260)
		Me.VVkostM9Txt.Name = "VVkostM9Txt"
		Me.VVkostM9Txt.ReadOnly = True
		Me.VVkostM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM9Txt.TabIndex = 68
		Me.VVkostM9Txt.TabStop = False
		Me.VVkostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM9Txt
		'
		Me.EnergiVSM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM9Txt.Location = New System.Drawing.Point(468, 260)
		Me.EnergiVSM9Txt.Name = "EnergiVSM9Txt"
		Me.EnergiVSM9Txt.ReadOnly = True
		Me.EnergiVSM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM9Txt.TabIndex = 69
		Me.EnergiVSM9Txt.TabStop = False
		Me.EnergiVSM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM9Txt
		'
		Me.VSkostM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM9Txt.Location = New System.Drawing.Point(544, 260)
		Me.VSkostM9Txt.Name = "VSkostM9Txt"
		Me.VSkostM9Txt.ReadOnly = True
		Me.VSkostM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM9Txt.TabIndex = 70
		Me.VSkostM9Txt.TabStop = False
		Me.VSkostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM9Txt
		'
		Me.VStimM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM9Txt.Location = New System.Drawing.Point(620, 260)
		Me.VStimM9Txt.Name = "VStimM9Txt"
		Me.VStimM9Txt.ReadOnly = True
		Me.VStimM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM9Txt.TabIndex = 71
		Me.VStimM9Txt.TabStop = False
		Me.VStimM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene10Txt
		'
		Me.totene10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene10Txt.Location = New System.Drawing.Point(76, 284)
		Me.totene10Txt.Name = "totene10Txt"
		Me.totene10Txt.ReadOnly = True
		Me.totene10Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene10Txt.TabIndex = 72
		Me.totene10Txt.TabStop = False
		Me.totene10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM10Txt
		'
		Me.TotkostM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM10Txt.Location = New System.Drawing.Point(152, 284)
		Me.TotkostM10Txt.Name = "TotkostM10Txt"
		Me.TotkostM10Txt.ReadOnly = True
		Me.TotkostM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM10Txt.TabIndex = 73
		Me.TotkostM10Txt.TabStop = False
		Me.TotkostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM10Txt
		'
		Me.EnergiVVM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM10Txt.Location = New System.Drawing.Point(234, 284)
		Me.EnergiVVM10Txt.Name = "EnergiVVM10Txt"
		Me.EnergiVVM10Txt.ReadOnly = True
		Me.EnergiVVM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM10Txt.TabIndex = 74
		Me.EnergiVVM10Txt.TabStop = False
		Me.EnergiVVM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM10Txt
		'
		Me.VVMangdM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM10Txt.Location = New System.Drawing.Point(310, 284)
		Me.VVMangdM10Txt.Name = "VVMangdM10Txt"
		Me.VVMangdM10Txt.ReadOnly = True
		Me.VVMangdM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM10Txt.TabIndex = 75
		Me.VVMangdM10Txt.TabStop = False
		Me.VVMangdM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM10Txt
		'
		Me.VVkostM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM10Txt.Location = New System.Drawing.Point(386, 284)
		Me.VVkostM10Txt.Name = "VVkostM10Txt"
		Me.VVkostM10Txt.ReadOnly = True
		Me.VVkostM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM10Txt.TabIndex = 76
		Me.VVkostM10Txt.TabStop = False
		Me.VVkostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM10Txt
		'
		Me.EnergiVSM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM10Txt.Location = New System.Drawing.Point(468, 284)
		Me.EnergiVSM10Txt.Name = "EnergiVSM10Txt"
		Me.EnergiVSM10Txt.ReadOnly = True
		Me.EnergiVSM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM10Txt.TabIndex = 77
		Me.EnergiVSM10Txt.TabStop = False
		Me.EnergiVSM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM10Txt
		'
		Me.VSkostM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM10Txt.Location = New System.Drawing.Point(544, 284)
		Me.VSkostM10Txt.Name = "VSkostM10Txt"
		Me.VSkostM10Txt.ReadOnly = True
		Me.VSkostM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM10Txt.TabIndex = 78
		Me.VSkostM10Txt.TabStop = False
		Me.VSkostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM10Txt
		'
		Me.VStimM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM10Txt.Location = New System.Drawing.Point(620, 284)
		Me.VStimM10Txt.Name = "VStimM10Txt"
		Me.VStimM10Txt.ReadOnly = True
		Me.VStimM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM10Txt.TabIndex = 79
		Me.VStimM10Txt.TabStop = False
		Me.VStimM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene11Txt
		'
		Me.totene11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene11Txt.Location = New System.Drawing.Point(76, 308)
		Me.totene11Txt.Name = "totene11Txt"
		Me.totene11Txt.ReadOnly = True
		Me.totene11Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene11Txt.TabIndex = 80
		Me.totene11Txt.TabStop = False
		Me.totene11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM11Txt
		'
		Me.TotkostM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM11Txt.Location = New System.Drawing.Point(152, 308)
		Me.TotkostM11Txt.Name = "TotkostM11Txt"
		Me.TotkostM11Txt.ReadOnly = True
		Me.TotkostM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM11Txt.TabIndex = 81
		Me.TotkostM11Txt.TabStop = False
		Me.TotkostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM11Txt
		'
		Me.EnergiVVM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM11Txt.Location = New System.Drawing.Point(234, 308)
		Me.EnergiVVM11Txt.Name = "EnergiVVM11Txt"
		Me.EnergiVVM11Txt.ReadOnly = True
		Me.EnergiVVM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM11Txt.TabIndex = 82
		Me.EnergiVVM11Txt.TabStop = False
		Me.EnergiVVM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM11Txt
		'
		Me.VVMangdM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM11Txt.Location = New System.Drawing.Point(310, 308)
		Me.VVMangdM11Txt.Name = "VVMangdM11Txt"
		Me.VVMangdM11Txt.ReadOnly = True
		Me.VVMangdM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM11Txt.TabIndex = 83
		Me.VVMangdM11Txt.TabStop = False
		Me.VVMangdM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM11Txt
		'
		Me.VVkostM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM11Txt.Location = New System.Drawing.Point(386, 308)
		Me.VVkostM11Txt.Name = "VVkostM11Txt"
		Me.VVkostM11Txt.ReadOnly = True
		Me.VVkostM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM11Txt.TabIndex = 84
		Me.VVkostM11Txt.TabStop = False
		Me.VVkostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM11Txt
		'
		Me.EnergiVSM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM11Txt.Location = New System.Drawing.Point(468, 308)
		Me.EnergiVSM11Txt.Name = "EnergiVSM11Txt"
		Me.EnergiVSM11Txt.ReadOnly = True
		Me.EnergiVSM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM11Txt.TabIndex = 85
		Me.EnergiVSM11Txt.TabStop = False
		Me.EnergiVSM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM11Txt
		'
		Me.VSkostM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM11Txt.Location = New System.Drawing.Point(544, 308)
		Me.VSkostM11Txt.Name = "VSkostM11Txt"
		Me.VSkostM11Txt.ReadOnly = True
		Me.VSkostM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM11Txt.TabIndex = 86
		Me.VSkostM11Txt.TabStop = False
		Me.VSkostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM11Txt
		'
		Me.VStimM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM11Txt.Location = New System.Drawing.Point(620, 308)
		Me.VStimM11Txt.Name = "VStimM11Txt"
		Me.VStimM11Txt.ReadOnly = True
		Me.VStimM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM11Txt.TabIndex = 87
		Me.VStimM11Txt.TabStop = False
		Me.VStimM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene12Txt
		'
		Me.totene12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene12Txt.Location = New System.Drawing.Point(76, 332)
		Me.totene12Txt.Name = "totene12Txt"
		Me.totene12Txt.ReadOnly = True
		Me.totene12Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene12Txt.TabIndex = 88
		Me.totene12Txt.TabStop = False
		Me.totene12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostM12Txt
		'
		Me.TotkostM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostM12Txt.Location = New System.Drawing.Point(152, 332)
		Me.TotkostM12Txt.Name = "TotkostM12Txt"
		Me.TotkostM12Txt.ReadOnly = True
		Me.TotkostM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostM12Txt.TabIndex = 89
		Me.TotkostM12Txt.TabStop = False
		Me.TotkostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVVM12Txt
		'
		Me.EnergiVVM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVVM12Txt.Location = New System.Drawing.Point(234, 332)
		Me.EnergiVVM12Txt.Name = "EnergiVVM12Txt"
		Me.EnergiVVM12Txt.ReadOnly = True
		Me.EnergiVVM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVVM12Txt.TabIndex = 90
		Me.EnergiVVM12Txt.TabStop = False
		Me.EnergiVVM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVMangdM12Txt
		'
		Me.VVMangdM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVMangdM12Txt.Location = New System.Drawing.Point(310, 332)
		Me.VVMangdM12Txt.Name = "VVMangdM12Txt"
		Me.VVMangdM12Txt.ReadOnly = True
		Me.VVMangdM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVMangdM12Txt.TabIndex = 91
		Me.VVMangdM12Txt.TabStop = False
		Me.VVMangdM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostM12Txt
		'
		Me.VVkostM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostM12Txt.Location = New System.Drawing.Point(386, 332)
		Me.VVkostM12Txt.Name = "VVkostM12Txt"
		Me.VVkostM12Txt.ReadOnly = True
		Me.VVkostM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostM12Txt.TabIndex = 92
		Me.VVkostM12Txt.TabStop = False
		Me.VVkostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EnergiVSM12Txt
		'
		Me.EnergiVSM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiVSM12Txt.Location = New System.Drawing.Point(468, 332)
		Me.EnergiVSM12Txt.Name = "EnergiVSM12Txt"
		Me.EnergiVSM12Txt.ReadOnly = True
		Me.EnergiVSM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.EnergiVSM12Txt.TabIndex = 93
		Me.EnergiVSM12Txt.TabStop = False
		Me.EnergiVSM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostM12Txt
		'
		Me.VSkostM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostM12Txt.Location = New System.Drawing.Point(544, 332)
		Me.VSkostM12Txt.Name = "VSkostM12Txt"
		Me.VSkostM12Txt.ReadOnly = True
		Me.VSkostM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostM12Txt.TabIndex = 94
		Me.VSkostM12Txt.TabStop = False
		Me.VSkostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimM12Txt
		'
		Me.VStimM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimM12Txt.Location = New System.Drawing.Point(620, 332)
		Me.VStimM12Txt.Name = "VStimM12Txt"
		Me.VStimM12Txt.ReadOnly = True
		Me.VStimM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VStimM12Txt.TabIndex = 95
		Me.VStimM12Txt.TabStop = False
		Me.VStimM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ToteneArTxt
		'
		Me.ToteneArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.ToteneArTxt.Location = New System.Drawing.Point(76, 364)
		Me.ToteneArTxt.Name = "ToteneArTxt"
		Me.ToteneArTxt.ReadOnly = True
		Me.ToteneArTxt.Size = New System.Drawing.Size(72, 20)
		Me.ToteneArTxt.TabIndex = 96
		Me.ToteneArTxt.TabStop = False
		Me.ToteneArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotkostArTxt
		'
		Me.TotkostArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TotkostArTxt.Location = New System.Drawing.Point(152, 364)
		Me.TotkostArTxt.Name = "TotkostArTxt"
		Me.TotkostArTxt.ReadOnly = True
		Me.TotkostArTxt.Size = New System.Drawing.Size(72, 20)
		Me.TotkostArTxt.TabIndex = 97
		Me.TotkostArTxt.TabStop = False
		Me.TotkostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVenergiArTxt
		'
		Me.VVenergiArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VVenergiArTxt.Location = New System.Drawing.Point(234, 364)
		Me.VVenergiArTxt.Name = "VVenergiArTxt"
		Me.VVenergiArTxt.ReadOnly = True
		Me.VVenergiArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VVenergiArTxt.TabIndex = 98
		Me.VVenergiArTxt.TabStop = False
		Me.VVenergiArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotVVMangdTxt
		'
		Me.TotVVMangdTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TotVVMangdTxt.Location = New System.Drawing.Point(310, 364)
		Me.TotVVMangdTxt.Name = "TotVVMangdTxt"
		Me.TotVVMangdTxt.ReadOnly = True
		Me.TotVVMangdTxt.Size = New System.Drawing.Size(72, 20)
		Me.TotVVMangdTxt.TabIndex = 99
		Me.TotVVMangdTxt.TabStop = False
		Me.TotVVMangdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VVkostArTxt
		'
		Me.VVkostArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VVkostArTxt.Location = New System.Drawing.Point(386, 364)
		Me.VVkostArTxt.Name = "VVkostArTxt"
		Me.VVkostArTxt.ReadOnly = True
		Me.VVkostArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VVkostArTxt.TabIndex = 100
		Me.VVkostArTxt.TabStop = False
		Me.VVkostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSenergiArTxt
		'
		Me.VSenergiArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VSenergiArTxt.Location = New System.Drawing.Point(468, 364)
		Me.VSenergiArTxt.Name = "VSenergiArTxt"
		Me.VSenergiArTxt.ReadOnly = True
		Me.VSenergiArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VSenergiArTxt.TabIndex = 101
		Me.VSenergiArTxt.TabStop = False
		Me.VSenergiArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VSkostArTxt
		'
		Me.VSkostArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VSkostArTxt.Location = New System.Drawing.Point(544, 364)
		Me.VSkostArTxt.Name = "VSkostArTxt"
		Me.VSkostArTxt.ReadOnly = True
		Me.VSkostArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VSkostArTxt.TabIndex = 102
		Me.VSkostArTxt.TabStop = False
		Me.VSkostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VStimArTxt
		'
		Me.VStimArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VStimArTxt.Location = New System.Drawing.Point(620, 364)
		Me.VStimArTxt.Name = "VStimArTxt"
		Me.VStimArTxt.ReadOnly = True
		Me.VStimArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VStimArTxt.TabIndex = 103
		Me.VStimArTxt.TabStop = False
		Me.VStimArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(76, 8)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(148, 17)
		Me.Label15.TabIndex = 104
		Me.Label15.Text = "Totalt"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(234, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(224, 17)
		Me.Label14.TabIndex = 105
		Me.Label14.Text = "Varmvatten"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label24
		'
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.Location = New System.Drawing.Point(468, 8)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(224, 17)
		Me.Label24.TabIndex = 106
		Me.Label24.Text = "Värme"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(76, 26)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(72, 17)
		Me.Label16.TabIndex = 107
		Me.Label16.Text = "Energi"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(152, 26)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(72, 17)
		Me.Label25.TabIndex = 108
		Me.Label25.Text = "Kostnad"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(234, 26)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(72, 17)
		Me.Label26.TabIndex = 109
		Me.Label26.Text = "Energi"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(310, 26)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(72, 17)
		Me.Label32.TabIndex = 110
		Me.Label32.Text = "Mängd"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label27
		'
		Me.Label27.Location = New System.Drawing.Point(386, 26)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(72, 17)
		Me.Label27.TabIndex = 111
		Me.Label27.Text = "Kostnad"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(468, 26)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(72, 17)
		Me.Label29.TabIndex = 112
		Me.Label29.Text = "Energi"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(544, 26)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(72, 17)
		Me.Label28.TabIndex = 113
		Me.Label28.Text = "Kostnad"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label31
		'
		Me.Label31.Location = New System.Drawing.Point(620, 26)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(72, 17)
		Me.Label31.TabIndex = 114
		Me.Label31.Text = "Drifttid"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(76, 44)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(72, 17)
		Me.Label13.TabIndex = 115
		Me.Label13.Text = "MWh"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(152, 44)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(72, 17)
		Me.Label23.TabIndex = 116
		Me.Label23.Text = "Kr"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(234, 44)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(72, 17)
		Me.Label17.TabIndex = 117
		Me.Label17.Text = "MWh"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(310, 44)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(72, 17)
		Me.Label33.TabIndex = 118
		Me.Label33.Text = "m³"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(386, 44)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(72, 17)
		Me.Label18.TabIndex = 119
		Me.Label18.Text = "Kr"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(468, 44)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(72, 17)
		Me.Label19.TabIndex = 120
		Me.Label19.Text = "MWh"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(544, 44)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(72, 17)
		Me.Label21.TabIndex = 121
		Me.Label21.Text = "Kr"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(620, 44)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(72, 17)
		Me.Label22.TabIndex = 122
		Me.Label22.Text = "tim"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 68)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 123
		Me.Label1.Text = "Januari"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 92)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(64, 20)
		Me.Label2.TabIndex = 124
		Me.Label2.Text = "Februari"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 116)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(64, 20)
		Me.Label3.TabIndex = 125
		Me.Label3.Text = "Mars"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 140)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(64, 20)
		Me.Label4.TabIndex = 126
		Me.Label4.Text = "April"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 164)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(64, 20)
		Me.Label5.TabIndex = 127
		Me.Label5.Text = "Maj"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 188)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(64, 20)
		Me.Label6.TabIndex = 128
		Me.Label6.Text = "Juni"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 212)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(64, 20)
		Me.Label7.TabIndex = 129
		Me.Label7.Text = "Juli"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 236)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(64, 20)
		Me.Label8.TabIndex = 130
		Me.Label8.Text = "Augusti"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 260)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(64, 20)
		Me.Label9.TabIndex = 131
		Me.Label9.Text = "September"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(8, 284)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(64, 20)
		Me.Label10.TabIndex = 132
		Me.Label10.Text = "Oktober"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(8, 308)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(64, 20)
		Me.Label11.TabIndex = 133
		Me.Label11.Text = "November"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(8, 332)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(64, 20)
		Me.Label12.TabIndex = 134
		Me.Label12.Text = "December"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label34
		'
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(8, 364)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(64, 20)
		Me.Label34.TabIndex = 135
		Me.Label34.Text = "År"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'VSVVtabell
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(700, 396)
		Me.Controls.Add(Me.Label34)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label31)
		Me.Controls.Add(Me.Label28)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.Label27)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Label26)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label24)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.VStimArTxt)
		Me.Controls.Add(Me.VSkostArTxt)
		Me.Controls.Add(Me.VSenergiArTxt)
		Me.Controls.Add(Me.VVkostArTxt)
		Me.Controls.Add(Me.TotVVMangdTxt)
		Me.Controls.Add(Me.VVenergiArTxt)
		Me.Controls.Add(Me.TotkostArTxt)
		Me.Controls.Add(Me.ToteneArTxt)
		Me.Controls.Add(Me.VStimM12Txt)
		Me.Controls.Add(Me.VSkostM12Txt)
		Me.Controls.Add(Me.EnergiVSM12Txt)
		Me.Controls.Add(Me.VVkostM12Txt)
		Me.Controls.Add(Me.VVMangdM12Txt)
		Me.Controls.Add(Me.EnergiVVM12Txt)
		Me.Controls.Add(Me.TotkostM12Txt)
		Me.Controls.Add(Me.totene12Txt)
		Me.Controls.Add(Me.VStimM11Txt)
		Me.Controls.Add(Me.VSkostM11Txt)
		Me.Controls.Add(Me.EnergiVSM11Txt)
		Me.Controls.Add(Me.VVkostM11Txt)
		Me.Controls.Add(Me.VVMangdM11Txt)
		Me.Controls.Add(Me.EnergiVVM11Txt)
		Me.Controls.Add(Me.TotkostM11Txt)
		Me.Controls.Add(Me.totene11Txt)
		Me.Controls.Add(Me.VStimM10Txt)
		Me.Controls.Add(Me.VSkostM10Txt)
		Me.Controls.Add(Me.EnergiVSM10Txt)
		Me.Controls.Add(Me.VVkostM10Txt)
		Me.Controls.Add(Me.VVMangdM10Txt)
		Me.Controls.Add(Me.EnergiVVM10Txt)
		Me.Controls.Add(Me.TotkostM10Txt)
		Me.Controls.Add(Me.totene10Txt)
		Me.Controls.Add(Me.VStimM9Txt)
		Me.Controls.Add(Me.VSkostM9Txt)
		Me.Controls.Add(Me.EnergiVSM9Txt)
		Me.Controls.Add(Me.VVkostM9Txt)
		Me.Controls.Add(Me.VVMangdM9Txt)
		Me.Controls.Add(Me.EnergiVVM9Txt)
		Me.Controls.Add(Me.TotkostM9Txt)
		Me.Controls.Add(Me.totene9Txt)
		Me.Controls.Add(Me.VStimM8Txt)
		Me.Controls.Add(Me.VSkostM8Txt)
		Me.Controls.Add(Me.EnergiVSM8Txt)
		Me.Controls.Add(Me.VVkostM8Txt)
		Me.Controls.Add(Me.VVMangdM8Txt)
		Me.Controls.Add(Me.EnergiVVM8Txt)
		Me.Controls.Add(Me.TotkostM8Txt)
		Me.Controls.Add(Me.totene8Txt)
		Me.Controls.Add(Me.VStimM7Txt)
		Me.Controls.Add(Me.VSkostM7Txt)
		Me.Controls.Add(Me.EnergiVSM7Txt)
		Me.Controls.Add(Me.VVkostM7Txt)
		Me.Controls.Add(Me.VVMangdM7Txt)
		Me.Controls.Add(Me.EnergiVVM7Txt)
		Me.Controls.Add(Me.TotkostM7Txt)
		Me.Controls.Add(Me.totene7Txt)
		Me.Controls.Add(Me.VStimM6Txt)
		Me.Controls.Add(Me.VSkostM6Txt)
		Me.Controls.Add(Me.EnergiVSM6Txt)
		Me.Controls.Add(Me.VVkostM6Txt)
		Me.Controls.Add(Me.VVMangdM6Txt)
		Me.Controls.Add(Me.EnergiVVM6Txt)
		Me.Controls.Add(Me.TotkostM6Txt)
		Me.Controls.Add(Me.totene6Txt)
		Me.Controls.Add(Me.VStimM5Txt)
		Me.Controls.Add(Me.VSkostM5Txt)
		Me.Controls.Add(Me.EnergiVSM5Txt)
		Me.Controls.Add(Me.VVkostM5Txt)
		Me.Controls.Add(Me.VVMangdM5Txt)
		Me.Controls.Add(Me.EnergiVVM5Txt)
		Me.Controls.Add(Me.TotkostM5Txt)
		Me.Controls.Add(Me.totene5Txt)
		Me.Controls.Add(Me.VStimM4Txt)
		Me.Controls.Add(Me.VSkostM4Txt)
		Me.Controls.Add(Me.EnergiVSM4Txt)
		Me.Controls.Add(Me.VVkostM4Txt)
		Me.Controls.Add(Me.VVMangdM4Txt)
		Me.Controls.Add(Me.EnergiVVM4Txt)
		Me.Controls.Add(Me.TotkostM4Txt)
		Me.Controls.Add(Me.totene4Txt)
		Me.Controls.Add(Me.VStimM3Txt)
		Me.Controls.Add(Me.VSkostM3Txt)
		Me.Controls.Add(Me.EnergiVSM3Txt)
		Me.Controls.Add(Me.VVkostM3Txt)
		Me.Controls.Add(Me.VVMangdM3Txt)
		Me.Controls.Add(Me.EnergiVVM3Txt)
		Me.Controls.Add(Me.TotkostM3Txt)
		Me.Controls.Add(Me.totene3Txt)
		Me.Controls.Add(Me.VStimM2Txt)
		Me.Controls.Add(Me.VSkostM2Txt)
		Me.Controls.Add(Me.EnergiVSM2Txt)
		Me.Controls.Add(Me.VVkostM2Txt)
		Me.Controls.Add(Me.VVMangdM2Txt)
		Me.Controls.Add(Me.EnergiVVM2Txt)
		Me.Controls.Add(Me.TotkostM2Txt)
		Me.Controls.Add(Me.totene2Txt)
		Me.Controls.Add(Me.VStimM1Txt)
		Me.Controls.Add(Me.VSkostM1Txt)
		Me.Controls.Add(Me.EnergiVSM1Txt)
		Me.Controls.Add(Me.VVkostM1Txt)
		Me.Controls.Add(Me.VVMangdM1Txt)
		Me.Controls.Add(Me.EnergiVVM1Txt)
		Me.Controls.Add(Me.TotkostM1Txt)
		Me.Controls.Add(Me.totene1Txt)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "VSVVtabell"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Tabell, Värme & varmvatten"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
