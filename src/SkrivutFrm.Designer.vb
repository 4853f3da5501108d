<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SkrivutFrm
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
	Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents VPDpChb As System.Windows.Forms.CheckBox
    Public WithEvents VPEffChb As System.Windows.Forms.CheckBox
    Public WithEvents VSVVChb As System.Windows.Forms.CheckBox
    Public WithEvents energiprodChb As System.Windows.Forms.CheckBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents BOATxt As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents ObjektTxt As System.Windows.Forms.TextBox
    Public WithEvents ProjektTxt As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SkrivutFrm))
    Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
    Me.energiprodChb = New System.Windows.Forms.CheckBox()
    Me.BOATxt = New System.Windows.Forms.TextBox()
    Me.ObjektTxt = New System.Windows.Forms.TextBox()
    Me.ProjektTxt = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Frame1 = New System.Windows.Forms.GroupBox()
    Me.Frame2 = New System.Windows.Forms.GroupBox()
    Me.VPDpChb = New System.Windows.Forms.CheckBox()
    Me.VPEffChb = New System.Windows.Forms.CheckBox()
    Me.VSVVChb = New System.Windows.Forms.CheckBox()
    Me.Command2 = New System.Windows.Forms.Button()
    Me.Command1 = New System.Windows.Forms.Button()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Frame1.SuspendLayout()
    Me.Frame2.SuspendLayout()
    Me.SuspendLayout()
    '
    'energiprodChb
    '
    Me.energiprodChb.BackColor = System.Drawing.SystemColors.Control
    Me.energiprodChb.Cursor = System.Windows.Forms.Cursors.Default
    Me.energiprodChb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.energiprodChb.ForeColor = System.Drawing.SystemColors.ControlText
    Me.energiprodChb.Location = New System.Drawing.Point(8, 24)
    Me.energiprodChb.Name = "energiprodChb"
    Me.energiprodChb.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.energiprodChb.Size = New System.Drawing.Size(241, 17)
    Me.energiprodChb.TabIndex = 11
    Me.energiprodChb.Text = "Utskrift tabell energiproduktion"
    Me.ToolTipMain.SetToolTip(Me.energiprodChb, "Utskrift av energikällor")
    Me.energiprodChb.UseVisualStyleBackColor = False
    '
    'BOATxt
    '
    Me.BOATxt.AcceptsReturn = True
    Me.BOATxt.BackColor = System.Drawing.SystemColors.Window
    Me.BOATxt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.BOATxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BOATxt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.BOATxt.Location = New System.Drawing.Point(96, 80)
    Me.BOATxt.MaxLength = 0
    Me.BOATxt.Name = "BOATxt"
    Me.BOATxt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.BOATxt.Size = New System.Drawing.Size(105, 20)
    Me.BOATxt.TabIndex = 3
    Me.ToolTipMain.SetToolTip(Me.BOATxt, "Bruksarea för boutrymme, BOA")
    '
    'ObjektTxt
    '
    Me.ObjektTxt.AcceptsReturn = True
    Me.ObjektTxt.BackColor = System.Drawing.SystemColors.Window
    Me.ObjektTxt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ObjektTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ObjektTxt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ObjektTxt.Location = New System.Drawing.Point(96, 56)
    Me.ObjektTxt.MaxLength = 0
    Me.ObjektTxt.Name = "ObjektTxt"
    Me.ObjektTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ObjektTxt.Size = New System.Drawing.Size(105, 20)
    Me.ObjektTxt.TabIndex = 2
    Me.ToolTipMain.SetToolTip(Me.ObjektTxt, "Objektets namn")
    '
    'ProjektTxt
    '
    Me.ProjektTxt.AcceptsReturn = True
    Me.ProjektTxt.BackColor = System.Drawing.SystemColors.Window
    Me.ProjektTxt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ProjektTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ProjektTxt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ProjektTxt.Location = New System.Drawing.Point(96, 32)
    Me.ProjektTxt.MaxLength = 0
    Me.ProjektTxt.Name = "ProjektTxt"
    Me.ProjektTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ProjektTxt.Size = New System.Drawing.Size(105, 20)
    Me.ProjektTxt.TabIndex = 1
    Me.ToolTipMain.SetToolTip(Me.ProjektTxt, "Projektets namn")
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.SystemColors.Control
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(8, 80)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(81, 17)
    Me.Label3.TabIndex = 7
    Me.Label3.Text = "Boarea BOA"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.ToolTipMain.SetToolTip(Me.Label3, "Bruksarea för boutrymme")
    '
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Controls.Add(Me.Frame2)
    Me.Frame1.Controls.Add(Me.Command2)
    Me.Frame1.Controls.Add(Me.BOATxt)
    Me.Frame1.Controls.Add(Me.Command1)
    Me.Frame1.Controls.Add(Me.ObjektTxt)
    Me.Frame1.Controls.Add(Me.ProjektTxt)
    Me.Frame1.Controls.Add(Me.Label4)
    Me.Frame1.Controls.Add(Me.Label3)
    Me.Frame1.Controls.Add(Me.Label2)
    Me.Frame1.Controls.Add(Me.Label1)
    Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.Location = New System.Drawing.Point(0, 0)
    Me.Frame1.Name = "Frame1"
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Size = New System.Drawing.Size(281, 289)
    Me.Frame1.TabIndex = 0
    Me.Frame1.TabStop = False
    '
    'Frame2
    '
    Me.Frame2.BackColor = System.Drawing.SystemColors.Control
    Me.Frame2.Controls.Add(Me.VPDpChb)
    Me.Frame2.Controls.Add(Me.VPEffChb)
    Me.Frame2.Controls.Add(Me.VSVVChb)
    Me.Frame2.Controls.Add(Me.energiprodChb)
    Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame2.Location = New System.Drawing.Point(8, 112)
    Me.Frame2.Name = "Frame2"
    Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame2.Size = New System.Drawing.Size(265, 121)
    Me.Frame2.TabIndex = 10
    Me.Frame2.TabStop = False
    Me.Frame2.Text = "Utskrift av bilagor"
    '
    'VPDpChb
    '
    Me.VPDpChb.BackColor = System.Drawing.SystemColors.Control
    Me.VPDpChb.Cursor = System.Windows.Forms.Cursors.Default
    Me.VPDpChb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VPDpChb.ForeColor = System.Drawing.SystemColors.ControlText
    Me.VPDpChb.Location = New System.Drawing.Point(8, 96)
    Me.VPDpChb.Name = "VPDpChb"
    Me.VPDpChb.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VPDpChb.Size = New System.Drawing.Size(233, 17)
    Me.VPDpChb.TabIndex = 14
    Me.VPDpChb.Text = "Utskrift tabell värmepumpens driftpunkter"
    Me.VPDpChb.UseVisualStyleBackColor = False
    '
    'VPEffChb
    '
    Me.VPEffChb.BackColor = System.Drawing.SystemColors.Control
    Me.VPEffChb.Cursor = System.Windows.Forms.Cursors.Default
    Me.VPEffChb.Enabled = False
    Me.VPEffChb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VPEffChb.ForeColor = System.Drawing.SystemColors.ControlText
    Me.VPEffChb.Location = New System.Drawing.Point(8, 72)
    Me.VPEffChb.Name = "VPEffChb"
    Me.VPEffChb.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VPEffChb.Size = New System.Drawing.Size(233, 17)
    Me.VPEffChb.TabIndex = 13
    Me.VPEffChb.Text = "Utskrift tabell värmepumpseffekter"
    Me.VPEffChb.UseVisualStyleBackColor = False
    '
    'VSVVChb
    '
    Me.VSVVChb.BackColor = System.Drawing.SystemColors.Control
    Me.VSVVChb.Cursor = System.Windows.Forms.Cursors.Default
    Me.VSVVChb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VSVVChb.ForeColor = System.Drawing.SystemColors.ControlText
    Me.VSVVChb.Location = New System.Drawing.Point(8, 48)
    Me.VSVVChb.Name = "VSVVChb"
    Me.VSVVChb.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VSVVChb.Size = New System.Drawing.Size(233, 17)
    Me.VSVVChb.TabIndex = 12
    Me.VSVVChb.Text = "Utskrift tabell värme, varmvatten"
    Me.VSVVChb.UseVisualStyleBackColor = False
    '
    'Command2
    '
    Me.Command2.BackColor = System.Drawing.SystemColors.Control
    Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command2.Location = New System.Drawing.Point(152, 248)
    Me.Command2.Name = "Command2"
    Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command2.Size = New System.Drawing.Size(57, 25)
    Me.Command2.TabIndex = 9
    Me.Command2.Text = "Avbryt"
    Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.Command2.UseVisualStyleBackColor = False
    '
    'Command1
    '
    Me.Command1.BackColor = System.Drawing.SystemColors.Control
    Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command1.Location = New System.Drawing.Point(64, 248)
    Me.Command1.Name = "Command1"
    Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command1.Size = New System.Drawing.Size(57, 25)
    Me.Command1.TabIndex = 4
    Me.Command1.Text = "OK"
    Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.Command1.UseVisualStyleBackColor = False
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(200, 80)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(17, 17)
    Me.Label4.TabIndex = 8
    Me.Label4.Text = "m²"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.Control
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(8, 56)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(81, 17)
    Me.Label2.TabIndex = 6
    Me.Label2.Text = "Objekt"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(8, 32)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(81, 17)
    Me.Label1.TabIndex = 5
    Me.Label1.Text = "Projekt"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'SkrivutFrm
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(282, 296)
    Me.Controls.Add(Me.Frame1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(4, 23)
    Me.Name = "SkrivutFrm"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text = "Utskrift"
    Me.Frame1.ResumeLayout(False)
    Me.Frame1.PerformLayout()
    Me.Frame2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
#End Region 
End Class
