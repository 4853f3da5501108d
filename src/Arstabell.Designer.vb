<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Arstabell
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
	Public WithEvents FJVenergiM1Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd1Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM1Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM1Txt As System.Windows.Forms.TextBox
	Public WithEvents totene2Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM2Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd2Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM2Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM2Txt As System.Windows.Forms.TextBox
	Public WithEvents totene3Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM3Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd3Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM3Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM3Txt As System.Windows.Forms.TextBox
	Public WithEvents totene4Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM4Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd4Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM4Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM4Txt As System.Windows.Forms.TextBox
	Public WithEvents totene5Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM5Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd5Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM5Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM5Txt As System.Windows.Forms.TextBox
	Public WithEvents totene6Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM6Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd6Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM6Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM6Txt As System.Windows.Forms.TextBox
	Public WithEvents totene7Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM7Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd7Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM7Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM7Txt As System.Windows.Forms.TextBox
	Public WithEvents totene8Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM8Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd8Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM8Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM8Txt As System.Windows.Forms.TextBox
	Public WithEvents totene9Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM9Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd9Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM9Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM9Txt As System.Windows.Forms.TextBox
	Public WithEvents totene10Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM10Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd10Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM10Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM10Txt As System.Windows.Forms.TextBox
	Public WithEvents totene11Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM11Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd11Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM11Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM11Txt As System.Windows.Forms.TextBox
	Public WithEvents totene12Txt As System.Windows.Forms.TextBox
	Public WithEvents TotkostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiM12Txt As System.Windows.Forms.TextBox
	Public WithEvents mangd12Txt As System.Windows.Forms.TextBox
	Public WithEvents kostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VPkostM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VPtimM12Txt As System.Windows.Forms.TextBox
	Public WithEvents ToteneArTxt As System.Windows.Forms.TextBox
	Public WithEvents TotkostArTxt As System.Windows.Forms.TextBox
	Public WithEvents FJVenergiArTxt As System.Windows.Forms.TextBox
	Public WithEvents TotmangdArTxt As System.Windows.Forms.TextBox
	Public WithEvents kostArTxt As System.Windows.Forms.TextBox
	Public WithEvents VPenergiArTxt As System.Windows.Forms.TextBox
	Public WithEvents VPElenergiArTxt As System.Windows.Forms.TextBox
	Public WithEvents VPkostArTxt As System.Windows.Forms.TextBox
	Public WithEvents VPtimArTxt As System.Windows.Forms.TextBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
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
		Me.FJVenergiM1Txt = New System.Windows.Forms.TextBox()
		Me.mangd1Txt = New System.Windows.Forms.TextBox()
		Me.kostM1Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM1Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM1Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM1Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM1Txt = New System.Windows.Forms.TextBox()
		Me.totene2Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM2Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM2Txt = New System.Windows.Forms.TextBox()
		Me.mangd2Txt = New System.Windows.Forms.TextBox()
		Me.kostM2Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM2Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM2Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM2Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM2Txt = New System.Windows.Forms.TextBox()
		Me.totene3Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM3Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM3Txt = New System.Windows.Forms.TextBox()
		Me.mangd3Txt = New System.Windows.Forms.TextBox()
		Me.kostM3Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM3Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM3Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM3Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM3Txt = New System.Windows.Forms.TextBox()
		Me.totene4Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM4Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM4Txt = New System.Windows.Forms.TextBox()
		Me.mangd4Txt = New System.Windows.Forms.TextBox()
		Me.kostM4Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM4Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM4Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM4Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM4Txt = New System.Windows.Forms.TextBox()
		Me.totene5Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM5Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM5Txt = New System.Windows.Forms.TextBox()
		Me.mangd5Txt = New System.Windows.Forms.TextBox()
		Me.kostM5Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM5Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM5Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM5Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM5Txt = New System.Windows.Forms.TextBox()
		Me.totene6Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM6Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM6Txt = New System.Windows.Forms.TextBox()
		Me.mangd6Txt = New System.Windows.Forms.TextBox()
		Me.kostM6Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM6Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM6Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM6Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM6Txt = New System.Windows.Forms.TextBox()
		Me.totene7Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM7Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM7Txt = New System.Windows.Forms.TextBox()
		Me.mangd7Txt = New System.Windows.Forms.TextBox()
		Me.kostM7Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM7Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM7Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM7Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM7Txt = New System.Windows.Forms.TextBox()
		Me.totene8Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM8Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM8Txt = New System.Windows.Forms.TextBox()
		Me.mangd8Txt = New System.Windows.Forms.TextBox()
		Me.kostM8Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM8Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM8Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM8Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM8Txt = New System.Windows.Forms.TextBox()
		Me.totene9Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM9Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM9Txt = New System.Windows.Forms.TextBox()
		Me.mangd9Txt = New System.Windows.Forms.TextBox()
		Me.kostM9Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM9Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM9Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM9Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM9Txt = New System.Windows.Forms.TextBox()
		Me.totene10Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM10Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM10Txt = New System.Windows.Forms.TextBox()
		Me.mangd10Txt = New System.Windows.Forms.TextBox()
		Me.kostM10Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM10Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM10Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM10Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM10Txt = New System.Windows.Forms.TextBox()
		Me.totene11Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM11Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM11Txt = New System.Windows.Forms.TextBox()
		Me.mangd11Txt = New System.Windows.Forms.TextBox()
		Me.kostM11Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM11Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM11Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM11Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM11Txt = New System.Windows.Forms.TextBox()
		Me.totene12Txt = New System.Windows.Forms.TextBox()
		Me.TotkostM12Txt = New System.Windows.Forms.TextBox()
		Me.FJVenergiM12Txt = New System.Windows.Forms.TextBox()
		Me.mangd12Txt = New System.Windows.Forms.TextBox()
		Me.kostM12Txt = New System.Windows.Forms.TextBox()
		Me.VPenergiM12Txt = New System.Windows.Forms.TextBox()
		Me.VPElenergiM12Txt = New System.Windows.Forms.TextBox()
		Me.VPkostM12Txt = New System.Windows.Forms.TextBox()
		Me.VPtimM12Txt = New System.Windows.Forms.TextBox()
		Me.ToteneArTxt = New System.Windows.Forms.TextBox()
		Me.TotkostArTxt = New System.Windows.Forms.TextBox()
		Me.FJVenergiArTxt = New System.Windows.Forms.TextBox()
		Me.TotmangdArTxt = New System.Windows.Forms.TextBox()
		Me.kostArTxt = New System.Windows.Forms.TextBox()
		Me.VPenergiArTxt = New System.Windows.Forms.TextBox()
		Me.VPElenergiArTxt = New System.Windows.Forms.TextBox()
		Me.VPkostArTxt = New System.Windows.Forms.TextBox()
		Me.VPtimArTxt = New System.Windows.Forms.TextBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.Label28 = New System.Windows.Forms.Label()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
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
		'FJVenergiM1Txt
		'
		Me.FJVenergiM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM1Txt.Location = New System.Drawing.Point(234, 68)
		Me.FJVenergiM1Txt.Name = "FJVenergiM1Txt"
		Me.FJVenergiM1Txt.ReadOnly = True
		Me.FJVenergiM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM1Txt.TabIndex = 2
		Me.FJVenergiM1Txt.TabStop = False
		Me.FJVenergiM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd1Txt
		'
		Me.mangd1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd1Txt.Location = New System.Drawing.Point(310, 68)
		Me.mangd1Txt.Name = "mangd1Txt"
		Me.mangd1Txt.ReadOnly = True
		Me.mangd1Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd1Txt.TabIndex = 3
		Me.mangd1Txt.TabStop = False
		Me.mangd1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM1Txt
		'
		Me.kostM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM1Txt.Location = New System.Drawing.Point(386, 68)
		Me.kostM1Txt.Name = "kostM1Txt"
		Me.kostM1Txt.ReadOnly = True
		Me.kostM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM1Txt.TabIndex = 4
		Me.kostM1Txt.TabStop = False
		Me.kostM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM1Txt
		'
		Me.VPenergiM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM1Txt.Location = New System.Drawing.Point(468, 68)
		Me.VPenergiM1Txt.Name = "VPenergiM1Txt"
		Me.VPenergiM1Txt.ReadOnly = True
		Me.VPenergiM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM1Txt.TabIndex = 5
		Me.VPenergiM1Txt.TabStop = False
		Me.VPenergiM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM1Txt
		'
		Me.VPElenergiM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM1Txt.Location = New System.Drawing.Point(544, 68)
		Me.VPElenergiM1Txt.Name = "VPElenergiM1Txt"
		Me.VPElenergiM1Txt.ReadOnly = True
		Me.VPElenergiM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM1Txt.TabIndex = 6
		Me.VPElenergiM1Txt.TabStop = False
		Me.VPElenergiM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM1Txt
		'
		Me.VPkostM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM1Txt.Location = New System.Drawing.Point(620, 68)
		Me.VPkostM1Txt.Name = "VPkostM1Txt"
		Me.VPkostM1Txt.ReadOnly = True
		Me.VPkostM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM1Txt.TabIndex = 7
		Me.VPkostM1Txt.TabStop = False
		Me.VPkostM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM1Txt
		'
		Me.VPtimM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM1Txt.Location = New System.Drawing.Point(696, 68)
		Me.VPtimM1Txt.Name = "VPtimM1Txt"
		Me.VPtimM1Txt.ReadOnly = True
		Me.VPtimM1Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM1Txt.TabIndex = 8
		Me.VPtimM1Txt.TabStop = False
		Me.VPtimM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene2Txt
		'
		Me.totene2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene2Txt.Location = New System.Drawing.Point(76, 92)
		Me.totene2Txt.Name = "totene2Txt"
		Me.totene2Txt.ReadOnly = True
		Me.totene2Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene2Txt.TabIndex = 9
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
		Me.TotkostM2Txt.TabIndex = 10
		Me.TotkostM2Txt.TabStop = False
		Me.TotkostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM2Txt
		'
		Me.FJVenergiM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM2Txt.Location = New System.Drawing.Point(234, 92)
		Me.FJVenergiM2Txt.Name = "FJVenergiM2Txt"
		Me.FJVenergiM2Txt.ReadOnly = True
		Me.FJVenergiM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM2Txt.TabIndex = 11
		Me.FJVenergiM2Txt.TabStop = False
		Me.FJVenergiM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd2Txt
		'
		Me.mangd2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd2Txt.Location = New System.Drawing.Point(310, 92)
		Me.mangd2Txt.Name = "mangd2Txt"
		Me.mangd2Txt.ReadOnly = True
		Me.mangd2Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd2Txt.TabIndex = 12
		Me.mangd2Txt.TabStop = False
		Me.mangd2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM2Txt
		'
		Me.kostM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM2Txt.Location = New System.Drawing.Point(386, 92)
		Me.kostM2Txt.Name = "kostM2Txt"
		Me.kostM2Txt.ReadOnly = True
		Me.kostM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM2Txt.TabIndex = 13
		Me.kostM2Txt.TabStop = False
		Me.kostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM2Txt
		'
		Me.VPenergiM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM2Txt.Location = New System.Drawing.Point(468, 92)
		Me.VPenergiM2Txt.Name = "VPenergiM2Txt"
		Me.VPenergiM2Txt.ReadOnly = True
		Me.VPenergiM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM2Txt.TabIndex = 14
		Me.VPenergiM2Txt.TabStop = False
		Me.VPenergiM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM2Txt
		'
		Me.VPElenergiM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM2Txt.Location = New System.Drawing.Point(544, 92)
		Me.VPElenergiM2Txt.Name = "VPElenergiM2Txt"
		Me.VPElenergiM2Txt.ReadOnly = True
		Me.VPElenergiM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM2Txt.TabIndex = 15
		Me.VPElenergiM2Txt.TabStop = False
		Me.VPElenergiM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM2Txt
		'
		Me.VPkostM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM2Txt.Location = New System.Drawing.Point(620, 92)
		Me.VPkostM2Txt.Name = "VPkostM2Txt"
		Me.VPkostM2Txt.ReadOnly = True
		Me.VPkostM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM2Txt.TabIndex = 16
		Me.VPkostM2Txt.TabStop = False
		Me.VPkostM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM2Txt
		'
		Me.VPtimM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM2Txt.Location = New System.Drawing.Point(696, 92)
		Me.VPtimM2Txt.Name = "VPtimM2Txt"
		Me.VPtimM2Txt.ReadOnly = True
		Me.VPtimM2Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM2Txt.TabIndex = 17
		Me.VPtimM2Txt.TabStop = False
		Me.VPtimM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene3Txt
		'
		Me.totene3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene3Txt.Location = New System.Drawing.Point(76, 116)
		Me.totene3Txt.Name = "totene3Txt"
		Me.totene3Txt.ReadOnly = True
		Me.totene3Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene3Txt.TabIndex = 18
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
		Me.TotkostM3Txt.TabIndex = 19
		Me.TotkostM3Txt.TabStop = False
		Me.TotkostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM3Txt
		'
		Me.FJVenergiM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM3Txt.Location = New System.Drawing.Point(234, 116)
		Me.FJVenergiM3Txt.Name = "FJVenergiM3Txt"
		Me.FJVenergiM3Txt.ReadOnly = True
		Me.FJVenergiM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM3Txt.TabIndex = 20
		Me.FJVenergiM3Txt.TabStop = False
		Me.FJVenergiM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd3Txt
		'
		Me.mangd3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd3Txt.Location = New System.Drawing.Point(310, 116)
		Me.mangd3Txt.Name = "mangd3Txt"
		Me.mangd3Txt.ReadOnly = True
		Me.mangd3Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd3Txt.TabIndex = 21
		Me.mangd3Txt.TabStop = False
		Me.mangd3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM3Txt
		'
		Me.kostM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM3Txt.Location = New System.Drawing.Point(386, 116)
		Me.kostM3Txt.Name = "kostM3Txt"
		Me.kostM3Txt.ReadOnly = True
		Me.kostM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM3Txt.TabIndex = 22
		Me.kostM3Txt.TabStop = False
		Me.kostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM3Txt
		'
		Me.VPenergiM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM3Txt.Location = New System.Drawing.Point(468, 116)
		Me.VPenergiM3Txt.Name = "VPenergiM3Txt"
		Me.VPenergiM3Txt.ReadOnly = True
		Me.VPenergiM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM3Txt.TabIndex = 23
		Me.VPenergiM3Txt.TabStop = False
		Me.VPenergiM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM3Txt
		'
		Me.VPElenergiM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM3Txt.Location = New System.Drawing.Point(544, 116)
		Me.VPElenergiM3Txt.Name = "VPElenergiM3Txt"
		Me.VPElenergiM3Txt.ReadOnly = True
		Me.VPElenergiM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM3Txt.TabIndex = 24
		Me.VPElenergiM3Txt.TabStop = False
		Me.VPElenergiM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM3Txt
		'
		Me.VPkostM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM3Txt.Location = New System.Drawing.Point(620, 116)
		Me.VPkostM3Txt.Name = "VPkostM3Txt"
		Me.VPkostM3Txt.ReadOnly = True
		Me.VPkostM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM3Txt.TabIndex = 25
		Me.VPkostM3Txt.TabStop = False
		Me.VPkostM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM3Txt
		'
		Me.VPtimM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM3Txt.Location = New System.Drawing.Point(696, 116)
		Me.VPtimM3Txt.Name = "VPtimM3Txt"
		Me.VPtimM3Txt.ReadOnly = True
		Me.VPtimM3Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM3Txt.TabIndex = 26
		Me.VPtimM3Txt.TabStop = False
		Me.VPtimM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene4Txt
		'
		Me.totene4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene4Txt.Location = New System.Drawing.Point(76, 140)
		Me.totene4Txt.Name = "totene4Txt"
		Me.totene4Txt.ReadOnly = True
		Me.totene4Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene4Txt.TabIndex = 27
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
		Me.TotkostM4Txt.TabIndex = 28
		Me.TotkostM4Txt.TabStop = False
		Me.TotkostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM4Txt
		'
		Me.FJVenergiM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM4Txt.Location = New System.Drawing.Point(234, 140)
		Me.FJVenergiM4Txt.Name = "FJVenergiM4Txt"
		Me.FJVenergiM4Txt.ReadOnly = True
		Me.FJVenergiM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM4Txt.TabIndex = 29
		Me.FJVenergiM4Txt.TabStop = False
		Me.FJVenergiM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd4Txt
		'
		Me.mangd4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd4Txt.Location = New System.Drawing.Point(310, 140)
		Me.mangd4Txt.Name = "mangd4Txt"
		Me.mangd4Txt.ReadOnly = True
		Me.mangd4Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd4Txt.TabIndex = 30
		Me.mangd4Txt.TabStop = False
		Me.mangd4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM4Txt
		'
		Me.kostM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM4Txt.Location = New System.Drawing.Point(386, 140)
		Me.kostM4Txt.Name = "kostM4Txt"
		Me.kostM4Txt.ReadOnly = True
		Me.kostM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM4Txt.TabIndex = 31
		Me.kostM4Txt.TabStop = False
		Me.kostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM4Txt
		'
		Me.VPenergiM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM4Txt.Location = New System.Drawing.Point(468, 140)
		Me.VPenergiM4Txt.Name = "VPenergiM4Txt"
		Me.VPenergiM4Txt.ReadOnly = True
		Me.VPenergiM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM4Txt.TabIndex = 32
		Me.VPenergiM4Txt.TabStop = False
		Me.VPenergiM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM4Txt
		'
		Me.VPElenergiM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM4Txt.Location = New System.Drawing.Point(544, 140)
		Me.VPElenergiM4Txt.Name = "VPElenergiM4Txt"
		Me.VPElenergiM4Txt.ReadOnly = True
		Me.VPElenergiM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM4Txt.TabIndex = 33
		Me.VPElenergiM4Txt.TabStop = False
		Me.VPElenergiM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM4Txt
		'
		Me.VPkostM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM4Txt.Location = New System.Drawing.Point(620, 140)
		Me.VPkostM4Txt.Name = "VPkostM4Txt"
		Me.VPkostM4Txt.ReadOnly = True
		Me.VPkostM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM4Txt.TabIndex = 34
		Me.VPkostM4Txt.TabStop = False
		Me.VPkostM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM4Txt
		'
		Me.VPtimM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM4Txt.Location = New System.Drawing.Point(696, 140)
		Me.VPtimM4Txt.Name = "VPtimM4Txt"
		Me.VPtimM4Txt.ReadOnly = True
		Me.VPtimM4Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM4Txt.TabIndex = 35
		Me.VPtimM4Txt.TabStop = False
		Me.VPtimM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene5Txt
		'
		Me.totene5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene5Txt.Location = New System.Drawing.Point(76, 164)
		Me.totene5Txt.Name = "totene5Txt"
		Me.totene5Txt.ReadOnly = True
		Me.totene5Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene5Txt.TabIndex = 36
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
		Me.TotkostM5Txt.TabIndex = 37
		Me.TotkostM5Txt.TabStop = False
		Me.TotkostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM5Txt
		'
		Me.FJVenergiM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM5Txt.Location = New System.Drawing.Point(234, 164)
		Me.FJVenergiM5Txt.Name = "FJVenergiM5Txt"
		Me.FJVenergiM5Txt.ReadOnly = True
		Me.FJVenergiM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM5Txt.TabIndex = 38
		Me.FJVenergiM5Txt.TabStop = False
		Me.FJVenergiM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd5Txt
		'
		Me.mangd5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd5Txt.Location = New System.Drawing.Point(310, 164)
		Me.mangd5Txt.Name = "mangd5Txt"
		Me.mangd5Txt.ReadOnly = True
		Me.mangd5Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd5Txt.TabIndex = 39
		Me.mangd5Txt.TabStop = False
		Me.mangd5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM5Txt
		'
		Me.kostM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM5Txt.Location = New System.Drawing.Point(386, 164)
		Me.kostM5Txt.Name = "kostM5Txt"
		Me.kostM5Txt.ReadOnly = True
		Me.kostM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM5Txt.TabIndex = 40
		Me.kostM5Txt.TabStop = False
		Me.kostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM5Txt
		'
		Me.VPenergiM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM5Txt.Location = New System.Drawing.Point(468, 164)
		Me.VPenergiM5Txt.Name = "VPenergiM5Txt"
		Me.VPenergiM5Txt.ReadOnly = True
		Me.VPenergiM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM5Txt.TabIndex = 41
		Me.VPenergiM5Txt.TabStop = False
		Me.VPenergiM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM5Txt
		'
		Me.VPElenergiM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM5Txt.Location = New System.Drawing.Point(544, 164)
		Me.VPElenergiM5Txt.Name = "VPElenergiM5Txt"
		Me.VPElenergiM5Txt.ReadOnly = True
		Me.VPElenergiM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM5Txt.TabIndex = 42
		Me.VPElenergiM5Txt.TabStop = False
		Me.VPElenergiM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM5Txt
		'
		Me.VPkostM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM5Txt.Location = New System.Drawing.Point(620, 164)
		Me.VPkostM5Txt.Name = "VPkostM5Txt"
		Me.VPkostM5Txt.ReadOnly = True
		Me.VPkostM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM5Txt.TabIndex = 43
		Me.VPkostM5Txt.TabStop = False
		Me.VPkostM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM5Txt
		'
		Me.VPtimM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM5Txt.Location = New System.Drawing.Point(696, 164)
		Me.VPtimM5Txt.Name = "VPtimM5Txt"
		Me.VPtimM5Txt.ReadOnly = True
		Me.VPtimM5Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM5Txt.TabIndex = 44
		Me.VPtimM5Txt.TabStop = False
		Me.VPtimM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene6Txt
		'
		Me.totene6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene6Txt.Location = New System.Drawing.Point(76, 188)
		Me.totene6Txt.Name = "totene6Txt"
		Me.totene6Txt.ReadOnly = True
		Me.totene6Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene6Txt.TabIndex = 45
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
		Me.TotkostM6Txt.TabIndex = 46
		Me.TotkostM6Txt.TabStop = False
		Me.TotkostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM6Txt
		'
		Me.FJVenergiM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM6Txt.Location = New System.Drawing.Point(234, 188)
		Me.FJVenergiM6Txt.Name = "FJVenergiM6Txt"
		Me.FJVenergiM6Txt.ReadOnly = True
		Me.FJVenergiM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM6Txt.TabIndex = 47
		Me.FJVenergiM6Txt.TabStop = False
		Me.FJVenergiM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd6Txt
		'
		Me.mangd6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd6Txt.Location = New System.Drawing.Point(310, 188)
		Me.mangd6Txt.Name = "mangd6Txt"
		Me.mangd6Txt.ReadOnly = True
		Me.mangd6Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd6Txt.TabIndex = 48
		Me.mangd6Txt.TabStop = False
		Me.mangd6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM6Txt
		'
		Me.kostM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM6Txt.Location = New System.Drawing.Point(386, 188)
		Me.kostM6Txt.Name = "kostM6Txt"
		Me.kostM6Txt.ReadOnly = True
		Me.kostM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM6Txt.TabIndex = 49
		Me.kostM6Txt.TabStop = False
		Me.kostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM6Txt
		'
		Me.VPenergiM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM6Txt.Location = New System.Drawing.Point(468, 188)
		Me.VPenergiM6Txt.Name = "VPenergiM6Txt"
		Me.VPenergiM6Txt.ReadOnly = True
		Me.VPenergiM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM6Txt.TabIndex = 50
		Me.VPenergiM6Txt.TabStop = False
		Me.VPenergiM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM6Txt
		'
		Me.VPElenergiM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM6Txt.Location = New System.Drawing.Point(544, 188)
		Me.VPElenergiM6Txt.Name = "VPElenergiM6Txt"
		Me.VPElenergiM6Txt.ReadOnly = True
		Me.VPElenergiM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM6Txt.TabIndex = 51
		Me.VPElenergiM6Txt.TabStop = False
		Me.VPElenergiM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM6Txt
		'
		Me.VPkostM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM6Txt.Location = New System.Drawing.Point(620, 188)
		Me.VPkostM6Txt.Name = "VPkostM6Txt"
		Me.VPkostM6Txt.ReadOnly = True
		Me.VPkostM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM6Txt.TabIndex = 52
		Me.VPkostM6Txt.TabStop = False
		Me.VPkostM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM6Txt
		'
		Me.VPtimM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM6Txt.Location = New System.Drawing.Point(696, 188)
		Me.VPtimM6Txt.Name = "VPtimM6Txt"
		Me.VPtimM6Txt.ReadOnly = True
		Me.VPtimM6Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM6Txt.TabIndex = 53
		Me.VPtimM6Txt.TabStop = False
		Me.VPtimM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene7Txt
		'
		Me.totene7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene7Txt.Location = New System.Drawing.Point(76, 212)
		Me.totene7Txt.Name = "totene7Txt"
		Me.totene7Txt.ReadOnly = True
		Me.totene7Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene7Txt.TabIndex = 54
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
		Me.TotkostM7Txt.TabIndex = 55
		Me.TotkostM7Txt.TabStop = False
		Me.TotkostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM7Txt
		'
		Me.FJVenergiM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM7Txt.Location = New System.Drawing.Point(234, 212)
		Me.FJVenergiM7Txt.Name = "FJVenergiM7Txt"
		Me.FJVenergiM7Txt.ReadOnly = True
		Me.FJVenergiM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM7Txt.TabIndex = 56
		Me.FJVenergiM7Txt.TabStop = False
		Me.FJVenergiM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd7Txt
		'
		Me.mangd7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd7Txt.Location = New System.Drawing.Point(310, 212)
		Me.mangd7Txt.Name = "mangd7Txt"
		Me.mangd7Txt.ReadOnly = True
		Me.mangd7Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd7Txt.TabIndex = 57
		Me.mangd7Txt.TabStop = False
		Me.mangd7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM7Txt
		'
		Me.kostM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM7Txt.Location = New System.Drawing.Point(386, 212)
		Me.kostM7Txt.Name = "kostM7Txt"
		Me.kostM7Txt.ReadOnly = True
		Me.kostM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM7Txt.TabIndex = 58
		Me.kostM7Txt.TabStop = False
		Me.kostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM7Txt
		'
		Me.VPenergiM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM7Txt.Location = New System.Drawing.Point(468, 212)
		Me.VPenergiM7Txt.Name = "VPenergiM7Txt"
		Me.VPenergiM7Txt.ReadOnly = True
		Me.VPenergiM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM7Txt.TabIndex = 59
		Me.VPenergiM7Txt.TabStop = False
		Me.VPenergiM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM7Txt
		'
		Me.VPElenergiM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM7Txt.Location = New System.Drawing.Point(544, 212)
		Me.VPElenergiM7Txt.Name = "VPElenergiM7Txt"
		Me.VPElenergiM7Txt.ReadOnly = True
		Me.VPElenergiM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM7Txt.TabIndex = 60
		Me.VPElenergiM7Txt.TabStop = False
		Me.VPElenergiM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM7Txt
		'
		Me.VPkostM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM7Txt.Location = New System.Drawing.Point(620, 212)
		Me.VPkostM7Txt.Name = "VPkostM7Txt"
		Me.VPkostM7Txt.ReadOnly = True
		Me.VPkostM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM7Txt.TabIndex = 61
		Me.VPkostM7Txt.TabStop = False
		Me.VPkostM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM7Txt
		'
		Me.VPtimM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM7Txt.Location = New System.Drawing.Point(696, 212)
		Me.VPtimM7Txt.Name = "VPtimM7Txt"
		Me.VPtimM7Txt.ReadOnly = True
		Me.VPtimM7Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM7Txt.TabIndex = 62
		Me.VPtimM7Txt.TabStop = False
		Me.VPtimM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene8Txt
		'
		Me.totene8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene8Txt.Location = New System.Drawing.Point(76, 236)
		Me.totene8Txt.Name = "totene8Txt"
		Me.totene8Txt.ReadOnly = True
		Me.totene8Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene8Txt.TabIndex = 63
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
		Me.TotkostM8Txt.TabIndex = 64
		Me.TotkostM8Txt.TabStop = False
		Me.TotkostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM8Txt
		'
		Me.FJVenergiM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM8Txt.Location = New System.Drawing.Point(234, 236)
		Me.FJVenergiM8Txt.Name = "FJVenergiM8Txt"
		Me.FJVenergiM8Txt.ReadOnly = True
		Me.FJVenergiM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM8Txt.TabIndex = 65
		Me.FJVenergiM8Txt.TabStop = False
		Me.FJVenergiM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd8Txt
		'
		Me.mangd8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd8Txt.Location = New System.Drawing.Point(310, 236)
		Me.mangd8Txt.Name = "mangd8Txt"
		Me.mangd8Txt.ReadOnly = True
		Me.mangd8Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd8Txt.TabIndex = 66
		Me.mangd8Txt.TabStop = False
		Me.mangd8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM8Txt
		'
		Me.kostM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM8Txt.Location = New System.Drawing.Point(386, 236)
		Me.kostM8Txt.Name = "kostM8Txt"
		Me.kostM8Txt.ReadOnly = True
		Me.kostM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM8Txt.TabIndex = 67
		Me.kostM8Txt.TabStop = False
		Me.kostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM8Txt
		'
		Me.VPenergiM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM8Txt.Location = New System.Drawing.Point(468, 236)
		Me.VPenergiM8Txt.Name = "VPenergiM8Txt"
		Me.VPenergiM8Txt.ReadOnly = True
		Me.VPenergiM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM8Txt.TabIndex = 68
		Me.VPenergiM8Txt.TabStop = False
		Me.VPenergiM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM8Txt
		'
		Me.VPElenergiM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM8Txt.Location = New System.Drawing.Point(544, 236)
		Me.VPElenergiM8Txt.Name = "VPElenergiM8Txt"
		Me.VPElenergiM8Txt.ReadOnly = True
		Me.VPElenergiM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM8Txt.TabIndex = 69
		Me.VPElenergiM8Txt.TabStop = False
		Me.VPElenergiM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM8Txt
		'
		Me.VPkostM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM8Txt.Location = New System.Drawing.Point(620, 236)
		Me.VPkostM8Txt.Name = "VPkostM8Txt"
		Me.VPkostM8Txt.ReadOnly = True
		Me.VPkostM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM8Txt.TabIndex = 70
		Me.VPkostM8Txt.TabStop = False
		Me.VPkostM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM8Txt
		'
		Me.VPtimM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM8Txt.Location = New System.Drawing.Point(696, 236)
		Me.VPtimM8Txt.Name = "VPtimM8Txt"
		Me.VPtimM8Txt.ReadOnly = True
		Me.VPtimM8Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM8Txt.TabIndex = 71
		Me.VPtimM8Txt.TabStop = False
		Me.VPtimM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene9Txt
		'
		Me.totene9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene9Txt.Location = New System.Drawing.Point(76, 260)
		Me.totene9Txt.Name = "totene9Txt"
		Me.totene9Txt.ReadOnly = True
		Me.totene9Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene9Txt.TabIndex = 72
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
		Me.TotkostM9Txt.TabIndex = 73
		Me.TotkostM9Txt.TabStop = False
		Me.TotkostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM9Txt
		'
		Me.FJVenergiM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM9Txt.Location = New System.Drawing.Point(234, 260)
		Me.FJVenergiM9Txt.Name = "FJVenergiM9Txt"
		Me.FJVenergiM9Txt.ReadOnly = True
		Me.FJVenergiM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM9Txt.TabIndex = 74
		Me.FJVenergiM9Txt.TabStop = False
		Me.FJVenergiM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd9Txt
		'
		Me.mangd9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd9Txt.Location = New System.Drawing.Point(310, 260)
		Me.mangd9Txt.Name = "mangd9Txt"
		Me.mangd9Txt.ReadOnly = True
		Me.mangd9Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd9Txt.TabIndex = 75
		Me.mangd9Txt.TabStop = False
		Me.mangd9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM9Txt
		'
		Me.kostM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM9Txt.Location = New System.Drawing.Point(386, 260)
		Me.kostM9Txt.Name = "kostM9Txt"
		Me.kostM9Txt.ReadOnly = True
		Me.kostM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM9Txt.TabIndex = 76
		Me.kostM9Txt.TabStop = False
		Me.kostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM9Txt
		'
		Me.VPenergiM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM9Txt.Location = New System.Drawing.Point(468, 260)
		Me.VPenergiM9Txt.Name = "VPenergiM9Txt"
		Me.VPenergiM9Txt.ReadOnly = True
		Me.VPenergiM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM9Txt.TabIndex = 77
		Me.VPenergiM9Txt.TabStop = False
		Me.VPenergiM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM9Txt
		'
		Me.VPElenergiM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM9Txt.Location = New System.Drawing.Point(544, 260)
		Me.VPElenergiM9Txt.Name = "VPElenergiM9Txt"
		Me.VPElenergiM9Txt.ReadOnly = True
		Me.VPElenergiM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM9Txt.TabIndex = 78
		Me.VPElenergiM9Txt.TabStop = False
		Me.VPElenergiM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM9Txt
		'
		Me.VPkostM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM9Txt.Location = New System.Drawing.Point(620, 260)
		Me.VPkostM9Txt.Name = "VPkostM9Txt"
		Me.VPkostM9Txt.ReadOnly = True
		Me.VPkostM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM9Txt.TabIndex = 79
		Me.VPkostM9Txt.TabStop = False
		Me.VPkostM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM9Txt
		'
		Me.VPtimM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM9Txt.Location = New System.Drawing.Point(696, 260)
		Me.VPtimM9Txt.Name = "VPtimM9Txt"
		Me.VPtimM9Txt.ReadOnly = True
		Me.VPtimM9Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM9Txt.TabIndex = 80
		Me.VPtimM9Txt.TabStop = False
		Me.VPtimM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene10Txt
		'
		Me.totene10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene10Txt.Location = New System.Drawing.Point(76, 284)
		Me.totene10Txt.Name = "totene10Txt"
		Me.totene10Txt.ReadOnly = True
		Me.totene10Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene10Txt.TabIndex = 81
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
		Me.TotkostM10Txt.TabIndex = 82
		Me.TotkostM10Txt.TabStop = False
		Me.TotkostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM10Txt
		'
		Me.FJVenergiM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM10Txt.Location = New System.Drawing.Point(234, 284)
		Me.FJVenergiM10Txt.Name = "FJVenergiM10Txt"
		Me.FJVenergiM10Txt.ReadOnly = True
		Me.FJVenergiM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM10Txt.TabIndex = 83
		Me.FJVenergiM10Txt.TabStop = False
		Me.FJVenergiM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd10Txt
		'
		Me.mangd10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd10Txt.Location = New System.Drawing.Point(310, 284)
		Me.mangd10Txt.Name = "mangd10Txt"
		Me.mangd10Txt.ReadOnly = True
		Me.mangd10Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd10Txt.TabIndex = 84
		Me.mangd10Txt.TabStop = False
		Me.mangd10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM10Txt
		'
		Me.kostM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM10Txt.Location = New System.Drawing.Point(386, 284)
		Me.kostM10Txt.Name = "kostM10Txt"
		Me.kostM10Txt.ReadOnly = True
		Me.kostM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM10Txt.TabIndex = 85
		Me.kostM10Txt.TabStop = False
		Me.kostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM10Txt
		'
		Me.VPenergiM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM10Txt.Location = New System.Drawing.Point(468, 284)
		Me.VPenergiM10Txt.Name = "VPenergiM10Txt"
		Me.VPenergiM10Txt.ReadOnly = True
		Me.VPenergiM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM10Txt.TabIndex = 86
		Me.VPenergiM10Txt.TabStop = False
		Me.VPenergiM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM10Txt
		'
		Me.VPElenergiM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM10Txt.Location = New System.Drawing.Point(544, 284)
		Me.VPElenergiM10Txt.Name = "VPElenergiM10Txt"
		Me.VPElenergiM10Txt.ReadOnly = True
		Me.VPElenergiM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM10Txt.TabIndex = 87
		Me.VPElenergiM10Txt.TabStop = False
		Me.VPElenergiM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM10Txt
		'
		Me.VPkostM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM10Txt.Location = New System.Drawing.Point(620, 284)
		Me.VPkostM10Txt.Name = "VPkostM10Txt"
		Me.VPkostM10Txt.ReadOnly = True
		Me.VPkostM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM10Txt.TabIndex = 88
		Me.VPkostM10Txt.TabStop = False
		Me.VPkostM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM10Txt
		'
		Me.VPtimM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM10Txt.Location = New System.Drawing.Point(696, 284)
		Me.VPtimM10Txt.Name = "VPtimM10Txt"
		Me.VPtimM10Txt.ReadOnly = True
		Me.VPtimM10Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM10Txt.TabIndex = 89
		Me.VPtimM10Txt.TabStop = False
		Me.VPtimM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene11Txt
		'
		Me.totene11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene11Txt.Location = New System.Drawing.Point(76, 308)
		Me.totene11Txt.Name = "totene11Txt"
		Me.totene11Txt.ReadOnly = True
		Me.totene11Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene11Txt.TabIndex = 90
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
		Me.TotkostM11Txt.TabIndex = 91
		Me.TotkostM11Txt.TabStop = False
		Me.TotkostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM11Txt
		'
		Me.FJVenergiM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM11Txt.Location = New System.Drawing.Point(234, 308)
		Me.FJVenergiM11Txt.Name = "FJVenergiM11Txt"
		Me.FJVenergiM11Txt.ReadOnly = True
		Me.FJVenergiM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM11Txt.TabIndex = 92
		Me.FJVenergiM11Txt.TabStop = False
		Me.FJVenergiM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd11Txt
		'
		Me.mangd11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd11Txt.Location = New System.Drawing.Point(310, 308)
		Me.mangd11Txt.Name = "mangd11Txt"
		Me.mangd11Txt.ReadOnly = True
		Me.mangd11Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd11Txt.TabIndex = 93
		Me.mangd11Txt.TabStop = False
		Me.mangd11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM11Txt
		'
		Me.kostM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM11Txt.Location = New System.Drawing.Point(386, 308)
		Me.kostM11Txt.Name = "kostM11Txt"
		Me.kostM11Txt.ReadOnly = True
		Me.kostM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM11Txt.TabIndex = 94
		Me.kostM11Txt.TabStop = False
		Me.kostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM11Txt
		'
		Me.VPenergiM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM11Txt.Location = New System.Drawing.Point(468, 308)
		Me.VPenergiM11Txt.Name = "VPenergiM11Txt"
		Me.VPenergiM11Txt.ReadOnly = True
		Me.VPenergiM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM11Txt.TabIndex = 95
		Me.VPenergiM11Txt.TabStop = False
		Me.VPenergiM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM11Txt
		'
		Me.VPElenergiM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM11Txt.Location = New System.Drawing.Point(544, 308)
		Me.VPElenergiM11Txt.Name = "VPElenergiM11Txt"
		Me.VPElenergiM11Txt.ReadOnly = True
		Me.VPElenergiM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM11Txt.TabIndex = 96
		Me.VPElenergiM11Txt.TabStop = False
		Me.VPElenergiM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM11Txt
		'
		Me.VPkostM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM11Txt.Location = New System.Drawing.Point(620, 308)
		Me.VPkostM11Txt.Name = "VPkostM11Txt"
		Me.VPkostM11Txt.ReadOnly = True
		Me.VPkostM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM11Txt.TabIndex = 97
		Me.VPkostM11Txt.TabStop = False
		Me.VPkostM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM11Txt
		'
		Me.VPtimM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM11Txt.Location = New System.Drawing.Point(696, 308)
		Me.VPtimM11Txt.Name = "VPtimM11Txt"
		Me.VPtimM11Txt.ReadOnly = True
		Me.VPtimM11Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM11Txt.TabIndex = 98
		Me.VPtimM11Txt.TabStop = False
		Me.VPtimM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totene12Txt
		'
		Me.totene12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.totene12Txt.Location = New System.Drawing.Point(76, 332)
		Me.totene12Txt.Name = "totene12Txt"
		Me.totene12Txt.ReadOnly = True
		Me.totene12Txt.Size = New System.Drawing.Size(72, 20)
		Me.totene12Txt.TabIndex = 99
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
		Me.TotkostM12Txt.TabIndex = 100
		Me.TotkostM12Txt.TabStop = False
		Me.TotkostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiM12Txt
		'
		Me.FJVenergiM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiM12Txt.Location = New System.Drawing.Point(234, 332)
		Me.FJVenergiM12Txt.Name = "FJVenergiM12Txt"
		Me.FJVenergiM12Txt.ReadOnly = True
		Me.FJVenergiM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiM12Txt.TabIndex = 101
		Me.FJVenergiM12Txt.TabStop = False
		Me.FJVenergiM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mangd12Txt
		'
		Me.mangd12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.mangd12Txt.Location = New System.Drawing.Point(310, 332)
		Me.mangd12Txt.Name = "mangd12Txt"
		Me.mangd12Txt.ReadOnly = True
		Me.mangd12Txt.Size = New System.Drawing.Size(72, 20)
		Me.mangd12Txt.TabIndex = 102
		Me.mangd12Txt.TabStop = False
		Me.mangd12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostM12Txt
		'
		Me.kostM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.kostM12Txt.Location = New System.Drawing.Point(386, 332)
		Me.kostM12Txt.Name = "kostM12Txt"
		Me.kostM12Txt.ReadOnly = True
		Me.kostM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.kostM12Txt.TabIndex = 103
		Me.kostM12Txt.TabStop = False
		Me.kostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiM12Txt
		'
		Me.VPenergiM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiM12Txt.Location = New System.Drawing.Point(468, 332)
		Me.VPenergiM12Txt.Name = "VPenergiM12Txt"
		Me.VPenergiM12Txt.ReadOnly = True
		Me.VPenergiM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiM12Txt.TabIndex = 104
		Me.VPenergiM12Txt.TabStop = False
		Me.VPenergiM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiM12Txt
		'
		Me.VPElenergiM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiM12Txt.Location = New System.Drawing.Point(544, 332)
		Me.VPElenergiM12Txt.Name = "VPElenergiM12Txt"
		Me.VPElenergiM12Txt.ReadOnly = True
		Me.VPElenergiM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiM12Txt.TabIndex = 105
		Me.VPElenergiM12Txt.TabStop = False
		Me.VPElenergiM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostM12Txt
		'
		Me.VPkostM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostM12Txt.Location = New System.Drawing.Point(620, 332)
		Me.VPkostM12Txt.Name = "VPkostM12Txt"
		Me.VPkostM12Txt.ReadOnly = True
		Me.VPkostM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostM12Txt.TabIndex = 106
		Me.VPkostM12Txt.TabStop = False
		Me.VPkostM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimM12Txt
		'
		Me.VPtimM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimM12Txt.Location = New System.Drawing.Point(696, 332)
		Me.VPtimM12Txt.Name = "VPtimM12Txt"
		Me.VPtimM12Txt.ReadOnly = True
		Me.VPtimM12Txt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimM12Txt.TabIndex = 107
		Me.VPtimM12Txt.TabStop = False
		Me.VPtimM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ToteneArTxt
		'
		Me.ToteneArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.ToteneArTxt.Location = New System.Drawing.Point(76, 364)
		Me.ToteneArTxt.Name = "ToteneArTxt"
		Me.ToteneArTxt.ReadOnly = True
		Me.ToteneArTxt.Size = New System.Drawing.Size(72, 20)
		Me.ToteneArTxt.TabIndex = 108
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
		Me.TotkostArTxt.TabIndex = 109
		Me.TotkostArTxt.TabStop = False
		Me.TotkostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'FJVenergiArTxt
		'
		Me.FJVenergiArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FJVenergiArTxt.Location = New System.Drawing.Point(234, 364)
		Me.FJVenergiArTxt.Name = "FJVenergiArTxt"
		Me.FJVenergiArTxt.ReadOnly = True
		Me.FJVenergiArTxt.Size = New System.Drawing.Size(72, 20)
		Me.FJVenergiArTxt.TabIndex = 110
		Me.FJVenergiArTxt.TabStop = False
		Me.FJVenergiArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotmangdArTxt
		'
		Me.TotmangdArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.TotmangdArTxt.Location = New System.Drawing.Point(310, 364)
		Me.TotmangdArTxt.Name = "TotmangdArTxt"
		Me.TotmangdArTxt.ReadOnly = True
		Me.TotmangdArTxt.Size = New System.Drawing.Size(72, 20)
		Me.TotmangdArTxt.TabIndex = 111
		Me.TotmangdArTxt.TabStop = False
		Me.TotmangdArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'kostArTxt
		'
		Me.kostArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.kostArTxt.Location = New System.Drawing.Point(386, 364)
		Me.kostArTxt.Name = "kostArTxt"
		Me.kostArTxt.ReadOnly = True
		Me.kostArTxt.Size = New System.Drawing.Size(72, 20)
		Me.kostArTxt.TabIndex = 112
		Me.kostArTxt.TabStop = False
		Me.kostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPenergiArTxt
		'
		Me.VPenergiArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VPenergiArTxt.Location = New System.Drawing.Point(468, 364)
		Me.VPenergiArTxt.Name = "VPenergiArTxt"
		Me.VPenergiArTxt.ReadOnly = True
		Me.VPenergiArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VPenergiArTxt.TabIndex = 113
		Me.VPenergiArTxt.TabStop = False
		Me.VPenergiArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPElenergiArTxt
		'
		Me.VPElenergiArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VPElenergiArTxt.Location = New System.Drawing.Point(544, 364)
		Me.VPElenergiArTxt.Name = "VPElenergiArTxt"
		Me.VPElenergiArTxt.ReadOnly = True
		Me.VPElenergiArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VPElenergiArTxt.TabIndex = 114
		Me.VPElenergiArTxt.TabStop = False
		Me.VPElenergiArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPkostArTxt
		'
		Me.VPkostArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VPkostArTxt.Location = New System.Drawing.Point(620, 364)
		Me.VPkostArTxt.Name = "VPkostArTxt"
		Me.VPkostArTxt.ReadOnly = True
		Me.VPkostArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VPkostArTxt.TabIndex = 115
		Me.VPkostArTxt.TabStop = False
		Me.VPkostArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'VPtimArTxt
		'
		Me.VPtimArTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VPtimArTxt.Location = New System.Drawing.Point(696, 364)
		Me.VPtimArTxt.Name = "VPtimArTxt"
		Me.VPtimArTxt.ReadOnly = True
		Me.VPtimArTxt.Size = New System.Drawing.Size(72, 20)
		Me.VPtimArTxt.TabIndex = 116
		Me.VPtimArTxt.TabStop = False
		Me.VPtimArTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(76, 8)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(148, 17)
		Me.Label15.TabIndex = 117
		Me.Label15.Text = "Totalt"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(234, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(224, 17)
		Me.Label14.TabIndex = 118
		Me.Label14.Text = "Fjärrvärme"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label24
		'
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.Location = New System.Drawing.Point(468, 8)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(300, 17)
		Me.Label24.TabIndex = 119
		Me.Label24.Text = "Värmepump"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(76, 26)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(72, 17)
		Me.Label16.TabIndex = 120
		Me.Label16.Text = "Energi"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(152, 26)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(72, 17)
		Me.Label25.TabIndex = 121
		Me.Label25.Text = "Kostnad"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(234, 26)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(72, 17)
		Me.Label26.TabIndex = 122
		Me.Label26.Text = "Energi"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(310, 26)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(72, 17)
		Me.Label32.TabIndex = 123
		Me.Label32.Text = ""
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label27
		'
		Me.Label27.Location = New System.Drawing.Point(386, 26)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(72, 17)
		Me.Label27.TabIndex = 124
		Me.Label27.Text = "Kostnad"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(468, 26)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(72, 17)
		Me.Label29.TabIndex = 125
		Me.Label29.Text = "Energi"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label30
		'
		Me.Label30.Location = New System.Drawing.Point(544, 26)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(72, 17)
		Me.Label30.TabIndex = 126
		Me.Label30.Text = "Elenergi"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(620, 26)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(72, 17)
		Me.Label28.TabIndex = 127
		Me.Label28.Text = "Kostnad"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label31
		'
		Me.Label31.Location = New System.Drawing.Point(696, 26)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(72, 17)
		Me.Label31.TabIndex = 128
		Me.Label31.Text = "Drifttid"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(76, 44)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(72, 17)
		Me.Label13.TabIndex = 129
		Me.Label13.Text = "MWh"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(152, 44)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(72, 17)
		Me.Label23.TabIndex = 130
		Me.Label23.Text = "Kr"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(234, 44)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(72, 17)
		Me.Label17.TabIndex = 131
		Me.Label17.Text = "MWh"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(310, 44)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(72, 17)
		Me.Label33.TabIndex = 132
		Me.Label33.Text = ""
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(386, 44)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(72, 17)
		Me.Label18.TabIndex = 133
		Me.Label18.Text = "Kr"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(468, 44)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(72, 17)
		Me.Label19.TabIndex = 134
		Me.Label19.Text = "MWh"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(544, 44)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(72, 17)
		Me.Label20.TabIndex = 135
		Me.Label20.Text = "MWh"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(620, 44)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(72, 17)
		Me.Label21.TabIndex = 136
		Me.Label21.Text = "Kr"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(696, 44)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(72, 17)
		Me.Label22.TabIndex = 137
		Me.Label22.Text = "tim"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 68)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 138
		Me.Label1.Text = "Januari"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 92)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(64, 20)
		Me.Label2.TabIndex = 139
		Me.Label2.Text = "Februari"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 116)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(64, 20)
		Me.Label3.TabIndex = 140
		Me.Label3.Text = "Mars"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 140)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(64, 20)
		Me.Label4.TabIndex = 141
		Me.Label4.Text = "April"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 164)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(64, 20)
		Me.Label5.TabIndex = 142
		Me.Label5.Text = "Maj"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 188)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(64, 20)
		Me.Label6.TabIndex = 143
		Me.Label6.Text = "Juni"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 212)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(64, 20)
		Me.Label7.TabIndex = 144
		Me.Label7.Text = "Juli"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 236)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(64, 20)
		Me.Label8.TabIndex = 145
		Me.Label8.Text = "Augusti"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 260)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(64, 20)
		Me.Label9.TabIndex = 146
		Me.Label9.Text = "September"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(8, 284)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(64, 20)
		Me.Label10.TabIndex = 147
		Me.Label10.Text = "Oktober"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(8, 308)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(64, 20)
		Me.Label11.TabIndex = 148
		Me.Label11.Text = "November"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(8, 332)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(64, 20)
		Me.Label12.TabIndex = 149
		Me.Label12.Text = "December"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label34
		'
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(8, 364)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(64, 20)
		Me.Label34.TabIndex = 150
		Me.Label34.Text = "År"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Arstabell
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(776, 396)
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
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label31)
		Me.Controls.Add(Me.Label28)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.Label27)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Label26)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label24)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.VPtimArTxt)
		Me.Controls.Add(Me.VPkostArTxt)
		Me.Controls.Add(Me.VPElenergiArTxt)
		Me.Controls.Add(Me.VPenergiArTxt)
		Me.Controls.Add(Me.kostArTxt)
		Me.Controls.Add(Me.TotmangdArTxt)
		Me.Controls.Add(Me.FJVenergiArTxt)
		Me.Controls.Add(Me.TotkostArTxt)
		Me.Controls.Add(Me.ToteneArTxt)
		Me.Controls.Add(Me.VPtimM12Txt)
		Me.Controls.Add(Me.VPkostM12Txt)
		Me.Controls.Add(Me.VPElenergiM12Txt)
		Me.Controls.Add(Me.VPenergiM12Txt)
		Me.Controls.Add(Me.kostM12Txt)
		Me.Controls.Add(Me.mangd12Txt)
		Me.Controls.Add(Me.FJVenergiM12Txt)
		Me.Controls.Add(Me.TotkostM12Txt)
		Me.Controls.Add(Me.totene12Txt)
		Me.Controls.Add(Me.VPtimM11Txt)
		Me.Controls.Add(Me.VPkostM11Txt)
		Me.Controls.Add(Me.VPElenergiM11Txt)
		Me.Controls.Add(Me.VPenergiM11Txt)
		Me.Controls.Add(Me.kostM11Txt)
		Me.Controls.Add(Me.mangd11Txt)
		Me.Controls.Add(Me.FJVenergiM11Txt)
		Me.Controls.Add(Me.TotkostM11Txt)
		Me.Controls.Add(Me.totene11Txt)
		Me.Controls.Add(Me.VPtimM10Txt)
		Me.Controls.Add(Me.VPkostM10Txt)
		Me.Controls.Add(Me.VPElenergiM10Txt)
		Me.Controls.Add(Me.VPenergiM10Txt)
		Me.Controls.Add(Me.kostM10Txt)
		Me.Controls.Add(Me.mangd10Txt)
		Me.Controls.Add(Me.FJVenergiM10Txt)
		Me.Controls.Add(Me.TotkostM10Txt)
		Me.Controls.Add(Me.totene10Txt)
		Me.Controls.Add(Me.VPtimM9Txt)
		Me.Controls.Add(Me.VPkostM9Txt)
		Me.Controls.Add(Me.VPElenergiM9Txt)
		Me.Controls.Add(Me.VPenergiM9Txt)
		Me.Controls.Add(Me.kostM9Txt)
		Me.Controls.Add(Me.mangd9Txt)
		Me.Controls.Add(Me.FJVenergiM9Txt)
		Me.Controls.Add(Me.TotkostM9Txt)
		Me.Controls.Add(Me.totene9Txt)
		Me.Controls.Add(Me.VPtimM8Txt)
		Me.Controls.Add(Me.VPkostM8Txt)
		Me.Controls.Add(Me.VPElenergiM8Txt)
		Me.Controls.Add(Me.VPenergiM8Txt)
		Me.Controls.Add(Me.kostM8Txt)
		Me.Controls.Add(Me.mangd8Txt)
		Me.Controls.Add(Me.FJVenergiM8Txt)
		Me.Controls.Add(Me.TotkostM8Txt)
		Me.Controls.Add(Me.totene8Txt)
		Me.Controls.Add(Me.VPtimM7Txt)
		Me.Controls.Add(Me.VPkostM7Txt)
		Me.Controls.Add(Me.VPElenergiM7Txt)
		Me.Controls.Add(Me.VPenergiM7Txt)
		Me.Controls.Add(Me.kostM7Txt)
		Me.Controls.Add(Me.mangd7Txt)
		Me.Controls.Add(Me.FJVenergiM7Txt)
		Me.Controls.Add(Me.TotkostM7Txt)
		Me.Controls.Add(Me.totene7Txt)
		Me.Controls.Add(Me.VPtimM6Txt)
		Me.Controls.Add(Me.VPkostM6Txt)
		Me.Controls.Add(Me.VPElenergiM6Txt)
		Me.Controls.Add(Me.VPenergiM6Txt)
		Me.Controls.Add(Me.kostM6Txt)
		Me.Controls.Add(Me.mangd6Txt)
		Me.Controls.Add(Me.FJVenergiM6Txt)
		Me.Controls.Add(Me.TotkostM6Txt)
		Me.Controls.Add(Me.totene6Txt)
		Me.Controls.Add(Me.VPtimM5Txt)
		Me.Controls.Add(Me.VPkostM5Txt)
		Me.Controls.Add(Me.VPElenergiM5Txt)
		Me.Controls.Add(Me.VPenergiM5Txt)
		Me.Controls.Add(Me.kostM5Txt)
		Me.Controls.Add(Me.mangd5Txt)
		Me.Controls.Add(Me.FJVenergiM5Txt)
		Me.Controls.Add(Me.TotkostM5Txt)
		Me.Controls.Add(Me.totene5Txt)
		Me.Controls.Add(Me.VPtimM4Txt)
		Me.Controls.Add(Me.VPkostM4Txt)
		Me.Controls.Add(Me.VPElenergiM4Txt)
		Me.Controls.Add(Me.VPenergiM4Txt)
		Me.Controls.Add(Me.kostM4Txt)
		Me.Controls.Add(Me.mangd4Txt)
		Me.Controls.Add(Me.FJVenergiM4Txt)
		Me.Controls.Add(Me.TotkostM4Txt)
		Me.Controls.Add(Me.totene4Txt)
		Me.Controls.Add(Me.VPtimM3Txt)
		Me.Controls.Add(Me.VPkostM3Txt)
		Me.Controls.Add(Me.VPElenergiM3Txt)
		Me.Controls.Add(Me.VPenergiM3Txt)
		Me.Controls.Add(Me.kostM3Txt)
		Me.Controls.Add(Me.mangd3Txt)
		Me.Controls.Add(Me.FJVenergiM3Txt)
		Me.Controls.Add(Me.TotkostM3Txt)
		Me.Controls.Add(Me.totene3Txt)
		Me.Controls.Add(Me.VPtimM2Txt)
		Me.Controls.Add(Me.VPkostM2Txt)
		Me.Controls.Add(Me.VPElenergiM2Txt)
		Me.Controls.Add(Me.VPenergiM2Txt)
		Me.Controls.Add(Me.kostM2Txt)
		Me.Controls.Add(Me.mangd2Txt)
		Me.Controls.Add(Me.FJVenergiM2Txt)
		Me.Controls.Add(Me.TotkostM2Txt)
		Me.Controls.Add(Me.totene2Txt)
		Me.Controls.Add(Me.VPtimM1Txt)
		Me.Controls.Add(Me.VPkostM1Txt)
		Me.Controls.Add(Me.VPElenergiM1Txt)
		Me.Controls.Add(Me.VPenergiM1Txt)
		Me.Controls.Add(Me.kostM1Txt)
		Me.Controls.Add(Me.mangd1Txt)
		Me.Controls.Add(Me.FJVenergiM1Txt)
		Me.Controls.Add(Me.TotkostM1Txt)
		Me.Controls.Add(Me.totene1Txt)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Arstabell"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Tabell, Energiproduktion"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
