<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VarmepumpIntro
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'Startformuläret blir standardinstansen
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        isInitializingComponent = True
        InitializeComponent()
        isInitializingComponent = False
    End Sub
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
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents VPQ1PerTxt As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents IndataCOPTxt As System.Windows.Forms.TextBox
    Public WithEvents IndataETxt As System.Windows.Forms.TextBox
    Public WithEvents IndataQ2Txt As System.Windows.Forms.TextBox
    Public WithEvents IndataQ1Txt As System.Windows.Forms.TextBox
    Public WithEvents COPCkb As System.Windows.Forms.CheckBox
    Public WithEvents ElCkb As System.Windows.Forms.CheckBox
    Public WithEvents Q2Ckb As System.Windows.Forms.CheckBox
    Public WithEvents Q1Ckb As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents VPkostM7Txt As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VarmepumpIntro))
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.TaBortVP = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.VPQ1PerTxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.ForangNumUpDow = New System.Windows.Forms.NumericUpDown()
        Me.KondNumUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.IndataCOPTxt = New System.Windows.Forms.TextBox()
        Me.IndataETxt = New System.Windows.Forms.TextBox()
        Me.IndataQ2Txt = New System.Windows.Forms.TextBox()
        Me.IndataQ1Txt = New System.Windows.Forms.TextBox()
        Me.COPCkb = New System.Windows.Forms.CheckBox()
        Me.ElCkb = New System.Windows.Forms.CheckBox()
        Me.Q2Ckb = New System.Windows.Forms.CheckBox()
        Me.Q1Ckb = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VPkostM7Txt = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame8.SuspendLayout()
        CType(Me.ForangNumUpDow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KondNumUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.TaBortVP)
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.Frame8)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(637, 332)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'TaBortVP
        '
        Me.TaBortVP.BackColor = System.Drawing.SystemColors.Control
        Me.TaBortVP.Cursor = System.Windows.Forms.Cursors.Default
        Me.TaBortVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaBortVP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TaBortVP.Location = New System.Drawing.Point(356, 285)
        Me.TaBortVP.Name = "TaBortVP"
        Me.TaBortVP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TaBortVP.Size = New System.Drawing.Size(114, 25)
        Me.TaBortVP.TabIndex = 33
        Me.TaBortVP.Text = "Ta bort värmepump"
        Me.TaBortVP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TaBortVP.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(518, 285)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 25)
        Me.Command1.TabIndex = 32
        Me.Command1.Text = "Återgå"
        Me.Command1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.VPQ1PerTxt)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 8)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(233, 258)
        Me.Frame2.TabIndex = 27
        Me.Frame2.TabStop = False
        '
        'VPQ1PerTxt
        '
        Me.VPQ1PerTxt.AcceptsReturn = True
        Me.VPQ1PerTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VPQ1PerTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VPQ1PerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VPQ1PerTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VPQ1PerTxt.Location = New System.Drawing.Point(64, 144)
        Me.VPQ1PerTxt.MaxLength = 0
        Me.VPQ1PerTxt.Name = "VPQ1PerTxt"
        Me.VPQ1PerTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VPQ1PerTxt.Size = New System.Drawing.Size(82, 20)
        Me.VPQ1PerTxt.TabIndex = 1
        Me.VPQ1PerTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(64, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(82, 17)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "kW"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(64, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Värmeeffekt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(221, 41)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Värmepumpens medeleffekt under mätperioden"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.ForangNumUpDow)
        Me.Frame8.Controls.Add(Me.KondNumUpDown)
        Me.Frame8.Controls.Add(Me.Command2)
        Me.Frame8.Controls.Add(Me.IndataCOPTxt)
        Me.Frame8.Controls.Add(Me.IndataETxt)
        Me.Frame8.Controls.Add(Me.IndataQ2Txt)
        Me.Frame8.Controls.Add(Me.IndataQ1Txt)
        Me.Frame8.Controls.Add(Me.COPCkb)
        Me.Frame8.Controls.Add(Me.ElCkb)
        Me.Frame8.Controls.Add(Me.Q2Ckb)
        Me.Frame8.Controls.Add(Me.Q1Ckb)
        Me.Frame8.Controls.Add(Me.Label5)
        Me.Frame8.Controls.Add(Me.Label2)
        Me.Frame8.Controls.Add(Me.Label1)
        Me.Frame8.Controls.Add(Me.VPkostM7Txt)
        Me.Frame8.Controls.Add(Me.Label13)
        Me.Frame8.Controls.Add(Me.Label20)
        Me.Frame8.Controls.Add(Me.Label21)
        Me.Frame8.Controls.Add(Me.Label19)
        Me.Frame8.Controls.Add(Me.Label12)
        Me.Frame8.Controls.Add(Me.Label30)
        Me.Frame8.Controls.Add(Me.Label28)
        Me.Frame8.Controls.Add(Me.Label29)
        Me.Frame8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(247, 8)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(384, 258)
        Me.Frame8.TabIndex = 13
        Me.Frame8.TabStop = False
        '
        'ForangNumUpDow
        '
        Me.ForangNumUpDow.Location = New System.Drawing.Point(153, 209)
        Me.ForangNumUpDow.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ForangNumUpDow.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.ForangNumUpDow.Name = "ForangNumUpDow"
        Me.ForangNumUpDow.Size = New System.Drawing.Size(51, 20)
        Me.ForangNumUpDow.TabIndex = 31
        Me.ForangNumUpDow.Value = New Decimal(New Integer() {3, 0, 0, -2147483648})
        '
        'KondNumUpDown
        '
        Me.KondNumUpDown.Location = New System.Drawing.Point(152, 186)
        Me.KondNumUpDown.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.KondNumUpDown.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.KondNumUpDown.Name = "KondNumUpDown"
        Me.KondNumUpDown.Size = New System.Drawing.Size(52, 20)
        Me.KondNumUpDown.TabIndex = 30
        Me.KondNumUpDown.Value = New Decimal(New Integer() {47, 0, 0, 0})
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(271, 212)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 25)
        Me.Command2.TabIndex = 12
        Me.Command2.Text = "Avancerad"
        Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Command2.UseVisualStyleBackColor = False
        '
        'IndataCOPTxt
        '
        Me.IndataCOPTxt.AcceptsReturn = True
        Me.IndataCOPTxt.BackColor = System.Drawing.SystemColors.Window
        Me.IndataCOPTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IndataCOPTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndataCOPTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndataCOPTxt.Location = New System.Drawing.Point(311, 156)
        Me.IndataCOPTxt.MaxLength = 0
        Me.IndataCOPTxt.Name = "IndataCOPTxt"
        Me.IndataCOPTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndataCOPTxt.Size = New System.Drawing.Size(49, 20)
        Me.IndataCOPTxt.TabIndex = 5
        Me.IndataCOPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IndataETxt
        '
        Me.IndataETxt.AcceptsReturn = True
        Me.IndataETxt.BackColor = System.Drawing.SystemColors.Window
        Me.IndataETxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IndataETxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndataETxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndataETxt.Location = New System.Drawing.Point(218, 156)
        Me.IndataETxt.MaxLength = 0
        Me.IndataETxt.Name = "IndataETxt"
        Me.IndataETxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndataETxt.Size = New System.Drawing.Size(57, 20)
        Me.IndataETxt.TabIndex = 4
        Me.IndataETxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IndataQ2Txt
        '
        Me.IndataQ2Txt.AcceptsReturn = True
        Me.IndataQ2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.IndataQ2Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IndataQ2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndataQ2Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndataQ2Txt.Location = New System.Drawing.Point(131, 156)
        Me.IndataQ2Txt.MaxLength = 0
        Me.IndataQ2Txt.Name = "IndataQ2Txt"
        Me.IndataQ2Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndataQ2Txt.Size = New System.Drawing.Size(57, 20)
        Me.IndataQ2Txt.TabIndex = 3
        Me.IndataQ2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IndataQ1Txt
        '
        Me.IndataQ1Txt.AcceptsReturn = True
        Me.IndataQ1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.IndataQ1Txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IndataQ1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndataQ1Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndataQ1Txt.Location = New System.Drawing.Point(16, 156)
        Me.IndataQ1Txt.MaxLength = 0
        Me.IndataQ1Txt.Name = "IndataQ1Txt"
        Me.IndataQ1Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndataQ1Txt.Size = New System.Drawing.Size(80, 20)
        Me.IndataQ1Txt.TabIndex = 2
        Me.IndataQ1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COPCkb
        '
        Me.COPCkb.BackColor = System.Drawing.SystemColors.Control
        Me.COPCkb.Cursor = System.Windows.Forms.Cursors.Default
        Me.COPCkb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COPCkb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COPCkb.Location = New System.Drawing.Point(311, 100)
        Me.COPCkb.Name = "COPCkb"
        Me.COPCkb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COPCkb.Size = New System.Drawing.Size(57, 17)
        Me.COPCkb.TabIndex = 11
        Me.COPCkb.Text = "COPv"
        Me.COPCkb.UseVisualStyleBackColor = False
        '
        'ElCkb
        '
        Me.ElCkb.BackColor = System.Drawing.SystemColors.Control
        Me.ElCkb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ElCkb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElCkb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ElCkb.Location = New System.Drawing.Point(218, 100)
        Me.ElCkb.Name = "ElCkb"
        Me.ElCkb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElCkb.Size = New System.Drawing.Size(49, 17)
        Me.ElCkb.TabIndex = 10
        Me.ElCkb.Text = "El"
        Me.ElCkb.UseVisualStyleBackColor = False
        '
        'Q2Ckb
        '
        Me.Q2Ckb.BackColor = System.Drawing.SystemColors.Control
        Me.Q2Ckb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Q2Ckb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q2Ckb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Q2Ckb.Location = New System.Drawing.Point(131, 100)
        Me.Q2Ckb.Name = "Q2Ckb"
        Me.Q2Ckb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Q2Ckb.Size = New System.Drawing.Size(73, 17)
        Me.Q2Ckb.TabIndex = 9
        Me.Q2Ckb.Text = "Kyleffekt"
        Me.Q2Ckb.UseVisualStyleBackColor = False
        '
        'Q1Ckb
        '
        Me.Q1Ckb.BackColor = System.Drawing.SystemColors.Control
        Me.Q1Ckb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Q1Ckb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q1Ckb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Q1Ckb.Location = New System.Drawing.Point(16, 100)
        Me.Q1Ckb.Name = "Q1Ckb"
        Me.Q1Ckb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Q1Ckb.Size = New System.Drawing.Size(98, 17)
        Me.Q1Ckb.TabIndex = 8
        Me.Q1Ckb.Text = "Värmeeffekt"
        Me.Q1Ckb.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(305, 25)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Värmepumpens prestada i angiven driftpunkt"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(8, 209)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(138, 20)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Förångningstemperatur"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(8, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(138, 20)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Kondenseringstemperatur"
        '
        'VPkostM7Txt
        '
        Me.VPkostM7Txt.BackColor = System.Drawing.SystemColors.Control
        Me.VPkostM7Txt.Cursor = System.Windows.Forms.Cursors.Default
        Me.VPkostM7Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VPkostM7Txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VPkostM7Txt.Location = New System.Drawing.Point(16, 59)
        Me.VPkostM7Txt.Name = "VPkostM7Txt"
        Me.VPkostM7Txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VPkostM7Txt.Size = New System.Drawing.Size(344, 26)
        Me.VPkostM7Txt.TabIndex = 22
        Me.VPkostM7Txt.Text = "Välj två av dessa fyra alternativ, de andra två kommer att beräknas."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(256, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 21
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(218, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(57, 17)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "kW"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(131, 140)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(57, 17)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "kW"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(16, 140)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(80, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "kW"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(311, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "COPv"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(218, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(57, 17)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "El"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(131, 124)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(57, 17)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Kyleffekt"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(16, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(80, 17)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Värmeeffekt"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VarmepumpIntro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(653, 344)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "VarmepumpIntro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Energi, Värmepump intro"
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        CType(Me.ForangNumUpDow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KondNumUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KondNumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ForangNumUpDow As System.Windows.Forms.NumericUpDown
    Public WithEvents TaBortVP As System.Windows.Forms.Button
#End Region
End Class
