Partial Class Varmepump
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Varmepump))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.knpVisaVPTabell = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.KomptypScOpt = New System.Windows.Forms.RadioButton
		Me.KomptypHeOpt = New System.Windows.Forms.RadioButton
		Me.KomptypSeOpt = New System.Windows.Forms.RadioButton
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.COPVVTxt = New System.Windows.Forms.TextBox
		Me.EVVTxt = New System.Windows.Forms.TextBox
		Me.Q2VVTxt = New System.Windows.Forms.TextBox
		Me.Q1VVTxt = New System.Windows.Forms.TextBox
		Me.COPM12Txt = New System.Windows.Forms.TextBox
		Me.COPM11Txt = New System.Windows.Forms.TextBox
		Me.COPM10Txt = New System.Windows.Forms.TextBox
		Me.COPM9Txt = New System.Windows.Forms.TextBox
		Me.COPM8Txt = New System.Windows.Forms.TextBox
		Me.COPM7Txt = New System.Windows.Forms.TextBox
		Me.COPM6Txt = New System.Windows.Forms.TextBox
		Me.COPM5Txt = New System.Windows.Forms.TextBox
		Me.COPM4Txt = New System.Windows.Forms.TextBox
		Me.COPM3Txt = New System.Windows.Forms.TextBox
		Me.COPM2Txt = New System.Windows.Forms.TextBox
		Me.TidReduM12Txt = New System.Windows.Forms.TextBox
		Me.TidReduM11Txt = New System.Windows.Forms.TextBox
		Me.TidReduM10Txt = New System.Windows.Forms.TextBox
		Me.TidReduM9Txt = New System.Windows.Forms.TextBox
		Me.TidReduM8Txt = New System.Windows.Forms.TextBox
		Me.TidReduM7Txt = New System.Windows.Forms.TextBox
		Me.TidReduM6Txt = New System.Windows.Forms.TextBox
		Me.TidReduM5Txt = New System.Windows.Forms.TextBox
		Me.TidReduM4Txt = New System.Windows.Forms.TextBox
		Me.TidReduM3Txt = New System.Windows.Forms.TextBox
		Me.TidReduM2Txt = New System.Windows.Forms.TextBox
		Me.EM12Txt = New System.Windows.Forms.TextBox
		Me.EM11Txt = New System.Windows.Forms.TextBox
		Me.EM10Txt = New System.Windows.Forms.TextBox
		Me.EM9Txt = New System.Windows.Forms.TextBox
		Me.EM8Txt = New System.Windows.Forms.TextBox
		Me.EM7Txt = New System.Windows.Forms.TextBox
		Me.EM6Txt = New System.Windows.Forms.TextBox
		Me.EM5Txt = New System.Windows.Forms.TextBox
		Me.EM4Txt = New System.Windows.Forms.TextBox
		Me.EM3Txt = New System.Windows.Forms.TextBox
		Me.EM2Txt = New System.Windows.Forms.TextBox
		Me.Q2M12Txt = New System.Windows.Forms.TextBox
		Me.Q2M11Txt = New System.Windows.Forms.TextBox
		Me.Q2M10Txt = New System.Windows.Forms.TextBox
		Me.Q2M9Txt = New System.Windows.Forms.TextBox
		Me.Q2M8Txt = New System.Windows.Forms.TextBox
		Me.Q2M7Txt = New System.Windows.Forms.TextBox
		Me.Q2M6Txt = New System.Windows.Forms.TextBox
		Me.Q2M5Txt = New System.Windows.Forms.TextBox
		Me.Q2M4Txt = New System.Windows.Forms.TextBox
		Me.Q2M3Txt = New System.Windows.Forms.TextBox
		Me.Q2M2Txt = New System.Windows.Forms.TextBox
		Me.Q1M12Txt = New System.Windows.Forms.TextBox
		Me.Q1M11Txt = New System.Windows.Forms.TextBox
		Me.Q1M10Txt = New System.Windows.Forms.TextBox
		Me.Q1M9Txt = New System.Windows.Forms.TextBox
		Me.Q1M8Txt = New System.Windows.Forms.TextBox
		Me.Q1M7Txt = New System.Windows.Forms.TextBox
		Me.Q1M6Txt = New System.Windows.Forms.TextBox
		Me.Q1M5Txt = New System.Windows.Forms.TextBox
		Me.Q1M4Txt = New System.Windows.Forms.TextBox
		Me.Q1M3Txt = New System.Windows.Forms.TextBox
		Me.Q1M2Txt = New System.Windows.Forms.TextBox
		Me.Q1M1Txt = New System.Windows.Forms.TextBox
		Me.TidReduM1Txt = New System.Windows.Forms.TextBox
		Me.COPM1Txt = New System.Windows.Forms.TextBox
		Me.BerOpt = New System.Windows.Forms.RadioButton
		Me.EgnaOpt = New System.Windows.Forms.RadioButton
		Me.Q2M1Txt = New System.Windows.Forms.TextBox
		Me.EM1Txt = New System.Windows.Forms.TextBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.VisaDriftpunktLabel = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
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
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.KB5Opt = New System.Windows.Forms.RadioButton
		Me.KB2Opt = New System.Windows.Forms.RadioButton
		Me.KB1Opt = New System.Windows.Forms.RadioButton
		Me.KB3Opt = New System.Windows.Forms.RadioButton
		Me.KB4Opt = New System.Windows.Forms.RadioButton
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.VPParallellOpt = New System.Windows.Forms.RadioButton
		Me.VPEfterOpt = New System.Windows.Forms.RadioButton
		Me.VPForeOpt = New System.Windows.Forms.RadioButton
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.FramlFastTxt = New System.Windows.Forms.TextBox
		Me.TestOpt = New System.Windows.Forms.RadioButton
		Me.R8060Opt = New System.Windows.Forms.RadioButton
		Me.R7045Opt = New System.Windows.Forms.RadioButton
		Me.R6040Opt = New System.Windows.Forms.RadioButton
		Me.R5545Opt = New System.Windows.Forms.RadioButton
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.R410AOpt = New System.Windows.Forms.RadioButton
		Me.R22Opt = New System.Windows.Forms.RadioButton
		Me.R404Opt = New System.Windows.Forms.RadioButton
		Me.R134Opt = New System.Windows.Forms.RadioButton
		Me.R407Opt = New System.Windows.Forms.RadioButton
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.knpVisaVPTabell)
		Me.Frame1.Controls.Add(Me.Frame2)
		Me.Frame1.Controls.Add(Me.Frame8)
		Me.Frame1.Controls.Add(Me.Frame7)
		Me.Frame1.Controls.Add(Me.Frame5)
		Me.Frame1.Controls.Add(Me.Frame4)
		Me.Frame1.Controls.Add(Me.Frame3)
		Me.Frame1.Controls.Add(Me.Command1)
		Me.Frame1.Controls.Add(Me.Command2)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(702, 385)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		'
		'knpVisaVPTabell
		'
		Me.knpVisaVPTabell.BackColor = System.Drawing.SystemColors.Control
		Me.knpVisaVPTabell.Cursor = System.Windows.Forms.Cursors.Default
		Me.knpVisaVPTabell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.knpVisaVPTabell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.knpVisaVPTabell.Location = New System.Drawing.Point(555, 288)
		Me.knpVisaVPTabell.Name = "knpVisaVPTabell"
		Me.knpVisaVPTabell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.knpVisaVPTabell.Size = New System.Drawing.Size(81, 25)
		Me.knpVisaVPTabell.TabIndex = 87
		Me.knpVisaVPTabell.Text = "Visa Tabell"
		Me.knpVisaVPTabell.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.knpVisaVPTabell.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.KomptypScOpt)
		Me.Frame2.Controls.Add(Me.KomptypHeOpt)
		Me.Frame2.Controls.Add(Me.KomptypSeOpt)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(400, 128)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(130, 89)
		Me.Frame2.TabIndex = 121
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Kompressortyp"
		'
		'KomptypScOpt
		'
		Me.KomptypScOpt.BackColor = System.Drawing.SystemColors.Control
		Me.KomptypScOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KomptypScOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KomptypScOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KomptypScOpt.Location = New System.Drawing.Point(8, 16)
		Me.KomptypScOpt.Name = "KomptypScOpt"
		Me.KomptypScOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KomptypScOpt.Size = New System.Drawing.Size(57, 17)
		Me.KomptypScOpt.TabIndex = 7
		Me.KomptypScOpt.TabStop = True
		Me.KomptypScOpt.Text = "Scroll"
		Me.KomptypScOpt.UseVisualStyleBackColor = False
		'
		'KomptypHeOpt
		'
		Me.KomptypHeOpt.BackColor = System.Drawing.SystemColors.Control
		Me.KomptypHeOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KomptypHeOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KomptypHeOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KomptypHeOpt.Location = New System.Drawing.Point(8, 32)
		Me.KomptypHeOpt.Name = "KomptypHeOpt"
		Me.KomptypHeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KomptypHeOpt.Size = New System.Drawing.Size(73, 17)
		Me.KomptypHeOpt.TabIndex = 8
		Me.KomptypHeOpt.TabStop = True
		Me.KomptypHeOpt.Text = "Hermetisk"
		Me.KomptypHeOpt.UseVisualStyleBackColor = False
		'
		'KomptypSeOpt
		'
		Me.KomptypSeOpt.BackColor = System.Drawing.SystemColors.Control
		Me.KomptypSeOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KomptypSeOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KomptypSeOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KomptypSeOpt.Location = New System.Drawing.Point(8, 48)
		Me.KomptypSeOpt.Name = "KomptypSeOpt"
		Me.KomptypSeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KomptypSeOpt.Size = New System.Drawing.Size(99, 17)
		Me.KomptypSeOpt.TabIndex = 9
		Me.KomptypSeOpt.TabStop = True
		Me.KomptypSeOpt.Text = "Semihermetisk"
		Me.KomptypSeOpt.UseVisualStyleBackColor = False
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.COPVVTxt)
		Me.Frame8.Controls.Add(Me.EVVTxt)
		Me.Frame8.Controls.Add(Me.Q2VVTxt)
		Me.Frame8.Controls.Add(Me.Q1VVTxt)
		Me.Frame8.Controls.Add(Me.COPM12Txt)
		Me.Frame8.Controls.Add(Me.COPM11Txt)
		Me.Frame8.Controls.Add(Me.COPM10Txt)
		Me.Frame8.Controls.Add(Me.COPM9Txt)
		Me.Frame8.Controls.Add(Me.COPM8Txt)
		Me.Frame8.Controls.Add(Me.COPM7Txt)
		Me.Frame8.Controls.Add(Me.COPM6Txt)
		Me.Frame8.Controls.Add(Me.COPM5Txt)
		Me.Frame8.Controls.Add(Me.COPM4Txt)
		Me.Frame8.Controls.Add(Me.COPM3Txt)
		Me.Frame8.Controls.Add(Me.COPM2Txt)
		Me.Frame8.Controls.Add(Me.TidReduM12Txt)
		Me.Frame8.Controls.Add(Me.TidReduM11Txt)
		Me.Frame8.Controls.Add(Me.TidReduM10Txt)
		Me.Frame8.Controls.Add(Me.TidReduM9Txt)
		Me.Frame8.Controls.Add(Me.TidReduM8Txt)
		Me.Frame8.Controls.Add(Me.TidReduM7Txt)
		Me.Frame8.Controls.Add(Me.TidReduM6Txt)
		Me.Frame8.Controls.Add(Me.TidReduM5Txt)
		Me.Frame8.Controls.Add(Me.TidReduM4Txt)
		Me.Frame8.Controls.Add(Me.TidReduM3Txt)
		Me.Frame8.Controls.Add(Me.TidReduM2Txt)
		Me.Frame8.Controls.Add(Me.EM12Txt)
		Me.Frame8.Controls.Add(Me.EM11Txt)
		Me.Frame8.Controls.Add(Me.EM10Txt)
		Me.Frame8.Controls.Add(Me.EM9Txt)
		Me.Frame8.Controls.Add(Me.EM8Txt)
		Me.Frame8.Controls.Add(Me.EM7Txt)
		Me.Frame8.Controls.Add(Me.EM6Txt)
		Me.Frame8.Controls.Add(Me.EM5Txt)
		Me.Frame8.Controls.Add(Me.EM4Txt)
		Me.Frame8.Controls.Add(Me.EM3Txt)
		Me.Frame8.Controls.Add(Me.EM2Txt)
		Me.Frame8.Controls.Add(Me.Q2M12Txt)
		Me.Frame8.Controls.Add(Me.Q2M11Txt)
		Me.Frame8.Controls.Add(Me.Q2M10Txt)
		Me.Frame8.Controls.Add(Me.Q2M9Txt)
		Me.Frame8.Controls.Add(Me.Q2M8Txt)
		Me.Frame8.Controls.Add(Me.Q2M7Txt)
		Me.Frame8.Controls.Add(Me.Q2M6Txt)
		Me.Frame8.Controls.Add(Me.Q2M5Txt)
		Me.Frame8.Controls.Add(Me.Q2M4Txt)
		Me.Frame8.Controls.Add(Me.Q2M3Txt)
		Me.Frame8.Controls.Add(Me.Q2M2Txt)
		Me.Frame8.Controls.Add(Me.Q1M12Txt)
		Me.Frame8.Controls.Add(Me.Q1M11Txt)
		Me.Frame8.Controls.Add(Me.Q1M10Txt)
		Me.Frame8.Controls.Add(Me.Q1M9Txt)
		Me.Frame8.Controls.Add(Me.Q1M8Txt)
		Me.Frame8.Controls.Add(Me.Q1M7Txt)
		Me.Frame8.Controls.Add(Me.Q1M6Txt)
		Me.Frame8.Controls.Add(Me.Q1M5Txt)
		Me.Frame8.Controls.Add(Me.Q1M4Txt)
		Me.Frame8.Controls.Add(Me.Q1M3Txt)
		Me.Frame8.Controls.Add(Me.Q1M2Txt)
		Me.Frame8.Controls.Add(Me.Q1M1Txt)
		Me.Frame8.Controls.Add(Me.TidReduM1Txt)
		Me.Frame8.Controls.Add(Me.COPM1Txt)
		Me.Frame8.Controls.Add(Me.BerOpt)
		Me.Frame8.Controls.Add(Me.EgnaOpt)
		Me.Frame8.Controls.Add(Me.Q2M1Txt)
		Me.Frame8.Controls.Add(Me.EM1Txt)
		Me.Frame8.Controls.Add(Me.Label15)
		Me.Frame8.Controls.Add(Me.Label24)
		Me.Frame8.Controls.Add(Me.VisaDriftpunktLabel)
		Me.Frame8.Controls.Add(Me.Label18)
		Me.Frame8.Controls.Add(Me.Label17)
		Me.Frame8.Controls.Add(Me.Label14)
		Me.Frame8.Controls.Add(Me.Label22)
		Me.Frame8.Controls.Add(Me.Label13)
		Me.Frame8.Controls.Add(Me.Label20)
		Me.Frame8.Controls.Add(Me.Label21)
		Me.Frame8.Controls.Add(Me.Label19)
		Me.Frame8.Controls.Add(Me.Label31)
		Me.Frame8.Controls.Add(Me.Label12)
		Me.Frame8.Controls.Add(Me.Label30)
		Me.Frame8.Controls.Add(Me.Label28)
		Me.Frame8.Controls.Add(Me.Label29)
		Me.Frame8.Controls.Add(Me.la1)
		Me.Frame8.Controls.Add(Me.Label1)
		Me.Frame8.Controls.Add(Me.Label2)
		Me.Frame8.Controls.Add(Me.Label3)
		Me.Frame8.Controls.Add(Me.Label4)
		Me.Frame8.Controls.Add(Me.Label5)
		Me.Frame8.Controls.Add(Me.Label6)
		Me.Frame8.Controls.Add(Me.Label8)
		Me.Frame8.Controls.Add(Me.Label7)
		Me.Frame8.Controls.Add(Me.Label9)
		Me.Frame8.Controls.Add(Me.Label10)
		Me.Frame8.Controls.Add(Me.Label11)
		Me.Frame8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(6, 8)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(388, 369)
		Me.Frame8.TabIndex = 95
		Me.Frame8.TabStop = False
		'
		'COPVVTxt
		'
		Me.COPVVTxt.AcceptsReturn = True
		Me.COPVVTxt.BackColor = System.Drawing.SystemColors.Window
		Me.COPVVTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPVVTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPVVTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPVVTxt.Location = New System.Drawing.Point(257, 144)
		Me.COPVVTxt.MaxLength = 0
		Me.COPVVTxt.Name = "COPVVTxt"
		Me.COPVVTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPVVTxt.Size = New System.Drawing.Size(49, 20)
		Me.COPVVTxt.TabIndex = 62
		Me.COPVVTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EVVTxt
		'
		Me.EVVTxt.AcceptsReturn = True
		Me.EVVTxt.BackColor = System.Drawing.SystemColors.Window
		Me.EVVTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EVVTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EVVTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EVVTxt.Location = New System.Drawing.Point(209, 144)
		Me.EVVTxt.MaxLength = 0
		Me.EVVTxt.Name = "EVVTxt"
		Me.EVVTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EVVTxt.Size = New System.Drawing.Size(49, 20)
		Me.EVVTxt.TabIndex = 49
		Me.EVVTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2VVTxt
		'
		Me.Q2VVTxt.AcceptsReturn = True
		Me.Q2VVTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2VVTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2VVTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2VVTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2VVTxt.Location = New System.Drawing.Point(153, 144)
		Me.Q2VVTxt.MaxLength = 0
		Me.Q2VVTxt.Name = "Q2VVTxt"
		Me.Q2VVTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2VVTxt.Size = New System.Drawing.Size(57, 20)
		Me.Q2VVTxt.TabIndex = 36
		Me.Q2VVTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1VVTxt
		'
		Me.Q1VVTxt.AcceptsReturn = True
		Me.Q1VVTxt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1VVTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1VVTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1VVTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1VVTxt.Location = New System.Drawing.Point(81, 144)
		Me.Q1VVTxt.MaxLength = 0
		Me.Q1VVTxt.Name = "Q1VVTxt"
		Me.Q1VVTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1VVTxt.Size = New System.Drawing.Size(73, 20)
		Me.Q1VVTxt.TabIndex = 23
		Me.Q1VVTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM12Txt
		'
		Me.COPM12Txt.AcceptsReturn = True
		Me.COPM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM12Txt.Location = New System.Drawing.Point(257, 344)
		Me.COPM12Txt.MaxLength = 0
		Me.COPM12Txt.Name = "COPM12Txt"
		Me.COPM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM12Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM12Txt.TabIndex = 74
		Me.COPM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM11Txt
		'
		Me.COPM11Txt.AcceptsReturn = True
		Me.COPM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM11Txt.Location = New System.Drawing.Point(257, 328)
		Me.COPM11Txt.MaxLength = 0
		Me.COPM11Txt.Name = "COPM11Txt"
		Me.COPM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM11Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM11Txt.TabIndex = 73
		Me.COPM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM10Txt
		'
		Me.COPM10Txt.AcceptsReturn = True
		Me.COPM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM10Txt.Location = New System.Drawing.Point(257, 312)
		Me.COPM10Txt.MaxLength = 0
		Me.COPM10Txt.Name = "COPM10Txt"
		Me.COPM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM10Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM10Txt.TabIndex = 72
		Me.COPM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM9Txt
		'
		Me.COPM9Txt.AcceptsReturn = True
		Me.COPM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM9Txt.Location = New System.Drawing.Point(257, 296)
		Me.COPM9Txt.MaxLength = 0
		Me.COPM9Txt.Name = "COPM9Txt"
		Me.COPM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM9Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM9Txt.TabIndex = 71
		Me.COPM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM8Txt
		'
		Me.COPM8Txt.AcceptsReturn = True
		Me.COPM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM8Txt.Location = New System.Drawing.Point(257, 280)
		Me.COPM8Txt.MaxLength = 0
		Me.COPM8Txt.Name = "COPM8Txt"
		Me.COPM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM8Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM8Txt.TabIndex = 70
		Me.COPM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM7Txt
		'
		Me.COPM7Txt.AcceptsReturn = True
		Me.COPM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM7Txt.Location = New System.Drawing.Point(257, 264)
		Me.COPM7Txt.MaxLength = 0
		Me.COPM7Txt.Name = "COPM7Txt"
		Me.COPM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM7Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM7Txt.TabIndex = 69
		Me.COPM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM6Txt
		'
		Me.COPM6Txt.AcceptsReturn = True
		Me.COPM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM6Txt.Location = New System.Drawing.Point(257, 248)
		Me.COPM6Txt.MaxLength = 0
		Me.COPM6Txt.Name = "COPM6Txt"
		Me.COPM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM6Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM6Txt.TabIndex = 68
		Me.COPM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM5Txt
		'
		Me.COPM5Txt.AcceptsReturn = True
		Me.COPM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM5Txt.Location = New System.Drawing.Point(257, 232)
		Me.COPM5Txt.MaxLength = 0
		Me.COPM5Txt.Name = "COPM5Txt"
		Me.COPM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM5Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM5Txt.TabIndex = 67
		Me.COPM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM4Txt
		'
		Me.COPM4Txt.AcceptsReturn = True
		Me.COPM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM4Txt.Location = New System.Drawing.Point(257, 216)
		Me.COPM4Txt.MaxLength = 0
		Me.COPM4Txt.Name = "COPM4Txt"
		Me.COPM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM4Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM4Txt.TabIndex = 66
		Me.COPM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM3Txt
		'
		Me.COPM3Txt.AcceptsReturn = True
		Me.COPM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM3Txt.Location = New System.Drawing.Point(257, 200)
		Me.COPM3Txt.MaxLength = 0
		Me.COPM3Txt.Name = "COPM3Txt"
		Me.COPM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM3Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM3Txt.TabIndex = 65
		Me.COPM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM2Txt
		'
		Me.COPM2Txt.AcceptsReturn = True
		Me.COPM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM2Txt.Location = New System.Drawing.Point(257, 184)
		Me.COPM2Txt.MaxLength = 0
		Me.COPM2Txt.Name = "COPM2Txt"
		Me.COPM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM2Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM2Txt.TabIndex = 64
		Me.COPM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM12Txt
		'
		Me.TidReduM12Txt.AcceptsReturn = True
		Me.TidReduM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM12Txt.Location = New System.Drawing.Point(305, 344)
		Me.TidReduM12Txt.MaxLength = 0
		Me.TidReduM12Txt.Name = "TidReduM12Txt"
		Me.TidReduM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM12Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM12Txt.TabIndex = 86
		Me.TidReduM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM11Txt
		'
		Me.TidReduM11Txt.AcceptsReturn = True
		Me.TidReduM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM11Txt.Location = New System.Drawing.Point(305, 328)
		Me.TidReduM11Txt.MaxLength = 0
		Me.TidReduM11Txt.Name = "TidReduM11Txt"
		Me.TidReduM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM11Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM11Txt.TabIndex = 85
		Me.TidReduM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM10Txt
		'
		Me.TidReduM10Txt.AcceptsReturn = True
		Me.TidReduM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM10Txt.Location = New System.Drawing.Point(305, 312)
		Me.TidReduM10Txt.MaxLength = 0
		Me.TidReduM10Txt.Name = "TidReduM10Txt"
		Me.TidReduM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM10Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM10Txt.TabIndex = 84
		Me.TidReduM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM9Txt
		'
		Me.TidReduM9Txt.AcceptsReturn = True
		Me.TidReduM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM9Txt.Location = New System.Drawing.Point(305, 296)
		Me.TidReduM9Txt.MaxLength = 0
		Me.TidReduM9Txt.Name = "TidReduM9Txt"
		Me.TidReduM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM9Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM9Txt.TabIndex = 83
		Me.TidReduM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM8Txt
		'
		Me.TidReduM8Txt.AcceptsReturn = True
		Me.TidReduM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM8Txt.Location = New System.Drawing.Point(305, 280)
		Me.TidReduM8Txt.MaxLength = 0
		Me.TidReduM8Txt.Name = "TidReduM8Txt"
		Me.TidReduM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM8Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM8Txt.TabIndex = 82
		Me.TidReduM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM7Txt
		'
		Me.TidReduM7Txt.AcceptsReturn = True
		Me.TidReduM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM7Txt.Location = New System.Drawing.Point(305, 264)
		Me.TidReduM7Txt.MaxLength = 0
		Me.TidReduM7Txt.Name = "TidReduM7Txt"
		Me.TidReduM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM7Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM7Txt.TabIndex = 81
		Me.TidReduM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM6Txt
		'
		Me.TidReduM6Txt.AcceptsReturn = True
		Me.TidReduM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM6Txt.Location = New System.Drawing.Point(305, 248)
		Me.TidReduM6Txt.MaxLength = 0
		Me.TidReduM6Txt.Name = "TidReduM6Txt"
		Me.TidReduM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM6Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM6Txt.TabIndex = 80
		Me.TidReduM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM5Txt
		'
		Me.TidReduM5Txt.AcceptsReturn = True
		Me.TidReduM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM5Txt.Location = New System.Drawing.Point(305, 232)
		Me.TidReduM5Txt.MaxLength = 0
		Me.TidReduM5Txt.Name = "TidReduM5Txt"
		Me.TidReduM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM5Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM5Txt.TabIndex = 79
		Me.TidReduM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM4Txt
		'
		Me.TidReduM4Txt.AcceptsReturn = True
		Me.TidReduM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM4Txt.Location = New System.Drawing.Point(305, 216)
		Me.TidReduM4Txt.MaxLength = 0
		Me.TidReduM4Txt.Name = "TidReduM4Txt"
		Me.TidReduM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM4Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM4Txt.TabIndex = 78
		Me.TidReduM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM3Txt
		'
		Me.TidReduM3Txt.AcceptsReturn = True
		Me.TidReduM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM3Txt.Location = New System.Drawing.Point(305, 200)
		Me.TidReduM3Txt.MaxLength = 0
		Me.TidReduM3Txt.Name = "TidReduM3Txt"
		Me.TidReduM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM3Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM3Txt.TabIndex = 77
		Me.TidReduM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM2Txt
		'
		Me.TidReduM2Txt.AcceptsReturn = True
		Me.TidReduM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM2Txt.Location = New System.Drawing.Point(305, 184)
		Me.TidReduM2Txt.MaxLength = 0
		Me.TidReduM2Txt.Name = "TidReduM2Txt"
		Me.TidReduM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM2Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM2Txt.TabIndex = 76
		Me.TidReduM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM12Txt
		'
		Me.EM12Txt.AcceptsReturn = True
		Me.EM12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM12Txt.Location = New System.Drawing.Point(209, 344)
		Me.EM12Txt.MaxLength = 0
		Me.EM12Txt.Name = "EM12Txt"
		Me.EM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM12Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM12Txt.TabIndex = 61
		Me.EM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM11Txt
		'
		Me.EM11Txt.AcceptsReturn = True
		Me.EM11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM11Txt.Location = New System.Drawing.Point(209, 328)
		Me.EM11Txt.MaxLength = 0
		Me.EM11Txt.Name = "EM11Txt"
		Me.EM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM11Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM11Txt.TabIndex = 60
		Me.EM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM10Txt
		'
		Me.EM10Txt.AcceptsReturn = True
		Me.EM10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM10Txt.Location = New System.Drawing.Point(209, 312)
		Me.EM10Txt.MaxLength = 0
		Me.EM10Txt.Name = "EM10Txt"
		Me.EM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM10Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM10Txt.TabIndex = 59
		Me.EM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM9Txt
		'
		Me.EM9Txt.AcceptsReturn = True
		Me.EM9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM9Txt.Location = New System.Drawing.Point(209, 296)
		Me.EM9Txt.MaxLength = 0
		Me.EM9Txt.Name = "EM9Txt"
		Me.EM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM9Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM9Txt.TabIndex = 58
		Me.EM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM8Txt
		'
		Me.EM8Txt.AcceptsReturn = True
		Me.EM8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM8Txt.Location = New System.Drawing.Point(209, 280)
		Me.EM8Txt.MaxLength = 0
		Me.EM8Txt.Name = "EM8Txt"
		Me.EM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM8Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM8Txt.TabIndex = 57
		Me.EM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM7Txt
		'
		Me.EM7Txt.AcceptsReturn = True
		Me.EM7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM7Txt.Location = New System.Drawing.Point(209, 264)
		Me.EM7Txt.MaxLength = 0
		Me.EM7Txt.Name = "EM7Txt"
		Me.EM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM7Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM7Txt.TabIndex = 56
		Me.EM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM6Txt
		'
		Me.EM6Txt.AcceptsReturn = True
		Me.EM6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM6Txt.Location = New System.Drawing.Point(209, 248)
		Me.EM6Txt.MaxLength = 0
		Me.EM6Txt.Name = "EM6Txt"
		Me.EM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM6Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM6Txt.TabIndex = 55
		Me.EM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM5Txt
		'
		Me.EM5Txt.AcceptsReturn = True
		Me.EM5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM5Txt.Location = New System.Drawing.Point(209, 232)
		Me.EM5Txt.MaxLength = 0
		Me.EM5Txt.Name = "EM5Txt"
		Me.EM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM5Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM5Txt.TabIndex = 54
		Me.EM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM4Txt
		'
		Me.EM4Txt.AcceptsReturn = True
		Me.EM4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM4Txt.Location = New System.Drawing.Point(209, 216)
		Me.EM4Txt.MaxLength = 0
		Me.EM4Txt.Name = "EM4Txt"
		Me.EM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM4Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM4Txt.TabIndex = 53
		Me.EM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM3Txt
		'
		Me.EM3Txt.AcceptsReturn = True
		Me.EM3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM3Txt.Location = New System.Drawing.Point(209, 200)
		Me.EM3Txt.MaxLength = 0
		Me.EM3Txt.Name = "EM3Txt"
		Me.EM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM3Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM3Txt.TabIndex = 52
		Me.EM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM2Txt
		'
		Me.EM2Txt.AcceptsReturn = True
		Me.EM2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM2Txt.Location = New System.Drawing.Point(209, 184)
		Me.EM2Txt.MaxLength = 0
		Me.EM2Txt.Name = "EM2Txt"
		Me.EM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM2Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM2Txt.TabIndex = 51
		Me.EM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M12Txt
		'
		Me.Q2M12Txt.AcceptsReturn = True
		Me.Q2M12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M12Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M12Txt.Location = New System.Drawing.Point(153, 344)
		Me.Q2M12Txt.MaxLength = 0
		Me.Q2M12Txt.Name = "Q2M12Txt"
		Me.Q2M12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M12Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M12Txt.TabIndex = 48
		Me.Q2M12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M11Txt
		'
		Me.Q2M11Txt.AcceptsReturn = True
		Me.Q2M11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M11Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M11Txt.Location = New System.Drawing.Point(153, 328)
		Me.Q2M11Txt.MaxLength = 0
		Me.Q2M11Txt.Name = "Q2M11Txt"
		Me.Q2M11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M11Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M11Txt.TabIndex = 47
		Me.Q2M11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M10Txt
		'
		Me.Q2M10Txt.AcceptsReturn = True
		Me.Q2M10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M10Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M10Txt.Location = New System.Drawing.Point(153, 312)
		Me.Q2M10Txt.MaxLength = 0
		Me.Q2M10Txt.Name = "Q2M10Txt"
		Me.Q2M10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M10Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M10Txt.TabIndex = 46
		Me.Q2M10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M9Txt
		'
		Me.Q2M9Txt.AcceptsReturn = True
		Me.Q2M9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M9Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M9Txt.Location = New System.Drawing.Point(153, 296)
		Me.Q2M9Txt.MaxLength = 0
		Me.Q2M9Txt.Name = "Q2M9Txt"
		Me.Q2M9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M9Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M9Txt.TabIndex = 45
		Me.Q2M9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M8Txt
		'
		Me.Q2M8Txt.AcceptsReturn = True
		Me.Q2M8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M8Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M8Txt.Location = New System.Drawing.Point(153, 280)
		Me.Q2M8Txt.MaxLength = 0
		Me.Q2M8Txt.Name = "Q2M8Txt"
		Me.Q2M8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M8Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M8Txt.TabIndex = 44
		Me.Q2M8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M7Txt
		'
		Me.Q2M7Txt.AcceptsReturn = True
		Me.Q2M7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M7Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M7Txt.Location = New System.Drawing.Point(153, 264)
		Me.Q2M7Txt.MaxLength = 0
		Me.Q2M7Txt.Name = "Q2M7Txt"
		Me.Q2M7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M7Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M7Txt.TabIndex = 43
		Me.Q2M7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M6Txt
		'
		Me.Q2M6Txt.AcceptsReturn = True
		Me.Q2M6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M6Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M6Txt.Location = New System.Drawing.Point(153, 248)
		Me.Q2M6Txt.MaxLength = 0
		Me.Q2M6Txt.Name = "Q2M6Txt"
		Me.Q2M6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M6Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M6Txt.TabIndex = 42
		Me.Q2M6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M5Txt
		'
		Me.Q2M5Txt.AcceptsReturn = True
		Me.Q2M5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M5Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M5Txt.Location = New System.Drawing.Point(153, 232)
		Me.Q2M5Txt.MaxLength = 0
		Me.Q2M5Txt.Name = "Q2M5Txt"
		Me.Q2M5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M5Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M5Txt.TabIndex = 41
		Me.Q2M5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M4Txt
		'
		Me.Q2M4Txt.AcceptsReturn = True
		Me.Q2M4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M4Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M4Txt.Location = New System.Drawing.Point(153, 216)
		Me.Q2M4Txt.MaxLength = 0
		Me.Q2M4Txt.Name = "Q2M4Txt"
		Me.Q2M4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M4Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M4Txt.TabIndex = 40
		Me.Q2M4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M3Txt
		'
		Me.Q2M3Txt.AcceptsReturn = True
		Me.Q2M3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M3Txt.Location = New System.Drawing.Point(153, 200)
		Me.Q2M3Txt.MaxLength = 0
		Me.Q2M3Txt.Name = "Q2M3Txt"
		Me.Q2M3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M3Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M3Txt.TabIndex = 39
		Me.Q2M3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q2M2Txt
		'
		Me.Q2M2Txt.AcceptsReturn = True
		Me.Q2M2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M2Txt.Location = New System.Drawing.Point(153, 184)
		Me.Q2M2Txt.MaxLength = 0
		Me.Q2M2Txt.Name = "Q2M2Txt"
		Me.Q2M2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M2Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M2Txt.TabIndex = 38
		Me.Q2M2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M12Txt
		'
		Me.Q1M12Txt.AcceptsReturn = True
		Me.Q1M12Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M12Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M12Txt.Location = New System.Drawing.Point(81, 344)
		Me.Q1M12Txt.MaxLength = 0
		Me.Q1M12Txt.Name = "Q1M12Txt"
		Me.Q1M12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M12Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M12Txt.TabIndex = 35
		Me.Q1M12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M11Txt
		'
		Me.Q1M11Txt.AcceptsReturn = True
		Me.Q1M11Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M11Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M11Txt.Location = New System.Drawing.Point(81, 328)
		Me.Q1M11Txt.MaxLength = 0
		Me.Q1M11Txt.Name = "Q1M11Txt"
		Me.Q1M11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M11Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M11Txt.TabIndex = 34
		Me.Q1M11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M10Txt
		'
		Me.Q1M10Txt.AcceptsReturn = True
		Me.Q1M10Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M10Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M10Txt.Location = New System.Drawing.Point(81, 312)
		Me.Q1M10Txt.MaxLength = 0
		Me.Q1M10Txt.Name = "Q1M10Txt"
		Me.Q1M10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M10Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M10Txt.TabIndex = 33
		Me.Q1M10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M9Txt
		'
		Me.Q1M9Txt.AcceptsReturn = True
		Me.Q1M9Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M9Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M9Txt.Location = New System.Drawing.Point(81, 296)
		Me.Q1M9Txt.MaxLength = 0
		Me.Q1M9Txt.Name = "Q1M9Txt"
		Me.Q1M9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M9Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M9Txt.TabIndex = 32
		Me.Q1M9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M8Txt
		'
		Me.Q1M8Txt.AcceptsReturn = True
		Me.Q1M8Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M8Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M8Txt.Location = New System.Drawing.Point(81, 280)
		Me.Q1M8Txt.MaxLength = 0
		Me.Q1M8Txt.Name = "Q1M8Txt"
		Me.Q1M8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M8Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M8Txt.TabIndex = 31
		Me.Q1M8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M7Txt
		'
		Me.Q1M7Txt.AcceptsReturn = True
		Me.Q1M7Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M7Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M7Txt.Location = New System.Drawing.Point(81, 264)
		Me.Q1M7Txt.MaxLength = 0
		Me.Q1M7Txt.Name = "Q1M7Txt"
		Me.Q1M7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M7Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M7Txt.TabIndex = 30
		Me.Q1M7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M6Txt
		'
		Me.Q1M6Txt.AcceptsReturn = True
		Me.Q1M6Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M6Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M6Txt.Location = New System.Drawing.Point(81, 248)
		Me.Q1M6Txt.MaxLength = 0
		Me.Q1M6Txt.Name = "Q1M6Txt"
		Me.Q1M6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M6Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M6Txt.TabIndex = 29
		Me.Q1M6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M5Txt
		'
		Me.Q1M5Txt.AcceptsReturn = True
		Me.Q1M5Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M5Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M5Txt.Location = New System.Drawing.Point(81, 232)
		Me.Q1M5Txt.MaxLength = 0
		Me.Q1M5Txt.Name = "Q1M5Txt"
		Me.Q1M5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M5Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M5Txt.TabIndex = 28
		Me.Q1M5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M4Txt
		'
		Me.Q1M4Txt.AcceptsReturn = True
		Me.Q1M4Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M4Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M4Txt.Location = New System.Drawing.Point(81, 216)
		Me.Q1M4Txt.MaxLength = 0
		Me.Q1M4Txt.Name = "Q1M4Txt"
		Me.Q1M4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M4Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M4Txt.TabIndex = 27
		Me.Q1M4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M3Txt
		'
		Me.Q1M3Txt.AcceptsReturn = True
		Me.Q1M3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M3Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M3Txt.Location = New System.Drawing.Point(81, 200)
		Me.Q1M3Txt.MaxLength = 0
		Me.Q1M3Txt.Name = "Q1M3Txt"
		Me.Q1M3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M3Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M3Txt.TabIndex = 26
		Me.Q1M3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M2Txt
		'
		Me.Q1M2Txt.AcceptsReturn = True
		Me.Q1M2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M2Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M2Txt.Location = New System.Drawing.Point(81, 184)
		Me.Q1M2Txt.MaxLength = 0
		Me.Q1M2Txt.Name = "Q1M2Txt"
		Me.Q1M2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M2Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M2Txt.TabIndex = 25
		Me.Q1M2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Q1M1Txt
		'
		Me.Q1M1Txt.AcceptsReturn = True
		Me.Q1M1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q1M1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q1M1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q1M1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q1M1Txt.Location = New System.Drawing.Point(81, 168)
		Me.Q1M1Txt.MaxLength = 0
		Me.Q1M1Txt.Name = "Q1M1Txt"
		Me.Q1M1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q1M1Txt.Size = New System.Drawing.Size(73, 20)
		Me.Q1M1Txt.TabIndex = 24
		Me.Q1M1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TidReduM1Txt
		'
		Me.TidReduM1Txt.AcceptsReturn = True
		Me.TidReduM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.TidReduM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidReduM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidReduM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidReduM1Txt.Location = New System.Drawing.Point(305, 168)
		Me.TidReduM1Txt.MaxLength = 0
		Me.TidReduM1Txt.Name = "TidReduM1Txt"
		Me.TidReduM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidReduM1Txt.Size = New System.Drawing.Size(60, 20)
		Me.TidReduM1Txt.TabIndex = 75
		Me.TidReduM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'COPM1Txt
		'
		Me.COPM1Txt.AcceptsReturn = True
		Me.COPM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.COPM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COPM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.COPM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COPM1Txt.Location = New System.Drawing.Point(257, 168)
		Me.COPM1Txt.MaxLength = 0
		Me.COPM1Txt.Name = "COPM1Txt"
		Me.COPM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COPM1Txt.Size = New System.Drawing.Size(49, 20)
		Me.COPM1Txt.TabIndex = 63
		Me.COPM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'BerOpt
		'
		Me.BerOpt.BackColor = System.Drawing.SystemColors.Control
		Me.BerOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.BerOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BerOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BerOpt.Location = New System.Drawing.Point(24, 16)
		Me.BerOpt.Name = "BerOpt"
		Me.BerOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BerOpt.Size = New System.Drawing.Size(169, 25)
		Me.BerOpt.TabIndex = 1
		Me.BerOpt.TabStop = True
		Me.BerOpt.Text = "Beräknade värden ifrån driftpunkt"
		Me.BerOpt.UseVisualStyleBackColor = False
		'
		'EgnaOpt
		'
		Me.EgnaOpt.BackColor = System.Drawing.SystemColors.Control
		Me.EgnaOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.EgnaOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EgnaOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EgnaOpt.Location = New System.Drawing.Point(200, 16)
		Me.EgnaOpt.Name = "EgnaOpt"
		Me.EgnaOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EgnaOpt.Size = New System.Drawing.Size(165, 17)
		Me.EgnaOpt.TabIndex = 2
		Me.EgnaOpt.TabStop = True
		Me.EgnaOpt.Text = "Egna värden, månadsvis"
		Me.EgnaOpt.UseVisualStyleBackColor = False
		'
		'Q2M1Txt
		'
		Me.Q2M1Txt.AcceptsReturn = True
		Me.Q2M1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.Q2M1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Q2M1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Q2M1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Q2M1Txt.Location = New System.Drawing.Point(153, 168)
		Me.Q2M1Txt.MaxLength = 0
		Me.Q2M1Txt.Name = "Q2M1Txt"
		Me.Q2M1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Q2M1Txt.Size = New System.Drawing.Size(57, 20)
		Me.Q2M1Txt.TabIndex = 37
		Me.Q2M1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EM1Txt
		'
		Me.EM1Txt.AcceptsReturn = True
		Me.EM1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.EM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EM1Txt.Location = New System.Drawing.Point(209, 168)
		Me.EM1Txt.MaxLength = 0
		Me.EM1Txt.Name = "EM1Txt"
		Me.EM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EM1Txt.Size = New System.Drawing.Size(49, 20)
		Me.EM1Txt.TabIndex = 50
		Me.EM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(6, 144)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(75, 17)
		Me.Label15.TabIndex = 125
		Me.Label15.Text = "Varmvatten"
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(81, 104)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(273, 9)
		Me.Label24.TabIndex = 124
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'VisaDriftpunktLabel
		'
		Me.VisaDriftpunktLabel.BackColor = System.Drawing.SystemColors.Control
		Me.VisaDriftpunktLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.VisaDriftpunktLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VisaDriftpunktLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VisaDriftpunktLabel.Location = New System.Drawing.Point(9, 48)
		Me.VisaDriftpunktLabel.Name = "VisaDriftpunktLabel"
		Me.VisaDriftpunktLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VisaDriftpunktLabel.Size = New System.Drawing.Size(233, 57)
		Me.VisaDriftpunktLabel.TabIndex = 122
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(6, 136)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(57, 17)
		Me.Label18.TabIndex = 120
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(6, 104)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(57, 33)
		Me.Label17.TabIndex = 119
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(81, 152)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(273, 209)
		Me.Label14.TabIndex = 118
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label22.Location = New System.Drawing.Point(305, 128)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(60, 25)
		Me.Label22.TabIndex = 117
		Me.Label22.Text = "faktor 0-1"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(257, 128)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(49, 17)
		Me.Label13.TabIndex = 116
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label20.Location = New System.Drawing.Point(209, 128)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(49, 17)
		Me.Label20.TabIndex = 115
		Me.Label20.Text = "kW"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label21.Location = New System.Drawing.Point(153, 128)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(57, 17)
		Me.Label21.TabIndex = 114
		Me.Label21.Text = "kW"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label19.Location = New System.Drawing.Point(81, 128)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(73, 17)
		Me.Label19.TabIndex = 113
		Me.Label19.Text = "kW"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(305, 112)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(60, 17)
		Me.Label31.TabIndex = 112
		Me.Label31.Text = "Drifttid"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(257, 112)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(49, 17)
		Me.Label12.TabIndex = 111
		Me.Label12.Text = "COPv"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(209, 112)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(49, 17)
		Me.Label30.TabIndex = 110
		Me.Label30.Text = "El"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(153, 112)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(57, 17)
		Me.Label28.TabIndex = 109
		Me.Label28.Text = "Kyleffekt"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(81, 112)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(73, 17)
		Me.Label29.TabIndex = 108
		Me.Label29.Text = "Värmeeffekt"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'la1
		'
		Me.la1.BackColor = System.Drawing.Color.Silver
		Me.la1.Cursor = System.Windows.Forms.Cursors.Default
		Me.la1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.la1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.la1.Location = New System.Drawing.Point(6, 168)
		Me.la1.Name = "la1"
		Me.la1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.la1.Size = New System.Drawing.Size(75, 17)
		Me.la1.TabIndex = 107
		Me.la1.Text = " Januari"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(6, 184)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(75, 17)
		Me.Label1.TabIndex = 106
		Me.Label1.Text = " Februari"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Silver
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(6, 200)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(75, 17)
		Me.Label2.TabIndex = 105
		Me.Label2.Text = " Mars"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(6, 216)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(75, 17)
		Me.Label3.TabIndex = 104
		Me.Label3.Text = " April"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Silver
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(6, 232)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(75, 17)
		Me.Label4.TabIndex = 103
		Me.Label4.Text = " Maj"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(6, 248)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(75, 17)
		Me.Label5.TabIndex = 102
		Me.Label5.Text = " Juni"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Silver
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(6, 264)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(75, 17)
		Me.Label6.TabIndex = 101
		Me.Label6.Text = " Juli"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(6, 280)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(75, 17)
		Me.Label8.TabIndex = 100
		Me.Label8.Text = " Augusti"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Silver
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(6, 296)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(75, 17)
		Me.Label7.TabIndex = 99
		Me.Label7.Text = " September"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(6, 312)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(75, 17)
		Me.Label9.TabIndex = 98
		Me.Label9.Text = " Oktober"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Silver
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(6, 328)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(75, 17)
		Me.Label10.TabIndex = 97
		Me.Label10.Text = " November"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(6, 344)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(75, 17)
		Me.Label11.TabIndex = 96
		Me.Label11.Text = " December"
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.KB5Opt)
		Me.Frame7.Controls.Add(Me.KB2Opt)
		Me.Frame7.Controls.Add(Me.KB1Opt)
		Me.Frame7.Controls.Add(Me.KB3Opt)
		Me.Frame7.Controls.Add(Me.KB4Opt)
		Me.Frame7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(540, 128)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(156, 113)
		Me.Frame7.TabIndex = 94
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "Värmesänka"
		'
		'KB5Opt
		'
		Me.KB5Opt.BackColor = System.Drawing.SystemColors.Control
		Me.KB5Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KB5Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KB5Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KB5Opt.Location = New System.Drawing.Point(8, 80)
		Me.KB5Opt.Name = "KB5Opt"
		Me.KB5Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KB5Opt.Size = New System.Drawing.Size(125, 17)
		Me.KB5Opt.TabIndex = 21
		Me.KB5Opt.TabStop = True
		Me.KB5Opt.Text = "Bergvärme beräkna"
		Me.KB5Opt.UseVisualStyleBackColor = False
		'
		'KB2Opt
		'
		Me.KB2Opt.BackColor = System.Drawing.SystemColors.Control
		Me.KB2Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KB2Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KB2Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KB2Opt.Location = New System.Drawing.Point(8, 32)
		Me.KB2Opt.Name = "KB2Opt"
		Me.KB2Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KB2Opt.Size = New System.Drawing.Size(89, 17)
		Me.KB2Opt.TabIndex = 18
		Me.KB2Opt.TabStop = True
		Me.KB2Opt.Text = "Frånluft Låg"
		Me.KB2Opt.UseVisualStyleBackColor = False
		'
		'KB1Opt
		'
		Me.KB1Opt.BackColor = System.Drawing.SystemColors.Control
		Me.KB1Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KB1Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KB1Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KB1Opt.Location = New System.Drawing.Point(8, 16)
		Me.KB1Opt.Name = "KB1Opt"
		Me.KB1Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KB1Opt.Size = New System.Drawing.Size(89, 17)
		Me.KB1Opt.TabIndex = 17
		Me.KB1Opt.TabStop = True
		Me.KB1Opt.Text = "Frånluft Hög"
		Me.KB1Opt.UseVisualStyleBackColor = False
		'
		'KB3Opt
		'
		Me.KB3Opt.BackColor = System.Drawing.SystemColors.Control
		Me.KB3Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KB3Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KB3Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KB3Opt.Location = New System.Drawing.Point(8, 48)
		Me.KB3Opt.Name = "KB3Opt"
		Me.KB3Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KB3Opt.Size = New System.Drawing.Size(125, 17)
		Me.KB3Opt.TabIndex = 19
		Me.KB3Opt.TabStop = True
		Me.KB3Opt.Text = "Bergvärme Hög"
		Me.KB3Opt.UseVisualStyleBackColor = False
		'
		'KB4Opt
		'
		Me.KB4Opt.BackColor = System.Drawing.SystemColors.Control
		Me.KB4Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KB4Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KB4Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KB4Opt.Location = New System.Drawing.Point(8, 64)
		Me.KB4Opt.Name = "KB4Opt"
		Me.KB4Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KB4Opt.Size = New System.Drawing.Size(125, 17)
		Me.KB4Opt.TabIndex = 20
		Me.KB4Opt.TabStop = True
		Me.KB4Opt.Text = "Bergvärme Normal"
		Me.KB4Opt.UseVisualStyleBackColor = False
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.VPParallellOpt)
		Me.Frame5.Controls.Add(Me.VPEfterOpt)
		Me.Frame5.Controls.Add(Me.VPForeOpt)
		Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(400, 224)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(130, 73)
		Me.Frame5.TabIndex = 92
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "VP inkoppling"
		'
		'VPParallellOpt
		'
		Me.VPParallellOpt.BackColor = System.Drawing.SystemColors.Control
		Me.VPParallellOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.VPParallellOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VPParallellOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VPParallellOpt.Location = New System.Drawing.Point(8, 48)
		Me.VPParallellOpt.Name = "VPParallellOpt"
		Me.VPParallellOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VPParallellOpt.Size = New System.Drawing.Size(105, 17)
		Me.VPParallellOpt.TabIndex = 12
		Me.VPParallellOpt.TabStop = True
		Me.VPParallellOpt.Text = "VP parallell"
		Me.VPParallellOpt.UseVisualStyleBackColor = False
		'
		'VPEfterOpt
		'
		Me.VPEfterOpt.BackColor = System.Drawing.SystemColors.Control
		Me.VPEfterOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.VPEfterOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VPEfterOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VPEfterOpt.Location = New System.Drawing.Point(8, 32)
		Me.VPEfterOpt.Name = "VPEfterOpt"
		Me.VPEfterOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VPEfterOpt.Size = New System.Drawing.Size(105, 17)
		Me.VPEfterOpt.TabIndex = 11
		Me.VPEfterOpt.TabStop = True
		Me.VPEfterOpt.Text = "VP är spetsvärme"
		Me.VPEfterOpt.UseVisualStyleBackColor = False
		'
		'VPForeOpt
		'
		Me.VPForeOpt.BackColor = System.Drawing.SystemColors.Control
		Me.VPForeOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.VPForeOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VPForeOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VPForeOpt.Location = New System.Drawing.Point(8, 16)
		Me.VPForeOpt.Name = "VPForeOpt"
		Me.VPForeOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VPForeOpt.Size = New System.Drawing.Size(113, 17)
		Me.VPForeOpt.TabIndex = 10
		Me.VPForeOpt.TabStop = True
		Me.VPForeOpt.Text = "VP före spetsvärme"
		Me.VPForeOpt.UseVisualStyleBackColor = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.FramlFastTxt)
		Me.Frame4.Controls.Add(Me.TestOpt)
		Me.Frame4.Controls.Add(Me.R8060Opt)
		Me.Frame4.Controls.Add(Me.R7045Opt)
		Me.Frame4.Controls.Add(Me.R6040Opt)
		Me.Frame4.Controls.Add(Me.R5545Opt)
		Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(540, 16)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(156, 105)
		Me.Frame4.TabIndex = 91
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Radiatorsystem"
		'
		'FramlFastTxt
		'
		Me.FramlFastTxt.AcceptsReturn = True
		Me.FramlFastTxt.BackColor = System.Drawing.SystemColors.Window
		Me.FramlFastTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FramlFastTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FramlFastTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FramlFastTxt.Location = New System.Drawing.Point(90, 77)
		Me.FramlFastTxt.MaxLength = 0
		Me.FramlFastTxt.Name = "FramlFastTxt"
		Me.FramlFastTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FramlFastTxt.Size = New System.Drawing.Size(60, 20)
		Me.FramlFastTxt.TabIndex = 18
		Me.FramlFastTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TestOpt
		'
		Me.TestOpt.BackColor = System.Drawing.SystemColors.Control
		Me.TestOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.TestOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TestOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TestOpt.Location = New System.Drawing.Point(8, 80)
		Me.TestOpt.Name = "TestOpt"
		Me.TestOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TestOpt.Size = New System.Drawing.Size(76, 17)
		Me.TestOpt.TabIndex = 17
		Me.TestOpt.TabStop = True
		Me.TestOpt.Text = "Fast värde"
		Me.TestOpt.UseVisualStyleBackColor = False
		'
		'R8060Opt
		'
		Me.R8060Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R8060Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R8060Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R8060Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R8060Opt.Location = New System.Drawing.Point(8, 64)
		Me.R8060Opt.Name = "R8060Opt"
		Me.R8060Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R8060Opt.Size = New System.Drawing.Size(57, 17)
		Me.R8060Opt.TabIndex = 16
		Me.R8060Opt.TabStop = True
		Me.R8060Opt.Text = "80/60"
		Me.R8060Opt.UseVisualStyleBackColor = False
		'
		'R7045Opt
		'
		Me.R7045Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R7045Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R7045Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R7045Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R7045Opt.Location = New System.Drawing.Point(8, 48)
		Me.R7045Opt.Name = "R7045Opt"
		Me.R7045Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R7045Opt.Size = New System.Drawing.Size(57, 17)
		Me.R7045Opt.TabIndex = 15
		Me.R7045Opt.TabStop = True
		Me.R7045Opt.Text = "70/45"
		Me.R7045Opt.UseVisualStyleBackColor = False
		'
		'R6040Opt
		'
		Me.R6040Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R6040Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R6040Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R6040Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R6040Opt.Location = New System.Drawing.Point(8, 32)
		Me.R6040Opt.Name = "R6040Opt"
		Me.R6040Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R6040Opt.Size = New System.Drawing.Size(57, 17)
		Me.R6040Opt.TabIndex = 14
		Me.R6040Opt.TabStop = True
		Me.R6040Opt.Text = "60/40"
		Me.R6040Opt.UseVisualStyleBackColor = False
		'
		'R5545Opt
		'
		Me.R5545Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R5545Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R5545Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R5545Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R5545Opt.Location = New System.Drawing.Point(8, 16)
		Me.R5545Opt.Name = "R5545Opt"
		Me.R5545Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R5545Opt.Size = New System.Drawing.Size(57, 17)
		Me.R5545Opt.TabIndex = 13
		Me.R5545Opt.TabStop = True
		Me.R5545Opt.Text = "55/45"
		Me.R5545Opt.UseVisualStyleBackColor = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.R410AOpt)
		Me.Frame3.Controls.Add(Me.R22Opt)
		Me.Frame3.Controls.Add(Me.R404Opt)
		Me.Frame3.Controls.Add(Me.R134Opt)
		Me.Frame3.Controls.Add(Me.R407Opt)
		Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(400, 16)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(130, 105)
		Me.Frame3.TabIndex = 90
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Köldmedium"
		'
		'R410AOpt
		'
		Me.R410AOpt.BackColor = System.Drawing.SystemColors.Control
		Me.R410AOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R410AOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R410AOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R410AOpt.Location = New System.Drawing.Point(8, 80)
		Me.R410AOpt.Name = "R410AOpt"
		Me.R410AOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R410AOpt.Size = New System.Drawing.Size(65, 17)
		Me.R410AOpt.TabIndex = 7
		Me.R410AOpt.TabStop = True
		Me.R410AOpt.Text = "R410A"
		Me.R410AOpt.UseVisualStyleBackColor = False
		'
		'R22Opt
		'
		Me.R22Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R22Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R22Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R22Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R22Opt.Location = New System.Drawing.Point(8, 64)
		Me.R22Opt.Name = "R22Opt"
		Me.R22Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R22Opt.Size = New System.Drawing.Size(65, 17)
		Me.R22Opt.TabIndex = 6
		Me.R22Opt.TabStop = True
		Me.R22Opt.Text = "R22"
		Me.R22Opt.UseVisualStyleBackColor = False
		'
		'R404Opt
		'
		Me.R404Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R404Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R404Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R404Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R404Opt.Location = New System.Drawing.Point(8, 48)
		Me.R404Opt.Name = "R404Opt"
		Me.R404Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R404Opt.Size = New System.Drawing.Size(65, 17)
		Me.R404Opt.TabIndex = 5
		Me.R404Opt.TabStop = True
		Me.R404Opt.Text = "R404A"
		Me.R404Opt.UseVisualStyleBackColor = False
		'
		'R134Opt
		'
		Me.R134Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R134Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R134Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R134Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R134Opt.Location = New System.Drawing.Point(8, 32)
		Me.R134Opt.Name = "R134Opt"
		Me.R134Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R134Opt.Size = New System.Drawing.Size(65, 17)
		Me.R134Opt.TabIndex = 4
		Me.R134Opt.TabStop = True
		Me.R134Opt.Text = "R134a"
		Me.R134Opt.UseVisualStyleBackColor = False
		'
		'R407Opt
		'
		Me.R407Opt.BackColor = System.Drawing.SystemColors.Control
		Me.R407Opt.Cursor = System.Windows.Forms.Cursors.Default
		Me.R407Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R407Opt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.R407Opt.Location = New System.Drawing.Point(8, 16)
		Me.R407Opt.Name = "R407Opt"
		Me.R407Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R407Opt.Size = New System.Drawing.Size(65, 17)
		Me.R407Opt.TabIndex = 3
		Me.R407Opt.TabStop = True
		Me.R407Opt.Text = "R407C"
		Me.R407Opt.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(555, 352)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(81, 25)
		Me.Command1.TabIndex = 88
		Me.Command1.Text = "Återgå"
		Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(555, 320)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(81, 25)
		Me.Command2.TabIndex = 89
		Me.Command2.Text = "Utskrift"
		Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Timer1
		'
		Me.Timer1.Interval = 1
		'
		'Varmepump
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(722, 392)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "Varmepump"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Energi, Värmepump"
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame8.PerformLayout()
		Me.Frame7.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
