Partial Class Energtaxor
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Energtaxor))
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.EnergiFJVFrame = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.SkickaFlode = New System.Windows.Forms.Button
        Me.SkickaEnergi = New System.Windows.Forms.Button
        Me.FJVEnergiTxtbox = New System.Windows.Forms.TextBox
        Me.FJVFlodeTxtbox = New System.Windows.Forms.TextBox
        Me.FastAvgiftTxt = New System.Windows.Forms.TextBox
        Me.FJVTaxaFrame = New System.Windows.Forms.GroupBox
        Me.EnergiavgiftM1Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM2Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM3Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM4Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM5Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM6Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM7Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM8Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM9Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM10Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM11Txt = New System.Windows.Forms.TextBox
        Me.EnergiavgiftM12Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM1Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM2Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM3Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM4Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM5Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM6Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM7Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM8Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM9Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM10Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM11Txt = New System.Windows.Forms.TextBox
        Me.FlodesavgiftM12Txt = New System.Windows.Forms.TextBox
        Me.EAvgiftLabel = New System.Windows.Forms.Label
        Me.EnergiKostLabel = New System.Windows.Forms.Label
        Me.KrEnergiLabel = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.SkickaTid = New System.Windows.Forms.Button
        Me.SkickaLog = New System.Windows.Forms.Button
        Me.SkickaHog = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.ElHogTxtbox = New System.Windows.Forms.TextBox
        Me.ElLogTxtbox = New System.Windows.Forms.TextBox
        Me.ElTidTxtbox = New System.Windows.Forms.TextBox
        Me.FastAvgiftGasTxt = New System.Windows.Forms.TextBox
        Me.FastAvgiftElTxt = New System.Windows.Forms.TextBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.ElHogavgiftM1Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM2Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM3Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM4Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM5Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM6Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM7Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM8Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM9Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM10Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM11Txt = New System.Windows.Forms.TextBox
        Me.ElHogavgiftM12Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM1Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM2Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM3Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM4Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM5Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM6Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM7Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM8Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM9Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM10Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM11Txt = New System.Windows.Forms.TextBox
        Me.ElLogavgiftM12Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM1Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM2Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM3Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM4Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM5Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM6Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM7Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM8Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM9Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM10Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM11Txt = New System.Windows.Forms.TextBox
        Me.ElLogTidM12Txt = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.OljekostTxt = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.la1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.EffektAvgiftFrame2 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.EavgiftEgetOpt = New System.Windows.Forms.RadioButton
        Me.EavgiftEgetTxt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM12Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM11Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM10Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM9Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM8Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM7Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM6Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM5Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM4Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM3Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM2Txt = New System.Windows.Forms.TextBox
        Me.EffektavgiftM1Txt = New System.Windows.Forms.TextBox
        Me.EavgiftEne21Opt = New System.Windows.Forms.RadioButton
        Me.EavgiftEne22Opt = New System.Windows.Forms.RadioButton
        Me.EavgiftBerOpt = New System.Windows.Forms.RadioButton
        Me.EffektAvgiftTxt = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.EnergiFJVFrame.SuspendLayout()
        Me.FJVTaxaFrame.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.EffektAvgiftFrame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.EnergiFJVFrame)
        Me.Frame1.Controls.Add(Me.Command2)
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.Frame8)
        Me.Frame1.Controls.Add(Me.EffektAvgiftFrame2)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(785, 465)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'EnergiFJVFrame
        '
        Me.EnergiFJVFrame.Controls.Add(Me.Label32)
        Me.EnergiFJVFrame.Controls.Add(Me.SkickaFlode)
        Me.EnergiFJVFrame.Controls.Add(Me.SkickaEnergi)
        Me.EnergiFJVFrame.Controls.Add(Me.FJVEnergiTxtbox)
        Me.EnergiFJVFrame.Controls.Add(Me.FJVFlodeTxtbox)
        Me.EnergiFJVFrame.Controls.Add(Me.FastAvgiftTxt)
        Me.EnergiFJVFrame.Controls.Add(Me.FJVTaxaFrame)
        Me.EnergiFJVFrame.Controls.Add(Me.Label33)
        Me.EnergiFJVFrame.Location = New System.Drawing.Point(287, 8)
        Me.EnergiFJVFrame.Name = "EnergiFJVFrame"
        Me.EnergiFJVFrame.Size = New System.Drawing.Size(161, 451)
        Me.EnergiFJVFrame.TabIndex = 75
        Me.EnergiFJVFrame.TabStop = False
        Me.EnergiFJVFrame.Text = "Energiavgift, FJV"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(138, 83)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(17, 17)
        Me.Label32.TabIndex = 137
        Me.Label32.Text = "Kr"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkickaFlode
        '
        Me.SkickaFlode.BackColor = System.Drawing.SystemColors.Control
        Me.SkickaFlode.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkickaFlode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkickaFlode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkickaFlode.Location = New System.Drawing.Point(82, 420)
        Me.SkickaFlode.Name = "SkickaFlode"
        Me.SkickaFlode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkickaFlode.Size = New System.Drawing.Size(49, 20)
        Me.SkickaFlode.TabIndex = 136
        Me.SkickaFlode.Text = "Skicka"
        Me.SkickaFlode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SkickaFlode.UseVisualStyleBackColor = False
        '
        'SkickaEnergi
        '
        Me.SkickaEnergi.BackColor = System.Drawing.SystemColors.Control
        Me.SkickaEnergi.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkickaEnergi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkickaEnergi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkickaEnergi.Location = New System.Drawing.Point(34, 420)
        Me.SkickaEnergi.Name = "SkickaEnergi"
        Me.SkickaEnergi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkickaEnergi.Size = New System.Drawing.Size(49, 20)
        Me.SkickaEnergi.TabIndex = 135
        Me.SkickaEnergi.Text = "Skicka"
        Me.SkickaEnergi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SkickaEnergi.UseVisualStyleBackColor = False
        '
        'FJVEnergiTxtbox
        '
        Me.FJVEnergiTxtbox.AcceptsReturn = True
        Me.FJVEnergiTxtbox.BackColor = System.Drawing.SystemColors.Window
        Me.FJVEnergiTxtbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FJVEnergiTxtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FJVEnergiTxtbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FJVEnergiTxtbox.Location = New System.Drawing.Point(34, 402)
        Me.FJVEnergiTxtbox.MaxLength = 0
        Me.FJVEnergiTxtbox.Name = "FJVEnergiTxtbox"
        Me.FJVEnergiTxtbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FJVEnergiTxtbox.Size = New System.Drawing.Size(49, 20)
        Me.FJVEnergiTxtbox.TabIndex = 133
        Me.FJVEnergiTxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FJVFlodeTxtbox
        '
        Me.FJVFlodeTxtbox.AcceptsReturn = True
        Me.FJVFlodeTxtbox.BackColor = System.Drawing.SystemColors.Window
        Me.FJVFlodeTxtbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FJVFlodeTxtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FJVFlodeTxtbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FJVFlodeTxtbox.Location = New System.Drawing.Point(82, 402)
        Me.FJVFlodeTxtbox.MaxLength = 0
        Me.FJVFlodeTxtbox.Name = "FJVFlodeTxtbox"
        Me.FJVFlodeTxtbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FJVFlodeTxtbox.Size = New System.Drawing.Size(49, 20)
        Me.FJVFlodeTxtbox.TabIndex = 134
        Me.FJVFlodeTxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FastAvgiftTxt
        '
        Me.FastAvgiftTxt.AcceptsReturn = True
        Me.FastAvgiftTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FastAvgiftTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FastAvgiftTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastAvgiftTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FastAvgiftTxt.Location = New System.Drawing.Point(90, 80)
        Me.FastAvgiftTxt.MaxLength = 0
        Me.FastAvgiftTxt.Name = "FastAvgiftTxt"
        Me.FastAvgiftTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FastAvgiftTxt.Size = New System.Drawing.Size(49, 20)
        Me.FastAvgiftTxt.TabIndex = 130
        Me.FastAvgiftTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FJVTaxaFrame
        '
        Me.FJVTaxaFrame.BackColor = System.Drawing.SystemColors.Control
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM1Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM2Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM3Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM4Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM5Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM6Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM7Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM8Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM9Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM10Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM11Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiavgiftM12Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM1Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM2Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM3Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM4Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM5Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM6Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM7Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM8Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM9Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM10Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM11Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.FlodesavgiftM12Txt)
        Me.FJVTaxaFrame.Controls.Add(Me.EAvgiftLabel)
        Me.FJVTaxaFrame.Controls.Add(Me.EnergiKostLabel)
        Me.FJVTaxaFrame.Controls.Add(Me.KrEnergiLabel)
        Me.FJVTaxaFrame.Controls.Add(Me.Label23)
        Me.FJVTaxaFrame.Controls.Add(Me.Label30)
        Me.FJVTaxaFrame.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FJVTaxaFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FJVTaxaFrame.Location = New System.Drawing.Point(34, 136)
        Me.FJVTaxaFrame.Name = "FJVTaxaFrame"
        Me.FJVTaxaFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FJVTaxaFrame.Size = New System.Drawing.Size(105, 249)
        Me.FJVTaxaFrame.TabIndex = 131
        Me.FJVTaxaFrame.TabStop = False
        '
        'EnergiavgiftM1Txt
        '
        Me.EnergiavgiftM1Txt.AcceptsReturn = True
        Me.EnergiavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM1Txt.Location = New System.Drawing.Point(0, 48)
        Me.EnergiavgiftM1Txt.MaxLength = 0
        Me.EnergiavgiftM1Txt.Name = "EnergiavgiftM1Txt"
        Me.EnergiavgiftM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM1Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM1Txt.TabIndex = 39
        Me.EnergiavgiftM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM2Txt
        '
        Me.EnergiavgiftM2Txt.AcceptsReturn = True
        Me.EnergiavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM2Txt.Location = New System.Drawing.Point(0, 64)
        Me.EnergiavgiftM2Txt.MaxLength = 0
        Me.EnergiavgiftM2Txt.Name = "EnergiavgiftM2Txt"
        Me.EnergiavgiftM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM2Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM2Txt.TabIndex = 40
        Me.EnergiavgiftM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM3Txt
        '
        Me.EnergiavgiftM3Txt.AcceptsReturn = True
        Me.EnergiavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM3Txt.Location = New System.Drawing.Point(0, 80)
        Me.EnergiavgiftM3Txt.MaxLength = 0
        Me.EnergiavgiftM3Txt.Name = "EnergiavgiftM3Txt"
        Me.EnergiavgiftM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM3Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM3Txt.TabIndex = 41
        Me.EnergiavgiftM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM4Txt
        '
        Me.EnergiavgiftM4Txt.AcceptsReturn = True
        Me.EnergiavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM4Txt.Location = New System.Drawing.Point(0, 96)
        Me.EnergiavgiftM4Txt.MaxLength = 0
        Me.EnergiavgiftM4Txt.Name = "EnergiavgiftM4Txt"
        Me.EnergiavgiftM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM4Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM4Txt.TabIndex = 42
        Me.EnergiavgiftM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM5Txt
        '
        Me.EnergiavgiftM5Txt.AcceptsReturn = True
        Me.EnergiavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM5Txt.Location = New System.Drawing.Point(0, 112)
        Me.EnergiavgiftM5Txt.MaxLength = 0
        Me.EnergiavgiftM5Txt.Name = "EnergiavgiftM5Txt"
        Me.EnergiavgiftM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM5Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM5Txt.TabIndex = 43
        Me.EnergiavgiftM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM6Txt
        '
        Me.EnergiavgiftM6Txt.AcceptsReturn = True
        Me.EnergiavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM6Txt.Location = New System.Drawing.Point(0, 128)
        Me.EnergiavgiftM6Txt.MaxLength = 0
        Me.EnergiavgiftM6Txt.Name = "EnergiavgiftM6Txt"
        Me.EnergiavgiftM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM6Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM6Txt.TabIndex = 44
        Me.EnergiavgiftM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM7Txt
        '
        Me.EnergiavgiftM7Txt.AcceptsReturn = True
        Me.EnergiavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM7Txt.Location = New System.Drawing.Point(0, 144)
        Me.EnergiavgiftM7Txt.MaxLength = 0
        Me.EnergiavgiftM7Txt.Name = "EnergiavgiftM7Txt"
        Me.EnergiavgiftM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM7Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM7Txt.TabIndex = 45
        Me.EnergiavgiftM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM8Txt
        '
        Me.EnergiavgiftM8Txt.AcceptsReturn = True
        Me.EnergiavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM8Txt.Location = New System.Drawing.Point(0, 160)
        Me.EnergiavgiftM8Txt.MaxLength = 0
        Me.EnergiavgiftM8Txt.Name = "EnergiavgiftM8Txt"
        Me.EnergiavgiftM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM8Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM8Txt.TabIndex = 46
        Me.EnergiavgiftM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM9Txt
        '
        Me.EnergiavgiftM9Txt.AcceptsReturn = True
        Me.EnergiavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM9Txt.Location = New System.Drawing.Point(0, 176)
        Me.EnergiavgiftM9Txt.MaxLength = 0
        Me.EnergiavgiftM9Txt.Name = "EnergiavgiftM9Txt"
        Me.EnergiavgiftM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM9Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM9Txt.TabIndex = 47
        Me.EnergiavgiftM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM10Txt
        '
        Me.EnergiavgiftM10Txt.AcceptsReturn = True
        Me.EnergiavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM10Txt.Location = New System.Drawing.Point(0, 192)
        Me.EnergiavgiftM10Txt.MaxLength = 0
        Me.EnergiavgiftM10Txt.Name = "EnergiavgiftM10Txt"
        Me.EnergiavgiftM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM10Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM10Txt.TabIndex = 48
        Me.EnergiavgiftM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM11Txt
        '
        Me.EnergiavgiftM11Txt.AcceptsReturn = True
        Me.EnergiavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM11Txt.Location = New System.Drawing.Point(0, 208)
        Me.EnergiavgiftM11Txt.MaxLength = 0
        Me.EnergiavgiftM11Txt.Name = "EnergiavgiftM11Txt"
        Me.EnergiavgiftM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM11Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM11Txt.TabIndex = 49
        Me.EnergiavgiftM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnergiavgiftM12Txt
        '
        Me.EnergiavgiftM12Txt.AcceptsReturn = True
        Me.EnergiavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EnergiavgiftM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EnergiavgiftM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiavgiftM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EnergiavgiftM12Txt.Location = New System.Drawing.Point(0, 224)
        Me.EnergiavgiftM12Txt.MaxLength = 0
        Me.EnergiavgiftM12Txt.Name = "EnergiavgiftM12Txt"
        Me.EnergiavgiftM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiavgiftM12Txt.Size = New System.Drawing.Size(57, 20)
        Me.EnergiavgiftM12Txt.TabIndex = 50
        Me.EnergiavgiftM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM1Txt
        '
        Me.FlodesavgiftM1Txt.AcceptsReturn = True
        Me.FlodesavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM1Txt.Location = New System.Drawing.Point(56, 48)
        Me.FlodesavgiftM1Txt.MaxLength = 0
        Me.FlodesavgiftM1Txt.Name = "FlodesavgiftM1Txt"
        Me.FlodesavgiftM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM1Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM1Txt.TabIndex = 51
        Me.FlodesavgiftM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM2Txt
        '
        Me.FlodesavgiftM2Txt.AcceptsReturn = True
        Me.FlodesavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM2Txt.Location = New System.Drawing.Point(56, 64)
        Me.FlodesavgiftM2Txt.MaxLength = 0
        Me.FlodesavgiftM2Txt.Name = "FlodesavgiftM2Txt"
        Me.FlodesavgiftM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM2Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM2Txt.TabIndex = 52
        Me.FlodesavgiftM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM3Txt
        '
        Me.FlodesavgiftM3Txt.AcceptsReturn = True
        Me.FlodesavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM3Txt.Location = New System.Drawing.Point(56, 80)
        Me.FlodesavgiftM3Txt.MaxLength = 0
        Me.FlodesavgiftM3Txt.Name = "FlodesavgiftM3Txt"
        Me.FlodesavgiftM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM3Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM3Txt.TabIndex = 53
        Me.FlodesavgiftM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM4Txt
        '
        Me.FlodesavgiftM4Txt.AcceptsReturn = True
        Me.FlodesavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM4Txt.Location = New System.Drawing.Point(56, 96)
        Me.FlodesavgiftM4Txt.MaxLength = 0
        Me.FlodesavgiftM4Txt.Name = "FlodesavgiftM4Txt"
        Me.FlodesavgiftM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM4Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM4Txt.TabIndex = 54
        Me.FlodesavgiftM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM5Txt
        '
        Me.FlodesavgiftM5Txt.AcceptsReturn = True
        Me.FlodesavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM5Txt.Location = New System.Drawing.Point(56, 112)
        Me.FlodesavgiftM5Txt.MaxLength = 0
        Me.FlodesavgiftM5Txt.Name = "FlodesavgiftM5Txt"
        Me.FlodesavgiftM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM5Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM5Txt.TabIndex = 55
        Me.FlodesavgiftM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM6Txt
        '
        Me.FlodesavgiftM6Txt.AcceptsReturn = True
        Me.FlodesavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM6Txt.Location = New System.Drawing.Point(56, 128)
        Me.FlodesavgiftM6Txt.MaxLength = 0
        Me.FlodesavgiftM6Txt.Name = "FlodesavgiftM6Txt"
        Me.FlodesavgiftM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM6Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM6Txt.TabIndex = 56
        Me.FlodesavgiftM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM7Txt
        '
        Me.FlodesavgiftM7Txt.AcceptsReturn = True
        Me.FlodesavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM7Txt.Location = New System.Drawing.Point(56, 144)
        Me.FlodesavgiftM7Txt.MaxLength = 0
        Me.FlodesavgiftM7Txt.Name = "FlodesavgiftM7Txt"
        Me.FlodesavgiftM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM7Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM7Txt.TabIndex = 57
        Me.FlodesavgiftM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM8Txt
        '
        Me.FlodesavgiftM8Txt.AcceptsReturn = True
        Me.FlodesavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM8Txt.Location = New System.Drawing.Point(56, 160)
        Me.FlodesavgiftM8Txt.MaxLength = 0
        Me.FlodesavgiftM8Txt.Name = "FlodesavgiftM8Txt"
        Me.FlodesavgiftM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM8Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM8Txt.TabIndex = 58
        Me.FlodesavgiftM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM9Txt
        '
        Me.FlodesavgiftM9Txt.AcceptsReturn = True
        Me.FlodesavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM9Txt.Location = New System.Drawing.Point(56, 176)
        Me.FlodesavgiftM9Txt.MaxLength = 0
        Me.FlodesavgiftM9Txt.Name = "FlodesavgiftM9Txt"
        Me.FlodesavgiftM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM9Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM9Txt.TabIndex = 59
        Me.FlodesavgiftM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM10Txt
        '
        Me.FlodesavgiftM10Txt.AcceptsReturn = True
        Me.FlodesavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM10Txt.Location = New System.Drawing.Point(56, 192)
        Me.FlodesavgiftM10Txt.MaxLength = 0
        Me.FlodesavgiftM10Txt.Name = "FlodesavgiftM10Txt"
        Me.FlodesavgiftM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM10Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM10Txt.TabIndex = 60
        Me.FlodesavgiftM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM11Txt
        '
        Me.FlodesavgiftM11Txt.AcceptsReturn = True
        Me.FlodesavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM11Txt.Location = New System.Drawing.Point(56, 208)
        Me.FlodesavgiftM11Txt.MaxLength = 0
        Me.FlodesavgiftM11Txt.Name = "FlodesavgiftM11Txt"
        Me.FlodesavgiftM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM11Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM11Txt.TabIndex = 61
        Me.FlodesavgiftM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FlodesavgiftM12Txt
        '
        Me.FlodesavgiftM12Txt.AcceptsReturn = True
        Me.FlodesavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.FlodesavgiftM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FlodesavgiftM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlodesavgiftM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FlodesavgiftM12Txt.Location = New System.Drawing.Point(56, 224)
        Me.FlodesavgiftM12Txt.MaxLength = 0
        Me.FlodesavgiftM12Txt.Name = "FlodesavgiftM12Txt"
        Me.FlodesavgiftM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FlodesavgiftM12Txt.Size = New System.Drawing.Size(49, 20)
        Me.FlodesavgiftM12Txt.TabIndex = 62
        Me.FlodesavgiftM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EAvgiftLabel
        '
        Me.EAvgiftLabel.BackColor = System.Drawing.SystemColors.Control
        Me.EAvgiftLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EAvgiftLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EAvgiftLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EAvgiftLabel.Location = New System.Drawing.Point(0, 0)
        Me.EAvgiftLabel.Name = "EAvgiftLabel"
        Me.EAvgiftLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EAvgiftLabel.Size = New System.Drawing.Size(105, 17)
        Me.EAvgiftLabel.TabIndex = 87
        Me.EAvgiftLabel.Text = "Energiavgift, FJV"
        Me.EAvgiftLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EnergiKostLabel
        '
        Me.EnergiKostLabel.BackColor = System.Drawing.SystemColors.Control
        Me.EnergiKostLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnergiKostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiKostLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnergiKostLabel.Location = New System.Drawing.Point(0, 16)
        Me.EnergiKostLabel.Name = "EnergiKostLabel"
        Me.EnergiKostLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiKostLabel.Size = New System.Drawing.Size(57, 17)
        Me.EnergiKostLabel.TabIndex = 86
        Me.EnergiKostLabel.Text = "Energi"
        Me.EnergiKostLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'KrEnergiLabel
        '
        Me.KrEnergiLabel.BackColor = System.Drawing.SystemColors.Control
        Me.KrEnergiLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.KrEnergiLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KrEnergiLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KrEnergiLabel.Location = New System.Drawing.Point(0, 32)
        Me.KrEnergiLabel.Name = "KrEnergiLabel"
        Me.KrEnergiLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KrEnergiLabel.Size = New System.Drawing.Size(57, 17)
        Me.KrEnergiLabel.TabIndex = 85
        Me.KrEnergiLabel.Text = "Kr/MWh"
        Me.KrEnergiLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(56, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(49, 17)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "Flöde"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(56, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(49, 17)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "Kr/m³"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(19, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(72, 33)
        Me.Label33.TabIndex = 132
        Me.Label33.Text = "Fast avgift, FJV-energi"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(712, 395)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(57, 25)
        Me.Command2.TabIndex = 67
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
        Me.Command1.Location = New System.Drawing.Point(712, 423)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(57, 25)
        Me.Command1.TabIndex = 68
        Me.Command1.Text = "Återgå"
        Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.SkickaTid)
        Me.Frame8.Controls.Add(Me.SkickaLog)
        Me.Frame8.Controls.Add(Me.SkickaHog)
        Me.Frame8.Controls.Add(Me.Label40)
        Me.Frame8.Controls.Add(Me.ElHogTxtbox)
        Me.Frame8.Controls.Add(Me.ElLogTxtbox)
        Me.Frame8.Controls.Add(Me.ElTidTxtbox)
        Me.Frame8.Controls.Add(Me.FastAvgiftGasTxt)
        Me.Frame8.Controls.Add(Me.FastAvgiftElTxt)
        Me.Frame8.Controls.Add(Me.Frame4)
        Me.Frame8.Controls.Add(Me.OljekostTxt)
        Me.Frame8.Controls.Add(Me.Label29)
        Me.Frame8.Controls.Add(Me.Label28)
        Me.Frame8.Controls.Add(Me.Label21)
        Me.Frame8.Controls.Add(Me.Label19)
        Me.Frame8.Controls.Add(Me.Label15)
        Me.Frame8.Controls.Add(Me.Label11)
        Me.Frame8.Controls.Add(Me.Label10)
        Me.Frame8.Controls.Add(Me.Label9)
        Me.Frame8.Controls.Add(Me.Label7)
        Me.Frame8.Controls.Add(Me.Label8)
        Me.Frame8.Controls.Add(Me.Label6)
        Me.Frame8.Controls.Add(Me.Label5)
        Me.Frame8.Controls.Add(Me.Label4)
        Me.Frame8.Controls.Add(Me.Label3)
        Me.Frame8.Controls.Add(Me.Label2)
        Me.Frame8.Controls.Add(Me.Label1)
        Me.Frame8.Controls.Add(Me.la1)
        Me.Frame8.Controls.Add(Me.Label17)
        Me.Frame8.Controls.Add(Me.Label18)
        Me.Frame8.Controls.Add(Me.Label26)
        Me.Frame8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(8, 8)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(273, 451)
        Me.Frame8.TabIndex = 73
        Me.Frame8.TabStop = False
        '
        'SkickaTid
        '
        Me.SkickaTid.BackColor = System.Drawing.SystemColors.Control
        Me.SkickaTid.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkickaTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkickaTid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkickaTid.Location = New System.Drawing.Point(201, 420)
        Me.SkickaTid.Name = "SkickaTid"
        Me.SkickaTid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkickaTid.Size = New System.Drawing.Size(49, 20)
        Me.SkickaTid.TabIndex = 117
        Me.SkickaTid.Text = "Skicka"
        Me.SkickaTid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SkickaTid.UseVisualStyleBackColor = False
        '
        'SkickaLog
        '
        Me.SkickaLog.BackColor = System.Drawing.SystemColors.Control
        Me.SkickaLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkickaLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkickaLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkickaLog.Location = New System.Drawing.Point(153, 420)
        Me.SkickaLog.Name = "SkickaLog"
        Me.SkickaLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkickaLog.Size = New System.Drawing.Size(49, 20)
        Me.SkickaLog.TabIndex = 116
        Me.SkickaLog.Text = "Skicka"
        Me.SkickaLog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SkickaLog.UseVisualStyleBackColor = False
        '
        'SkickaHog
        '
        Me.SkickaHog.BackColor = System.Drawing.SystemColors.Control
        Me.SkickaHog.Cursor = System.Windows.Forms.Cursors.Default
        Me.SkickaHog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkickaHog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkickaHog.Location = New System.Drawing.Point(105, 420)
        Me.SkickaHog.Name = "SkickaHog"
        Me.SkickaHog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SkickaHog.Size = New System.Drawing.Size(49, 20)
        Me.SkickaHog.TabIndex = 115
        Me.SkickaHog.Text = "Skicka"
        Me.SkickaHog.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SkickaHog.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 402)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(97, 35)
        Me.Label40.TabIndex = 114
        Me.Label40.Text = "Skicka värde till alla månaderna"
        '
        'ElHogTxtbox
        '
        Me.ElHogTxtbox.AcceptsReturn = True
        Me.ElHogTxtbox.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogTxtbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogTxtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogTxtbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogTxtbox.Location = New System.Drawing.Point(105, 402)
        Me.ElHogTxtbox.MaxLength = 0
        Me.ElHogTxtbox.Name = "ElHogTxtbox"
        Me.ElHogTxtbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogTxtbox.Size = New System.Drawing.Size(49, 20)
        Me.ElHogTxtbox.TabIndex = 111
        Me.ElHogTxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTxtbox
        '
        Me.ElLogTxtbox.AcceptsReturn = True
        Me.ElLogTxtbox.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTxtbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTxtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTxtbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTxtbox.Location = New System.Drawing.Point(153, 402)
        Me.ElLogTxtbox.MaxLength = 0
        Me.ElLogTxtbox.Name = "ElLogTxtbox"
        Me.ElLogTxtbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTxtbox.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTxtbox.TabIndex = 112
        Me.ElLogTxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElTidTxtbox
        '
        Me.ElTidTxtbox.AcceptsReturn = True
        Me.ElTidTxtbox.BackColor = System.Drawing.SystemColors.Window
        Me.ElTidTxtbox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElTidTxtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElTidTxtbox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElTidTxtbox.Location = New System.Drawing.Point(201, 402)
        Me.ElTidTxtbox.MaxLength = 0
        Me.ElTidTxtbox.Name = "ElTidTxtbox"
        Me.ElTidTxtbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElTidTxtbox.Size = New System.Drawing.Size(49, 20)
        Me.ElTidTxtbox.TabIndex = 113
        Me.ElTidTxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FastAvgiftGasTxt
        '
        Me.FastAvgiftGasTxt.AcceptsReturn = True
        Me.FastAvgiftGasTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FastAvgiftGasTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FastAvgiftGasTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastAvgiftGasTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FastAvgiftGasTxt.Location = New System.Drawing.Point(185, 16)
        Me.FastAvgiftGasTxt.MaxLength = 0
        Me.FastAvgiftGasTxt.Name = "FastAvgiftGasTxt"
        Me.FastAvgiftGasTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FastAvgiftGasTxt.Size = New System.Drawing.Size(49, 20)
        Me.FastAvgiftGasTxt.TabIndex = 108
        Me.FastAvgiftGasTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FastAvgiftElTxt
        '
        Me.FastAvgiftElTxt.AcceptsReturn = True
        Me.FastAvgiftElTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FastAvgiftElTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FastAvgiftElTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastAvgiftElTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FastAvgiftElTxt.Location = New System.Drawing.Point(185, 80)
        Me.FastAvgiftElTxt.MaxLength = 0
        Me.FastAvgiftElTxt.Name = "FastAvgiftElTxt"
        Me.FastAvgiftElTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FastAvgiftElTxt.Size = New System.Drawing.Size(49, 20)
        Me.FastAvgiftElTxt.TabIndex = 1
        Me.FastAvgiftElTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.ElHogavgiftM1Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM2Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM3Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM4Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM5Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM6Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM7Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM8Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM9Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM10Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM11Txt)
        Me.Frame4.Controls.Add(Me.ElHogavgiftM12Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM1Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM2Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM3Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM4Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM5Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM6Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM7Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM8Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM9Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM10Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM11Txt)
        Me.Frame4.Controls.Add(Me.ElLogavgiftM12Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM1Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM2Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM3Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM4Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM5Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM6Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM7Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM8Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM9Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM10Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM11Txt)
        Me.Frame4.Controls.Add(Me.ElLogTidM12Txt)
        Me.Frame4.Controls.Add(Me.Label25)
        Me.Frame4.Controls.Add(Me.Label12)
        Me.Frame4.Controls.Add(Me.Label20)
        Me.Frame4.Controls.Add(Me.Label16)
        Me.Frame4.Controls.Add(Me.Label13)
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Frame4.Controls.Add(Me.Label22)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(105, 136)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(145, 249)
        Me.Frame4.TabIndex = 74
        Me.Frame4.TabStop = False
        '
        'ElHogavgiftM1Txt
        '
        Me.ElHogavgiftM1Txt.AcceptsReturn = True
        Me.ElHogavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM1Txt.Location = New System.Drawing.Point(0, 48)
        Me.ElHogavgiftM1Txt.MaxLength = 0
        Me.ElHogavgiftM1Txt.Name = "ElHogavgiftM1Txt"
        Me.ElHogavgiftM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM1Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM1Txt.TabIndex = 2
        Me.ElHogavgiftM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM2Txt
        '
        Me.ElHogavgiftM2Txt.AcceptsReturn = True
        Me.ElHogavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM2Txt.Location = New System.Drawing.Point(0, 64)
        Me.ElHogavgiftM2Txt.MaxLength = 0
        Me.ElHogavgiftM2Txt.Name = "ElHogavgiftM2Txt"
        Me.ElHogavgiftM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM2Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM2Txt.TabIndex = 3
        Me.ElHogavgiftM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM3Txt
        '
        Me.ElHogavgiftM3Txt.AcceptsReturn = True
        Me.ElHogavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM3Txt.Location = New System.Drawing.Point(0, 80)
        Me.ElHogavgiftM3Txt.MaxLength = 0
        Me.ElHogavgiftM3Txt.Name = "ElHogavgiftM3Txt"
        Me.ElHogavgiftM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM3Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM3Txt.TabIndex = 4
        Me.ElHogavgiftM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM4Txt
        '
        Me.ElHogavgiftM4Txt.AcceptsReturn = True
        Me.ElHogavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM4Txt.Location = New System.Drawing.Point(0, 96)
        Me.ElHogavgiftM4Txt.MaxLength = 0
        Me.ElHogavgiftM4Txt.Name = "ElHogavgiftM4Txt"
        Me.ElHogavgiftM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM4Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM4Txt.TabIndex = 5
        Me.ElHogavgiftM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM5Txt
        '
        Me.ElHogavgiftM5Txt.AcceptsReturn = True
        Me.ElHogavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM5Txt.Location = New System.Drawing.Point(0, 112)
        Me.ElHogavgiftM5Txt.MaxLength = 0
        Me.ElHogavgiftM5Txt.Name = "ElHogavgiftM5Txt"
        Me.ElHogavgiftM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM5Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM5Txt.TabIndex = 6
        Me.ElHogavgiftM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM6Txt
        '
        Me.ElHogavgiftM6Txt.AcceptsReturn = True
        Me.ElHogavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM6Txt.Location = New System.Drawing.Point(0, 128)
        Me.ElHogavgiftM6Txt.MaxLength = 0
        Me.ElHogavgiftM6Txt.Name = "ElHogavgiftM6Txt"
        Me.ElHogavgiftM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM6Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM6Txt.TabIndex = 7
        Me.ElHogavgiftM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM7Txt
        '
        Me.ElHogavgiftM7Txt.AcceptsReturn = True
        Me.ElHogavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM7Txt.Location = New System.Drawing.Point(0, 144)
        Me.ElHogavgiftM7Txt.MaxLength = 0
        Me.ElHogavgiftM7Txt.Name = "ElHogavgiftM7Txt"
        Me.ElHogavgiftM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM7Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM7Txt.TabIndex = 8
        Me.ElHogavgiftM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM8Txt
        '
        Me.ElHogavgiftM8Txt.AcceptsReturn = True
        Me.ElHogavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM8Txt.Location = New System.Drawing.Point(0, 160)
        Me.ElHogavgiftM8Txt.MaxLength = 0
        Me.ElHogavgiftM8Txt.Name = "ElHogavgiftM8Txt"
        Me.ElHogavgiftM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM8Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM8Txt.TabIndex = 9
        Me.ElHogavgiftM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM9Txt
        '
        Me.ElHogavgiftM9Txt.AcceptsReturn = True
        Me.ElHogavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM9Txt.Location = New System.Drawing.Point(0, 176)
        Me.ElHogavgiftM9Txt.MaxLength = 0
        Me.ElHogavgiftM9Txt.Name = "ElHogavgiftM9Txt"
        Me.ElHogavgiftM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM9Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM9Txt.TabIndex = 10
        Me.ElHogavgiftM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM10Txt
        '
        Me.ElHogavgiftM10Txt.AcceptsReturn = True
        Me.ElHogavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM10Txt.Location = New System.Drawing.Point(0, 192)
        Me.ElHogavgiftM10Txt.MaxLength = 0
        Me.ElHogavgiftM10Txt.Name = "ElHogavgiftM10Txt"
        Me.ElHogavgiftM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM10Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM10Txt.TabIndex = 11
        Me.ElHogavgiftM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM11Txt
        '
        Me.ElHogavgiftM11Txt.AcceptsReturn = True
        Me.ElHogavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM11Txt.Location = New System.Drawing.Point(0, 208)
        Me.ElHogavgiftM11Txt.MaxLength = 0
        Me.ElHogavgiftM11Txt.Name = "ElHogavgiftM11Txt"
        Me.ElHogavgiftM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM11Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM11Txt.TabIndex = 12
        Me.ElHogavgiftM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElHogavgiftM12Txt
        '
        Me.ElHogavgiftM12Txt.AcceptsReturn = True
        Me.ElHogavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElHogavgiftM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElHogavgiftM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElHogavgiftM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElHogavgiftM12Txt.Location = New System.Drawing.Point(0, 224)
        Me.ElHogavgiftM12Txt.MaxLength = 0
        Me.ElHogavgiftM12Txt.Name = "ElHogavgiftM12Txt"
        Me.ElHogavgiftM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElHogavgiftM12Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElHogavgiftM12Txt.TabIndex = 13
        Me.ElHogavgiftM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM1Txt
        '
        Me.ElLogavgiftM1Txt.AcceptsReturn = True
        Me.ElLogavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM1Txt.Location = New System.Drawing.Point(48, 48)
        Me.ElLogavgiftM1Txt.MaxLength = 0
        Me.ElLogavgiftM1Txt.Name = "ElLogavgiftM1Txt"
        Me.ElLogavgiftM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM1Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM1Txt.TabIndex = 14
        Me.ElLogavgiftM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM2Txt
        '
        Me.ElLogavgiftM2Txt.AcceptsReturn = True
        Me.ElLogavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM2Txt.Location = New System.Drawing.Point(48, 64)
        Me.ElLogavgiftM2Txt.MaxLength = 0
        Me.ElLogavgiftM2Txt.Name = "ElLogavgiftM2Txt"
        Me.ElLogavgiftM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM2Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM2Txt.TabIndex = 15
        Me.ElLogavgiftM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM3Txt
        '
        Me.ElLogavgiftM3Txt.AcceptsReturn = True
        Me.ElLogavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM3Txt.Location = New System.Drawing.Point(48, 80)
        Me.ElLogavgiftM3Txt.MaxLength = 0
        Me.ElLogavgiftM3Txt.Name = "ElLogavgiftM3Txt"
        Me.ElLogavgiftM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM3Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM3Txt.TabIndex = 16
        Me.ElLogavgiftM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM4Txt
        '
        Me.ElLogavgiftM4Txt.AcceptsReturn = True
        Me.ElLogavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM4Txt.Location = New System.Drawing.Point(48, 96)
        Me.ElLogavgiftM4Txt.MaxLength = 0
        Me.ElLogavgiftM4Txt.Name = "ElLogavgiftM4Txt"
        Me.ElLogavgiftM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM4Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM4Txt.TabIndex = 17
        Me.ElLogavgiftM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM5Txt
        '
        Me.ElLogavgiftM5Txt.AcceptsReturn = True
        Me.ElLogavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM5Txt.Location = New System.Drawing.Point(48, 112)
        Me.ElLogavgiftM5Txt.MaxLength = 0
        Me.ElLogavgiftM5Txt.Name = "ElLogavgiftM5Txt"
        Me.ElLogavgiftM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM5Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM5Txt.TabIndex = 18
        Me.ElLogavgiftM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM6Txt
        '
        Me.ElLogavgiftM6Txt.AcceptsReturn = True
        Me.ElLogavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM6Txt.Location = New System.Drawing.Point(48, 128)
        Me.ElLogavgiftM6Txt.MaxLength = 0
        Me.ElLogavgiftM6Txt.Name = "ElLogavgiftM6Txt"
        Me.ElLogavgiftM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM6Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM6Txt.TabIndex = 19
        Me.ElLogavgiftM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM7Txt
        '
        Me.ElLogavgiftM7Txt.AcceptsReturn = True
        Me.ElLogavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM7Txt.Location = New System.Drawing.Point(48, 144)
        Me.ElLogavgiftM7Txt.MaxLength = 0
        Me.ElLogavgiftM7Txt.Name = "ElLogavgiftM7Txt"
        Me.ElLogavgiftM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM7Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM7Txt.TabIndex = 20
        Me.ElLogavgiftM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM8Txt
        '
        Me.ElLogavgiftM8Txt.AcceptsReturn = True
        Me.ElLogavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM8Txt.Location = New System.Drawing.Point(48, 160)
        Me.ElLogavgiftM8Txt.MaxLength = 0
        Me.ElLogavgiftM8Txt.Name = "ElLogavgiftM8Txt"
        Me.ElLogavgiftM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM8Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM8Txt.TabIndex = 21
        Me.ElLogavgiftM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM9Txt
        '
        Me.ElLogavgiftM9Txt.AcceptsReturn = True
        Me.ElLogavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM9Txt.Location = New System.Drawing.Point(48, 176)
        Me.ElLogavgiftM9Txt.MaxLength = 0
        Me.ElLogavgiftM9Txt.Name = "ElLogavgiftM9Txt"
        Me.ElLogavgiftM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM9Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM9Txt.TabIndex = 22
        Me.ElLogavgiftM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM10Txt
        '
        Me.ElLogavgiftM10Txt.AcceptsReturn = True
        Me.ElLogavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM10Txt.Location = New System.Drawing.Point(48, 192)
        Me.ElLogavgiftM10Txt.MaxLength = 0
        Me.ElLogavgiftM10Txt.Name = "ElLogavgiftM10Txt"
        Me.ElLogavgiftM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM10Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM10Txt.TabIndex = 23
        Me.ElLogavgiftM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM11Txt
        '
        Me.ElLogavgiftM11Txt.AcceptsReturn = True
        Me.ElLogavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM11Txt.Location = New System.Drawing.Point(48, 208)
        Me.ElLogavgiftM11Txt.MaxLength = 0
        Me.ElLogavgiftM11Txt.Name = "ElLogavgiftM11Txt"
        Me.ElLogavgiftM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM11Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM11Txt.TabIndex = 24
        Me.ElLogavgiftM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogavgiftM12Txt
        '
        Me.ElLogavgiftM12Txt.AcceptsReturn = True
        Me.ElLogavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogavgiftM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogavgiftM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogavgiftM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogavgiftM12Txt.Location = New System.Drawing.Point(48, 224)
        Me.ElLogavgiftM12Txt.MaxLength = 0
        Me.ElLogavgiftM12Txt.Name = "ElLogavgiftM12Txt"
        Me.ElLogavgiftM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogavgiftM12Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogavgiftM12Txt.TabIndex = 25
        Me.ElLogavgiftM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM1Txt
        '
        Me.ElLogTidM1Txt.AcceptsReturn = True
        Me.ElLogTidM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM1Txt.Location = New System.Drawing.Point(96, 48)
        Me.ElLogTidM1Txt.MaxLength = 0
        Me.ElLogTidM1Txt.Name = "ElLogTidM1Txt"
        Me.ElLogTidM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM1Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM1Txt.TabIndex = 26
        Me.ElLogTidM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM2Txt
        '
        Me.ElLogTidM2Txt.AcceptsReturn = True
        Me.ElLogTidM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM2Txt.Location = New System.Drawing.Point(96, 64)
        Me.ElLogTidM2Txt.MaxLength = 0
        Me.ElLogTidM2Txt.Name = "ElLogTidM2Txt"
        Me.ElLogTidM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM2Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM2Txt.TabIndex = 27
        Me.ElLogTidM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM3Txt
        '
        Me.ElLogTidM3Txt.AcceptsReturn = True
        Me.ElLogTidM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM3Txt.Location = New System.Drawing.Point(96, 80)
        Me.ElLogTidM3Txt.MaxLength = 0
        Me.ElLogTidM3Txt.Name = "ElLogTidM3Txt"
        Me.ElLogTidM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM3Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM3Txt.TabIndex = 28
        Me.ElLogTidM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM4Txt
        '
        Me.ElLogTidM4Txt.AcceptsReturn = True
        Me.ElLogTidM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM4Txt.Location = New System.Drawing.Point(96, 96)
        Me.ElLogTidM4Txt.MaxLength = 0
        Me.ElLogTidM4Txt.Name = "ElLogTidM4Txt"
        Me.ElLogTidM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM4Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM4Txt.TabIndex = 29
        Me.ElLogTidM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM5Txt
        '
        Me.ElLogTidM5Txt.AcceptsReturn = True
        Me.ElLogTidM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM5Txt.Location = New System.Drawing.Point(96, 112)
        Me.ElLogTidM5Txt.MaxLength = 0
        Me.ElLogTidM5Txt.Name = "ElLogTidM5Txt"
        Me.ElLogTidM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM5Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM5Txt.TabIndex = 30
        Me.ElLogTidM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM6Txt
        '
        Me.ElLogTidM6Txt.AcceptsReturn = True
        Me.ElLogTidM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM6Txt.Location = New System.Drawing.Point(96, 128)
        Me.ElLogTidM6Txt.MaxLength = 0
        Me.ElLogTidM6Txt.Name = "ElLogTidM6Txt"
        Me.ElLogTidM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM6Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM6Txt.TabIndex = 31
        Me.ElLogTidM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM7Txt
        '
        Me.ElLogTidM7Txt.AcceptsReturn = True
        Me.ElLogTidM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM7Txt.Location = New System.Drawing.Point(96, 144)
        Me.ElLogTidM7Txt.MaxLength = 0
        Me.ElLogTidM7Txt.Name = "ElLogTidM7Txt"
        Me.ElLogTidM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM7Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM7Txt.TabIndex = 32
        Me.ElLogTidM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM8Txt
        '
        Me.ElLogTidM8Txt.AcceptsReturn = True
        Me.ElLogTidM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM8Txt.Location = New System.Drawing.Point(96, 160)
        Me.ElLogTidM8Txt.MaxLength = 0
        Me.ElLogTidM8Txt.Name = "ElLogTidM8Txt"
        Me.ElLogTidM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM8Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM8Txt.TabIndex = 33
        Me.ElLogTidM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM9Txt
        '
        Me.ElLogTidM9Txt.AcceptsReturn = True
        Me.ElLogTidM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM9Txt.Location = New System.Drawing.Point(96, 176)
        Me.ElLogTidM9Txt.MaxLength = 0
        Me.ElLogTidM9Txt.Name = "ElLogTidM9Txt"
        Me.ElLogTidM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM9Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM9Txt.TabIndex = 34
        Me.ElLogTidM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM10Txt
        '
        Me.ElLogTidM10Txt.AcceptsReturn = True
        Me.ElLogTidM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM10Txt.Location = New System.Drawing.Point(96, 192)
        Me.ElLogTidM10Txt.MaxLength = 0
        Me.ElLogTidM10Txt.Name = "ElLogTidM10Txt"
        Me.ElLogTidM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM10Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM10Txt.TabIndex = 35
        Me.ElLogTidM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM11Txt
        '
        Me.ElLogTidM11Txt.AcceptsReturn = True
        Me.ElLogTidM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM11Txt.Location = New System.Drawing.Point(96, 208)
        Me.ElLogTidM11Txt.MaxLength = 0
        Me.ElLogTidM11Txt.Name = "ElLogTidM11Txt"
        Me.ElLogTidM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM11Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM11Txt.TabIndex = 36
        Me.ElLogTidM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElLogTidM12Txt
        '
        Me.ElLogTidM12Txt.AcceptsReturn = True
        Me.ElLogTidM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.ElLogTidM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElLogTidM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLogTidM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElLogTidM12Txt.Location = New System.Drawing.Point(96, 224)
        Me.ElLogTidM12Txt.MaxLength = 0
        Me.ElLogTidM12Txt.Name = "ElLogTidM12Txt"
        Me.ElLogTidM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElLogTidM12Txt.Size = New System.Drawing.Size(49, 20)
        Me.ElLogTidM12Txt.TabIndex = 37
        Me.ElLogTidM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(145, 17)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "El"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(0, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Hög"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(0, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(49, 17)
        Me.Label20.TabIndex = 79
        Me.Label20.Text = "Kr/kWh"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(48, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(49, 17)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "Låg"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(48, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "Kr/kWh"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(96, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(49, 17)
        Me.Label31.TabIndex = 76
        Me.Label31.Text = "Låg tid"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(96, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(49, 17)
        Me.Label22.TabIndex = 75
        Me.Label22.Text = "Tim/dygn"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OljekostTxt
        '
        Me.OljekostTxt.AcceptsReturn = True
        Me.OljekostTxt.BackColor = System.Drawing.SystemColors.Window
        Me.OljekostTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OljekostTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OljekostTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OljekostTxt.Location = New System.Drawing.Point(185, 48)
        Me.OljekostTxt.MaxLength = 0
        Me.OljekostTxt.Name = "OljekostTxt"
        Me.OljekostTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OljekostTxt.Size = New System.Drawing.Size(49, 20)
        Me.OljekostTxt.TabIndex = 69
        Me.OljekostTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(93, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(81, 17)
        Me.Label29.TabIndex = 110
        Me.Label29.Text = "Fast avgift, Gas"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(233, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(17, 17)
        Me.Label28.TabIndex = 109
        Me.Label28.Text = "Kr"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(93, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(80, 17)
        Me.Label21.TabIndex = 107
        Me.Label21.Text = "Oljekostnad"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(233, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(33, 17)
        Me.Label19.TabIndex = 106
        Me.Label19.Text = "Kr/m³"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(233, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(17, 17)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "Kr"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(29, 360)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = " December"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(29, 344)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(70, 17)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = " November"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(29, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(70, 17)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = " Oktober"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(29, 312)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(70, 17)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = " September"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(29, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = " Augusti"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(29, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(70, 17)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = " Juli"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(29, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(70, 17)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = " Juni"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(29, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = " Maj"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(29, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = " April"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(29, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(70, 17)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = " Mars"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(29, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = " Februari"
        '
        'la1
        '
        Me.la1.BackColor = System.Drawing.Color.Silver
        Me.la1.Cursor = System.Windows.Forms.Cursors.Default
        Me.la1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.la1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.la1.Location = New System.Drawing.Point(29, 184)
        Me.la1.Name = "la1"
        Me.la1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.la1.Size = New System.Drawing.Size(70, 17)
        Me.la1.TabIndex = 93
        Me.la1.Text = " Januari"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(29, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(70, 17)
        Me.Label17.TabIndex = 92
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(29, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(70, 33)
        Me.Label18.TabIndex = 91
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(93, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(80, 33)
        Me.Label26.TabIndex = 90
        Me.Label26.Text = "Fast avgift, El"
        '
        'EffektAvgiftFrame2
        '
        Me.EffektAvgiftFrame2.BackColor = System.Drawing.SystemColors.Control
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label41)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EavgiftEgetOpt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EavgiftEgetTxt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM12Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM11Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM10Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM9Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM8Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM7Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM6Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM5Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM4Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM3Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM2Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektavgiftM1Txt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EavgiftEne21Opt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EavgiftEne22Opt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EavgiftBerOpt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.EffektAvgiftTxt)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label39)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label38)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label37)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label36)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label35)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label34)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label24)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label27)
        Me.EffektAvgiftFrame2.Controls.Add(Me.Label14)
        Me.EffektAvgiftFrame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektAvgiftFrame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EffektAvgiftFrame2.Location = New System.Drawing.Point(454, 8)
        Me.EffektAvgiftFrame2.Name = "EffektAvgiftFrame2"
        Me.EffektAvgiftFrame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektAvgiftFrame2.Size = New System.Drawing.Size(252, 451)
        Me.EffektAvgiftFrame2.TabIndex = 70
        Me.EffektAvgiftFrame2.TabStop = False
        Me.EffektAvgiftFrame2.Text = "Effektavgift, FJV"
        Me.EffektAvgiftFrame2.Visible = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(169, 19)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(77, 49)
        Me.Label41.TabIndex = 132
        Me.Label41.Text = "Beräknad toppeffekten ? kW."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EavgiftEgetOpt
        '
        Me.EavgiftEgetOpt.BackColor = System.Drawing.SystemColors.Control
        Me.EavgiftEgetOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EavgiftEgetOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EavgiftEgetOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EavgiftEgetOpt.Location = New System.Drawing.Point(8, 64)
        Me.EavgiftEgetOpt.Name = "EavgiftEgetOpt"
        Me.EavgiftEgetOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EavgiftEgetOpt.Size = New System.Drawing.Size(73, 17)
        Me.EavgiftEgetOpt.TabIndex = 130
        Me.EavgiftEgetOpt.TabStop = True
        Me.EavgiftEgetOpt.Text = "Eget värde"
        Me.EavgiftEgetOpt.UseVisualStyleBackColor = False
        '
        'EavgiftEgetTxt
        '
        Me.EavgiftEgetTxt.AcceptsReturn = True
        Me.EavgiftEgetTxt.BackColor = System.Drawing.SystemColors.Window
        Me.EavgiftEgetTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EavgiftEgetTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EavgiftEgetTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EavgiftEgetTxt.Location = New System.Drawing.Point(91, 64)
        Me.EavgiftEgetTxt.MaxLength = 0
        Me.EavgiftEgetTxt.Name = "EavgiftEgetTxt"
        Me.EavgiftEgetTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EavgiftEgetTxt.Size = New System.Drawing.Size(41, 20)
        Me.EavgiftEgetTxt.TabIndex = 129
        Me.EavgiftEgetTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM12Txt
        '
        Me.EffektavgiftM12Txt.AcceptsReturn = True
        Me.EffektavgiftM12Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM12Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM12Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM12Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM12Txt.Location = New System.Drawing.Point(24, 360)
        Me.EffektavgiftM12Txt.MaxLength = 0
        Me.EffektavgiftM12Txt.Name = "EffektavgiftM12Txt"
        Me.EffektavgiftM12Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM12Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM12Txt.TabIndex = 122
        Me.EffektavgiftM12Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM11Txt
        '
        Me.EffektavgiftM11Txt.AcceptsReturn = True
        Me.EffektavgiftM11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM11Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM11Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM11Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM11Txt.Location = New System.Drawing.Point(24, 344)
        Me.EffektavgiftM11Txt.MaxLength = 0
        Me.EffektavgiftM11Txt.Name = "EffektavgiftM11Txt"
        Me.EffektavgiftM11Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM11Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM11Txt.TabIndex = 121
        Me.EffektavgiftM11Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM10Txt
        '
        Me.EffektavgiftM10Txt.AcceptsReturn = True
        Me.EffektavgiftM10Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM10Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM10Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM10Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM10Txt.Location = New System.Drawing.Point(24, 328)
        Me.EffektavgiftM10Txt.MaxLength = 0
        Me.EffektavgiftM10Txt.Name = "EffektavgiftM10Txt"
        Me.EffektavgiftM10Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM10Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM10Txt.TabIndex = 120
        Me.EffektavgiftM10Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM9Txt
        '
        Me.EffektavgiftM9Txt.AcceptsReturn = True
        Me.EffektavgiftM9Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM9Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM9Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM9Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM9Txt.Location = New System.Drawing.Point(24, 312)
        Me.EffektavgiftM9Txt.MaxLength = 0
        Me.EffektavgiftM9Txt.Name = "EffektavgiftM9Txt"
        Me.EffektavgiftM9Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM9Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM9Txt.TabIndex = 119
        Me.EffektavgiftM9Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM8Txt
        '
        Me.EffektavgiftM8Txt.AcceptsReturn = True
        Me.EffektavgiftM8Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM8Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM8Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM8Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM8Txt.Location = New System.Drawing.Point(24, 296)
        Me.EffektavgiftM8Txt.MaxLength = 0
        Me.EffektavgiftM8Txt.Name = "EffektavgiftM8Txt"
        Me.EffektavgiftM8Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM8Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM8Txt.TabIndex = 118
        Me.EffektavgiftM8Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM7Txt
        '
        Me.EffektavgiftM7Txt.AcceptsReturn = True
        Me.EffektavgiftM7Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM7Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM7Txt.Location = New System.Drawing.Point(24, 280)
        Me.EffektavgiftM7Txt.MaxLength = 0
        Me.EffektavgiftM7Txt.Name = "EffektavgiftM7Txt"
        Me.EffektavgiftM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM7Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM7Txt.TabIndex = 117
        Me.EffektavgiftM7Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM6Txt
        '
        Me.EffektavgiftM6Txt.AcceptsReturn = True
        Me.EffektavgiftM6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM6Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM6Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM6Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM6Txt.Location = New System.Drawing.Point(24, 264)
        Me.EffektavgiftM6Txt.MaxLength = 0
        Me.EffektavgiftM6Txt.Name = "EffektavgiftM6Txt"
        Me.EffektavgiftM6Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM6Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM6Txt.TabIndex = 116
        Me.EffektavgiftM6Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM5Txt
        '
        Me.EffektavgiftM5Txt.AcceptsReturn = True
        Me.EffektavgiftM5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM5Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM5Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM5Txt.Location = New System.Drawing.Point(24, 248)
        Me.EffektavgiftM5Txt.MaxLength = 0
        Me.EffektavgiftM5Txt.Name = "EffektavgiftM5Txt"
        Me.EffektavgiftM5Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM5Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM5Txt.TabIndex = 115
        Me.EffektavgiftM5Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM4Txt
        '
        Me.EffektavgiftM4Txt.AcceptsReturn = True
        Me.EffektavgiftM4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM4Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM4Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM4Txt.Location = New System.Drawing.Point(24, 232)
        Me.EffektavgiftM4Txt.MaxLength = 0
        Me.EffektavgiftM4Txt.Name = "EffektavgiftM4Txt"
        Me.EffektavgiftM4Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM4Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM4Txt.TabIndex = 114
        Me.EffektavgiftM4Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM3Txt
        '
        Me.EffektavgiftM3Txt.AcceptsReturn = True
        Me.EffektavgiftM3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM3Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM3Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM3Txt.Location = New System.Drawing.Point(24, 216)
        Me.EffektavgiftM3Txt.MaxLength = 0
        Me.EffektavgiftM3Txt.Name = "EffektavgiftM3Txt"
        Me.EffektavgiftM3Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM3Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM3Txt.TabIndex = 113
        Me.EffektavgiftM3Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM2Txt
        '
        Me.EffektavgiftM2Txt.AcceptsReturn = True
        Me.EffektavgiftM2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM2Txt.Location = New System.Drawing.Point(24, 200)
        Me.EffektavgiftM2Txt.MaxLength = 0
        Me.EffektavgiftM2Txt.Name = "EffektavgiftM2Txt"
        Me.EffektavgiftM2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM2Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM2Txt.TabIndex = 112
        Me.EffektavgiftM2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EffektavgiftM1Txt
        '
        Me.EffektavgiftM1Txt.AcceptsReturn = True
        Me.EffektavgiftM1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektavgiftM1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektavgiftM1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektavgiftM1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektavgiftM1Txt.Location = New System.Drawing.Point(24, 184)
        Me.EffektavgiftM1Txt.MaxLength = 0
        Me.EffektavgiftM1Txt.Name = "EffektavgiftM1Txt"
        Me.EffektavgiftM1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektavgiftM1Txt.Size = New System.Drawing.Size(57, 20)
        Me.EffektavgiftM1Txt.TabIndex = 111
        Me.EffektavgiftM1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EavgiftEne21Opt
        '
        Me.EavgiftEne21Opt.BackColor = System.Drawing.SystemColors.Control
        Me.EavgiftEne21Opt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EavgiftEne21Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EavgiftEne21Opt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EavgiftEne21Opt.Location = New System.Drawing.Point(8, 48)
        Me.EavgiftEne21Opt.Name = "EavgiftEne21Opt"
        Me.EavgiftEne21Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EavgiftEne21Opt.Size = New System.Drawing.Size(105, 17)
        Me.EavgiftEne21Opt.TabIndex = 65
        Me.EavgiftEne21Opt.TabStop = True
        Me.EavgiftEne21Opt.Text = "Årsenergi/2100"
        Me.EavgiftEne21Opt.UseVisualStyleBackColor = False
        '
        'EavgiftEne22Opt
        '
        Me.EavgiftEne22Opt.BackColor = System.Drawing.SystemColors.Control
        Me.EavgiftEne22Opt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EavgiftEne22Opt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EavgiftEne22Opt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EavgiftEne22Opt.Location = New System.Drawing.Point(8, 32)
        Me.EavgiftEne22Opt.Name = "EavgiftEne22Opt"
        Me.EavgiftEne22Opt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EavgiftEne22Opt.Size = New System.Drawing.Size(105, 17)
        Me.EavgiftEne22Opt.TabIndex = 64
        Me.EavgiftEne22Opt.TabStop = True
        Me.EavgiftEne22Opt.Text = "Årsenergi/2200"
        Me.EavgiftEne22Opt.UseVisualStyleBackColor = False
        '
        'EavgiftBerOpt
        '
        Me.EavgiftBerOpt.BackColor = System.Drawing.SystemColors.Control
        Me.EavgiftBerOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EavgiftBerOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EavgiftBerOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EavgiftBerOpt.Location = New System.Drawing.Point(8, 16)
        Me.EavgiftBerOpt.Name = "EavgiftBerOpt"
        Me.EavgiftBerOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EavgiftBerOpt.Size = New System.Drawing.Size(185, 17)
        Me.EavgiftBerOpt.TabIndex = 63
        Me.EavgiftBerOpt.TabStop = True
        Me.EavgiftBerOpt.Text = "Beräknas på toppeffekten"
        Me.EavgiftBerOpt.UseVisualStyleBackColor = False
        '
        'EffektAvgiftTxt
        '
        Me.EffektAvgiftTxt.AcceptsReturn = True
        Me.EffektAvgiftTxt.BackColor = System.Drawing.SystemColors.Window
        Me.EffektAvgiftTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EffektAvgiftTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektAvgiftTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EffektAvgiftTxt.Location = New System.Drawing.Point(91, 93)
        Me.EffektAvgiftTxt.MaxLength = 0
        Me.EffektAvgiftTxt.Name = "EffektAvgiftTxt"
        Me.EffektAvgiftTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektAvgiftTxt.Size = New System.Drawing.Size(41, 20)
        Me.EffektAvgiftTxt.TabIndex = 66
        Me.EffektAvgiftTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(138, 66)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(25, 17)
        Me.Label39.TabIndex = 131
        Me.Label39.Text = "kW"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(88, 248)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(123, 65)
        Me.Label38.TabIndex = 128
        Me.Label38.Text = "Effektavgift beräknas på toppeffekten ? kW."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(8, 387)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(87, 17)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "Total effektavgift"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(24, 152)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(57, 17)
        Me.Label36.TabIndex = 126
        Me.Label36.Text = "avgift"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(24, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(57, 17)
        Me.Label35.TabIndex = 125
        Me.Label35.Text = "Effekt-"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(24, 168)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(57, 17)
        Me.Label34.TabIndex = 124
        Me.Label34.Text = "Kr/mån"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 405)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(89, 17)
        Me.Label24.TabIndex = 123
        Me.Label24.Text = "avgift"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(138, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(41, 17)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Kr/kW"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(98, 17)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "Effektavgift"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Energtaxor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(797, 477)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "Energtaxor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Energitaxor"
        Me.Frame1.ResumeLayout(False)
        Me.EnergiFJVFrame.ResumeLayout(False)
        Me.EnergiFJVFrame.PerformLayout()
        Me.FJVTaxaFrame.ResumeLayout(False)
        Me.FJVTaxaFrame.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.EffektAvgiftFrame2.ResumeLayout(False)
        Me.EffektAvgiftFrame2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
