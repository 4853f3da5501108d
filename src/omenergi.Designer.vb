<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class omenergi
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
	Public WithEvents TitelLbl As System.Windows.Forms.Label
	Public WithEvents VersionLbl As System.Windows.Forms.Label
	Public WithEvents InfoLbl As System.Windows.Forms.Label
	Public WithEvents KontaktLbl As System.Windows.Forms.Label
	Public WithEvents OKKnp As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.TitelLbl = New System.Windows.Forms.Label()
		Me.VersionLbl = New System.Windows.Forms.Label()
		Me.InfoLbl = New System.Windows.Forms.Label()
		Me.KontaktLbl = New System.Windows.Forms.Label()
		Me.OKKnp = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'TitelLbl
		'
		Me.TitelLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TitelLbl.Location = New System.Drawing.Point(16, 16)
		Me.TitelLbl.Name = "TitelLbl"
		Me.TitelLbl.Size = New System.Drawing.Size(368, 25)
		Me.TitelLbl.TabIndex = 1
		Me.TitelLbl.Text = "Energiberäkningar"
		'
		'VersionLbl
		'
		Me.VersionLbl.Location = New System.Drawing.Point(16, 48)
		Me.VersionLbl.Name = "VersionLbl"
		Me.VersionLbl.Size = New System.Drawing.Size(368, 17)
		Me.VersionLbl.TabIndex = 2
		Me.VersionLbl.Text = "Version"
		'
		'InfoLbl
		'
		Me.InfoLbl.Location = New System.Drawing.Point(16, 76)
		Me.InfoLbl.Name = "InfoLbl"
		Me.InfoLbl.Size = New System.Drawing.Size(368, 60)
		Me.InfoLbl.TabIndex = 3
		Me.InfoLbl.Text = "Detta program är utvecklat av Per Exempelsson och beräknar energibehovet för en byggnad via korttidsmätningar." & Global.Microsoft.VisualBasic.ChrW(10) & "Användaren ansvarar ensam för riktigheten i resultatet."
		'
		'KontaktLbl
		'
		Me.KontaktLbl.Location = New System.Drawing.Point(16, 144)
		Me.KontaktLbl.Name = "KontaktLbl"
		Me.KontaktLbl.Size = New System.Drawing.Size(368, 17)
		Me.KontaktLbl.TabIndex = 4
		Me.KontaktLbl.Text = "Frågor om programmet: dataprogram@exempelforetag.example"
		'
		'OKKnp
		'
		Me.OKKnp.Location = New System.Drawing.Point(309, 176)
		Me.OKKnp.Name = "OKKnp"
		Me.OKKnp.Size = New System.Drawing.Size(75, 25)
		Me.OKKnp.TabIndex = 0
		Me.OKKnp.Text = "OK"
		Me.OKKnp.UseVisualStyleBackColor = True
		'
		'omenergi
		'
		Me.AcceptButton = Me.OKKnp
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.OKKnp
		Me.ClientSize = New System.Drawing.Size(400, 213)
		Me.Controls.Add(Me.OKKnp)
		Me.Controls.Add(Me.KontaktLbl)
		Me.Controls.Add(Me.InfoLbl)
		Me.Controls.Add(Me.VersionLbl)
		Me.Controls.Add(Me.TitelLbl)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "omenergi"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Om Energiberäkningar"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
