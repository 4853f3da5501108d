<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SparaProj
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents ProjektLbl As System.Windows.Forms.Label
	Public WithEvents ObjektLbl As System.Windows.Forms.Label
	Public WithEvents SparaKnp As System.Windows.Forms.Button
	Public WithEvents AvbrytKnp As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.ProjektLbl = New System.Windows.Forms.Label()
		Me.ObjektLbl = New System.Windows.Forms.Label()
		Me.SparaKnp = New System.Windows.Forms.Button()
		Me.AvbrytKnp = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(280, 17)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Spara ändringarna i det senast öppnade projektet?"
		'
		'ProjektLbl
		'
		Me.ProjektLbl.Location = New System.Drawing.Point(16, 44)
		Me.ProjektLbl.Name = "ProjektLbl"
		Me.ProjektLbl.Size = New System.Drawing.Size(280, 17)
		Me.ProjektLbl.TabIndex = 3
		Me.ProjektLbl.Text = "Projekt:"
		'
		'ObjektLbl
		'
		Me.ObjektLbl.Location = New System.Drawing.Point(16, 64)
		Me.ObjektLbl.Name = "ObjektLbl"
		Me.ObjektLbl.Size = New System.Drawing.Size(280, 17)
		Me.ObjektLbl.TabIndex = 4
		Me.ObjektLbl.Text = "Objekt:"
		'
		'SparaKnp
		'
		Me.SparaKnp.Location = New System.Drawing.Point(140, 96)
		Me.SparaKnp.Name = "SparaKnp"
		Me.SparaKnp.Size = New System.Drawing.Size(75, 25)
		Me.SparaKnp.TabIndex = 0
		Me.SparaKnp.Text = "Spara"
		Me.SparaKnp.UseVisualStyleBackColor = True
		'
		'AvbrytKnp
		'
		Me.AvbrytKnp.Location = New System.Drawing.Point(221, 96)
		Me.AvbrytKnp.Name = "AvbrytKnp"
		Me.AvbrytKnp.Size = New System.Drawing.Size(75, 25)
		Me.AvbrytKnp.TabIndex = 1
		Me.AvbrytKnp.Text = "Avbryt"
		Me.AvbrytKnp.UseVisualStyleBackColor = True
		'
		'SparaProj
		'
		Me.AcceptButton = Me.SparaKnp
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.AvbrytKnp
		Me.ClientSize = New System.Drawing.Size(312, 133)
		Me.Controls.Add(Me.AvbrytKnp)
		Me.Controls.Add(Me.SparaKnp)
		Me.Controls.Add(Me.ObjektLbl)
		Me.Controls.Add(Me.ProjektLbl)
		Me.Controls.Add(Me.Label1)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SparaProj"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Spara projekt"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
