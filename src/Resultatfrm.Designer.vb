<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resultatfrm
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents UppEffNy As System.Windows.Forms.Label
    Public WithEvents NyckVVVattfLbl As System.Windows.Forms.Label
    Public WithEvents NyckBOALbl As System.Windows.Forms.Label
    Public WithEvents NyckVattfLbl As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents BOALbl As System.Windows.Forms.Label
    Public WithEvents ProjektLbl As System.Windows.Forms.Label
    Public WithEvents ObjektLbl As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents EnergiArlbl As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents EnergiVVArlbl As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents EnergiVSArlbl As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents EnergiPerlbl As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Medeleffektlbl As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents MaxeffektVSlbl As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents EffektVVlbl As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Maxeffektlbl As System.Windows.Forms.Label
    Public WithEvents EffektFrm As System.Windows.Forms.GroupBox
    Public WithEvents UppPeriodtidLbl As System.Windows.Forms.Label
    Public WithEvents periodtidLbl As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Resultatfrm))
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.UppEffNy = New System.Windows.Forms.Label
        Me.NyckVVVattfLbl = New System.Windows.Forms.Label
        Me.NyckBOALbl = New System.Windows.Forms.Label
        Me.NyckVattfLbl = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.BOALbl = New System.Windows.Forms.Label
        Me.ProjektLbl = New System.Windows.Forms.Label
        Me.ObjektLbl = New System.Windows.Forms.Label
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.EnergiArlbl = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.EnergiVVArlbl = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.EnergiVSArlbl = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.EnergiPerlbl = New System.Windows.Forms.Label
        Me.EffektFrm = New System.Windows.Forms.GroupBox
        Me.Medeleffektlbl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.MaxeffektVSlbl = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.EffektVVlbl = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Maxeffektlbl = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.UppPeriodtidLbl = New System.Windows.Forms.Label
        Me.periodtidLbl = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.EffektFrm.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Command2)
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.EffektFrm)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(593, 337)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.UppEffNy)
        Me.Frame5.Controls.Add(Me.NyckVVVattfLbl)
        Me.Frame5.Controls.Add(Me.NyckBOALbl)
        Me.Frame5.Controls.Add(Me.NyckVattfLbl)
        Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 208)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(267, 121)
        Me.Frame5.TabIndex = 32
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Nyckeltal"
        '
        'UppEffNy
        '
        Me.UppEffNy.BackColor = System.Drawing.SystemColors.Control
        Me.UppEffNy.Cursor = System.Windows.Forms.Cursors.Default
        Me.UppEffNy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UppEffNy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UppEffNy.Location = New System.Drawing.Point(8, 72)
        Me.UppEffNy.Name = "UppEffNy"
        Me.UppEffNy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UppEffNy.Size = New System.Drawing.Size(209, 17)
        Me.UppEffNy.TabIndex = 36
        Me.UppEffNy.Text = "Uppvärmningseffekt"
        '
        'NyckVVVattfLbl
        '
        Me.NyckVVVattfLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NyckVVVattfLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NyckVVVattfLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NyckVVVattfLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NyckVVVattfLbl.Location = New System.Drawing.Point(8, 40)
        Me.NyckVVVattfLbl.Name = "NyckVVVattfLbl"
        Me.NyckVVVattfLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NyckVVVattfLbl.Size = New System.Drawing.Size(209, 17)
        Me.NyckVVVattfLbl.TabIndex = 35
        Me.NyckVVVattfLbl.Text = "Varmvattenförbrukning"
        '
        'NyckBOALbl
        '
        Me.NyckBOALbl.BackColor = System.Drawing.SystemColors.Control
        Me.NyckBOALbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NyckBOALbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NyckBOALbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NyckBOALbl.Location = New System.Drawing.Point(8, 56)
        Me.NyckBOALbl.Name = "NyckBOALbl"
        Me.NyckBOALbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NyckBOALbl.Size = New System.Drawing.Size(209, 17)
        Me.NyckBOALbl.TabIndex = 34
        Me.NyckBOALbl.Text = "Energiförbrukning"
        '
        'NyckVattfLbl
        '
        Me.NyckVattfLbl.BackColor = System.Drawing.SystemColors.Control
        Me.NyckVattfLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.NyckVattfLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NyckVattfLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NyckVattfLbl.Location = New System.Drawing.Point(8, 24)
        Me.NyckVattfLbl.Name = "NyckVattfLbl"
        Me.NyckVattfLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NyckVattfLbl.Size = New System.Drawing.Size(209, 17)
        Me.NyckVattfLbl.TabIndex = 33
        Me.NyckVattfLbl.Text = "Kallvattenförbrukning"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.BOALbl)
        Me.Frame4.Controls.Add(Me.ProjektLbl)
        Me.Frame4.Controls.Add(Me.ObjektLbl)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 16)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(177, 81)
        Me.Frame4.TabIndex = 28
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Anläggningsinformation"
        '
        'BOALbl
        '
        Me.BOALbl.BackColor = System.Drawing.SystemColors.Control
        Me.BOALbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.BOALbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOALbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BOALbl.Location = New System.Drawing.Point(8, 56)
        Me.BOALbl.Name = "BOALbl"
        Me.BOALbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BOALbl.Size = New System.Drawing.Size(161, 17)
        Me.BOALbl.TabIndex = 31
        Me.BOALbl.Text = "Boarea:"
        '
        'ProjektLbl
        '
        Me.ProjektLbl.BackColor = System.Drawing.SystemColors.Control
        Me.ProjektLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProjektLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjektLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProjektLbl.Location = New System.Drawing.Point(8, 24)
        Me.ProjektLbl.Name = "ProjektLbl"
        Me.ProjektLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProjektLbl.Size = New System.Drawing.Size(161, 17)
        Me.ProjektLbl.TabIndex = 30
        Me.ProjektLbl.Text = "Projekt:"
        '
        'ObjektLbl
        '
        Me.ObjektLbl.BackColor = System.Drawing.SystemColors.Control
        Me.ObjektLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ObjektLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObjektLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ObjektLbl.Location = New System.Drawing.Point(8, 40)
        Me.ObjektLbl.Name = "ObjektLbl"
        Me.ObjektLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ObjektLbl.Size = New System.Drawing.Size(161, 17)
        Me.ObjektLbl.TabIndex = 29
        Me.ObjektLbl.Text = "Objekt:"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(480, 304)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 25)
        Me.Command2.TabIndex = 27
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
        Me.Command1.Location = New System.Drawing.Point(384, 304)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 25)
        Me.Command1.TabIndex = 26
        Me.Command1.Text = "Återgå"
        Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.EnergiArlbl)
        Me.Frame3.Controls.Add(Me.Label27)
        Me.Frame3.Controls.Add(Me.EnergiVVArlbl)
        Me.Frame3.Controls.Add(Me.Label29)
        Me.Frame3.Controls.Add(Me.EnergiVSArlbl)
        Me.Frame3.Controls.Add(Me.Label31)
        Me.Frame3.Controls.Add(Me.Label32)
        Me.Frame3.Controls.Add(Me.EnergiPerlbl)
        Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 104)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(267, 97)
        Me.Frame3.TabIndex = 12
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Energi"
        '
        'EnergiArlbl
        '
        Me.EnergiArlbl.BackColor = System.Drawing.SystemColors.Control
        Me.EnergiArlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnergiArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiArlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnergiArlbl.Location = New System.Drawing.Point(144, 72)
        Me.EnergiArlbl.Name = "EnergiArlbl"
        Me.EnergiArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiArlbl.Size = New System.Drawing.Size(100, 17)
        Me.EnergiArlbl.TabIndex = 20
        Me.EnergiArlbl.Text = " MWh"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(129, 17)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "Totalt energibehov"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EnergiVVArlbl
        '
        Me.EnergiVVArlbl.BackColor = System.Drawing.SystemColors.Control
        Me.EnergiVVArlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnergiVVArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiVVArlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnergiVVArlbl.Location = New System.Drawing.Point(144, 48)
        Me.EnergiVVArlbl.Name = "EnergiVVArlbl"
        Me.EnergiVVArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiVVArlbl.Size = New System.Drawing.Size(100, 17)
        Me.EnergiVVArlbl.TabIndex = 18
        Me.EnergiVVArlbl.Text = " MWh"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(129, 17)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Energi / år, VV"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EnergiVSArlbl
        '
        Me.EnergiVSArlbl.BackColor = System.Drawing.SystemColors.Control
        Me.EnergiVSArlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnergiVSArlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiVSArlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnergiVSArlbl.Location = New System.Drawing.Point(144, 32)
        Me.EnergiVSArlbl.Name = "EnergiVSArlbl"
        Me.EnergiVSArlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiVSArlbl.Size = New System.Drawing.Size(100, 17)
        Me.EnergiVSArlbl.TabIndex = 16
        Me.EnergiVSArlbl.Text = " MWh"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(8, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(129, 17)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "Energi / år, VS"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(8, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(129, 17)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Energi / period"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EnergiPerlbl
        '
        Me.EnergiPerlbl.BackColor = System.Drawing.SystemColors.Control
        Me.EnergiPerlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnergiPerlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnergiPerlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnergiPerlbl.Location = New System.Drawing.Point(144, 16)
        Me.EnergiPerlbl.Name = "EnergiPerlbl"
        Me.EnergiPerlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnergiPerlbl.Size = New System.Drawing.Size(100, 17)
        Me.EnergiPerlbl.TabIndex = 13
        Me.EnergiPerlbl.Text = " MWh"
        '
        'EffektFrm
        '
        Me.EffektFrm.BackColor = System.Drawing.SystemColors.Control
        Me.EffektFrm.Controls.Add(Me.Medeleffektlbl)
        Me.EffektFrm.Controls.Add(Me.Label2)
        Me.EffektFrm.Controls.Add(Me.Label13)
        Me.EffektFrm.Controls.Add(Me.MaxeffektVSlbl)
        Me.EffektFrm.Controls.Add(Me.Label24)
        Me.EffektFrm.Controls.Add(Me.EffektVVlbl)
        Me.EffektFrm.Controls.Add(Me.Label23)
        Me.EffektFrm.Controls.Add(Me.Maxeffektlbl)
        Me.EffektFrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EffektFrm.Location = New System.Drawing.Point(281, 104)
        Me.EffektFrm.Name = "EffektFrm"
        Me.EffektFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektFrm.Size = New System.Drawing.Size(243, 97)
        Me.EffektFrm.TabIndex = 3
        Me.EffektFrm.TabStop = False
        Me.EffektFrm.Text = "Effekter"
        '
        'Medeleffektlbl
        '
        Me.Medeleffektlbl.BackColor = System.Drawing.SystemColors.Control
        Me.Medeleffektlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Medeleffektlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medeleffektlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Medeleffektlbl.Location = New System.Drawing.Point(136, 16)
        Me.Medeleffektlbl.Name = "Medeleffektlbl"
        Me.Medeleffektlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Medeleffektlbl.Size = New System.Drawing.Size(89, 17)
        Me.Medeleffektlbl.TabIndex = 11
        Me.Medeleffektlbl.Text = " kW"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(113, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Medeleffekt / period"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(113, 17)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Maxeffekt, VS"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MaxeffektVSlbl
        '
        Me.MaxeffektVSlbl.BackColor = System.Drawing.SystemColors.Control
        Me.MaxeffektVSlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxeffektVSlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxeffektVSlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxeffektVSlbl.Location = New System.Drawing.Point(136, 32)
        Me.MaxeffektVSlbl.Name = "MaxeffektVSlbl"
        Me.MaxeffektVSlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxeffektVSlbl.Size = New System.Drawing.Size(89, 17)
        Me.MaxeffektVSlbl.TabIndex = 8
        Me.MaxeffektVSlbl.Text = " kW"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(113, 17)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Medeleffekt 24h, VV"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EffektVVlbl
        '
        Me.EffektVVlbl.BackColor = System.Drawing.SystemColors.Control
        Me.EffektVVlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EffektVVlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EffektVVlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EffektVVlbl.Location = New System.Drawing.Point(136, 48)
        Me.EffektVVlbl.Name = "EffektVVlbl"
        Me.EffektVVlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EffektVVlbl.Size = New System.Drawing.Size(89, 17)
        Me.EffektVVlbl.TabIndex = 6
        Me.EffektVVlbl.Text = " kW"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(113, 17)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "Totalt effektbehov"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Maxeffektlbl
        '
        Me.Maxeffektlbl.BackColor = System.Drawing.SystemColors.Control
        Me.Maxeffektlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Maxeffektlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maxeffektlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Maxeffektlbl.Location = New System.Drawing.Point(136, 72)
        Me.Maxeffektlbl.Name = "Maxeffektlbl"
        Me.Maxeffektlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Maxeffektlbl.Size = New System.Drawing.Size(89, 17)
        Me.Maxeffektlbl.TabIndex = 4
        Me.Maxeffektlbl.Text = " kW"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.UppPeriodtidLbl)
        Me.Frame2.Controls.Add(Me.periodtidLbl)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(192, 16)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(332, 81)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Övrigt"
        '
        'UppPeriodtidLbl
        '
        Me.UppPeriodtidLbl.BackColor = System.Drawing.SystemColors.Control
        Me.UppPeriodtidLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.UppPeriodtidLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UppPeriodtidLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UppPeriodtidLbl.Location = New System.Drawing.Point(160, 56)
        Me.UppPeriodtidLbl.Name = "UppPeriodtidLbl"
        Me.UppPeriodtidLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UppPeriodtidLbl.Size = New System.Drawing.Size(97, 17)
        Me.UppPeriodtidLbl.TabIndex = 25
        Me.UppPeriodtidLbl.Text = "tim"
        '
        'periodtidLbl
        '
        Me.periodtidLbl.BackColor = System.Drawing.SystemColors.Control
        Me.periodtidLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.periodtidLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.periodtidLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.periodtidLbl.Location = New System.Drawing.Point(160, 40)
        Me.periodtidLbl.Name = "periodtidLbl"
        Me.periodtidLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.periodtidLbl.Size = New System.Drawing.Size(97, 17)
        Me.periodtidLbl.TabIndex = 24
        Me.periodtidLbl.Text = "tim"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(130, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Uppvärmningsperiod"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(130, 17)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Avläsningsperiodens tid"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(40, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "UA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(160, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "kW/K"
        '
        'Resultatfrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(596, 344)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "Resultatfrm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Resultat"
        Me.Frame1.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.EffektFrm.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
