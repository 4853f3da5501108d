<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oppnabort
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Oppnabort))
        Me.ProjektTxt = New System.Windows.Forms.TextBox()
        Me.ObjektTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.Oppnaprojekt = New System.Windows.Forms.Button()
        Me.ProjDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistaPostLabel = New System.Windows.Forms.Label()
        Me.ForstaPostLabel = New System.Windows.Forms.Label()
        CType(Me.ProjDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProjektTxt
        '
        Me.ProjektTxt.Location = New System.Drawing.Point(86, 57)
        Me.ProjektTxt.Name = "ProjektTxt"
        Me.ProjektTxt.ReadOnly = True
        Me.ProjektTxt.Size = New System.Drawing.Size(97, 20)
        Me.ProjektTxt.TabIndex = 1
        '
        'ObjektTxt
        '
        Me.ObjektTxt.Location = New System.Drawing.Point(86, 89)
        Me.ObjektTxt.Name = "ObjektTxt"
        Me.ObjektTxt.ReadOnly = True
        Me.ObjektTxt.Size = New System.Drawing.Size(97, 20)
        Me.ObjektTxt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Projekt"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Objekt"
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(30, 136)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(39, 19)
        Me.btnFirst.TabIndex = 5
        Me.btnFirst.Text = "<<"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(73, 136)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(39, 19)
        Me.btnPrevious.TabIndex = 6
        Me.btnPrevious.Text = "<"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(118, 136)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(39, 19)
        Me.btnNext.TabIndex = 7
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(163, 136)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(39, 19)
        Me.btnLast.TabIndex = 8
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(118, 177)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(84, 29)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Ta bort"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(220, 177)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(84, 29)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "Avbryt"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Oppnaprojekt
        '
        Me.Oppnaprojekt.Location = New System.Drawing.Point(28, 177)
        Me.Oppnaprojekt.Name = "Oppnaprojekt"
        Me.Oppnaprojekt.Size = New System.Drawing.Size(84, 29)
        Me.Oppnaprojekt.TabIndex = 15
        Me.Oppnaprojekt.Text = "Öppna"
        Me.Oppnaprojekt.UseVisualStyleBackColor = True
        '
        'SistaPostLabel
        '
        Me.SistaPostLabel.AutoSize = True
        Me.SistaPostLabel.Location = New System.Drawing.Point(139, 118)
        Me.SistaPostLabel.Name = "SistaPostLabel"
        Me.SistaPostLabel.Size = New System.Drawing.Size(53, 13)
        Me.SistaPostLabel.TabIndex = 16
        Me.SistaPostLabel.Text = "Sista post"
        '
        'ForstaPostLabel
        '
        Me.ForstaPostLabel.AutoSize = True
        Me.ForstaPostLabel.Location = New System.Drawing.Point(43, 118)
        Me.ForstaPostLabel.Name = "ForstaPostLabel"
        Me.ForstaPostLabel.Size = New System.Drawing.Size(59, 13)
        Me.ForstaPostLabel.TabIndex = 17
        Me.ForstaPostLabel.Text = "Första post"
        '
        'Oppnabort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 229)
        Me.Controls.Add(Me.ForstaPostLabel)
        Me.Controls.Add(Me.SistaPostLabel)
        Me.Controls.Add(Me.Oppnaprojekt)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ObjektTxt)
        Me.Controls.Add(Me.ProjektTxt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Oppnabort"
        Me.Text = "Öppna / ta bort projekt"
        CType(Me.ProjDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProjektTxt As System.Windows.Forms.TextBox
    Friend WithEvents ObjektTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Oppnaprojekt As System.Windows.Forms.Button
    Friend WithEvents ProjDataBindingSource As BindingSource
    Friend WithEvents SistaPostLabel As System.Windows.Forms.Label
    Friend WithEvents ForstaPostLabel As System.Windows.Forms.Label
End Class
