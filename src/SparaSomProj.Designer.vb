<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SparaSomProj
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
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents ProjektTxt As System.Windows.Forms.TextBox
	Public WithEvents ObjektTxt As System.Windows.Forms.TextBox
	Public WithEvents SparaKnp As System.Windows.Forms.Button
	Public WithEvents AvbrytKnp As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.ProjektTxt = New System.Windows.Forms.TextBox()
		Me.ObjektTxt = New System.Windows.Forms.TextBox()
		Me.SparaKnp = New System.Windows.Forms.Button()
		Me.AvbrytKnp = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 17)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Projekt"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 47)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(64, 17)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Objekt"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'ProjektTxt
		'
		Me.ProjektTxt.Location = New System.Drawing.Point(80, 16)
		Me.ProjektTxt.Name = "ProjektTxt"
		Me.ProjektTxt.Size = New System.Drawing.Size(216, 20)
		Me.ProjektTxt.TabIndex = 0
		'
		'ObjektTxt
		'
		Me.ObjektTxt.Location = New System.Drawing.Point(80, 44)
		Me.ObjektTxt.Name = "ObjektTxt"
		Me.ObjektTxt.Size = New System.Drawing.Size(216, 20)
		Me.ObjektTxt.TabIndex = 1
		'
		'SparaKnp
		'
		Me.SparaKnp.Location = New System.Drawing.Point(140, 80)
		Me.SparaKnp.Name = "SparaKnp"
		Me.SparaKnp.Size = New System.Drawing.Size(75, 25)
		Me.SparaKnp.TabIndex = 2
		Me.SparaKnp.Text = "Spara"
		Me.SparaKnp.UseVisualStyleBackColor = True
		'
		'AvbrytKnp
		'
		Me.AvbrytKnp.Location = New System.Drawing.Point(221, 80)
		Me.AvbrytKnp.Name = "AvbrytKnp"
		Me.AvbrytKnp.Size = New System.Drawing.Size(75, 25)
		Me.AvbrytKnp.TabIndex = 3
		Me.AvbrytKnp.Text = "Avbryt"
		Me.AvbrytKnp.UseVisualStyleBackColor = True
		'
		'SparaSomProj
		'
		Me.AcceptButton = Me.SparaKnp
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.AvbrytKnp
		Me.ClientSize = New System.Drawing.Size(312, 117)
		Me.Controls.Add(Me.AvbrytKnp)
		Me.Controls.Add(Me.SparaKnp)
		Me.Controls.Add(Me.ObjektTxt)
		Me.Controls.Add(Me.ProjektTxt)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SparaSomProj"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Spara projekt som"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
