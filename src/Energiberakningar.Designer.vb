Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Energiberakningar))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.VVAndelTxt = New System.Windows.Forms.TextBox
		Me.UtetemperaturTxt = New System.Windows.Forms.TextBox
		Me.datum2 = New System.Windows.Forms.TextBox
		Me.datum1 = New System.Windows.Forms.TextBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.UteLab = New System.Windows.Forms.Label
		Me.UppvStartTempTxt = New System.Windows.Forms.TextBox
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.Arkiv = New System.Windows.Forms.ToolStripMenuItem
		Me.ProjektMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.OppnaMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.SparaMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.SparaSomMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.Skrivut = New System.Windows.Forms.ToolStripMenuItem
		Me.Avsluta = New System.Windows.Forms.ToolStripMenuItem
		Me.Visa = New System.Windows.Forms.ToolStripMenuItem
		Me.VarmepumpMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.EnergitaxorMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.VisatabellVSVPMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.VisatabellFJVVPMnu = New System.Windows.Forms.ToolStripMenuItem
		Me.Visaresultatmnu = New System.Windows.Forms.ToolStripMenuItem
		Me.Installningarmnu = New System.Windows.Forms.ToolStripMenuItem
		Me.Om = New System.Windows.Forms.ToolStripMenuItem
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.VPElPeriod = New System.Windows.Forms.Label
		Me.OljeKnp = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.EnergiPerlbl = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.EnergiVSArlbl = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.EnergiVVArlbl = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.EnergiArlbl = New System.Windows.Forms.Label
		Me.Command5 = New System.Windows.Forms.Button
		Me.EffektFrm = New System.Windows.Forms.GroupBox
		Me.Maxeffektlbl = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.EffektVVlbl = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.MaxeffektVSlbl = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Medeleffektlbl = New System.Windows.Forms.Label
		Me.Command4 = New System.Windows.Forms.Button
		Me.DimuteValj = New System.Windows.Forms.ComboBox
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.DTVVTxt = New System.Windows.Forms.TextBox
		Me.KVOpt = New System.Windows.Forms.RadioButton
		Me.VVOpt = New System.Windows.Forms.RadioButton
		Me.OrtValjare = New System.Windows.Forms.ComboBox
		Me.EnergiTxt = New System.Windows.Forms.TextBox
		Me.Energi1 = New System.Windows.Forms.TextBox
		Me.Energi2 = New System.Windows.Forms.TextBox
		Me.EnergiCP = New System.Windows.Forms.ComboBox
		Me.FlodeTxt = New System.Windows.Forms.TextBox
		Me.DagTxt = New System.Windows.Forms.TextBox
		Me.TidTxt = New System.Windows.Forms.TextBox
		Me.PannaVTxT = New System.Windows.Forms.TextBox
		Me.Flode2 = New System.Windows.Forms.TextBox
		Me.Flode1 = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.CMDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.CMDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me.CMDialog1Font = New System.Windows.Forms.FontDialog
		Me.CMDialog1Color = New System.Windows.Forms.ColorDialog
		Me.CMDialog1Print = New System.Windows.Forms.PrintDialog
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.MainMenu1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.EffektFrm.SuspendLayout()
		Me.SuspendLayout()
		'
		'VVAndelTxt
		'
		Me.VVAndelTxt.AcceptsReturn = True
		Me.VVAndelTxt.BackColor = System.Drawing.SystemColors.Window
		Me.VVAndelTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VVAndelTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VVAndelTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VVAndelTxt.Location = New System.Drawing.Point(139, 260)
		Me.VVAndelTxt.MaxLength = 0
		Me.VVAndelTxt.Name = "VVAndelTxt"
		Me.VVAndelTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VVAndelTxt.Size = New System.Drawing.Size(28, 20)
		Me.VVAndelTxt.TabIndex = 15
		Me.ToolTipMain.SetToolTip(Me.VVAndelTxt, "Andel varmvatten av kallvattenförbrukningen. Ange siffra mellan 0 och 100")
		'
		'UtetemperaturTxt
		'
		Me.UtetemperaturTxt.AcceptsReturn = True
		Me.UtetemperaturTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UtetemperaturTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UtetemperaturTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UtetemperaturTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UtetemperaturTxt.Location = New System.Drawing.Point(139, 292)
		Me.UtetemperaturTxt.MaxLength = 0
		Me.UtetemperaturTxt.Name = "UtetemperaturTxt"
		Me.UtetemperaturTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UtetemperaturTxt.Size = New System.Drawing.Size(28, 20)
		Me.UtetemperaturTxt.TabIndex = 12
		Me.ToolTipMain.SetToolTip(Me.UtetemperaturTxt, "Medeltemperatur, exl. sommarperioden")
		'
		'datum2
		'
		Me.datum2.AcceptsReturn = True
		Me.datum2.BackColor = System.Drawing.SystemColors.Window
		Me.datum2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.datum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.datum2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.datum2.Location = New System.Drawing.Point(13, 112)
		Me.datum2.MaxLength = 0
		Me.datum2.Name = "datum2"
		Me.datum2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.datum2.Size = New System.Drawing.Size(94, 20)
		Me.datum2.TabIndex = 5
		Me.ToolTipMain.SetToolTip(Me.datum2, "åååå-mm-dd tt.mm eller åååå-mm-dd eller tt.mm")
		'
		'datum1
		'
		Me.datum1.AcceptsReturn = True
		Me.datum1.BackColor = System.Drawing.SystemColors.Window
		Me.datum1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.datum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.datum1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.datum1.Location = New System.Drawing.Point(13, 96)
		Me.datum1.MaxLength = 0
		Me.datum1.Name = "datum1"
		Me.datum1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.datum1.Size = New System.Drawing.Size(94, 20)
		Me.datum1.TabIndex = 4
		Me.datum1.Text = "2013-01-01"
		Me.ToolTipMain.SetToolTip(Me.datum1, "åååå-mm-dd tt.mm eller åååå-mm-dd eller tt.mm")
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(10, 260)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(120, 17)
		Me.Label21.TabIndex = 42
		Me.Label21.Text = "% VV av KV"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.ToolTipMain.SetToolTip(Me.Label21, "Andel varmvatten av kallvattenförbrukningen. Ange siffra mellan 0 och 100.")
		'
		'UteLab
		'
		Me.UteLab.BackColor = System.Drawing.SystemColors.Control
		Me.UteLab.Cursor = System.Windows.Forms.Cursors.Default
		Me.UteLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UteLab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UteLab.Location = New System.Drawing.Point(10, 284)
		Me.UteLab.Name = "UteLab"
		Me.UteLab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UteLab.Size = New System.Drawing.Size(120, 25)
		Me.UteLab.TabIndex = 40
		Me.UteLab.Text = "Medelutetemperatur under mätperiod"
		Me.UteLab.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.ToolTipMain.SetToolTip(Me.UteLab, "Medeltemperatur, exl. sommarperioden")
		'
		'UppvStartTempTxt
		'
		Me.UppvStartTempTxt.AcceptsReturn = True
		Me.UppvStartTempTxt.BackColor = System.Drawing.SystemColors.Window
		Me.UppvStartTempTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UppvStartTempTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UppvStartTempTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UppvStartTempTxt.Location = New System.Drawing.Point(580, 17)
		Me.UppvStartTempTxt.MaxLength = 0
		Me.UppvStartTempTxt.Name = "UppvStartTempTxt"
		Me.UppvStartTempTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UppvStartTempTxt.Size = New System.Drawing.Size(41, 20)
		Me.UppvStartTempTxt.TabIndex = 71
		Me.UppvStartTempTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTipMain.SetToolTip(Me.UppvStartTempTxt, "Ange bryttemperaturen")
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Arkiv, Me.Visa, Me.Om})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(698, 24)
		Me.MainMenu1.TabIndex = 1
		'
		'Arkiv
		'
		Me.Arkiv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjektMnu, Me.OppnaMnu, Me.SparaMnu, Me.SparaSomMnu, Me.Skrivut, Me.Avsluta})
		Me.Arkiv.Name = "Arkiv"
		Me.Arkiv.Size = New System.Drawing.Size(46, 20)
		Me.Arkiv.Text = "Arkiv"
		'
		'ProjektMnu
		'
		Me.ProjektMnu.Name = "ProjektMnu"
		Me.ProjektMnu.Size = New System.Drawing.Size(193, 22)
		Me.ProjektMnu.Text = "Projekt"
		'
		'OppnaMnu
		'
		Me.OppnaMnu.Name = "OppnaMnu"
		Me.OppnaMnu.Size = New System.Drawing.Size(193, 22)
		Me.OppnaMnu.Text = "Öppna/Ta bort projekt"
		'
		'SparaMnu
		'
		Me.SparaMnu.Name = "SparaMnu"
		Me.SparaMnu.Size = New System.Drawing.Size(193, 22)
		Me.SparaMnu.Text = "Spara"
		'
		'SparaSomMnu
		'
		Me.SparaSomMnu.Name = "SparaSomMnu"
		Me.SparaSomMnu.Size = New System.Drawing.Size(193, 22)
		Me.SparaSomMnu.Text = "Spara som"
		'
		'Skrivut
		'
		Me.Skrivut.Name = "Skrivut"
		Me.Skrivut.Size = New System.Drawing.Size(193, 22)
		Me.Skrivut.Text = "Skriv ut"
		'
		'Avsluta
		'
		Me.Avsluta.Name = "Avsluta"
		Me.Avsluta.Size = New System.Drawing.Size(193, 22)
		Me.Avsluta.Text = "Avsluta"
		'
		'Visa
		'
		Me.Visa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VarmepumpMnu, Me.EnergitaxorMnu, Me.VisatabellVSVPMnu, Me.VisatabellFJVVPMnu, Me.Visaresultatmnu, Me.Installningarmnu})
		Me.Visa.Name = "Visa"
		Me.Visa.Size = New System.Drawing.Size(40, 20)
		Me.Visa.Text = "Visa"
		'
		'VarmepumpMnu
		'
		Me.VarmepumpMnu.Name = "VarmepumpMnu"
		Me.VarmepumpMnu.Size = New System.Drawing.Size(167, 22)
		Me.VarmepumpMnu.Text = "Värmepump"
		'
		'EnergitaxorMnu
		'
		Me.EnergitaxorMnu.Name = "EnergitaxorMnu"
		Me.EnergitaxorMnu.Size = New System.Drawing.Size(167, 22)
		Me.EnergitaxorMnu.Text = "Energitaxor"
		'
		'VisatabellVSVPMnu
		'
		Me.VisatabellVSVPMnu.Name = "VisatabellVSVPMnu"
		Me.VisatabellVSVPMnu.Size = New System.Drawing.Size(167, 22)
		Me.VisatabellVSVPMnu.Text = "Visa tabell, VS VP"
		'
		'VisatabellFJVVPMnu
		'
		Me.VisatabellFJVVPMnu.Name = "VisatabellFJVVPMnu"
		Me.VisatabellFJVVPMnu.Size = New System.Drawing.Size(167, 22)
		Me.VisatabellFJVVPMnu.Text = "Visa tabell, FJV VP"
		'
		'Visaresultatmnu
		'
		Me.Visaresultatmnu.Name = "Visaresultatmnu"
		Me.Visaresultatmnu.Size = New System.Drawing.Size(167, 22)
		Me.Visaresultatmnu.Text = "Visa resultat"
		'
		'Installningarmnu
		'
		Me.Installningarmnu.Name = "Installningarmnu"
		Me.Installningarmnu.Size = New System.Drawing.Size(167, 22)
		Me.Installningarmnu.Text = "Inställningar"
		'
		'Om
		'
		Me.Om.Name = "Om"
		Me.Om.Size = New System.Drawing.Size(39, 20)
		Me.Om.Text = "Om"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Label28)
		Me.Frame3.Controls.Add(Me.UppvStartTempTxt)
		Me.Frame3.Controls.Add(Me.Label25)
		Me.Frame3.Controls.Add(Me.VPElPeriod)
		Me.Frame3.Controls.Add(Me.OljeKnp)
		Me.Frame3.Controls.Add(Me.Frame1)
		Me.Frame3.Controls.Add(Me.Command5)
		Me.Frame3.Controls.Add(Me.EffektFrm)
		Me.Frame3.Controls.Add(Me.Command4)
		Me.Frame3.Controls.Add(Me.DimuteValj)
		Me.Frame3.Controls.Add(Me.Command3)
		Me.Frame3.Controls.Add(Me.Command2)
		Me.Frame3.Controls.Add(Me.Command1)
		Me.Frame3.Controls.Add(Me.DTVVTxt)
		Me.Frame3.Controls.Add(Me.VVAndelTxt)
		Me.Frame3.Controls.Add(Me.KVOpt)
		Me.Frame3.Controls.Add(Me.VVOpt)
		Me.Frame3.Controls.Add(Me.OrtValjare)
		Me.Frame3.Controls.Add(Me.UtetemperaturTxt)
		Me.Frame3.Controls.Add(Me.EnergiTxt)
		Me.Frame3.Controls.Add(Me.Energi1)
		Me.Frame3.Controls.Add(Me.Energi2)
		Me.Frame3.Controls.Add(Me.EnergiCP)
		Me.Frame3.Controls.Add(Me.FlodeTxt)
		Me.Frame3.Controls.Add(Me.DagTxt)
		Me.Frame3.Controls.Add(Me.TidTxt)
		Me.Frame3.Controls.Add(Me.PannaVTxT)
		Me.Frame3.Controls.Add(Me.Flode2)
		Me.Frame3.Controls.Add(Me.Flode1)
		Me.Frame3.Controls.Add(Me.datum2)
		Me.Frame3.Controls.Add(Me.datum1)
		Me.Frame3.Controls.Add(Me.Label39)
		Me.Frame3.Controls.Add(Me.Label34)
		Me.Frame3.Controls.Add(Me.Label33)
		Me.Frame3.Controls.Add(Me.Label26)
		Me.Frame3.Controls.Add(Me.Label22)
		Me.Frame3.Controls.Add(Me.Label21)
		Me.Frame3.Controls.Add(Me.Label1)
		Me.Frame3.Controls.Add(Me.UteLab)
		Me.Frame3.Controls.Add(Me.Label20)
		Me.Frame3.Controls.Add(Me.Label19)
		Me.Frame3.Controls.Add(Me.Label18)
		Me.Frame3.Controls.Add(Me.Label17)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Controls.Add(Me.Label16)
		Me.Frame3.Controls.Add(Me.Label15)
		Me.Frame3.Controls.Add(Me.Label14)
		Me.Frame3.Controls.Add(Me.Label12)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.Controls.Add(Me.Label11)
		Me.Frame3.Controls.Add(Me.Label10)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.Controls.Add(Me.Label6)
		Me.Frame3.Controls.Add(Me.Label5)
		Me.Frame3.Controls.Add(Me.Label4)
		Me.Frame3.Controls.Add(Me.Label3)
		Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame3.Location = New System.Drawing.Point(12, 24)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(666, 412)
		Me.Frame3.TabIndex = 0
		Me.Frame3.TabStop = False
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label28.Location = New System.Drawing.Point(621, 20)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(25, 17)
		Me.Label28.TabIndex = 72
		Me.Label28.Text = "°C"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(450, 11)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(122, 33)
		Me.Label25.TabIndex = 70
		Me.Label25.Text = "Utetemperatur när uppvärmningen startar."
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'VPElPeriod
		'
		Me.VPElPeriod.BackColor = System.Drawing.SystemColors.Control
		Me.VPElPeriod.Cursor = System.Windows.Forms.Cursors.Default
		Me.VPElPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VPElPeriod.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VPElPeriod.Location = New System.Drawing.Point(256, 163)
		Me.VPElPeriod.Name = "VPElPeriod"
		Me.VPElPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VPElPeriod.Size = New System.Drawing.Size(161, 39)
		Me.VPElPeriod.TabIndex = 69
		Me.VPElPeriod.Text = "Värmepumpens uppskattade elförbrukning " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ska inte ingå i o" & _
		"van förbrukning"
		Me.VPElPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'OljeKnp
		'
		Me.OljeKnp.BackColor = System.Drawing.SystemColors.Control
		Me.OljeKnp.Cursor = System.Windows.Forms.Cursors.Default
		Me.OljeKnp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OljeKnp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OljeKnp.Location = New System.Drawing.Point(13, 367)
		Me.OljeKnp.Name = "OljeKnp"
		Me.OljeKnp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OljeKnp.Size = New System.Drawing.Size(75, 25)
		Me.OljeKnp.TabIndex = 68
		Me.OljeKnp.Text = "Inställningar"
		Me.OljeKnp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.OljeKnp.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.EnergiPerlbl)
		Me.Frame1.Controls.Add(Me.Label32)
		Me.Frame1.Controls.Add(Me.Label31)
		Me.Frame1.Controls.Add(Me.EnergiVSArlbl)
		Me.Frame1.Controls.Add(Me.Label29)
		Me.Frame1.Controls.Add(Me.EnergiVVArlbl)
		Me.Frame1.Controls.Add(Me.Label27)
		Me.Frame1.Controls.Add(Me.EnergiArlbl)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(439, 238)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(208, 97)
		Me.Frame1.TabIndex = 59
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Energi"
		'
		'EnergiPerlbl
		'
		Me.EnergiPerlbl.BackColor = System.Drawing.SystemColors.Control
		Me.EnergiPerlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiPerlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiPerlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnergiPerlbl.Location = New System.Drawing.Point(122, 16)
		Me.EnergiPerlbl.Name = "EnergiPerlbl"
		Me.EnergiPerlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiPerlbl.Size = New System.Drawing.Size(80, 17)
		Me.EnergiPerlbl.TabIndex = 67
		Me.EnergiPerlbl.Text = " MWh"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(7, 16)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(100, 17)
		Me.Label32.TabIndex = 66
		Me.Label32.Text = "Energi / period"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(7, 32)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(100, 17)
		Me.Label31.TabIndex = 65
		Me.Label31.Text = "Energi / år, VS"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'EnergiVSArlbl
		'
		Me.EnergiVSArlbl.BackColor = System.Drawing.SystemColors.Control
		Me.EnergiVSArlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiVSArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiVSArlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnergiVSArlbl.Location = New System.Drawing.Point(122, 32)
		Me.EnergiVSArlbl.Name = "EnergiVSArlbl"
		Me.EnergiVSArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiVSArlbl.Size = New System.Drawing.Size(80, 17)
		Me.EnergiVSArlbl.TabIndex = 64
		Me.EnergiVSArlbl.Text = " MWh"
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(7, 48)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(100, 17)
		Me.Label29.TabIndex = 63
		Me.Label29.Text = "Energi / år, VV"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'EnergiVVArlbl
		'
		Me.EnergiVVArlbl.BackColor = System.Drawing.SystemColors.Control
		Me.EnergiVVArlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiVVArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiVVArlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnergiVVArlbl.Location = New System.Drawing.Point(122, 48)
		Me.EnergiVVArlbl.Name = "EnergiVVArlbl"
		Me.EnergiVVArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiVVArlbl.Size = New System.Drawing.Size(80, 17)
		Me.EnergiVVArlbl.TabIndex = 62
		Me.EnergiVVArlbl.Text = " MWh"
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(7, 72)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(100, 17)
		Me.Label27.TabIndex = 61
		Me.Label27.Text = "Totalt energibehov"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'EnergiArlbl
		'
		Me.EnergiArlbl.BackColor = System.Drawing.SystemColors.Control
		Me.EnergiArlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiArlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EnergiArlbl.Location = New System.Drawing.Point(122, 72)
		Me.EnergiArlbl.Name = "EnergiArlbl"
		Me.EnergiArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiArlbl.Size = New System.Drawing.Size(80, 17)
		Me.EnergiArlbl.TabIndex = 60
		Me.EnergiArlbl.Text = " MWh"
		'
		'Command5
		'
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(576, 367)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(68, 25)
		Me.Command5.TabIndex = 56
		Me.Command5.Text = "Avsluta"
		Me.Command5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command5.UseVisualStyleBackColor = False
		'
		'EffektFrm
		'
		Me.EffektFrm.BackColor = System.Drawing.SystemColors.Control
		Me.EffektFrm.Controls.Add(Me.Maxeffektlbl)
		Me.EffektFrm.Controls.Add(Me.Label23)
		Me.EffektFrm.Controls.Add(Me.EffektVVlbl)
		Me.EffektFrm.Controls.Add(Me.Label24)
		Me.EffektFrm.Controls.Add(Me.MaxeffektVSlbl)
		Me.EffektFrm.Controls.Add(Me.Label13)
		Me.EffektFrm.Controls.Add(Me.Label2)
		Me.EffektFrm.Controls.Add(Me.Medeleffektlbl)
		Me.EffektFrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EffektFrm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EffektFrm.Location = New System.Drawing.Point(216, 238)
		Me.EffektFrm.Name = "EffektFrm"
		Me.EffektFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EffektFrm.Size = New System.Drawing.Size(208, 97)
		Me.EffektFrm.TabIndex = 49
		Me.EffektFrm.TabStop = False
		Me.EffektFrm.Text = "Effekter"
		'
		'Maxeffektlbl
		'
		Me.Maxeffektlbl.BackColor = System.Drawing.SystemColors.Control
		Me.Maxeffektlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Maxeffektlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Maxeffektlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Maxeffektlbl.Location = New System.Drawing.Point(126, 72)
		Me.Maxeffektlbl.Name = "Maxeffektlbl"
		Me.Maxeffektlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Maxeffektlbl.Size = New System.Drawing.Size(75, 17)
		Me.Maxeffektlbl.TabIndex = 58
		Me.Maxeffektlbl.Text = " kW"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(7, 72)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(105, 17)
		Me.Label23.TabIndex = 57
		Me.Label23.Text = "Totalt effektbehov"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'EffektVVlbl
		'
		Me.EffektVVlbl.BackColor = System.Drawing.SystemColors.Control
		Me.EffektVVlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.EffektVVlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EffektVVlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EffektVVlbl.Location = New System.Drawing.Point(126, 48)
		Me.EffektVVlbl.Name = "EffektVVlbl"
		Me.EffektVVlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EffektVVlbl.Size = New System.Drawing.Size(75, 17)
		Me.EffektVVlbl.TabIndex = 55
		Me.EffektVVlbl.Text = " kW"
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(7, 48)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(105, 17)
		Me.Label24.TabIndex = 54
		Me.Label24.Text = "Medeleffekt 24h, VV"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'MaxeffektVSlbl
		'
		Me.MaxeffektVSlbl.BackColor = System.Drawing.SystemColors.Control
		Me.MaxeffektVSlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.MaxeffektVSlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MaxeffektVSlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MaxeffektVSlbl.Location = New System.Drawing.Point(126, 32)
		Me.MaxeffektVSlbl.Name = "MaxeffektVSlbl"
		Me.MaxeffektVSlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MaxeffektVSlbl.Size = New System.Drawing.Size(75, 17)
		Me.MaxeffektVSlbl.TabIndex = 53
		Me.MaxeffektVSlbl.Text = " kW"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(7, 32)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(105, 17)
		Me.Label13.TabIndex = 52
		Me.Label13.Text = "Maxeffekt, VS"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(7, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(105, 17)
		Me.Label2.TabIndex = 51
		Me.Label2.Text = "Medeleffekt / period"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Medeleffektlbl
		'
		Me.Medeleffektlbl.BackColor = System.Drawing.SystemColors.Control
		Me.Medeleffektlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Medeleffektlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Medeleffektlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Medeleffektlbl.Location = New System.Drawing.Point(126, 16)
		Me.Medeleffektlbl.Name = "Medeleffektlbl"
		Me.Medeleffektlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Medeleffektlbl.Size = New System.Drawing.Size(75, 17)
		Me.Medeleffektlbl.TabIndex = 50
		Me.Medeleffektlbl.Text = " kW"
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(107, 367)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(68, 25)
		Me.Command4.TabIndex = 48
		Me.Command4.Text = "Energitaxor"
		Me.Command4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command4.UseVisualStyleBackColor = False
		'
		'DimuteValj
		'
		Me.DimuteValj.BackColor = System.Drawing.SystemColors.Window
		Me.DimuteValj.Cursor = System.Windows.Forms.Cursors.Default
		Me.DimuteValj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.DimuteValj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DimuteValj.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DimuteValj.Items.AddRange(New Object() {"-26°C", "-24°C", "-22°C", "-20°C", "-18°C", "-16°C", "-14°C"})
		Me.DimuteValj.Location = New System.Drawing.Point(377, 16)
		Me.DimuteValj.Name = "DimuteValj"
		Me.DimuteValj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DimuteValj.Size = New System.Drawing.Size(54, 21)
		Me.DimuteValj.TabIndex = 3
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(223, 367)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(75, 25)
		Me.Command3.TabIndex = 16
		Me.Command3.Text = "Värmepump"
		Me.Command3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(449, 367)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(81, 25)
		Me.Command2.TabIndex = 18
		Me.Command2.Text = "Tabell, VS VV"
		Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(326, 367)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(98, 25)
		Me.Command1.TabIndex = 17
		Me.Command1.Text = "Tabell, FJV VP"
		Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command1.UseVisualStyleBackColor = False
		'
		'DTVVTxt
		'
		Me.DTVVTxt.AcceptsReturn = True
		Me.DTVVTxt.BackColor = System.Drawing.SystemColors.Window
		Me.DTVVTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DTVVTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DTVVTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DTVVTxt.Location = New System.Drawing.Point(139, 228)
		Me.DTVVTxt.MaxLength = 0
		Me.DTVVTxt.Name = "DTVVTxt"
		Me.DTVVTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DTVVTxt.Size = New System.Drawing.Size(28, 20)
		Me.DTVVTxt.TabIndex = 14
		'
		'KVOpt
		'
		Me.KVOpt.BackColor = System.Drawing.SystemColors.Control
		Me.KVOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.KVOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.KVOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KVOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KVOpt.Location = New System.Drawing.Point(433, 54)
		Me.KVOpt.Name = "KVOpt"
		Me.KVOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KVOpt.Size = New System.Drawing.Size(73, 17)
		Me.KVOpt.TabIndex = 8
		Me.KVOpt.TabStop = True
		Me.KVOpt.Text = "Kallvatten"
		Me.KVOpt.UseVisualStyleBackColor = False
		'
		'VVOpt
		'
		Me.VVOpt.BackColor = System.Drawing.SystemColors.Control
		Me.VVOpt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VVOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.VVOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VVOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.VVOpt.Location = New System.Drawing.Point(531, 54)
		Me.VVOpt.Name = "VVOpt"
		Me.VVOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VVOpt.Size = New System.Drawing.Size(83, 17)
		Me.VVOpt.TabIndex = 9
		Me.VVOpt.TabStop = True
		Me.VVOpt.Text = "Varmvatten"
		Me.VVOpt.UseVisualStyleBackColor = False
		'
		'OrtValjare
		'
		Me.OrtValjare.BackColor = System.Drawing.SystemColors.Window
		Me.OrtValjare.Cursor = System.Windows.Forms.Cursors.Default
		Me.OrtValjare.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.OrtValjare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OrtValjare.ForeColor = System.Drawing.SystemColors.WindowText
		Me.OrtValjare.Location = New System.Drawing.Point(193, 16)
		Me.OrtValjare.Name = "OrtValjare"
		Me.OrtValjare.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OrtValjare.Size = New System.Drawing.Size(81, 21)
		Me.OrtValjare.TabIndex = 2
		'
		'EnergiTxt
		'
		Me.EnergiTxt.AcceptsReturn = True
		Me.EnergiTxt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.EnergiTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EnergiTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EnergiTxt.Location = New System.Drawing.Point(319, 144)
		Me.EnergiTxt.MaxLength = 0
		Me.EnergiTxt.Name = "EnergiTxt"
		Me.EnergiTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiTxt.Size = New System.Drawing.Size(48, 20)
		Me.EnergiTxt.TabIndex = 37
		'
		'Energi1
		'
		Me.Energi1.AcceptsReturn = True
		Me.Energi1.BackColor = System.Drawing.SystemColors.Window
		Me.Energi1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Energi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Energi1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Energi1.Location = New System.Drawing.Point(319, 96)
		Me.Energi1.MaxLength = 0
		Me.Energi1.Name = "Energi1"
		Me.Energi1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Energi1.Size = New System.Drawing.Size(48, 20)
		Me.Energi1.TabIndex = 6
		'
		'Energi2
		'
		Me.Energi2.AcceptsReturn = True
		Me.Energi2.BackColor = System.Drawing.SystemColors.Window
		Me.Energi2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Energi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Energi2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Energi2.Location = New System.Drawing.Point(319, 112)
		Me.Energi2.MaxLength = 0
		Me.Energi2.Name = "Energi2"
		Me.Energi2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Energi2.Size = New System.Drawing.Size(48, 20)
		Me.Energi2.TabIndex = 7
		'
		'EnergiCP
		'
		Me.EnergiCP.BackColor = System.Drawing.SystemColors.Window
		Me.EnergiCP.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiCP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.EnergiCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiCP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EnergiCP.Location = New System.Drawing.Point(73, 16)
		Me.EnergiCP.Name = "EnergiCP"
		Me.EnergiCP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiCP.Size = New System.Drawing.Size(81, 21)
		Me.EnergiCP.TabIndex = 1
		'
		'FlodeTxt
		'
		Me.FlodeTxt.AcceptsReturn = True
		Me.FlodeTxt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.FlodeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FlodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FlodeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FlodeTxt.Location = New System.Drawing.Point(540, 144)
		Me.FlodeTxt.MaxLength = 0
		Me.FlodeTxt.Name = "FlodeTxt"
		Me.FlodeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FlodeTxt.Size = New System.Drawing.Size(48, 20)
		Me.FlodeTxt.TabIndex = 28
		'
		'DagTxt
		'
		Me.DagTxt.AcceptsReturn = True
		Me.DagTxt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.DagTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DagTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DagTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DagTxt.Location = New System.Drawing.Point(13, 144)
		Me.DagTxt.MaxLength = 0
		Me.DagTxt.Name = "DagTxt"
		Me.DagTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DagTxt.Size = New System.Drawing.Size(28, 20)
		Me.DagTxt.TabIndex = 25
		'
		'TidTxt
		'
		Me.TidTxt.AcceptsReturn = True
		Me.TidTxt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.TidTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TidTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TidTxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TidTxt.Location = New System.Drawing.Point(107, 144)
		Me.TidTxt.MaxLength = 0
		Me.TidTxt.Name = "TidTxt"
		Me.TidTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TidTxt.Size = New System.Drawing.Size(40, 20)
		Me.TidTxt.TabIndex = 24
		'
		'PannaVTxT
		'
		Me.PannaVTxT.AcceptsReturn = True
		Me.PannaVTxT.BackColor = System.Drawing.SystemColors.Window
		Me.PannaVTxT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PannaVTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PannaVTxT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PannaVTxT.Location = New System.Drawing.Point(139, 324)
		Me.PannaVTxT.MaxLength = 0
		Me.PannaVTxT.Name = "PannaVTxT"
		Me.PannaVTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PannaVTxT.Size = New System.Drawing.Size(28, 20)
		Me.PannaVTxT.TabIndex = 13
		Me.PannaVTxT.Text = "80"
		'
		'Flode2
		'
		Me.Flode2.AcceptsReturn = True
		Me.Flode2.BackColor = System.Drawing.SystemColors.Window
		Me.Flode2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Flode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Flode2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Flode2.Location = New System.Drawing.Point(540, 112)
		Me.Flode2.MaxLength = 0
		Me.Flode2.Name = "Flode2"
		Me.Flode2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Flode2.Size = New System.Drawing.Size(48, 20)
		Me.Flode2.TabIndex = 11
		'
		'Flode1
		'
		Me.Flode1.AcceptsReturn = True
		Me.Flode1.BackColor = System.Drawing.SystemColors.Window
		Me.Flode1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Flode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Flode1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Flode1.Location = New System.Drawing.Point(540, 96)
		Me.Flode1.MaxLength = 0
		Me.Flode1.Name = "Flode1"
		Me.Flode1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Flode1.Size = New System.Drawing.Size(48, 20)
		Me.Flode1.TabIndex = 10
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(280, 16)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(88, 17)
		Me.Label39.TabIndex = 47
		Me.Label39.Text = "Dim. utetemp."
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(10, 228)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(120, 25)
		Me.Label34.TabIndex = 46
		Me.Label34.Text = "Temperaturhöjning på Varmvatten"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(173, 228)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(20, 19)
		Me.Label33.TabIndex = 45
		Me.Label33.Text = "°C"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(173, 324)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(20, 19)
		Me.Label26.TabIndex = 44
		Me.Label26.Text = "%"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(173, 292)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(20, 19)
		Me.Label22.TabIndex = 43
		Me.Label22.Text = "°C"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(160, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(27, 17)
		Me.Label1.TabIndex = 41
		Me.Label1.Text = "Ort"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(463, 144)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(64, 19)
		Me.Label20.TabIndex = 39
		Me.Label20.Text = "förbrukning"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(594, 144)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(20, 19)
		Me.Label19.TabIndex = 38
		Me.Label19.Text = "m³"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(594, 112)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(20, 17)
		Me.Label18.TabIndex = 36
		Me.Label18.Text = "m³"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(594, 96)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(20, 17)
		Me.Label17.TabIndex = 35
		Me.Label17.Text = "m³"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(13, 56)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(94, 17)
		Me.Label7.TabIndex = 34
		Me.Label7.Text = "Avläsningsvärden"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(13, 80)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(94, 17)
		Me.Label16.TabIndex = 33
		Me.Label16.Text = "Datum"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(536, 80)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(60, 17)
		Me.Label15.TabIndex = 32
		Me.Label15.Text = "Vatten"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(7, 16)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(60, 17)
		Me.Label14.TabIndex = 31
		Me.Label14.Text = "Energityp"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(373, 144)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(35, 19)
		Me.Label12.TabIndex = 30
		Me.Label12.Text = "m³"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(247, 144)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(66, 19)
		Me.Label8.TabIndex = 29
		Me.Label8.Text = "förbrukning"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(147, 144)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(49, 19)
		Me.Label11.TabIndex = 27
		Me.Label11.Text = "timmar"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(40, 144)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(61, 19)
		Me.Label10.TabIndex = 26
		Me.Label10.Text = "dagar  eller"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(10, 324)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(120, 25)
		Me.Label9.TabIndex = 23
		Me.Label9.Text = "Verkningsgrad på pannan under mätperiod"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(373, 115)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(35, 17)
		Me.Label6.TabIndex = 22
		Me.Label6.Text = "m³"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(373, 99)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(35, 17)
		Me.Label5.TabIndex = 21
		Me.Label5.Text = "m³"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(304, 80)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(74, 17)
		Me.Label4.TabIndex = 20
		Me.Label4.Text = "Energi"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(7, 48)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(637, 167)
		Me.Label3.TabIndex = 19
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'PrintPreviewDialog1
		'
		Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.PrintPreviewDialog1.Enabled = True
		Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
		Me.PrintPreviewDialog1.Visible = False
		'
		'Energiberakningar
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(698, 448)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(44, 122)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Energiberakningar"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Energiberäkningar"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.EffektFrm.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
