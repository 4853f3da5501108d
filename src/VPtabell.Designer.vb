<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VPtabell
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
	Public WithEvents MedelutetempM1Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM1Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM1Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M1Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M1Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM1Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM2Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM2Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM2Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M2Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M2Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM2Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM3Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM3Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM3Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M3Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M3Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM3Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM4Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM4Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM4Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M4Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M4Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM4Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM5Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM5Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM5Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M5Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M5Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM5Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM6Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM6Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM6Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M6Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M6Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM6Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM7Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM7Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM7Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M7Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M7Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM7Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM8Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM8Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM8Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M8Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M8Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM8Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM9Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM9Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM9Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M9Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M9Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM9Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM10Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM10Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM10Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M10Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M10Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM10Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM11Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM11Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM11Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M11Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M11Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM11Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempM12Txt As System.Windows.Forms.TextBox
	Public WithEvents FramledningM12Txt As System.Windows.Forms.TextBox
	Public WithEvents ReturM12Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1M12Txt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2M12Txt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtM12Txt As System.Windows.Forms.TextBox
	Public WithEvents MedelutetempTotTxt As System.Windows.Forms.TextBox
	Public WithEvents FramledningMTotTxt As System.Windows.Forms.TextBox
	Public WithEvents ReturMTotTxt As System.Windows.Forms.TextBox
	Public WithEvents DriftT1MTotTxt As System.Windows.Forms.TextBox
	Public WithEvents DriftT2MTotTxt As System.Windows.Forms.TextBox
	Public WithEvents VPVBUtMTotTxt As System.Windows.Forms.TextBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents LabelVBUT As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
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
		Me.MedelutetempM1Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM1Txt = New System.Windows.Forms.TextBox()
		Me.ReturM1Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M1Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M1Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM1Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM2Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM2Txt = New System.Windows.Forms.TextBox()
		Me.ReturM2Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M2Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M2Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM2Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM3Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM3Txt = New System.Windows.Forms.TextBox()
		Me.ReturM3Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M3Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M3Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM3Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM4Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM4Txt = New System.Windows.Forms.TextBox()
		Me.ReturM4Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M4Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M4Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM4Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM5Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM5Txt = New System.Windows.Forms.TextBox()
		Me.ReturM5Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M5Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M5Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM5Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM6Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM6Txt = New System.Windows.Forms.TextBox()
		Me.ReturM6Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M6Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M6Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM6Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM7Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM7Txt = New System.Windows.Forms.TextBox()
		Me.ReturM7Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M7Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M7Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM7Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM8Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM8Txt = New System.Windows.Forms.TextBox()
		Me.ReturM8Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M8Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M8Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM8Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM9Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM9Txt = New System.Windows.Forms.TextBox()
		Me.ReturM9Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M9Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M9Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM9Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM10Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM10Txt = New System.Windows.Forms.TextBox()
		Me.ReturM10Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M10Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M10Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM10Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM11Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM11Txt = New System.Windows.Forms.TextBox()
		Me.ReturM11Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M11Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M11Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM11Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempM12Txt = New System.Windows.Forms.TextBox()
		Me.FramledningM12Txt = New System.Windows.Forms.TextBox()
		Me.ReturM12Txt = New System.Windows.Forms.TextBox()
		Me.DriftT1M12Txt = New System.Windows.Forms.TextBox()
		Me.DriftT2M12Txt = New System.Windows.Forms.TextBox()
		Me.VPVBUtM12Txt = New System.Windows.Forms.TextBox()
		Me.MedelutetempTotTxt = New System.Windows.Forms.TextBox()
		Me.FramledningMTotTxt = New System.Windows.Forms.TextBox()
		Me.ReturMTotTxt = New System.Windows.Forms.TextBox()
		Me.DriftT1MTotTxt = New System.Windows.Forms.TextBox()
		Me.DriftT2MTotTxt = New System.Windows.Forms.TextBox()
		Me.VPVBUtMTotTxt = New System.Windows.Forms.TextBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.LabelVBUT = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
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
		'MedelutetempM1Txt
		'
		Me.MedelutetempM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM1Txt.Location = New System.Drawing.Point(76, 68)
		Me.MedelutetempM1Txt.Name = "MedelutetempM1Txt"
		Me.MedelutetempM1Txt.ReadOnly = True
		Me.MedelutetempM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM1Txt.TabIndex = 0
		Me.MedelutetempM1Txt.TabStop = False
		Me.MedelutetempM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM1Txt
		'
		Me.FramledningM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM1Txt.Location = New System.Drawing.Point(158, 68)
		Me.FramledningM1Txt.Name = "FramledningM1Txt"
		Me.FramledningM1Txt.ReadOnly = True
		Me.FramledningM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM1Txt.TabIndex = 1
		Me.FramledningM1Txt.TabStop = False
		Me.FramledningM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM1Txt
		'
		Me.ReturM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM1Txt.Location = New System.Drawing.Point(234, 68)
		Me.ReturM1Txt.Name = "ReturM1Txt"
		Me.ReturM1Txt.ReadOnly = True
		Me.ReturM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM1Txt.TabIndex = 2
		Me.ReturM1Txt.TabStop = False
		Me.ReturM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M1Txt
		'
		Me.DriftT1M1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M1Txt.Location = New System.Drawing.Point(316, 68)
		Me.DriftT1M1Txt.Name = "DriftT1M1Txt"
		Me.DriftT1M1Txt.ReadOnly = True
		Me.DriftT1M1Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M1Txt.TabIndex = 3
		Me.DriftT1M1Txt.TabStop = False
		Me.DriftT1M1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M1Txt
		'
		Me.DriftT2M1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M1Txt.Location = New System.Drawing.Point(392, 68)
		Me.DriftT2M1Txt.Name = "DriftT2M1Txt"
		Me.DriftT2M1Txt.ReadOnly = True
		Me.DriftT2M1Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M1Txt.TabIndex = 4
		Me.DriftT2M1Txt.TabStop = False
		Me.DriftT2M1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM1Txt
		'
		Me.VPVBUtM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM1Txt.Location = New System.Drawing.Point(468, 68)
		Me.VPVBUtM1Txt.Name = "VPVBUtM1Txt"
		Me.VPVBUtM1Txt.ReadOnly = True
		Me.VPVBUtM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM1Txt.TabIndex = 5
		Me.VPVBUtM1Txt.TabStop = False
		Me.VPVBUtM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM2Txt
		'
		Me.MedelutetempM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM2Txt.Location = New System.Drawing.Point(76, 92)
		Me.MedelutetempM2Txt.Name = "MedelutetempM2Txt"
		Me.MedelutetempM2Txt.ReadOnly = True
		Me.MedelutetempM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM2Txt.TabIndex = 6
		Me.MedelutetempM2Txt.TabStop = False
		Me.MedelutetempM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM2Txt
		'
		Me.FramledningM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM2Txt.Location = New System.Drawing.Point(158, 92)
		Me.FramledningM2Txt.Name = "FramledningM2Txt"
		Me.FramledningM2Txt.ReadOnly = True
		Me.FramledningM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM2Txt.TabIndex = 7
		Me.FramledningM2Txt.TabStop = False
		Me.FramledningM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM2Txt
		'
		Me.ReturM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM2Txt.Location = New System.Drawing.Point(234, 92)
		Me.ReturM2Txt.Name = "ReturM2Txt"
		Me.ReturM2Txt.ReadOnly = True
		Me.ReturM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM2Txt.TabIndex = 8
		Me.ReturM2Txt.TabStop = False
		Me.ReturM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M2Txt
		'
		Me.DriftT1M2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M2Txt.Location = New System.Drawing.Point(316, 92)
		Me.DriftT1M2Txt.Name = "DriftT1M2Txt"
		Me.DriftT1M2Txt.ReadOnly = True
		Me.DriftT1M2Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M2Txt.TabIndex = 9
		Me.DriftT1M2Txt.TabStop = False
		Me.DriftT1M2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M2Txt
		'
		Me.DriftT2M2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M2Txt.Location = New System.Drawing.Point(392, 92)
		Me.DriftT2M2Txt.Name = "DriftT2M2Txt"
		Me.DriftT2M2Txt.ReadOnly = True
		Me.DriftT2M2Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M2Txt.TabIndex = 10
		Me.DriftT2M2Txt.TabStop = False
		Me.DriftT2M2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM2Txt
		'
		Me.VPVBUtM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM2Txt.Location = New System.Drawing.Point(468, 92)
		Me.VPVBUtM2Txt.Name = "VPVBUtM2Txt"
		Me.VPVBUtM2Txt.ReadOnly = True
		Me.VPVBUtM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM2Txt.TabIndex = 11
		Me.VPVBUtM2Txt.TabStop = False
		Me.VPVBUtM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM3Txt
		'
		Me.MedelutetempM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM3Txt.Location = New System.Drawing.Point(76, 116)
		Me.MedelutetempM3Txt.Name = "MedelutetempM3Txt"
		Me.MedelutetempM3Txt.ReadOnly = True
		Me.MedelutetempM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM3Txt.TabIndex = 12
		Me.MedelutetempM3Txt.TabStop = False
		Me.MedelutetempM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM3Txt
		'
		Me.FramledningM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM3Txt.Location = New System.Drawing.Point(158, 116)
		Me.FramledningM3Txt.Name = "FramledningM3Txt"
		Me.FramledningM3Txt.ReadOnly = True
		Me.FramledningM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM3Txt.TabIndex = 13
		Me.FramledningM3Txt.TabStop = False
		Me.FramledningM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM3Txt
		'
		Me.ReturM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM3Txt.Location = New System.Drawing.Point(234, 116)
		Me.ReturM3Txt.Name = "ReturM3Txt"
		Me.ReturM3Txt.ReadOnly = True
		Me.ReturM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM3Txt.TabIndex = 14
		Me.ReturM3Txt.TabStop = False
		Me.ReturM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M3Txt
		'
		Me.DriftT1M3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M3Txt.Location = New System.Drawing.Point(316, 116)
		Me.DriftT1M3Txt.Name = "DriftT1M3Txt"
		Me.DriftT1M3Txt.ReadOnly = True
		Me.DriftT1M3Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M3Txt.TabIndex = 15
		Me.DriftT1M3Txt.TabStop = False
		Me.DriftT1M3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M3Txt
		'
		Me.DriftT2M3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M3Txt.Location = New System.Drawing.Point(392, 116)
		Me.DriftT2M3Txt.Name = "DriftT2M3Txt"
		Me.DriftT2M3Txt.ReadOnly = True
		Me.DriftT2M3Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M3Txt.TabIndex = 16
		Me.DriftT2M3Txt.TabStop = False
		Me.DriftT2M3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM3Txt
		'
		Me.VPVBUtM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM3Txt.Location = New System.Drawing.Point(468, 116)
		Me.VPVBUtM3Txt.Name = "VPVBUtM3Txt"
		Me.VPVBUtM3Txt.ReadOnly = True
		Me.VPVBUtM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM3Txt.TabIndex = 17
		Me.VPVBUtM3Txt.TabStop = False
		Me.VPVBUtM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM4Txt
		'
		Me.MedelutetempM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM4Txt.Location = New System.Drawing.Point(76, 140)
		Me.MedelutetempM4Txt.Name = "MedelutetempM4Txt"
		Me.MedelutetempM4Txt.ReadOnly = True
		Me.MedelutetempM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM4Txt.TabIndex = 18
		Me.MedelutetempM4Txt.TabStop = False
		Me.MedelutetempM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM4Txt
		'
		Me.FramledningM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM4Txt.Location = New System.Drawing.Point(158, 140)
		Me.FramledningM4Txt.Name = "FramledningM4Txt"
		Me.FramledningM4Txt.ReadOnly = True
		Me.FramledningM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM4Txt.TabIndex = 19
		Me.FramledningM4Txt.TabStop = False
		Me.FramledningM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM4Txt
		'
		Me.ReturM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM4Txt.Location = New System.Drawing.Point(234, 140)
		Me.ReturM4Txt.Name = "ReturM4Txt"
		Me.ReturM4Txt.ReadOnly = True
		Me.ReturM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM4Txt.TabIndex = 20
		Me.ReturM4Txt.TabStop = False
		Me.ReturM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M4Txt
		'
		Me.DriftT1M4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M4Txt.Location = New System.Drawing.Point(316, 140)
		Me.DriftT1M4Txt.Name = "DriftT1M4Txt"
		Me.DriftT1M4Txt.ReadOnly = True
		Me.DriftT1M4Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M4Txt.TabIndex = 21
		Me.DriftT1M4Txt.TabStop = False
		Me.DriftT1M4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M4Txt
		'
		Me.DriftT2M4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M4Txt.Location = New System.Drawing.Point(392, 140)
		Me.DriftT2M4Txt.Name = "DriftT2M4Txt"
		Me.DriftT2M4Txt.ReadOnly = True
		Me.DriftT2M4Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M4Txt.TabIndex = 22
		Me.DriftT2M4Txt.TabStop = False
		Me.DriftT2M4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM4Txt
		'
		Me.VPVBUtM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM4Txt.Location = New System.Drawing.Point(468, 140)
		Me.VPVBUtM4Txt.Name = "VPVBUtM4Txt"
		Me.VPVBUtM4Txt.ReadOnly = True
		Me.VPVBUtM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM4Txt.TabIndex = 23
		Me.VPVBUtM4Txt.TabStop = False
		Me.VPVBUtM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM5Txt
		'
		Me.MedelutetempM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM5Txt.Location = New System.Drawing.Point(76, 164)
		Me.MedelutetempM5Txt.Name = "MedelutetempM5Txt"
		Me.MedelutetempM5Txt.ReadOnly = True
		Me.MedelutetempM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM5Txt.TabIndex = 24
		Me.MedelutetempM5Txt.TabStop = False
		Me.MedelutetempM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM5Txt
		'
		Me.FramledningM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM5Txt.Location = New System.Drawing.Point(158, 164)
		Me.FramledningM5Txt.Name = "FramledningM5Txt"
		Me.FramledningM5Txt.ReadOnly = True
		Me.FramledningM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM5Txt.TabIndex = 25
		Me.FramledningM5Txt.TabStop = False
		Me.FramledningM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM5Txt
		'
		Me.ReturM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM5Txt.Location = New System.Drawing.Point(234, 164)
		Me.ReturM5Txt.Name = "ReturM5Txt"
		Me.ReturM5Txt.ReadOnly = True
		Me.ReturM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM5Txt.TabIndex = 26
		Me.ReturM5Txt.TabStop = False
		Me.ReturM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M5Txt
		'
		Me.DriftT1M5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M5Txt.Location = New System.Drawing.Point(316, 164)
		Me.DriftT1M5Txt.Name = "DriftT1M5Txt"
		Me.DriftT1M5Txt.ReadOnly = True
		Me.DriftT1M5Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M5Txt.TabIndex = 27
		Me.DriftT1M5Txt.TabStop = False
		Me.DriftT1M5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M5Txt
		'
		Me.DriftT2M5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M5Txt.Location = New System.Drawing.Point(392, 164)
		Me.DriftT2M5Txt.Name = "DriftT2M5Txt"
		Me.DriftT2M5Txt.ReadOnly = True
		Me.DriftT2M5Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M5Txt.TabIndex = 28
		Me.DriftT2M5Txt.TabStop = False
		Me.DriftT2M5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM5Txt
		'
		Me.VPVBUtM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM5Txt.Location = New System.Drawing.Point(468, 164)
		Me.VPVBUtM5Txt.Name = "VPVBUtM5Txt"
		Me.VPVBUtM5Txt.ReadOnly = True
		Me.VPVBUtM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM5Txt.TabIndex = 29
		Me.VPVBUtM5Txt.TabStop = False
		Me.VPVBUtM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM6Txt
		'
		Me.MedelutetempM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM6Txt.Location = New System.Drawing.Point(76, 188)
		Me.MedelutetempM6Txt.Name = "MedelutetempM6Txt"
		Me.MedelutetempM6Txt.ReadOnly = True
		Me.MedelutetempM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM6Txt.TabIndex = 30
		Me.MedelutetempM6Txt.TabStop = False
		Me.MedelutetempM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM6Txt
		'
		Me.FramledningM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM6Txt.Location = New System.Drawing.Point(158, 188)
		Me.FramledningM6Txt.Name = "FramledningM6Txt"
		Me.FramledningM6Txt.ReadOnly = True
		Me.FramledningM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM6Txt.TabIndex = 31
		Me.FramledningM6Txt.TabStop = False
		Me.FramledningM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM6Txt
		'
		Me.ReturM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM6Txt.Location = New System.Drawing.Point(234, 188)
		Me.ReturM6Txt.Name = "ReturM6Txt"
		Me.ReturM6Txt.ReadOnly = True
		Me.ReturM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM6Txt.TabIndex = 32
		Me.ReturM6Txt.TabStop = False
		Me.ReturM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M6Txt
		'
		Me.DriftT1M6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M6Txt.Location = New System.Drawing.Point(316, 188)
		Me.DriftT1M6Txt.Name = "DriftT1M6Txt"
		Me.DriftT1M6Txt.ReadOnly = True
		Me.DriftT1M6Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M6Txt.TabIndex = 33
		Me.DriftT1M6Txt.TabStop = False
		Me.DriftT1M6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M6Txt
		'
		Me.DriftT2M6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M6Txt.Location = New System.Drawing.Point(392, 188)
		Me.DriftT2M6Txt.Name = "DriftT2M6Txt"
		Me.DriftT2M6Txt.ReadOnly = True
		Me.DriftT2M6Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M6Txt.TabIndex = 34
		Me.DriftT2M6Txt.TabStop = False
		Me.DriftT2M6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM6Txt
		'
		Me.VPVBUtM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM6Txt.Location = New System.Drawing.Point(468, 188)
		Me.VPVBUtM6Txt.Name = "VPVBUtM6Txt"
		Me.VPVBUtM6Txt.ReadOnly = True
		Me.VPVBUtM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM6Txt.TabIndex = 35
		Me.VPVBUtM6Txt.TabStop = False
		Me.VPVBUtM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM7Txt
		'
		Me.MedelutetempM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM7Txt.Location = New System.Drawing.Point(76, 212)
		Me.MedelutetempM7Txt.Name = "MedelutetempM7Txt"
		Me.MedelutetempM7Txt.ReadOnly = True
		Me.MedelutetempM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM7Txt.TabIndex = 36
		Me.MedelutetempM7Txt.TabStop = False
		Me.MedelutetempM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM7Txt
		'
		Me.FramledningM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM7Txt.Location = New System.Drawing.Point(158, 212)
		Me.FramledningM7Txt.Name = "FramledningM7Txt"
		Me.FramledningM7Txt.ReadOnly = True
		Me.FramledningM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM7Txt.TabIndex = 37
		Me.FramledningM7Txt.TabStop = False
		Me.FramledningM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM7Txt
		'
		Me.ReturM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM7Txt.Location = New System.Drawing.Point(234, 212)
		Me.ReturM7Txt.Name = "ReturM7Txt"
		Me.ReturM7Txt.ReadOnly = True
		Me.ReturM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM7Txt.TabIndex = 38
		Me.ReturM7Txt.TabStop = False
		Me.ReturM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M7Txt
		'
		Me.DriftT1M7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M7Txt.Location = New System.Drawing.Point(316, 212)
		Me.DriftT1M7Txt.Name = "DriftT1M7Txt"
		Me.DriftT1M7Txt.ReadOnly = True
		Me.DriftT1M7Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M7Txt.TabIndex = 39
		Me.DriftT1M7Txt.TabStop = False
		Me.DriftT1M7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M7Txt
		'
		Me.DriftT2M7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M7Txt.Location = New System.Drawing.Point(392, 212)
		Me.DriftT2M7Txt.Name = "DriftT2M7Txt"
		Me.DriftT2M7Txt.ReadOnly = True
		Me.DriftT2M7Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M7Txt.TabIndex = 40
		Me.DriftT2M7Txt.TabStop = False
		Me.DriftT2M7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM7Txt
		'
		Me.VPVBUtM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM7Txt.Location = New System.Drawing.Point(468, 212)
		Me.VPVBUtM7Txt.Name = "VPVBUtM7Txt"
		Me.VPVBUtM7Txt.ReadOnly = True
		Me.VPVBUtM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM7Txt.TabIndex = 41
		Me.VPVBUtM7Txt.TabStop = False
		Me.VPVBUtM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM8Txt
		'
		Me.MedelutetempM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM8Txt.Location = New System.Drawing.Point(76, 236)
		Me.MedelutetempM8Txt.Name = "MedelutetempM8Txt"
		Me.MedelutetempM8Txt.ReadOnly = True
		Me.MedelutetempM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM8Txt.TabIndex = 42
		Me.MedelutetempM8Txt.TabStop = False
		Me.MedelutetempM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM8Txt
		'
		Me.FramledningM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM8Txt.Location = New System.Drawing.Point(158, 236)
		Me.FramledningM8Txt.Name = "FramledningM8Txt"
		Me.FramledningM8Txt.ReadOnly = True
		Me.FramledningM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM8Txt.TabIndex = 43
		Me.FramledningM8Txt.TabStop = False
		Me.FramledningM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM8Txt
		'
		Me.ReturM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM8Txt.Location = New System.Drawing.Point(234, 236)
		Me.ReturM8Txt.Name = "ReturM8Txt"
		Me.ReturM8Txt.ReadOnly = True
		Me.ReturM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM8Txt.TabIndex = 44
		Me.ReturM8Txt.TabStop = False
		Me.ReturM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M8Txt
		'
		Me.DriftT1M8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M8Txt.Location = New System.Drawing.Point(316, 236)
		Me.DriftT1M8Txt.Name = "DriftT1M8Txt"
		Me.DriftT1M8Txt.ReadOnly = True
		Me.DriftT1M8Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M8Txt.TabIndex = 45
		Me.DriftT1M8Txt.TabStop = False
		Me.DriftT1M8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M8Txt
		'
		Me.DriftT2M8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M8Txt.Location = New System.Drawing.Point(392, 236)
		Me.DriftT2M8Txt.Name = "DriftT2M8Txt"
		Me.DriftT2M8Txt.ReadOnly = True
		Me.DriftT2M8Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M8Txt.TabIndex = 46
		Me.DriftT2M8Txt.TabStop = False
		Me.DriftT2M8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM8Txt
		'
		Me.VPVBUtM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM8Txt.Location = New System.Drawing.Point(468, 236)
		Me.VPVBUtM8Txt.Name = "VPVBUtM8Txt"
		Me.VPVBUtM8Txt.ReadOnly = True
		Me.VPVBUtM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM8Txt.TabIndex = 47
		Me.VPVBUtM8Txt.TabStop = False
		Me.VPVBUtM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM9Txt
		'
		Me.MedelutetempM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM9Txt.Location = New System.Drawing.Point(76, 260)
		Me.MedelutetempM9Txt.Name = "MedelutetempM9Txt"
		Me.MedelutetempM9Txt.ReadOnly = True
		Me.MedelutetempM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM9Txt.TabIndex = 48
		Me.MedelutetempM9Txt.TabStop = False
		Me.MedelutetempM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM9Txt
		'
		Me.FramledningM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM9Txt.Location = New System.Drawing.Point(158, 260)
		Me.FramledningM9Txt.Name = "FramledningM9Txt"
		Me.FramledningM9Txt.ReadOnly = True
		Me.FramledningM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM9Txt.TabIndex = 49
		Me.FramledningM9Txt.TabStop = False
		Me.FramledningM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM9Txt
		'
		Me.ReturM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM9Txt.Location = New System.Drawing.Point(234, 260)
		Me.ReturM9Txt.Name = "ReturM9Txt"
		Me.ReturM9Txt.ReadOnly = True
		Me.ReturM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM9Txt.TabIndex = 50
		Me.ReturM9Txt.TabStop = False
		Me.ReturM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M9Txt
		'
		Me.DriftT1M9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M9Txt.Location = New System.Drawing.Point(316, 260)
		Me.DriftT1M9Txt.Name = "DriftT1M9Txt"
		Me.DriftT1M9Txt.ReadOnly = True
		Me.DriftT1M9Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M9Txt.TabIndex = 51
		Me.DriftT1M9Txt.TabStop = False
		Me.DriftT1M9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M9Txt
		'
		Me.DriftT2M9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M9Txt.Location = New System.Drawing.Point(392, 260)
		Me.DriftT2M9Txt.Name = "DriftT2M9Txt"
		Me.DriftT2M9Txt.ReadOnly = True
		Me.DriftT2M9Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M9Txt.TabIndex = 52
		Me.DriftT2M9Txt.TabStop = False
		Me.DriftT2M9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM9Txt
		'
		Me.VPVBUtM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM9Txt.Location = New System.Drawing.Point(468, 260)
		Me.VPVBUtM9Txt.Name = "VPVBUtM9Txt"
		Me.VPVBUtM9Txt.ReadOnly = True
		Me.VPVBUtM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM9Txt.TabIndex = 53
		Me.VPVBUtM9Txt.TabStop = False
		Me.VPVBUtM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM10Txt
		'
		Me.MedelutetempM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM10Txt.Location = New System.Drawing.Point(76, 284)
		Me.MedelutetempM10Txt.Name = "MedelutetempM10Txt"
		Me.MedelutetempM10Txt.ReadOnly = True
		Me.MedelutetempM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM10Txt.TabIndex = 54
		Me.MedelutetempM10Txt.TabStop = False
		Me.MedelutetempM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM10Txt
		'
		Me.FramledningM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM10Txt.Location = New System.Drawing.Point(158, 284)
		Me.FramledningM10Txt.Name = "FramledningM10Txt"
		Me.FramledningM10Txt.ReadOnly = True
		Me.FramledningM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM10Txt.TabIndex = 55
		Me.FramledningM10Txt.TabStop = False
		Me.FramledningM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM10Txt
		'
		Me.ReturM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM10Txt.Location = New System.Drawing.Point(234, 284)
		Me.ReturM10Txt.Name = "ReturM10Txt"
		Me.ReturM10Txt.ReadOnly = True
		Me.ReturM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM10Txt.TabIndex = 56
		Me.ReturM10Txt.TabStop = False
		Me.ReturM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M10Txt
		'
		Me.DriftT1M10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M10Txt.Location = New System.Drawing.Point(316, 284)
		Me.DriftT1M10Txt.Name = "DriftT1M10Txt"
		Me.DriftT1M10Txt.ReadOnly = True
		Me.DriftT1M10Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M10Txt.TabIndex = 57
		Me.DriftT1M10Txt.TabStop = False
		Me.DriftT1M10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M10Txt
		'
		Me.DriftT2M10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M10Txt.Location = New System.Drawing.Point(392, 284)
		Me.DriftT2M10Txt.Name = "DriftT2M10Txt"
		Me.DriftT2M10Txt.ReadOnly = True
		Me.DriftT2M10Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M10Txt.TabIndex = 58
		Me.DriftT2M10Txt.TabStop = False
		Me.DriftT2M10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM10Txt
		'
		Me.VPVBUtM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM10Txt.Location = New System.Drawing.Point(468, 284)
		Me.VPVBUtM10Txt.Name = "VPVBUtM10Txt"
		Me.VPVBUtM10Txt.ReadOnly = True
		Me.VPVBUtM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM10Txt.TabIndex = 59
		Me.VPVBUtM10Txt.TabStop = False
		Me.VPVBUtM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM11Txt
		'
		Me.MedelutetempM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM11Txt.Location = New System.Drawing.Point(76, 308)
		Me.MedelutetempM11Txt.Name = "MedelutetempM11Txt"
		Me.MedelutetempM11Txt.ReadOnly = True
		Me.MedelutetempM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM11Txt.TabIndex = 60
		Me.MedelutetempM11Txt.TabStop = False
		Me.MedelutetempM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM11Txt
		'
		Me.FramledningM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM11Txt.Location = New System.Drawing.Point(158, 308)
		Me.FramledningM11Txt.Name = "FramledningM11Txt"
		Me.FramledningM11Txt.ReadOnly = True
		Me.FramledningM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM11Txt.TabIndex = 61
		Me.FramledningM11Txt.TabStop = False
		Me.FramledningM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM11Txt
		'
		Me.ReturM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM11Txt.Location = New System.Drawing.Point(234, 308)
		Me.ReturM11Txt.Name = "ReturM11Txt"
		Me.ReturM11Txt.ReadOnly = True
		Me.ReturM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM11Txt.TabIndex = 62
		Me.ReturM11Txt.TabStop = False
		Me.ReturM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M11Txt
		'
		Me.DriftT1M11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M11Txt.Location = New System.Drawing.Point(316, 308)
		Me.DriftT1M11Txt.Name = "DriftT1M11Txt"
		Me.DriftT1M11Txt.ReadOnly = True
		Me.DriftT1M11Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M11Txt.TabIndex = 63
		Me.DriftT1M11Txt.TabStop = False
		Me.DriftT1M11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M11Txt
		'
		Me.DriftT2M11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M11Txt.Location = New System.Drawing.Point(392, 308)
		Me.DriftT2M11Txt.Name = "DriftT2M11Txt"
		Me.DriftT2M11Txt.ReadOnly = True
		Me.DriftT2M11Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M11Txt.TabIndex = 64
		Me.DriftT2M11Txt.TabStop = False
		Me.DriftT2M11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM11Txt
		'
		Me.VPVBUtM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM11Txt.Location = New System.Drawing.Point(468, 308)
		Me.VPVBUtM11Txt.Name = "VPVBUtM11Txt"
		Me.VPVBUtM11Txt.ReadOnly = True
		Me.VPVBUtM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM11Txt.TabIndex = 65
		Me.VPVBUtM11Txt.TabStop = False
		Me.VPVBUtM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempM12Txt
		'
		Me.MedelutetempM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempM12Txt.Location = New System.Drawing.Point(76, 332)
		Me.MedelutetempM12Txt.Name = "MedelutetempM12Txt"
		Me.MedelutetempM12Txt.ReadOnly = True
		Me.MedelutetempM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempM12Txt.TabIndex = 66
		Me.MedelutetempM12Txt.TabStop = False
		Me.MedelutetempM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningM12Txt
		'
		Me.FramledningM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningM12Txt.Location = New System.Drawing.Point(158, 332)
		Me.FramledningM12Txt.Name = "FramledningM12Txt"
		Me.FramledningM12Txt.ReadOnly = True
		Me.FramledningM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningM12Txt.TabIndex = 67
		Me.FramledningM12Txt.TabStop = False
		Me.FramledningM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturM12Txt
		'
		Me.ReturM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturM12Txt.Location = New System.Drawing.Point(234, 332)
		Me.ReturM12Txt.Name = "ReturM12Txt"
		Me.ReturM12Txt.ReadOnly = True
		Me.ReturM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.ReturM12Txt.TabIndex = 68
		Me.ReturM12Txt.TabStop = False
		Me.ReturM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1M12Txt
		'
		Me.DriftT1M12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1M12Txt.Location = New System.Drawing.Point(316, 332)
		Me.DriftT1M12Txt.Name = "DriftT1M12Txt"
		Me.DriftT1M12Txt.ReadOnly = True
		Me.DriftT1M12Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1M12Txt.TabIndex = 69
		Me.DriftT1M12Txt.TabStop = False
		Me.DriftT1M12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2M12Txt
		'
		Me.DriftT2M12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2M12Txt.Location = New System.Drawing.Point(392, 332)
		Me.DriftT2M12Txt.Name = "DriftT2M12Txt"
		Me.DriftT2M12Txt.ReadOnly = True
		Me.DriftT2M12Txt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2M12Txt.TabIndex = 70
		Me.DriftT2M12Txt.TabStop = False
		Me.DriftT2M12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtM12Txt
		'
		Me.VPVBUtM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtM12Txt.Location = New System.Drawing.Point(468, 332)
		Me.VPVBUtM12Txt.Name = "VPVBUtM12Txt"
		Me.VPVBUtM12Txt.ReadOnly = True
		Me.VPVBUtM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtM12Txt.TabIndex = 71
		Me.VPVBUtM12Txt.TabStop = False
		Me.VPVBUtM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MedelutetempTotTxt
		'
		Me.MedelutetempTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MedelutetempTotTxt.Location = New System.Drawing.Point(76, 364)
		Me.MedelutetempTotTxt.Name = "MedelutetempTotTxt"
		Me.MedelutetempTotTxt.ReadOnly = True
		Me.MedelutetempTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.MedelutetempTotTxt.TabIndex = 72
		Me.MedelutetempTotTxt.TabStop = False
		Me.MedelutetempTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FramledningMTotTxt
		'
		Me.FramledningMTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FramledningMTotTxt.Location = New System.Drawing.Point(158, 364)
		Me.FramledningMTotTxt.Name = "FramledningMTotTxt"
		Me.FramledningMTotTxt.ReadOnly = True
		Me.FramledningMTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.FramledningMTotTxt.TabIndex = 73
		Me.FramledningMTotTxt.TabStop = False
		Me.FramledningMTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ReturMTotTxt
		'
		Me.ReturMTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.ReturMTotTxt.Location = New System.Drawing.Point(234, 364)
		Me.ReturMTotTxt.Name = "ReturMTotTxt"
		Me.ReturMTotTxt.ReadOnly = True
		Me.ReturMTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.ReturMTotTxt.TabIndex = 74
		Me.ReturMTotTxt.TabStop = False
		Me.ReturMTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT1MTotTxt
		'
		Me.DriftT1MTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT1MTotTxt.Location = New System.Drawing.Point(316, 364)
		Me.DriftT1MTotTxt.Name = "DriftT1MTotTxt"
		Me.DriftT1MTotTxt.ReadOnly = True
		Me.DriftT1MTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT1MTotTxt.TabIndex = 75
		Me.DriftT1MTotTxt.TabStop = False
		Me.DriftT1MTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DriftT2MTotTxt
		'
		Me.DriftT2MTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.DriftT2MTotTxt.Location = New System.Drawing.Point(392, 364)
		Me.DriftT2MTotTxt.Name = "DriftT2MTotTxt"
		Me.DriftT2MTotTxt.ReadOnly = True
		Me.DriftT2MTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.DriftT2MTotTxt.TabIndex = 76
		Me.DriftT2MTotTxt.TabStop = False
		Me.DriftT2MTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPVBUtMTotTxt
		'
		Me.VPVBUtMTotTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VPVBUtMTotTxt.Location = New System.Drawing.Point(468, 364)
		Me.VPVBUtMTotTxt.Name = "VPVBUtMTotTxt"
		Me.VPVBUtMTotTxt.ReadOnly = True
		Me.VPVBUtMTotTxt.Size = New System.Drawing.Size(72, 20)
		Me.VPVBUtMTotTxt.TabIndex = 77
		Me.VPVBUtMTotTxt.TabStop = False
		Me.VPVBUtMTotTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(76, 8)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(72, 17)
		Me.Label15.TabIndex = 78
		Me.Label15.Text = "Utomhus"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(158, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(148, 17)
		Me.Label14.TabIndex = 79
		Me.Label14.Text = "Värmesystem"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label24
		'
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.Location = New System.Drawing.Point(316, 8)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(224, 17)
		Me.Label24.TabIndex = 80
		Me.Label24.Text = "Värmepump"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(76, 26)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(72, 17)
		Me.Label16.TabIndex = 81
		Me.Label16.Text = "Medeltemp."
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(158, 26)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(72, 17)
		Me.Label26.TabIndex = 82
		Me.Label26.Text = "Framledning"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(234, 26)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(72, 17)
		Me.Label32.TabIndex = 83
		Me.Label32.Text = "Retur"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(316, 26)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(72, 17)
		Me.Label29.TabIndex = 84
		Me.Label29.Text = "Kondensor T1"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label30
		'
		Me.Label30.Location = New System.Drawing.Point(392, 26)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(72, 17)
		Me.Label30.TabIndex = 85
		Me.Label30.Text = "Förångare T2"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LabelVBUT
		'
		Me.LabelVBUT.Location = New System.Drawing.Point(468, 26)
		Me.LabelVBUT.Name = "LabelVBUT"
		Me.LabelVBUT.Size = New System.Drawing.Size(72, 17)
		Me.LabelVBUT.TabIndex = 86
		Me.LabelVBUT.Text = "VB Ut"
		Me.LabelVBUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(76, 44)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(72, 17)
		Me.Label13.TabIndex = 87
		Me.Label13.Text = "°C"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(158, 44)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(72, 17)
		Me.Label17.TabIndex = 88
		Me.Label17.Text = "°C"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(234, 44)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(72, 17)
		Me.Label33.TabIndex = 89
		Me.Label33.Text = "°C"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(316, 44)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(72, 17)
		Me.Label19.TabIndex = 90
		Me.Label19.Text = "°C"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(392, 44)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(72, 17)
		Me.Label20.TabIndex = 91
		Me.Label20.Text = "°C"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(468, 44)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(72, 17)
		Me.Label21.TabIndex = 92
		Me.Label21.Text = "°C"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 68)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 93
		Me.Label1.Text = "Januari"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 92)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(64, 20)
		Me.Label2.TabIndex = 94
		Me.Label2.Text = "Februari"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 116)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(64, 20)
		Me.Label3.TabIndex = 95
		Me.Label3.Text = "Mars"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 140)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(64, 20)
		Me.Label4.TabIndex = 96
		Me.Label4.Text = "April"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 164)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(64, 20)
		Me.Label5.TabIndex = 97
		Me.Label5.Text = "Maj"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 188)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(64, 20)
		Me.Label6.TabIndex = 98
		Me.Label6.Text = "Juni"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 212)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(64, 20)
		Me.Label7.TabIndex = 99
		Me.Label7.Text = "Juli"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 236)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(64, 20)
		Me.Label8.TabIndex = 100
		Me.Label8.Text = "Augusti"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 260)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(64, 20)
		Me.Label9.TabIndex = 101
		Me.Label9.Text = "September"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(8, 284)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(64, 20)
		Me.Label10.TabIndex = 102
		Me.Label10.Text = "Oktober"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(8, 308)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(64, 20)
		Me.Label11.TabIndex = 103
		Me.Label11.Text = "November"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(8, 332)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(64, 20)
		Me.Label12.TabIndex = 104
		Me.Label12.Text = "December"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label34
		'
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(8, 364)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(64, 20)
		Me.Label34.TabIndex = 105
		Me.Label34.Text = "Årsmedel"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'VPtabell
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(548, 396)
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
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.LabelVBUT)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Label26)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label24)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.VPVBUtMTotTxt)
		Me.Controls.Add(Me.DriftT2MTotTxt)
		Me.Controls.Add(Me.DriftT1MTotTxt)
		Me.Controls.Add(Me.ReturMTotTxt)
		Me.Controls.Add(Me.FramledningMTotTxt)
		Me.Controls.Add(Me.MedelutetempTotTxt)
		Me.Controls.Add(Me.VPVBUtM12Txt)
		Me.Controls.Add(Me.DriftT2M12Txt)
		Me.Controls.Add(Me.DriftT1M12Txt)
		Me.Controls.Add(Me.ReturM12Txt)
		Me.Controls.Add(Me.FramledningM12Txt)
		Me.Controls.Add(Me.MedelutetempM12Txt)
		Me.Controls.Add(Me.VPVBUtM11Txt)
		Me.Controls.Add(Me.DriftT2M11Txt)
		Me.Controls.Add(Me.DriftT1M11Txt)
		Me.Controls.Add(Me.ReturM11Txt)
		Me.Controls.Add(Me.FramledningM11Txt)
		Me.Controls.Add(Me.MedelutetempM11Txt)
		Me.Controls.Add(Me.VPVBUtM10Txt)
		Me.Controls.Add(Me.DriftT2M10Txt)
		Me.Controls.Add(Me.DriftT1M10Txt)
		Me.Controls.Add(Me.ReturM10Txt)
		Me.Controls.Add(Me.FramledningM10Txt)
		Me.Controls.Add(Me.MedelutetempM10Txt)
		Me.Controls.Add(Me.VPVBUtM9Txt)
		Me.Controls.Add(Me.DriftT2M9Txt)
		Me.Controls.Add(Me.DriftT1M9Txt)
		Me.Controls.Add(Me.ReturM9Txt)
		Me.Controls.Add(Me.FramledningM9Txt)
		Me.Controls.Add(Me.MedelutetempM9Txt)
		Me.Controls.Add(Me.VPVBUtM8Txt)
		Me.Controls.Add(Me.DriftT2M8Txt)
		Me.Controls.Add(Me.DriftT1M8Txt)
		Me.Controls.Add(Me.ReturM8Txt)
		Me.Controls.Add(Me.FramledningM8Txt)
		Me.Controls.Add(Me.MedelutetempM8Txt)
		Me.Controls.Add(Me.VPVBUtM7Txt)
		Me.Controls.Add(Me.DriftT2M7Txt)
		Me.Controls.Add(Me.DriftT1M7Txt)
		Me.Controls.Add(Me.ReturM7Txt)
		Me.Controls.Add(Me.FramledningM7Txt)
		Me.Controls.Add(Me.MedelutetempM7Txt)
		Me.Controls.Add(Me.VPVBUtM6Txt)
		Me.Controls.Add(Me.DriftT2M6Txt)
		Me.Controls.Add(Me.DriftT1M6Txt)
		Me.Controls.Add(Me.ReturM6Txt)
		Me.Controls.Add(Me.FramledningM6Txt)
		Me.Controls.Add(Me.MedelutetempM6Txt)
		Me.Controls.Add(Me.VPVBUtM5Txt)
		Me.Controls.Add(Me.DriftT2M5Txt)
		Me.Controls.Add(Me.DriftT1M5Txt)
		Me.Controls.Add(Me.ReturM5Txt)
		Me.Controls.Add(Me.FramledningM5Txt)
		Me.Controls.Add(Me.MedelutetempM5Txt)
		Me.Controls.Add(Me.VPVBUtM4Txt)
		Me.Controls.Add(Me.DriftT2M4Txt)
		Me.Controls.Add(Me.DriftT1M4Txt)
		Me.Controls.Add(Me.ReturM4Txt)
		Me.Controls.Add(Me.FramledningM4Txt)
		Me.Controls.Add(Me.MedelutetempM4Txt)
		Me.Controls.Add(Me.VPVBUtM3Txt)
		Me.Controls.Add(Me.DriftT2M3Txt)
		Me.Controls.Add(Me.DriftT1M3Txt)
		Me.Controls.Add(Me.ReturM3Txt)
		Me.Controls.Add(Me.FramledningM3Txt)
		Me.Controls.Add(Me.MedelutetempM3Txt)
		Me.Controls.Add(Me.VPVBUtM2Txt)
		Me.Controls.Add(Me.DriftT2M2Txt)
		Me.Controls.Add(Me.DriftT1M2Txt)
		Me.Controls.Add(Me.ReturM2Txt)
		Me.Controls.Add(Me.FramledningM2Txt)
		Me.Controls.Add(Me.MedelutetempM2Txt)
		Me.Controls.Add(Me.VPVBUtM1Txt)
		Me.Controls.Add(Me.DriftT2M1Txt)
		Me.Controls.Add(Me.DriftT1M1Txt)
		Me.Controls.Add(Me.ReturM1Txt)
		Me.Controls.Add(Me.FramledningM1Txt)
		Me.Controls.Add(Me.MedelutetempM1Txt)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "VPtabell"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Tabell, Värmepumpens medeltemperaturer"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
