<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Panna
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Form_Initialize()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents VVKorr12Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr11Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr10Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr9Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr8Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr7Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr6Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr5Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr4Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr3Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr2Txt As System.Windows.Forms.TextBox
	Public WithEvents VVKorr1Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaverknM1Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM2Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM3Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM4Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM5Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM6Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM7Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM8Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM9Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM10Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM11Txt As System.Windows.Forms.TextBox
	Public WithEvents PannaVerknM12Txt As System.Windows.Forms.TextBox
	Public WithEvents VVSumTxt As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents la1 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents OljeVerkPeriodLbl As System.Windows.Forms.Label
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Panna))
    Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
    Me.Text1 = New System.Windows.Forms.TextBox
    Me.Frame1 = New System.Windows.Forms.GroupBox
    Me.Frame8 = New System.Windows.Forms.GroupBox
    Me.Frame4 = New System.Windows.Forms.GroupBox
    Me.VVKorr12Txt = New System.Windows.Forms.TextBox
    Me.VVKorr11Txt = New System.Windows.Forms.TextBox
    Me.VVKorr10Txt = New System.Windows.Forms.TextBox
    Me.VVKorr9Txt = New System.Windows.Forms.TextBox
    Me.VVKorr8Txt = New System.Windows.Forms.TextBox
    Me.VVKorr7Txt = New System.Windows.Forms.TextBox
    Me.VVKorr6Txt = New System.Windows.Forms.TextBox
    Me.VVKorr5Txt = New System.Windows.Forms.TextBox
    Me.VVKorr4Txt = New System.Windows.Forms.TextBox
    Me.VVKorr3Txt = New System.Windows.Forms.TextBox
    Me.VVKorr2Txt = New System.Windows.Forms.TextBox
    Me.VVKorr1Txt = New System.Windows.Forms.TextBox
    Me.PannaverknM1Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM2Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM3Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM4Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM5Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM6Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM7Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM8Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM9Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM10Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM11Txt = New System.Windows.Forms.TextBox
    Me.PannaVerknM12Txt = New System.Windows.Forms.TextBox
    Me.VVSumTxt = New System.Windows.Forms.Label
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me.Label13 = New System.Windows.Forms.Label
    Me.Label25 = New System.Windows.Forms.Label
    Me.Label12 = New System.Windows.Forms.Label
    Me.Label20 = New System.Windows.Forms.Label
    Me.la1 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.Label11 = New System.Windows.Forms.Label
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label16 = New System.Windows.Forms.Label
    Me.OljeVerkPeriodLbl = New System.Windows.Forms.Label
    Me.Command2 = New System.Windows.Forms.Button
    Me.Command1 = New System.Windows.Forms.Button
    Me.Frame1.SuspendLayout()
    Me.Frame8.SuspendLayout()
    Me.Frame4.SuspendLayout()
    Me.SuspendLayout()
    '
    'Text1
    '
    Me.Text1.AcceptsReturn = True
    Me.Text1.BackColor = System.Drawing.SystemColors.Window
    Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text1.Location = New System.Drawing.Point(358, 19)
    Me.Text1.MaxLength = 0
    Me.Text1.Name = "Text1"
    Me.Text1.ReadOnly = True
    Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text1.Size = New System.Drawing.Size(41, 20)
    Me.Text1.TabIndex = 27
    Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTipMain.SetToolTip(Me.Text1, "Varmvattencirkulationsförluster, % av VV-energin")
    '
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Controls.Add(Me.Frame8)
    Me.Frame1.Controls.Add(Me.Command2)
    Me.Frame1.Controls.Add(Me.Command1)
    Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.Location = New System.Drawing.Point(0, 0)
    Me.Frame1.Name = "Frame1"
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Size = New System.Drawing.Size(501, 393)
    Me.Frame1.TabIndex = 0
    Me.Frame1.TabStop = False
    '
    'Frame8
    '
    Me.Frame8.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.Frame8.Controls.Add(Me.Text1)
    Me.Frame8.Controls.Add(Me.Frame4)
    Me.Frame8.Controls.Add(Me.Label17)
    Me.Frame8.Controls.Add(Me.Label16)
    Me.Frame8.Controls.Add(Me.OljeVerkPeriodLbl)
    Me.Frame8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame8.Location = New System.Drawing.Point(8, 16)
    Me.Frame8.Name = "Frame8"
    Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame8.Size = New System.Drawing.Size(425, 369)
    Me.Frame8.TabIndex = 28
    Me.Frame8.TabStop = False
    '
    'Frame4
    '
    Me.Frame4.BackColor = System.Drawing.SystemColors.Control
    Me.Frame4.Controls.Add(Me.VVKorr12Txt)
    Me.Frame4.Controls.Add(Me.VVKorr11Txt)
    Me.Frame4.Controls.Add(Me.VVKorr10Txt)
    Me.Frame4.Controls.Add(Me.VVKorr9Txt)
    Me.Frame4.Controls.Add(Me.VVKorr8Txt)
    Me.Frame4.Controls.Add(Me.VVKorr7Txt)
    Me.Frame4.Controls.Add(Me.VVKorr6Txt)
    Me.Frame4.Controls.Add(Me.VVKorr5Txt)
    Me.Frame4.Controls.Add(Me.VVKorr4Txt)
    Me.Frame4.Controls.Add(Me.VVKorr3Txt)
    Me.Frame4.Controls.Add(Me.VVKorr2Txt)
    Me.Frame4.Controls.Add(Me.VVKorr1Txt)
    Me.Frame4.Controls.Add(Me.PannaverknM1Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM2Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM3Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM4Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM5Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM6Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM7Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM8Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM9Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM10Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM11Txt)
    Me.Frame4.Controls.Add(Me.PannaVerknM12Txt)
    Me.Frame4.Controls.Add(Me.VVSumTxt)
    Me.Frame4.Controls.Add(Me.Label15)
    Me.Frame4.Controls.Add(Me.Label14)
    Me.Frame4.Controls.Add(Me.Label13)
    Me.Frame4.Controls.Add(Me.Label25)
    Me.Frame4.Controls.Add(Me.Label12)
    Me.Frame4.Controls.Add(Me.Label20)
    Me.Frame4.Controls.Add(Me.la1)
    Me.Frame4.Controls.Add(Me.Label1)
    Me.Frame4.Controls.Add(Me.Label2)
    Me.Frame4.Controls.Add(Me.Label3)
    Me.Frame4.Controls.Add(Me.Label4)
    Me.Frame4.Controls.Add(Me.Label5)
    Me.Frame4.Controls.Add(Me.Label6)
    Me.Frame4.Controls.Add(Me.Label8)
    Me.Frame4.Controls.Add(Me.Label7)
    Me.Frame4.Controls.Add(Me.Label9)
    Me.Frame4.Controls.Add(Me.Label10)
    Me.Frame4.Controls.Add(Me.Label11)
    Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame4.Location = New System.Drawing.Point(8, 56)
    Me.Frame4.Name = "Frame4"
    Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame4.Size = New System.Drawing.Size(249, 305)
    Me.Frame4.TabIndex = 29
    Me.Frame4.TabStop = False
    '
    'VVKorr12Txt
    '
    Me.VVKorr12Txt.AcceptsReturn = True
    Me.VVKorr12Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr12Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr12Txt.Location = New System.Drawing.Point(159, 256)
    Me.VVKorr12Txt.MaxLength = 0
    Me.VVKorr12Txt.Name = "VVKorr12Txt"
    Me.VVKorr12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr12Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr12Txt.TabIndex = 24
    Me.VVKorr12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr11Txt
    '
    Me.VVKorr11Txt.AcceptsReturn = True
    Me.VVKorr11Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr11Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr11Txt.Location = New System.Drawing.Point(159, 240)
    Me.VVKorr11Txt.MaxLength = 0
    Me.VVKorr11Txt.Name = "VVKorr11Txt"
    Me.VVKorr11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr11Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr11Txt.TabIndex = 23
    Me.VVKorr11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr10Txt
    '
    Me.VVKorr10Txt.AcceptsReturn = True
    Me.VVKorr10Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr10Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr10Txt.Location = New System.Drawing.Point(159, 224)
    Me.VVKorr10Txt.MaxLength = 0
    Me.VVKorr10Txt.Name = "VVKorr10Txt"
    Me.VVKorr10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr10Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr10Txt.TabIndex = 22
    Me.VVKorr10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr9Txt
    '
    Me.VVKorr9Txt.AcceptsReturn = True
    Me.VVKorr9Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr9Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr9Txt.Location = New System.Drawing.Point(159, 208)
    Me.VVKorr9Txt.MaxLength = 0
    Me.VVKorr9Txt.Name = "VVKorr9Txt"
    Me.VVKorr9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr9Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr9Txt.TabIndex = 21
    Me.VVKorr9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr8Txt
    '
    Me.VVKorr8Txt.AcceptsReturn = True
    Me.VVKorr8Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr8Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr8Txt.Location = New System.Drawing.Point(159, 192)
    Me.VVKorr8Txt.MaxLength = 0
    Me.VVKorr8Txt.Name = "VVKorr8Txt"
    Me.VVKorr8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr8Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr8Txt.TabIndex = 20
    Me.VVKorr8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr7Txt
    '
    Me.VVKorr7Txt.AcceptsReturn = True
    Me.VVKorr7Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr7Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr7Txt.Location = New System.Drawing.Point(159, 176)
    Me.VVKorr7Txt.MaxLength = 0
    Me.VVKorr7Txt.Name = "VVKorr7Txt"
    Me.VVKorr7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr7Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr7Txt.TabIndex = 19
    Me.VVKorr7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr6Txt
    '
    Me.VVKorr6Txt.AcceptsReturn = True
    Me.VVKorr6Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr6Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr6Txt.Location = New System.Drawing.Point(159, 160)
    Me.VVKorr6Txt.MaxLength = 0
    Me.VVKorr6Txt.Name = "VVKorr6Txt"
    Me.VVKorr6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr6Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr6Txt.TabIndex = 18
    Me.VVKorr6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr5Txt
    '
    Me.VVKorr5Txt.AcceptsReturn = True
    Me.VVKorr5Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr5Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr5Txt.Location = New System.Drawing.Point(159, 144)
    Me.VVKorr5Txt.MaxLength = 0
    Me.VVKorr5Txt.Name = "VVKorr5Txt"
    Me.VVKorr5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr5Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr5Txt.TabIndex = 17
    Me.VVKorr5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr4Txt
    '
    Me.VVKorr4Txt.AcceptsReturn = True
    Me.VVKorr4Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr4Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr4Txt.Location = New System.Drawing.Point(159, 128)
    Me.VVKorr4Txt.MaxLength = 0
    Me.VVKorr4Txt.Name = "VVKorr4Txt"
    Me.VVKorr4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr4Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr4Txt.TabIndex = 16
    Me.VVKorr4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr3Txt
    '
    Me.VVKorr3Txt.AcceptsReturn = True
    Me.VVKorr3Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr3Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr3Txt.Location = New System.Drawing.Point(159, 112)
    Me.VVKorr3Txt.MaxLength = 0
    Me.VVKorr3Txt.Name = "VVKorr3Txt"
    Me.VVKorr3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr3Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr3Txt.TabIndex = 15
    Me.VVKorr3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr2Txt
    '
    Me.VVKorr2Txt.AcceptsReturn = True
    Me.VVKorr2Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr2Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr2Txt.Location = New System.Drawing.Point(159, 96)
    Me.VVKorr2Txt.MaxLength = 0
    Me.VVKorr2Txt.Name = "VVKorr2Txt"
    Me.VVKorr2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr2Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr2Txt.TabIndex = 14
    Me.VVKorr2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVKorr1Txt
    '
    Me.VVKorr1Txt.AcceptsReturn = True
    Me.VVKorr1Txt.BackColor = System.Drawing.SystemColors.Window
    Me.VVKorr1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VVKorr1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVKorr1Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVKorr1Txt.Location = New System.Drawing.Point(159, 80)
    Me.VVKorr1Txt.MaxLength = 0
    Me.VVKorr1Txt.Name = "VVKorr1Txt"
    Me.VVKorr1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVKorr1Txt.Size = New System.Drawing.Size(57, 20)
    Me.VVKorr1Txt.TabIndex = 13
    Me.VVKorr1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaverknM1Txt
    '
    Me.PannaverknM1Txt.AcceptsReturn = True
    Me.PannaverknM1Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaverknM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaverknM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaverknM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaverknM1Txt.Location = New System.Drawing.Point(76, 80)
    Me.PannaverknM1Txt.MaxLength = 0
    Me.PannaverknM1Txt.Name = "PannaverknM1Txt"
    Me.PannaverknM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaverknM1Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaverknM1Txt.TabIndex = 1
    Me.PannaverknM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM2Txt
    '
    Me.PannaVerknM2Txt.AcceptsReturn = True
    Me.PannaVerknM2Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM2Txt.Location = New System.Drawing.Point(76, 96)
    Me.PannaVerknM2Txt.MaxLength = 0
    Me.PannaVerknM2Txt.Name = "PannaVerknM2Txt"
    Me.PannaVerknM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM2Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM2Txt.TabIndex = 2
    Me.PannaVerknM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM3Txt
    '
    Me.PannaVerknM3Txt.AcceptsReturn = True
    Me.PannaVerknM3Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM3Txt.Location = New System.Drawing.Point(76, 112)
    Me.PannaVerknM3Txt.MaxLength = 0
    Me.PannaVerknM3Txt.Name = "PannaVerknM3Txt"
    Me.PannaVerknM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM3Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM3Txt.TabIndex = 3
    Me.PannaVerknM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM4Txt
    '
    Me.PannaVerknM4Txt.AcceptsReturn = True
    Me.PannaVerknM4Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM4Txt.Location = New System.Drawing.Point(76, 128)
    Me.PannaVerknM4Txt.MaxLength = 0
    Me.PannaVerknM4Txt.Name = "PannaVerknM4Txt"
    Me.PannaVerknM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM4Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM4Txt.TabIndex = 4
    Me.PannaVerknM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM5Txt
    '
    Me.PannaVerknM5Txt.AcceptsReturn = True
    Me.PannaVerknM5Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM5Txt.Location = New System.Drawing.Point(76, 144)
    Me.PannaVerknM5Txt.MaxLength = 0
    Me.PannaVerknM5Txt.Name = "PannaVerknM5Txt"
    Me.PannaVerknM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM5Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM5Txt.TabIndex = 5
    Me.PannaVerknM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM6Txt
    '
    Me.PannaVerknM6Txt.AcceptsReturn = True
    Me.PannaVerknM6Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM6Txt.Location = New System.Drawing.Point(76, 160)
    Me.PannaVerknM6Txt.MaxLength = 0
    Me.PannaVerknM6Txt.Name = "PannaVerknM6Txt"
    Me.PannaVerknM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM6Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM6Txt.TabIndex = 6
    Me.PannaVerknM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM7Txt
    '
    Me.PannaVerknM7Txt.AcceptsReturn = True
    Me.PannaVerknM7Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM7Txt.Location = New System.Drawing.Point(76, 176)
    Me.PannaVerknM7Txt.MaxLength = 0
    Me.PannaVerknM7Txt.Name = "PannaVerknM7Txt"
    Me.PannaVerknM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM7Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM7Txt.TabIndex = 7
    Me.PannaVerknM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM8Txt
    '
    Me.PannaVerknM8Txt.AcceptsReturn = True
    Me.PannaVerknM8Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM8Txt.Location = New System.Drawing.Point(76, 192)
    Me.PannaVerknM8Txt.MaxLength = 0
    Me.PannaVerknM8Txt.Name = "PannaVerknM8Txt"
    Me.PannaVerknM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM8Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM8Txt.TabIndex = 8
    Me.PannaVerknM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM9Txt
    '
    Me.PannaVerknM9Txt.AcceptsReturn = True
    Me.PannaVerknM9Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM9Txt.Location = New System.Drawing.Point(76, 208)
    Me.PannaVerknM9Txt.MaxLength = 0
    Me.PannaVerknM9Txt.Name = "PannaVerknM9Txt"
    Me.PannaVerknM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM9Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM9Txt.TabIndex = 9
    Me.PannaVerknM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM10Txt
    '
    Me.PannaVerknM10Txt.AcceptsReturn = True
    Me.PannaVerknM10Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM10Txt.Location = New System.Drawing.Point(76, 224)
    Me.PannaVerknM10Txt.MaxLength = 0
    Me.PannaVerknM10Txt.Name = "PannaVerknM10Txt"
    Me.PannaVerknM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM10Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM10Txt.TabIndex = 10
    Me.PannaVerknM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM11Txt
    '
    Me.PannaVerknM11Txt.AcceptsReturn = True
    Me.PannaVerknM11Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM11Txt.Location = New System.Drawing.Point(76, 240)
    Me.PannaVerknM11Txt.MaxLength = 0
    Me.PannaVerknM11Txt.Name = "PannaVerknM11Txt"
    Me.PannaVerknM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM11Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM11Txt.TabIndex = 11
    Me.PannaVerknM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PannaVerknM12Txt
    '
    Me.PannaVerknM12Txt.AcceptsReturn = True
    Me.PannaVerknM12Txt.BackColor = System.Drawing.SystemColors.Window
    Me.PannaVerknM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.PannaVerknM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PannaVerknM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.PannaVerknM12Txt.Location = New System.Drawing.Point(76, 256)
    Me.PannaVerknM12Txt.MaxLength = 0
    Me.PannaVerknM12Txt.Name = "PannaVerknM12Txt"
    Me.PannaVerknM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PannaVerknM12Txt.Size = New System.Drawing.Size(49, 20)
    Me.PannaVerknM12Txt.TabIndex = 12
    Me.PannaVerknM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'VVSumTxt
    '
    Me.VVSumTxt.BackColor = System.Drawing.Color.WhiteSmoke
    Me.VVSumTxt.Cursor = System.Windows.Forms.Cursors.Default
    Me.VVSumTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VVSumTxt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.VVSumTxt.Location = New System.Drawing.Point(159, 280)
    Me.VVSumTxt.Name = "VVSumTxt"
    Me.VVSumTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VVSumTxt.Size = New System.Drawing.Size(57, 17)
    Me.VVSumTxt.TabIndex = 51
    Me.VVSumTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label15
    '
    Me.Label15.BackColor = System.Drawing.SystemColors.Control
    Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label15.Location = New System.Drawing.Point(143, 64)
    Me.Label15.Name = "Label15"
    Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label15.Size = New System.Drawing.Size(89, 17)
    Me.Label15.TabIndex = 48
    Me.Label15.Text = "%"
    Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label14
    '
    Me.Label14.BackColor = System.Drawing.SystemColors.Control
    Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label14.Location = New System.Drawing.Point(143, 48)
    Me.Label14.Name = "Label14"
    Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label14.Size = New System.Drawing.Size(89, 17)
    Me.Label14.TabIndex = 47
    Me.Label14.Text = "% / månad"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label13
    '
    Me.Label13.BackColor = System.Drawing.SystemColors.Control
    Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label13.Location = New System.Drawing.Point(143, 16)
    Me.Label13.Name = "Label13"
    Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label13.Size = New System.Drawing.Size(89, 33)
    Me.Label13.TabIndex = 46
    Me.Label13.Text = "Vatten fördelning"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.SystemColors.Control
    Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label25.Location = New System.Drawing.Point(60, 16)
    Me.Label25.Name = "Label25"
    Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label25.Size = New System.Drawing.Size(89, 17)
    Me.Label25.TabIndex = 44
    Me.Label25.Text = "Värmepanna"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label12
    '
    Me.Label12.BackColor = System.Drawing.SystemColors.Control
    Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label12.Location = New System.Drawing.Point(60, 48)
    Me.Label12.Name = "Label12"
    Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label12.Size = New System.Drawing.Size(89, 17)
    Me.Label12.TabIndex = 43
    Me.Label12.Text = "verkningsgrad"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label20
    '
    Me.Label20.BackColor = System.Drawing.SystemColors.Control
    Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label20.Location = New System.Drawing.Point(60, 64)
    Me.Label20.Name = "Label20"
    Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label20.Size = New System.Drawing.Size(89, 17)
    Me.Label20.TabIndex = 42
    Me.Label20.Text = "%"
    Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'la1
    '
    Me.la1.BackColor = System.Drawing.Color.Silver
    Me.la1.Cursor = System.Windows.Forms.Cursors.Default
    Me.la1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.la1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.la1.Location = New System.Drawing.Point(10, 80)
    Me.la1.Name = "la1"
    Me.la1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.la1.Size = New System.Drawing.Size(67, 17)
    Me.la1.TabIndex = 41
    Me.la1.Text = " Januari"
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(10, 96)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(67, 17)
    Me.Label1.TabIndex = 40
    Me.Label1.Text = " Februari"
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.Silver
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(10, 112)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(67, 17)
    Me.Label2.TabIndex = 39
    Me.Label2.Text = " Mars"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(10, 128)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(67, 17)
    Me.Label3.TabIndex = 38
    Me.Label3.Text = " April"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.Silver
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(10, 144)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(67, 17)
    Me.Label4.TabIndex = 37
    Me.Label4.Text = " Maj"
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(10, 160)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(67, 17)
    Me.Label5.TabIndex = 36
    Me.Label5.Text = " Juni"
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.Silver
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(10, 176)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(67, 17)
    Me.Label6.TabIndex = 35
    Me.Label6.Text = " Juli"
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(10, 192)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label8.Size = New System.Drawing.Size(67, 17)
    Me.Label8.TabIndex = 34
    Me.Label8.Text = " Augusti"
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.Silver
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Location = New System.Drawing.Point(10, 208)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label7.Size = New System.Drawing.Size(67, 17)
    Me.Label7.TabIndex = 33
    Me.Label7.Text = " September"
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.Location = New System.Drawing.Point(10, 224)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label9.Size = New System.Drawing.Size(67, 17)
    Me.Label9.TabIndex = 32
    Me.Label9.Text = " Oktober"
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.Silver
    Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.Location = New System.Drawing.Point(10, 240)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label10.Size = New System.Drawing.Size(67, 17)
    Me.Label10.TabIndex = 31
    Me.Label10.Text = " November"
    '
    'Label11
    '
    Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.Location = New System.Drawing.Point(10, 256)
    Me.Label11.Name = "Label11"
    Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label11.Size = New System.Drawing.Size(67, 17)
    Me.Label11.TabIndex = 30
    Me.Label11.Text = " December"
    '
    'Label17
    '
    Me.Label17.BackColor = System.Drawing.SystemColors.Control
    Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label17.Location = New System.Drawing.Point(394, 22)
    Me.Label17.Name = "Label17"
    Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label17.Size = New System.Drawing.Size(25, 17)
    Me.Label17.TabIndex = 50
    Me.Label17.Text = "%"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label16
    '
    Me.Label16.BackColor = System.Drawing.SystemColors.Control
    Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.Location = New System.Drawing.Point(271, 22)
    Me.Label16.Name = "Label16"
    Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label16.Size = New System.Drawing.Size(81, 17)
    Me.Label16.TabIndex = 49
    Me.Label16.Text = "VVC-förluster"
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'OljeVerkPeriodLbl
    '
    Me.OljeVerkPeriodLbl.BackColor = System.Drawing.SystemColors.Control
    Me.OljeVerkPeriodLbl.Cursor = System.Windows.Forms.Cursors.Default
    Me.OljeVerkPeriodLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OljeVerkPeriodLbl.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OljeVerkPeriodLbl.Location = New System.Drawing.Point(16, 16)
    Me.OljeVerkPeriodLbl.Name = "OljeVerkPeriodLbl"
    Me.OljeVerkPeriodLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OljeVerkPeriodLbl.Size = New System.Drawing.Size(145, 33)
    Me.OljeVerkPeriodLbl.TabIndex = 45
    Me.OljeVerkPeriodLbl.Text = "Pannans verkningsgrad under mätperioden:"
    '
    'Command2
    '
    Me.Command2.BackColor = System.Drawing.SystemColors.Control
    Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command2.Location = New System.Drawing.Point(440, 288)
    Me.Command2.Name = "Command2"
    Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command2.Size = New System.Drawing.Size(57, 25)
    Me.Command2.TabIndex = 26
    Me.Command2.Text = "Utskrift"
    Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.Command2.UseVisualStyleBackColor = False
    '
    'Command1
    '
    Me.Command1.BackColor = System.Drawing.SystemColors.Control
    Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command1.Location = New System.Drawing.Point(440, 320)
    Me.Command1.Name = "Command1"
    Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command1.Size = New System.Drawing.Size(57, 25)
    Me.Command1.TabIndex = 25
    Me.Command1.Text = "Återgå"
    Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.Command1.UseVisualStyleBackColor = False
    '
    'Panna
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(503, 397)
    Me.Controls.Add(Me.Frame1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(4, 23)
    Me.Name = "Panna"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text = "Inställningar"
    Me.Frame1.ResumeLayout(False)
    Me.Frame8.ResumeLayout(False)
    Me.Frame8.PerformLayout()
    Me.Frame4.ResumeLayout(False)
    Me.Frame4.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
#End Region 
End Class
