Partial Class BorrhalFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BorrhalFrm))
        Me.AvslutaBorr = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.BhdjupLabel2 = New System.Windows.Forms.Label()
        Me.BhLangdLabel = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.BhKBFlodebhTxt = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.BhKBTryckfallGemTxt = New System.Windows.Forms.Label()
        Me.BhRorLangdGemTxt = New System.Windows.Forms.TextBox()
        Me.BhRorGemDNCBox = New System.Windows.Forms.ComboBox()
        Me.OptimeraFlode = New System.Windows.Forms.Button()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.BhKBPumpEnergiTxt = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.BhKBEtanolTxt = New System.Windows.Forms.Label()
        Me.BhKBVattenTxt = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.BhKBTryckfallTxt = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.BhKBTryckfallSlangTxt = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.BhKBPumpEffektTxt = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.BhKBPumpVerknTxt = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.BhKBTryckfallOvrigtTxt = New System.Windows.Forms.TextBox()
        Me.BhBorrhalAntalTxt = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.BhVarmeledVattenTxt = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.BhKBAvstRorTxt = New System.Windows.Forms.TextBox()
        Me.BhBorrhalCBox = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tryckfalltxt = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.BhKBRtotborrhalTxt = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.BhKBRorRHalvattenTxt = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.BhKBRorRRorvaggTxt = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.BhKBReTxt = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.BhKBNusseltsTxt = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BhKBRorRfluidTxt = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.FFaktorTxt = New System.Windows.Forms.Label()
        Me.FlodehastTxt = New System.Windows.Forms.Label()
        Me.BhLangdEjAktTxt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BhKBFlodeTxt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BhKBMangdTxt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BhKBCBox = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BhKollektorCBox = New System.Windows.Forms.ComboBox()
        Me.BhVarmeledTxt = New System.Windows.Forms.TextBox()
        Me.BhMarkTempTxt = New System.Windows.Forms.TextBox()
        Me.BhLangdTxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BergartCBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.VPenergiArBorr = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.BhTrStatTxt = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BhTempTransient = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.BhTidCBox = New System.Windows.Forms.ComboBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagArTxt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM12Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM11Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM10Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM9Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM8Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM7Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM6Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM5Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM4Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM3Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM2Txt = New System.Windows.Forms.Label()
        Me.BhQ2EnergiuttagM1Txt = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterAr = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM12 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM11 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM10 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM9 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM8 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM7 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM6 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM5 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM4 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM3 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM2 = New System.Windows.Forms.Label()
        Me.BhQ2EffektMeterM1 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.BhKBuppArTxt = New System.Windows.Forms.Label()
        Me.BhKBuppM12Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM11Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM10Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM9Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM8Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM7Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM6Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM5Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM4Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM3Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM2Txt = New System.Windows.Forms.Label()
        Me.BhKBuppM1Txt = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.BhKBnerArTxt = New System.Windows.Forms.Label()
        Me.BhKBnerM12Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM11Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM10Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM9Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM8Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM7Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM6Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM5Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM4Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM3Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM2Txt = New System.Windows.Forms.Label()
        Me.BhKBnerM1Txt = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.BhMArTxt = New System.Windows.Forms.Label()
        Me.BhM12Txt = New System.Windows.Forms.Label()
        Me.BhM11Txt = New System.Windows.Forms.Label()
        Me.BhM10Txt = New System.Windows.Forms.Label()
        Me.BhM9Txt = New System.Windows.Forms.Label()
        Me.BhM8Txt = New System.Windows.Forms.Label()
        Me.BhM7Txt = New System.Windows.Forms.Label()
        Me.BhM6Txt = New System.Windows.Forms.Label()
        Me.BhM5Txt = New System.Windows.Forms.Label()
        Me.BhM4Txt = New System.Windows.Forms.Label()
        Me.BhM3Txt = New System.Windows.Forms.Label()
        Me.BhM2Txt = New System.Windows.Forms.Label()
        Me.BhM1Txt = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BhTrTransientTermTxt = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.BeraknaAterga = New System.Windows.Forms.Button()
        Me.BeraknaUtanAterga = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ForstaTxt = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.StartDelay = New System.Windows.Forms.Timer(Me.components)
        Me.PrintFormBorr = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintBorr = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AvslutaBorr
        '
        Me.AvslutaBorr.Location = New System.Drawing.Point(322, 590)
        Me.AvslutaBorr.Name = "AvslutaBorr"
        Me.AvslutaBorr.Size = New System.Drawing.Size(58, 25)
        Me.AvslutaBorr.TabIndex = 0
        Me.AvslutaBorr.Text = "Avsluta"
        Me.AvslutaBorr.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label170)
        Me.GroupBox1.Controls.Add(Me.BhdjupLabel2)
        Me.GroupBox1.Controls.Add(Me.BhLangdLabel)
        Me.GroupBox1.Controls.Add(Me.Label171)
        Me.GroupBox1.Controls.Add(Me.BhKBFlodebhTxt)
        Me.GroupBox1.Controls.Add(Me.Label145)
        Me.GroupBox1.Controls.Add(Me.Label165)
        Me.GroupBox1.Controls.Add(Me.Label167)
        Me.GroupBox1.Controls.Add(Me.Label168)
        Me.GroupBox1.Controls.Add(Me.Label169)
        Me.GroupBox1.Controls.Add(Me.BhKBTryckfallGemTxt)
        Me.GroupBox1.Controls.Add(Me.BhRorLangdGemTxt)
        Me.GroupBox1.Controls.Add(Me.BhRorGemDNCBox)
        Me.GroupBox1.Controls.Add(Me.OptimeraFlode)
        Me.GroupBox1.Controls.Add(Me.Label152)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.BhKBPumpEnergiTxt)
        Me.GroupBox1.Controls.Add(Me.Label166)
        Me.GroupBox1.Controls.Add(Me.Label162)
        Me.GroupBox1.Controls.Add(Me.Label155)
        Me.GroupBox1.Controls.Add(Me.BhKBEtanolTxt)
        Me.GroupBox1.Controls.Add(Me.BhKBVattenTxt)
        Me.GroupBox1.Controls.Add(Me.Label164)
        Me.GroupBox1.Controls.Add(Me.Label163)
        Me.GroupBox1.Controls.Add(Me.BhKBTryckfallTxt)
        Me.GroupBox1.Controls.Add(Me.Label161)
        Me.GroupBox1.Controls.Add(Me.Label160)
        Me.GroupBox1.Controls.Add(Me.BhKBTryckfallSlangTxt)
        Me.GroupBox1.Controls.Add(Me.Label159)
        Me.GroupBox1.Controls.Add(Me.Label158)
        Me.GroupBox1.Controls.Add(Me.Label157)
        Me.GroupBox1.Controls.Add(Me.Label156)
        Me.GroupBox1.Controls.Add(Me.BhKBPumpEffektTxt)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.Label151)
        Me.GroupBox1.Controls.Add(Me.Label150)
        Me.GroupBox1.Controls.Add(Me.Label148)
        Me.GroupBox1.Controls.Add(Me.Label147)
        Me.GroupBox1.Controls.Add(Me.Label146)
        Me.GroupBox1.Controls.Add(Me.BhKBPumpVerknTxt)
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.Label143)
        Me.GroupBox1.Controls.Add(Me.BhKBTryckfallOvrigtTxt)
        Me.GroupBox1.Controls.Add(Me.BhBorrhalAntalTxt)
        Me.GroupBox1.Controls.Add(Me.Label120)
        Me.GroupBox1.Controls.Add(Me.BhVarmeledVattenTxt)
        Me.GroupBox1.Controls.Add(Me.Label119)
        Me.GroupBox1.Controls.Add(Me.Label117)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.BhKBAvstRorTxt)
        Me.GroupBox1.Controls.Add(Me.BhBorrhalCBox)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Tryckfalltxt)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.BhKBRtotborrhalTxt)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.BhKBRorRHalvattenTxt)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.BhKBRorRRorvaggTxt)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.BhKBReTxt)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.BhKBNusseltsTxt)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.BhKBRorRfluidTxt)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.FFaktorTxt)
        Me.GroupBox1.Controls.Add(Me.FlodehastTxt)
        Me.GroupBox1.Controls.Add(Me.BhLangdEjAktTxt)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.BhKBFlodeTxt)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.BhKBMangdTxt)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.BhKBCBox)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.BhKollektorCBox)
        Me.GroupBox1.Controls.Add(Me.BhVarmeledTxt)
        Me.GroupBox1.Controls.Add(Me.BhMarkTempTxt)
        Me.GroupBox1.Controls.Add(Me.BhLangdTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.BergartCBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(911, 240)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Borrhål"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(825, 124)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(15, 13)
        Me.Label170.TabIndex = 173
        Me.Label170.Text = "m"
        '
        'BhdjupLabel2
        '
        Me.BhdjupLabel2.AutoSize = True
        Me.BhdjupLabel2.Location = New System.Drawing.Point(777, 124)
        Me.BhdjupLabel2.Name = "BhdjupLabel2"
        Me.BhdjupLabel2.Size = New System.Drawing.Size(46, 13)
        Me.BhdjupLabel2.TabIndex = 172
        Me.BhdjupLabel2.Text = "Bhlängd"
        '
        'BhLangdLabel
        '
        Me.BhLangdLabel.AutoSize = True
        Me.BhLangdLabel.Location = New System.Drawing.Point(667, 124)
        Me.BhLangdLabel.Name = "BhLangdLabel"
        Me.BhLangdLabel.Size = New System.Drawing.Size(97, 13)
        Me.BhLangdLabel.TabIndex = 171
        Me.BhLangdLabel.Text = "Aktiv borrhålslängd"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(826, 106)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(33, 13)
        Me.Label171.TabIndex = 168
        Me.Label171.Text = "liter/s"
        '
        'BhKBFlodebhTxt
        '
        Me.BhKBFlodebhTxt.AutoSize = True
        Me.BhKBFlodebhTxt.Location = New System.Drawing.Point(777, 107)
        Me.BhKBFlodebhTxt.Name = "BhKBFlodebhTxt"
        Me.BhKBFlodebhTxt.Size = New System.Drawing.Size(46, 13)
        Me.BhKBFlodebhTxt.TabIndex = 167
        Me.BhKBFlodebhTxt.Text = "FlödeBh"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(667, 107)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(71, 13)
        Me.Label145.TabIndex = 166
        Me.Label145.Text = "Flöde, borrhål"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(426, 192)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(60, 13)
        Me.Label165.TabIndex = 165
        Me.Label165.Text = "Gemensam"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(297, 192)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(71, 13)
        Me.Label167.TabIndex = 164
        Me.Label167.Text = "Rördimension"
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(292, 179)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(127, 13)
        Me.Label168.TabIndex = 163
        Me.Label168.Text = "Gemensam KB"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(379, 192)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(37, 13)
        Me.Label169.TabIndex = 162
        Me.Label169.Text = "Längd"
        '
        'BhKBTryckfallGemTxt
        '
        Me.BhKBTryckfallGemTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBTryckfallGemTxt.Location = New System.Drawing.Point(432, 211)
        Me.BhKBTryckfallGemTxt.Name = "BhKBTryckfallGemTxt"
        Me.BhKBTryckfallGemTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBTryckfallGemTxt.TabIndex = 161
        Me.BhKBTryckfallGemTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BhRorLangdGemTxt
        '
        Me.BhRorLangdGemTxt.Location = New System.Drawing.Point(374, 210)
        Me.BhRorLangdGemTxt.Name = "BhRorLangdGemTxt"
        Me.BhRorLangdGemTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhRorLangdGemTxt.TabIndex = 15
        Me.BhRorLangdGemTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhRorLangdGemTxt, "Ange rörets längd (både tillopp +returlängden)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Används för tryckfallsberäkningen för pumpen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "samt kö" & _
        "ldbärarevolymen.")
        '
        'BhRorGemDNCBox
        '
        Me.BhRorGemDNCBox.FormattingEnabled = True
        Me.BhRorGemDNCBox.Items.AddRange(New Object() {"PE 40 ", "PE 50", "PE 63", "PE 75", "PE 90", "PE 110", "PE 125", "PE 160", "DN 50 RF", "DN 65 RF", "DN 80 RF", "DN 100 RF", "DN 125 RF", "DN 150 RF", "DN 200 RF", "DN 50", "DN 65", "DN 80", "DN 100", "DN 125", "DN 150", "DN 200", "Cu 54", "Cu 70", "Cu 76", "Cu 88", "Cu 108"})
        Me.BhRorGemDNCBox.Location = New System.Drawing.Point(292, 209)
        Me.BhRorGemDNCBox.Name = "BhRorGemDNCBox"
        Me.BhRorGemDNCBox.Size = New System.Drawing.Size(76, 21)
        Me.BhRorGemDNCBox.TabIndex = 14
        '
        'OptimeraFlode
        '
        Me.OptimeraFlode.Location = New System.Drawing.Point(95, 188)
        Me.OptimeraFlode.Name = "OptimeraFlode"
        Me.OptimeraFlode.Size = New System.Drawing.Size(60, 20)
        Me.OptimeraFlode.TabIndex = 158
        Me.OptimeraFlode.Text = "Optimera"
        Me.ToolTip1.SetToolTip(Me.OptimeraFlode, "Optimerar flödet map värmeöverföring  i hålet och pumpens arbete. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reynoldstal sätts till  " & _
        "2 800.")
        Me.OptimeraFlode.UseVisualStyleBackColor = True
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(873, 213)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 13)
        Me.Label152.TabIndex = 157
        Me.Label152.Text = "kWh"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(817, 192)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(67, 13)
        Me.Label149.TabIndex = 156
        Me.Label149.Text = "Energibehov"
        '
        'BhKBPumpEnergiTxt
        '
        Me.BhKBPumpEnergiTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBPumpEnergiTxt.Location = New System.Drawing.Point(822, 209)
        Me.BhKBPumpEnergiTxt.Name = "BhKBPumpEnergiTxt"
        Me.BhKBPumpEnergiTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBPumpEnergiTxt.TabIndex = 155
        Me.BhKBPumpEnergiTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.BhKBPumpEnergiTxt, "Energibehovet för varje år." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drifttimmarna beräknas och" & Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "redovisas i tabellen VP / " & _
        "XX.")
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(324, 86)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(37, 13)
        Me.Label166.TabIndex = 154
        Me.Label166.Text = "Etanol"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(370, 86)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(38, 13)
        Me.Label162.TabIndex = 153
        Me.Label162.Text = "Vatten"
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(317, 72)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(147, 13)
        Me.Label155.TabIndex = 152
        Me.Label155.Text = "Köldbärareblandning"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBEtanolTxt
        '
        Me.BhKBEtanolTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBEtanolTxt.Location = New System.Drawing.Point(316, 103)
        Me.BhKBEtanolTxt.Name = "BhKBEtanolTxt"
        Me.BhKBEtanolTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBEtanolTxt.TabIndex = 151
        Me.BhKBEtanolTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BhKBVattenTxt
        '
        Me.BhKBVattenTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBVattenTxt.Location = New System.Drawing.Point(367, 103)
        Me.BhKBVattenTxt.Name = "BhKBVattenTxt"
        Me.BhKBVattenTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBVattenTxt.TabIndex = 150
        Me.BhKBVattenTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(631, 215)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(26, 13)
        Me.Label164.TabIndex = 148
        Me.Label164.Text = "kPa"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(590, 192)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(34, 13)
        Me.Label163.TabIndex = 147
        Me.Label163.Text = "Totalt"
        '
        'BhKBTryckfallTxt
        '
        Me.BhKBTryckfallTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBTryckfallTxt.Location = New System.Drawing.Point(586, 211)
        Me.BhKBTryckfallTxt.Name = "BhKBTryckfallTxt"
        Me.BhKBTryckfallTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBTryckfallTxt.TabIndex = 146
        Me.BhKBTryckfallTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(486, 192)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(43, 13)
        Me.Label161.TabIndex = 145
        Me.Label161.Text = "Slangar"
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(432, 179)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(199, 13)
        Me.Label160.TabIndex = 144
        Me.Label160.Text = "Tryckfall i köldbäraren"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBTryckfallSlangTxt
        '
        Me.BhKBTryckfallSlangTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBTryckfallSlangTxt.Location = New System.Drawing.Point(484, 211)
        Me.BhKBTryckfallSlangTxt.Name = "BhKBTryckfallSlangTxt"
        Me.BhKBTryckfallSlangTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBTryckfallSlangTxt.TabIndex = 143
        Me.BhKBTryckfallSlangTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(178, 49)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(44, 13)
        Me.Label159.TabIndex = 142
        Me.Label159.Text = "W/m, K"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(744, 192)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(65, 13)
        Me.Label158.TabIndex = 141
        Me.Label158.Text = "Effektbehov"
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(164, 179)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(95, 13)
        Me.Label157.TabIndex = 140
        Me.Label157.Text = "Borrhålsdjup"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(792, 211)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(24, 13)
        Me.Label156.TabIndex = 139
        Me.Label156.Text = "kW"
        '
        'BhKBPumpEffektTxt
        '
        Me.BhKBPumpEffektTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBPumpEffektTxt.Location = New System.Drawing.Point(747, 209)
        Me.BhKBPumpEffektTxt.Name = "BhKBPumpEffektTxt"
        Me.BhKBPumpEffektTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBPumpEffektTxt.TabIndex = 138
        Me.BhKBPumpEffektTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(667, 192)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(75, 13)
        Me.Label154.TabIndex = 137
        Me.Label154.Text = "Verkningsgrad"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(122, 213)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(33, 13)
        Me.Label153.TabIndex = 136
        Me.Label153.Text = "liter/s"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(259, 211)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(15, 13)
        Me.Label151.TabIndex = 134
        Me.Label151.Text = "m"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(257, 150)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(44, 13)
        Me.Label150.TabIndex = 133
        Me.Label150.Text = "W/m, K"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(313, 49)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(18, 13)
        Me.Label148.TabIndex = 131
        Me.Label148.Text = "C°"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(48, 211)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(15, 13)
        Me.Label147.TabIndex = 130
        Me.Label147.Text = "st"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(726, 212)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(15, 13)
        Me.Label146.TabIndex = 129
        Me.Label146.Text = "%"
        '
        'BhKBPumpVerknTxt
        '
        Me.BhKBPumpVerknTxt.Location = New System.Drawing.Point(681, 210)
        Me.BhKBPumpVerknTxt.Name = "BhKBPumpVerknTxt"
        Me.BhKBPumpVerknTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBPumpVerknTxt.TabIndex = 17
        Me.BhKBPumpVerknTxt.Text = "30"
        Me.BhKBPumpVerknTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(541, 192)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(35, 13)
        Me.Label144.TabIndex = 126
        Me.Label144.Text = "Övrigt"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(3, 192)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(48, 13)
        Me.Label143.TabIndex = 125
        Me.Label143.Text = "Antal hål"
        '
        'BhKBTryckfallOvrigtTxt
        '
        Me.BhKBTryckfallOvrigtTxt.Location = New System.Drawing.Point(538, 211)
        Me.BhKBTryckfallOvrigtTxt.Name = "BhKBTryckfallOvrigtTxt"
        Me.BhKBTryckfallOvrigtTxt.Size = New System.Drawing.Size(42, 20)
        Me.BhKBTryckfallOvrigtTxt.TabIndex = 16
        Me.BhKBTryckfallOvrigtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhKBTryckfallOvrigtTxt, "Ange extra tryckfall i t.ex. värmepump, filter, etc.")
        '
        'BhBorrhalAntalTxt
        '
        Me.BhBorrhalAntalTxt.Location = New System.Drawing.Point(6, 210)
        Me.BhBorrhalAntalTxt.Name = "BhBorrhalAntalTxt"
        Me.BhBorrhalAntalTxt.Size = New System.Drawing.Size(42, 20)
        Me.BhBorrhalAntalTxt.TabIndex = 10
        Me.BhBorrhalAntalTxt.Text = "1"
        Me.BhBorrhalAntalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(204, 130)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(95, 13)
        Me.Label120.TabIndex = 114
        Me.Label120.Text = "Värmeled vatten"
        '
        'BhVarmeledVattenTxt
        '
        Me.BhVarmeledVattenTxt.Location = New System.Drawing.Point(207, 146)
        Me.BhVarmeledVattenTxt.Name = "BhVarmeledVattenTxt"
        Me.BhVarmeledVattenTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhVarmeledVattenTxt.TabIndex = 9
        Me.BhVarmeledVattenTxt.Text = "0.6"
        Me.BhVarmeledVattenTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhVarmeledVattenTxt, "Ange värmeledningstalet för vattnet eller fyllningen i borrhålet.")
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(3, 130)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(102, 13)
        Me.Label119.TabIndex = 112
        Me.Label119.Text = "Borrhålsdiameter"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(162, 150)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 13)
        Me.Label117.TabIndex = 111
        Me.Label117.Text = "mm"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(116, 130)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(69, 13)
        Me.Label118.TabIndex = 110
        Me.Label118.Text = "c/c slangar"
        '
        'BhKBAvstRorTxt
        '
        Me.BhKBAvstRorTxt.Location = New System.Drawing.Point(114, 146)
        Me.BhKBAvstRorTxt.Name = "BhKBAvstRorTxt"
        Me.BhKBAvstRorTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBAvstRorTxt.TabIndex = 8
        Me.BhKBAvstRorTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhKBAvstRorTxt, "Ange avståndet mellan slangarnas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "centrumavstånd i borrhålet.")
        '
        'BhBorrhalCBox
        '
        Me.BhBorrhalCBox.FormattingEnabled = True
        Me.BhBorrhalCBox.Items.AddRange(New Object() {"110 mm", "115 mm (4,5"")", "127 mm (5"")", "140 mm (5,5"")", "165 mm (6,5"")"})
        Me.BhBorrhalCBox.Location = New System.Drawing.Point(6, 146)
        Me.BhBorrhalCBox.Name = "BhBorrhalCBox"
        Me.BhBorrhalCBox.Size = New System.Drawing.Size(99, 21)
        Me.BhBorrhalCBox.TabIndex = 7
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(826, 75)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(10, 13)
        Me.Label52.TabIndex = 63
        Me.Label52.Text = "-"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(826, 45)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 13)
        Me.Label51.TabIndex = 62
        Me.Label51.Text = "-"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(826, 30)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 13)
        Me.Label50.TabIndex = 61
        Me.Label50.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(826, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "W/m K"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(825, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 13)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "m/s"
        '
        'Tryckfalltxt
        '
        Me.Tryckfalltxt.AutoSize = True
        Me.Tryckfalltxt.Location = New System.Drawing.Point(777, 90)
        Me.Tryckfalltxt.Name = "Tryckfalltxt"
        Me.Tryckfalltxt.Size = New System.Drawing.Size(47, 13)
        Me.Tryckfalltxt.TabIndex = 58
        Me.Tryckfalltxt.Text = "Tryckfall"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(667, 75)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 13)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "F-faktor"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(465, 106)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "liter"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(825, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "kPa"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(667, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(86, 13)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Flödeshastighet"
        '
        'BhKBRtotborrhalTxt
        '
        Me.BhKBRtotborrhalTxt.AutoSize = True
        Me.BhKBRtotborrhalTxt.Location = New System.Drawing.Point(563, 65)
        Me.BhKBRtotborrhalTxt.Name = "BhKBRtotborrhalTxt"
        Me.BhKBRtotborrhalTxt.Size = New System.Drawing.Size(59, 13)
        Me.BhKBRtotborrhalTxt.TabIndex = 53
        Me.BhKBRtotborrhalTxt.Text = "Rtotborrhål"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(482, 65)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 52
        Me.Label43.Text = "Rtot-borrhål"
        '
        'BhKBRorRHalvattenTxt
        '
        Me.BhKBRorRHalvattenTxt.AutoSize = True
        Me.BhKBRorRHalvattenTxt.Location = New System.Drawing.Point(563, 45)
        Me.BhKBRorRHalvattenTxt.Name = "BhKBRorRHalvattenTxt"
        Me.BhKBRorRHalvattenTxt.Size = New System.Drawing.Size(39, 13)
        Me.BhKBRorRHalvattenTxt.TabIndex = 51
        Me.BhKBRorRHalvattenTxt.Text = "Vledvs"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(482, 45)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(62, 13)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Rvatten-hål"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(777, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 13)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "Vövergtal"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(667, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(95, 13)
        Me.Label40.TabIndex = 48
        Me.Label40.Text = "Värmeöverg. slang"
        '
        'BhKBRorRRorvaggTxt
        '
        Me.BhKBRorRRorvaggTxt.AutoSize = True
        Me.BhKBRorRRorvaggTxt.Location = New System.Drawing.Point(563, 15)
        Me.BhKBRorRRorvaggTxt.Name = "BhKBRorRRorvaggTxt"
        Me.BhKBRorRRorvaggTxt.Size = New System.Drawing.Size(40, 13)
        Me.BhKBRorRRorvaggTxt.TabIndex = 47
        Me.BhKBRorRRorvaggTxt.Text = "Rslang"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(482, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 13)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "Rslangvägg"
        '
        'BhKBReTxt
        '
        Me.BhKBReTxt.AutoSize = True
        Me.BhKBReTxt.Location = New System.Drawing.Point(777, 45)
        Me.BhKBReTxt.Name = "BhKBReTxt"
        Me.BhKBReTxt.Size = New System.Drawing.Size(21, 13)
        Me.BhKBReTxt.TabIndex = 45
        Me.BhKBReTxt.Text = "Re"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(667, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 13)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "Reynolds tal"
        '
        'BhKBNusseltsTxt
        '
        Me.BhKBNusseltsTxt.AutoSize = True
        Me.BhKBNusseltsTxt.Location = New System.Drawing.Point(777, 30)
        Me.BhKBNusseltsTxt.Name = "BhKBNusseltsTxt"
        Me.BhKBNusseltsTxt.Size = New System.Drawing.Size(21, 13)
        Me.BhKBNusseltsTxt.TabIndex = 43
        Me.BhKBNusseltsTxt.Text = "Nu"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(667, 30)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 13)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "Nusselts"
        '
        'BhKBRorRfluidTxt
        '
        Me.BhKBRorRfluidTxt.AutoSize = True
        Me.BhKBRorRfluidTxt.Location = New System.Drawing.Point(563, 30)
        Me.BhKBRorRfluidTxt.Name = "BhKBRorRfluidTxt"
        Me.BhKBRorRfluidTxt.Size = New System.Drawing.Size(88, 13)
        Me.BhKBRorRfluidTxt.TabIndex = 41
        Me.BhKBRorRfluidTxt.Text = "Borrhålsmotstånd"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(482, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "RVätska-slang"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(214, 192)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "Ej aktivt"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(678, 179)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(197, 13)
        Me.Label34.TabIndex = 38
        Me.Label34.Text = "Köldbärarepump"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FFaktorTxt
        '
        Me.FFaktorTxt.AutoSize = True
        Me.FFaktorTxt.Location = New System.Drawing.Point(777, 75)
        Me.FFaktorTxt.Name = "FFaktorTxt"
        Me.FFaktorTxt.Size = New System.Drawing.Size(41, 13)
        Me.FFaktorTxt.TabIndex = 36
        Me.FFaktorTxt.Text = "Friktion"
        '
        'FlodehastTxt
        '
        Me.FlodehastTxt.Location = New System.Drawing.Point(777, 15)
        Me.FlodehastTxt.Name = "FlodehastTxt"
        Me.FlodehastTxt.Size = New System.Drawing.Size(47, 13)
        Me.FlodehastTxt.TabIndex = 34
        Me.FlodehastTxt.Text = "Hast"
        '
        'BhLangdEjAktTxt
        '
        Me.BhLangdEjAktTxt.Location = New System.Drawing.Point(214, 210)
        Me.BhLangdEjAktTxt.Name = "BhLangdEjAktTxt"
        Me.BhLangdEjAktTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhLangdEjAktTxt.TabIndex = 13
        Me.BhLangdEjAktTxt.Text = "6"
        Me.BhLangdEjAktTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhLangdEjAktTxt, "Borrhålets djup ner till grundvattnet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ingen värmeöverföring beräknas ske för denna längd.")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(63, 192)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 13)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Flöde"
        '
        'BhKBFlodeTxt
        '
        Me.BhKBFlodeTxt.Location = New System.Drawing.Point(79, 210)
        Me.BhKBFlodeTxt.Name = "BhKBFlodeTxt"
        Me.BhKBFlodeTxt.Size = New System.Drawing.Size(42, 20)
        Me.BhKBFlodeTxt.TabIndex = 11
        Me.BhKBFlodeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhKBFlodeTxt, "Ange totalt flöde för samtliga borrhål")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(427, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "Totalt"
        '
        'BhKBMangdTxt
        '
        Me.BhKBMangdTxt.Location = New System.Drawing.Point(419, 103)
        Me.BhKBMangdTxt.Name = "BhKBMangdTxt"
        Me.BhKBMangdTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhKBMangdTxt.TabIndex = 6
        Me.BhKBMangdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhKBMangdTxt, "Värdet beräknas via borrhålsdjup och" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "den gemensamma ledningen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eget värde kan a" & _
        "nges men skrivs över" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vid nya beräkningar.")
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(111, 86)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(138, 13)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "KB-vätska"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBCBox
        '
        Me.BhKBCBox.FormattingEnabled = True
        Me.BhKBCBox.Items.AddRange(New Object() {"Etanol, (frys -15C/0)", "Etanol, (frys -15C/-3)", "Etanol, (frys -12C/0)", "Etanol, (frys -12C/-5)", "Vatten, (frys 0C/+5)"})
        Me.BhKBCBox.Location = New System.Drawing.Point(114, 102)
        Me.BhKBCBox.Name = "BhKBCBox"
        Me.BhKBCBox.Size = New System.Drawing.Size(135, 21)
        Me.BhKBCBox.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(19, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Kollektortyp"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKollektorCBox
        '
        Me.BhKollektorCBox.FormattingEnabled = True
        Me.BhKollektorCBox.Items.AddRange(New Object() {"PE 32 Dubbel", "PE 40 Enkel", "PE 40 Dubbel", "PE 50 Enkel"})
        Me.BhKollektorCBox.Location = New System.Drawing.Point(6, 102)
        Me.BhKollektorCBox.Name = "BhKollektorCBox"
        Me.BhKollektorCBox.Size = New System.Drawing.Size(99, 21)
        Me.BhKollektorCBox.TabIndex = 4
        '
        'BhVarmeledTxt
        '
        Me.BhVarmeledTxt.Location = New System.Drawing.Point(133, 46)
        Me.BhVarmeledTxt.Name = "BhVarmeledTxt"
        Me.BhVarmeledTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhVarmeledTxt.TabIndex = 1
        Me.BhVarmeledTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BhMarkTempTxt
        '
        Me.BhMarkTempTxt.Location = New System.Drawing.Point(266, 46)
        Me.BhMarkTempTxt.Name = "BhMarkTempTxt"
        Me.BhMarkTempTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhMarkTempTxt.TabIndex = 3
        Me.BhMarkTempTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhMarkTempTxt, "Ange den orörda marktemperaturen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Oftast anges den vid 100 m djup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperaturen anges automatiskt via " & _
        "angiven " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ort första gången som formuläret visas.")
        '
        'BhLangdTxt
        '
        Me.BhLangdTxt.Location = New System.Drawing.Point(163, 210)
        Me.BhLangdTxt.Name = "BhLangdTxt"
        Me.BhLangdTxt.Size = New System.Drawing.Size(45, 20)
        Me.BhLangdTxt.TabIndex = 12
        Me.BhLangdTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BhLangdTxt, "Ange borrhålets aktiva djup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Med aktivt djup menas längden mellan grundvattennivån" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "och botten på hålet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vid fle" & _
        "ra borrhål anges längden för ett borrhål och" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "antalt borrhål i ""antal hål"".")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(234, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Orörd marktemperatur"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(667, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Tryckfall, slangar"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(111, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Värmeledningstal"
        '
        'BergartCBox
        '
        Me.BergartCBox.FormattingEnabled = True
        Me.BergartCBox.Items.AddRange(New Object() {"Gnejs (1,9-4,0)", "Granit (2,1-4,1)", "Kvartsit (3,6-6,6)"})
        Me.BergartCBox.Location = New System.Drawing.Point(6, 46)
        Me.BergartCBox.Name = "BergartCBox"
        Me.BergartCBox.Size = New System.Drawing.Size(99, 21)
        Me.BergartCBox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(19, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Bergart"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(169, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Aktivt"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(905, 221)
        Me.ShapeContainer1.TabIndex = 170
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 480
        Me.LineShape1.X2 = 626
        Me.LineShape1.Y1 = 46
        Me.LineShape1.Y2 = 46
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(31, 650)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "VP energ/år"
        '
        'VPenergiArBorr
        '
        Me.VPenergiArBorr.AutoSize = True
        Me.VPenergiArBorr.Location = New System.Drawing.Point(103, 650)
        Me.VPenergiArBorr.Name = "VPenergiArBorr"
        Me.VPenergiArBorr.Size = New System.Drawing.Size(39, 13)
        Me.VPenergiArBorr.TabIndex = 0
        Me.VPenergiArBorr.Text = "Label1"
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(324, 536)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(37, 13)
        Me.Label128.TabIndex = 122
        Me.Label128.Text = "6"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(284, 537)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(37, 13)
        Me.Label127.TabIndex = 121
        Me.Label127.Text = "5"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(221, 116)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(37, 13)
        Me.Label126.TabIndex = 120
        Me.Label126.Text = "114"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(186, 116)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(37, 13)
        Me.Label125.TabIndex = 119
        Me.Label125.Text = "113"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(146, 116)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(37, 13)
        Me.Label124.TabIndex = 118
        Me.Label124.Text = "112"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(110, 116)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(37, 13)
        Me.Label123.TabIndex = 117
        Me.Label123.Text = "111"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(34, 117)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(37, 13)
        Me.Label122.TabIndex = 116
        Me.Label122.Text = "116"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(9, 537)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(37, 13)
        Me.Label121.TabIndex = 115
        Me.Label121.Text = "115"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label116
        '
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label116.Location = New System.Drawing.Point(52, 550)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 13)
        Me.Label116.TabIndex = 107
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label115.Location = New System.Drawing.Point(4, 550)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(42, 13)
        Me.Label115.TabIndex = 106
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label114.Location = New System.Drawing.Point(242, 549)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(30, 13)
        Me.Label114.TabIndex = 105
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(291, 550)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 104
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(327, 549)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 103
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Location = New System.Drawing.Point(131, 549)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(30, 13)
        Me.Label111.TabIndex = 102
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label112.Location = New System.Drawing.Point(167, 549)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(30, 13)
        Me.Label112.TabIndex = 101
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.Location = New System.Drawing.Point(206, 550)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(30, 13)
        Me.Label113.TabIndex = 100
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhTrStatTxt
        '
        Me.BhTrStatTxt.Location = New System.Drawing.Point(688, 426)
        Me.BhTrStatTxt.Name = "BhTrStatTxt"
        Me.BhTrStatTxt.Size = New System.Drawing.Size(92, 13)
        Me.BhTrStatTxt.TabIndex = 23
        Me.BhTrStatTxt.Text = "BHtempStat"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(559, 426)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "BorrhålstemperaturStat"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(813, 482)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Borrhtempmånad"
        '
        'BhTempTransient
        '
        Me.BhTempTransient.Location = New System.Drawing.Point(813, 502)
        Me.BhTempTransient.Name = "BhTempTransient"
        Me.BhTempTransient.Size = New System.Drawing.Size(92, 13)
        Me.BhTempTransient.TabIndex = 25
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(696, 524)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 26)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Uppdatera"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label174)
        Me.GroupBox2.Controls.Add(Me.Label173)
        Me.GroupBox2.Controls.Add(Me.BhTidCBox)
        Me.GroupBox2.Controls.Add(Me.Label129)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagArTxt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM12Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM11Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM10Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM9Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM8Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM7Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM6Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM5Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM4Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM3Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM2Txt)
        Me.GroupBox2.Controls.Add(Me.BhQ2EnergiuttagM1Txt)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterAr)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM12)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM11)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM10)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM9)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM8)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM7)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM6)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM5)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM4)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM3)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM2)
        Me.GroupBox2.Controls.Add(Me.BhQ2EffektMeterM1)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.BhKBuppArTxt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM12Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM11Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM10Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM9Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM8Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM7Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM6Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM5Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM4Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM3Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM2Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBuppM1Txt)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.BhKBnerArTxt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM12Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM11Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM10Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM9Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM8Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM7Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM6Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM5Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM4Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM3Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM2Txt)
        Me.GroupBox2.Controls.Add(Me.BhKBnerM1Txt)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.BhMArTxt)
        Me.GroupBox2.Controls.Add(Me.BhM12Txt)
        Me.GroupBox2.Controls.Add(Me.BhM11Txt)
        Me.GroupBox2.Controls.Add(Me.BhM10Txt)
        Me.GroupBox2.Controls.Add(Me.BhM9Txt)
        Me.GroupBox2.Controls.Add(Me.BhM8Txt)
        Me.GroupBox2.Controls.Add(Me.BhM7Txt)
        Me.GroupBox2.Controls.Add(Me.BhM6Txt)
        Me.GroupBox2.Controls.Add(Me.BhM5Txt)
        Me.GroupBox2.Controls.Add(Me.BhM4Txt)
        Me.GroupBox2.Controls.Add(Me.BhM3Txt)
        Me.GroupBox2.Controls.Add(Me.BhM2Txt)
        Me.GroupBox2.Controls.Add(Me.BhM1Txt)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(911, 152)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Borrhålstemperaturer"
        '
        'Label174
        '
        Me.Label174.Location = New System.Drawing.Point(686, 29)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(112, 13)
        Me.Label174.TabIndex = 88
        Me.Label174.Text = "kWh/m/år borrhål"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label173
        '
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label173.Location = New System.Drawing.Point(634, 29)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(46, 16)
        Me.Label173.TabIndex = 87
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhTidCBox
        '
        Me.BhTidCBox.FormattingEnabled = True
        Me.BhTidCBox.Items.AddRange(New Object() {"1 år", "2 år", "3 år", "4 år", "5 år", "10 år", "15 år", "20 år", "25 år", "Stationär"})
        Me.BhTidCBox.Location = New System.Drawing.Point(785, 82)
        Me.BhTidCBox.Name = "BhTidCBox"
        Me.BhTidCBox.Size = New System.Drawing.Size(99, 21)
        Me.BhTidCBox.TabIndex = 18
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(6, 29)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(115, 13)
        Me.Label129.TabIndex = 86
        Me.Label129.Text = "Energiuttag MWh/mån"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BhQ2EnergiuttagArTxt
        '
        Me.BhQ2EnergiuttagArTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagArTxt.Location = New System.Drawing.Point(576, 29)
        Me.BhQ2EnergiuttagArTxt.Name = "BhQ2EnergiuttagArTxt"
        Me.BhQ2EnergiuttagArTxt.Size = New System.Drawing.Size(46, 16)
        Me.BhQ2EnergiuttagArTxt.TabIndex = 85
        Me.BhQ2EnergiuttagArTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM12Txt
        '
        Me.BhQ2EnergiuttagM12Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM12Txt.Location = New System.Drawing.Point(527, 29)
        Me.BhQ2EnergiuttagM12Txt.Name = "BhQ2EnergiuttagM12Txt"
        Me.BhQ2EnergiuttagM12Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM12Txt.TabIndex = 84
        Me.BhQ2EnergiuttagM12Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM11Txt
        '
        Me.BhQ2EnergiuttagM11Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM11Txt.Location = New System.Drawing.Point(491, 29)
        Me.BhQ2EnergiuttagM11Txt.Name = "BhQ2EnergiuttagM11Txt"
        Me.BhQ2EnergiuttagM11Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM11Txt.TabIndex = 83
        Me.BhQ2EnergiuttagM11Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM10Txt
        '
        Me.BhQ2EnergiuttagM10Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM10Txt.Location = New System.Drawing.Point(455, 29)
        Me.BhQ2EnergiuttagM10Txt.Name = "BhQ2EnergiuttagM10Txt"
        Me.BhQ2EnergiuttagM10Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM10Txt.TabIndex = 82
        Me.BhQ2EnergiuttagM10Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM9Txt
        '
        Me.BhQ2EnergiuttagM9Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM9Txt.Location = New System.Drawing.Point(419, 29)
        Me.BhQ2EnergiuttagM9Txt.Name = "BhQ2EnergiuttagM9Txt"
        Me.BhQ2EnergiuttagM9Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM9Txt.TabIndex = 81
        Me.BhQ2EnergiuttagM9Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM8Txt
        '
        Me.BhQ2EnergiuttagM8Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM8Txt.Location = New System.Drawing.Point(383, 29)
        Me.BhQ2EnergiuttagM8Txt.Name = "BhQ2EnergiuttagM8Txt"
        Me.BhQ2EnergiuttagM8Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM8Txt.TabIndex = 80
        Me.BhQ2EnergiuttagM8Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM7Txt
        '
        Me.BhQ2EnergiuttagM7Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM7Txt.Location = New System.Drawing.Point(347, 29)
        Me.BhQ2EnergiuttagM7Txt.Name = "BhQ2EnergiuttagM7Txt"
        Me.BhQ2EnergiuttagM7Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM7Txt.TabIndex = 79
        Me.BhQ2EnergiuttagM7Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM6Txt
        '
        Me.BhQ2EnergiuttagM6Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM6Txt.Location = New System.Drawing.Point(311, 29)
        Me.BhQ2EnergiuttagM6Txt.Name = "BhQ2EnergiuttagM6Txt"
        Me.BhQ2EnergiuttagM6Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM6Txt.TabIndex = 78
        Me.BhQ2EnergiuttagM6Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM5Txt
        '
        Me.BhQ2EnergiuttagM5Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM5Txt.Location = New System.Drawing.Point(275, 29)
        Me.BhQ2EnergiuttagM5Txt.Name = "BhQ2EnergiuttagM5Txt"
        Me.BhQ2EnergiuttagM5Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM5Txt.TabIndex = 77
        Me.BhQ2EnergiuttagM5Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM4Txt
        '
        Me.BhQ2EnergiuttagM4Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM4Txt.Location = New System.Drawing.Point(235, 29)
        Me.BhQ2EnergiuttagM4Txt.Name = "BhQ2EnergiuttagM4Txt"
        Me.BhQ2EnergiuttagM4Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM4Txt.TabIndex = 76
        Me.BhQ2EnergiuttagM4Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM3Txt
        '
        Me.BhQ2EnergiuttagM3Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM3Txt.Location = New System.Drawing.Point(199, 29)
        Me.BhQ2EnergiuttagM3Txt.Name = "BhQ2EnergiuttagM3Txt"
        Me.BhQ2EnergiuttagM3Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM3Txt.TabIndex = 75
        Me.BhQ2EnergiuttagM3Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM2Txt
        '
        Me.BhQ2EnergiuttagM2Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM2Txt.Location = New System.Drawing.Point(163, 29)
        Me.BhQ2EnergiuttagM2Txt.Name = "BhQ2EnergiuttagM2Txt"
        Me.BhQ2EnergiuttagM2Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM2Txt.TabIndex = 74
        Me.BhQ2EnergiuttagM2Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EnergiuttagM1Txt
        '
        Me.BhQ2EnergiuttagM1Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EnergiuttagM1Txt.Location = New System.Drawing.Point(127, 29)
        Me.BhQ2EnergiuttagM1Txt.Name = "BhQ2EnergiuttagM1Txt"
        Me.BhQ2EnergiuttagM1Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EnergiuttagM1Txt.TabIndex = 73
        Me.BhQ2EnergiuttagM1Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(19, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(102, 13)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "Effektuttag W/m"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BhQ2EffektMeterAr
        '
        Me.BhQ2EffektMeterAr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterAr.Location = New System.Drawing.Point(576, 48)
        Me.BhQ2EffektMeterAr.Name = "BhQ2EffektMeterAr"
        Me.BhQ2EffektMeterAr.Size = New System.Drawing.Size(46, 16)
        Me.BhQ2EffektMeterAr.TabIndex = 71
        Me.BhQ2EffektMeterAr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM12
        '
        Me.BhQ2EffektMeterM12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM12.Location = New System.Drawing.Point(527, 48)
        Me.BhQ2EffektMeterM12.Name = "BhQ2EffektMeterM12"
        Me.BhQ2EffektMeterM12.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM12.TabIndex = 70
        Me.BhQ2EffektMeterM12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM11
        '
        Me.BhQ2EffektMeterM11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM11.Location = New System.Drawing.Point(491, 48)
        Me.BhQ2EffektMeterM11.Name = "BhQ2EffektMeterM11"
        Me.BhQ2EffektMeterM11.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM11.TabIndex = 69
        Me.BhQ2EffektMeterM11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM10
        '
        Me.BhQ2EffektMeterM10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM10.Location = New System.Drawing.Point(455, 48)
        Me.BhQ2EffektMeterM10.Name = "BhQ2EffektMeterM10"
        Me.BhQ2EffektMeterM10.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM10.TabIndex = 68
        Me.BhQ2EffektMeterM10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM9
        '
        Me.BhQ2EffektMeterM9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM9.Location = New System.Drawing.Point(419, 48)
        Me.BhQ2EffektMeterM9.Name = "BhQ2EffektMeterM9"
        Me.BhQ2EffektMeterM9.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM9.TabIndex = 67
        Me.BhQ2EffektMeterM9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM8
        '
        Me.BhQ2EffektMeterM8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM8.Location = New System.Drawing.Point(383, 48)
        Me.BhQ2EffektMeterM8.Name = "BhQ2EffektMeterM8"
        Me.BhQ2EffektMeterM8.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM8.TabIndex = 66
        Me.BhQ2EffektMeterM8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM7
        '
        Me.BhQ2EffektMeterM7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM7.Location = New System.Drawing.Point(347, 48)
        Me.BhQ2EffektMeterM7.Name = "BhQ2EffektMeterM7"
        Me.BhQ2EffektMeterM7.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM7.TabIndex = 65
        Me.BhQ2EffektMeterM7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM6
        '
        Me.BhQ2EffektMeterM6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM6.Location = New System.Drawing.Point(311, 48)
        Me.BhQ2EffektMeterM6.Name = "BhQ2EffektMeterM6"
        Me.BhQ2EffektMeterM6.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM6.TabIndex = 64
        Me.BhQ2EffektMeterM6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM5
        '
        Me.BhQ2EffektMeterM5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM5.Location = New System.Drawing.Point(275, 48)
        Me.BhQ2EffektMeterM5.Name = "BhQ2EffektMeterM5"
        Me.BhQ2EffektMeterM5.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM5.TabIndex = 63
        Me.BhQ2EffektMeterM5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM4
        '
        Me.BhQ2EffektMeterM4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM4.Location = New System.Drawing.Point(235, 48)
        Me.BhQ2EffektMeterM4.Name = "BhQ2EffektMeterM4"
        Me.BhQ2EffektMeterM4.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM4.TabIndex = 62
        Me.BhQ2EffektMeterM4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM3
        '
        Me.BhQ2EffektMeterM3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM3.Location = New System.Drawing.Point(199, 48)
        Me.BhQ2EffektMeterM3.Name = "BhQ2EffektMeterM3"
        Me.BhQ2EffektMeterM3.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM3.TabIndex = 61
        Me.BhQ2EffektMeterM3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM2
        '
        Me.BhQ2EffektMeterM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM2.Location = New System.Drawing.Point(163, 48)
        Me.BhQ2EffektMeterM2.Name = "BhQ2EffektMeterM2"
        Me.BhQ2EffektMeterM2.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM2.TabIndex = 60
        Me.BhQ2EffektMeterM2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhQ2EffektMeterM1
        '
        Me.BhQ2EffektMeterM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhQ2EffektMeterM1.Location = New System.Drawing.Point(127, 48)
        Me.BhQ2EffektMeterM1.Name = "BhQ2EffektMeterM1"
        Me.BhQ2EffektMeterM1.Size = New System.Drawing.Size(30, 16)
        Me.BhQ2EffektMeterM1.TabIndex = 59
        Me.BhQ2EffektMeterM1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(19, 112)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(102, 13)
        Me.Label59.TabIndex = 58
        Me.Label59.Text = "KB från borrhål"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BhKBuppArTxt
        '
        Me.BhKBuppArTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppArTxt.Location = New System.Drawing.Point(576, 112)
        Me.BhKBuppArTxt.Name = "BhKBuppArTxt"
        Me.BhKBuppArTxt.Size = New System.Drawing.Size(46, 16)
        Me.BhKBuppArTxt.TabIndex = 57
        Me.BhKBuppArTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM12Txt
        '
        Me.BhKBuppM12Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM12Txt.Location = New System.Drawing.Point(527, 112)
        Me.BhKBuppM12Txt.Name = "BhKBuppM12Txt"
        Me.BhKBuppM12Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM12Txt.TabIndex = 56
        Me.BhKBuppM12Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM11Txt
        '
        Me.BhKBuppM11Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM11Txt.Location = New System.Drawing.Point(491, 112)
        Me.BhKBuppM11Txt.Name = "BhKBuppM11Txt"
        Me.BhKBuppM11Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM11Txt.TabIndex = 55
        Me.BhKBuppM11Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM10Txt
        '
        Me.BhKBuppM10Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM10Txt.Location = New System.Drawing.Point(455, 112)
        Me.BhKBuppM10Txt.Name = "BhKBuppM10Txt"
        Me.BhKBuppM10Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM10Txt.TabIndex = 54
        Me.BhKBuppM10Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM9Txt
        '
        Me.BhKBuppM9Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM9Txt.Location = New System.Drawing.Point(419, 112)
        Me.BhKBuppM9Txt.Name = "BhKBuppM9Txt"
        Me.BhKBuppM9Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM9Txt.TabIndex = 53
        Me.BhKBuppM9Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM8Txt
        '
        Me.BhKBuppM8Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM8Txt.Location = New System.Drawing.Point(383, 112)
        Me.BhKBuppM8Txt.Name = "BhKBuppM8Txt"
        Me.BhKBuppM8Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM8Txt.TabIndex = 52
        Me.BhKBuppM8Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM7Txt
        '
        Me.BhKBuppM7Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM7Txt.Location = New System.Drawing.Point(347, 112)
        Me.BhKBuppM7Txt.Name = "BhKBuppM7Txt"
        Me.BhKBuppM7Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM7Txt.TabIndex = 51
        Me.BhKBuppM7Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM6Txt
        '
        Me.BhKBuppM6Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM6Txt.Location = New System.Drawing.Point(311, 112)
        Me.BhKBuppM6Txt.Name = "BhKBuppM6Txt"
        Me.BhKBuppM6Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM6Txt.TabIndex = 50
        Me.BhKBuppM6Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM5Txt
        '
        Me.BhKBuppM5Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM5Txt.Location = New System.Drawing.Point(275, 112)
        Me.BhKBuppM5Txt.Name = "BhKBuppM5Txt"
        Me.BhKBuppM5Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM5Txt.TabIndex = 49
        Me.BhKBuppM5Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM4Txt
        '
        Me.BhKBuppM4Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM4Txt.Location = New System.Drawing.Point(235, 112)
        Me.BhKBuppM4Txt.Name = "BhKBuppM4Txt"
        Me.BhKBuppM4Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM4Txt.TabIndex = 48
        Me.BhKBuppM4Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM3Txt
        '
        Me.BhKBuppM3Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM3Txt.Location = New System.Drawing.Point(199, 112)
        Me.BhKBuppM3Txt.Name = "BhKBuppM3Txt"
        Me.BhKBuppM3Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM3Txt.TabIndex = 47
        Me.BhKBuppM3Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM2Txt
        '
        Me.BhKBuppM2Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM2Txt.Location = New System.Drawing.Point(163, 112)
        Me.BhKBuppM2Txt.Name = "BhKBuppM2Txt"
        Me.BhKBuppM2Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM2Txt.TabIndex = 46
        Me.BhKBuppM2Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBuppM1Txt
        '
        Me.BhKBuppM1Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBuppM1Txt.Location = New System.Drawing.Point(127, 112)
        Me.BhKBuppM1Txt.Name = "BhKBuppM1Txt"
        Me.BhKBuppM1Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBuppM1Txt.TabIndex = 45
        Me.BhKBuppM1Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(19, 90)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(102, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "KB till borrhål"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BhKBnerArTxt
        '
        Me.BhKBnerArTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerArTxt.Location = New System.Drawing.Point(576, 90)
        Me.BhKBnerArTxt.Name = "BhKBnerArTxt"
        Me.BhKBnerArTxt.Size = New System.Drawing.Size(46, 16)
        Me.BhKBnerArTxt.TabIndex = 43
        Me.BhKBnerArTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM12Txt
        '
        Me.BhKBnerM12Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM12Txt.Location = New System.Drawing.Point(527, 90)
        Me.BhKBnerM12Txt.Name = "BhKBnerM12Txt"
        Me.BhKBnerM12Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM12Txt.TabIndex = 42
        Me.BhKBnerM12Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM11Txt
        '
        Me.BhKBnerM11Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM11Txt.Location = New System.Drawing.Point(491, 90)
        Me.BhKBnerM11Txt.Name = "BhKBnerM11Txt"
        Me.BhKBnerM11Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM11Txt.TabIndex = 41
        Me.BhKBnerM11Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM10Txt
        '
        Me.BhKBnerM10Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM10Txt.Location = New System.Drawing.Point(455, 90)
        Me.BhKBnerM10Txt.Name = "BhKBnerM10Txt"
        Me.BhKBnerM10Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM10Txt.TabIndex = 40
        Me.BhKBnerM10Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM9Txt
        '
        Me.BhKBnerM9Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM9Txt.Location = New System.Drawing.Point(419, 90)
        Me.BhKBnerM9Txt.Name = "BhKBnerM9Txt"
        Me.BhKBnerM9Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM9Txt.TabIndex = 39
        Me.BhKBnerM9Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM8Txt
        '
        Me.BhKBnerM8Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM8Txt.Location = New System.Drawing.Point(383, 90)
        Me.BhKBnerM8Txt.Name = "BhKBnerM8Txt"
        Me.BhKBnerM8Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM8Txt.TabIndex = 38
        Me.BhKBnerM8Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM7Txt
        '
        Me.BhKBnerM7Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM7Txt.Location = New System.Drawing.Point(347, 90)
        Me.BhKBnerM7Txt.Name = "BhKBnerM7Txt"
        Me.BhKBnerM7Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM7Txt.TabIndex = 37
        Me.BhKBnerM7Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM6Txt
        '
        Me.BhKBnerM6Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM6Txt.Location = New System.Drawing.Point(311, 90)
        Me.BhKBnerM6Txt.Name = "BhKBnerM6Txt"
        Me.BhKBnerM6Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM6Txt.TabIndex = 36
        Me.BhKBnerM6Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM5Txt
        '
        Me.BhKBnerM5Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM5Txt.Location = New System.Drawing.Point(275, 90)
        Me.BhKBnerM5Txt.Name = "BhKBnerM5Txt"
        Me.BhKBnerM5Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM5Txt.TabIndex = 35
        Me.BhKBnerM5Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM4Txt
        '
        Me.BhKBnerM4Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM4Txt.Location = New System.Drawing.Point(235, 90)
        Me.BhKBnerM4Txt.Name = "BhKBnerM4Txt"
        Me.BhKBnerM4Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM4Txt.TabIndex = 34
        Me.BhKBnerM4Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM3Txt
        '
        Me.BhKBnerM3Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM3Txt.Location = New System.Drawing.Point(199, 90)
        Me.BhKBnerM3Txt.Name = "BhKBnerM3Txt"
        Me.BhKBnerM3Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM3Txt.TabIndex = 33
        Me.BhKBnerM3Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM2Txt
        '
        Me.BhKBnerM2Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM2Txt.Location = New System.Drawing.Point(163, 90)
        Me.BhKBnerM2Txt.Name = "BhKBnerM2Txt"
        Me.BhKBnerM2Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM2Txt.TabIndex = 32
        Me.BhKBnerM2Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhKBnerM1Txt
        '
        Me.BhKBnerM1Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhKBnerM1Txt.Location = New System.Drawing.Point(127, 90)
        Me.BhKBnerM1Txt.Name = "BhKBnerM1Txt"
        Me.BhKBnerM1Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhKBnerM1Txt.TabIndex = 31
        Me.BhKBnerM1Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(19, 68)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 13)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = "Borrhålstemperatur"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(792, 66)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 13)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Antal år"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhMArTxt
        '
        Me.BhMArTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhMArTxt.Location = New System.Drawing.Point(576, 68)
        Me.BhMArTxt.Name = "BhMArTxt"
        Me.BhMArTxt.Size = New System.Drawing.Size(46, 16)
        Me.BhMArTxt.TabIndex = 27
        Me.BhMArTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM12Txt
        '
        Me.BhM12Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM12Txt.Location = New System.Drawing.Point(527, 68)
        Me.BhM12Txt.Name = "BhM12Txt"
        Me.BhM12Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM12Txt.TabIndex = 26
        Me.BhM12Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM11Txt
        '
        Me.BhM11Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM11Txt.Location = New System.Drawing.Point(491, 68)
        Me.BhM11Txt.Name = "BhM11Txt"
        Me.BhM11Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM11Txt.TabIndex = 25
        Me.BhM11Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM10Txt
        '
        Me.BhM10Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM10Txt.Location = New System.Drawing.Point(455, 68)
        Me.BhM10Txt.Name = "BhM10Txt"
        Me.BhM10Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM10Txt.TabIndex = 24
        Me.BhM10Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM9Txt
        '
        Me.BhM9Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM9Txt.Location = New System.Drawing.Point(419, 68)
        Me.BhM9Txt.Name = "BhM9Txt"
        Me.BhM9Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM9Txt.TabIndex = 23
        Me.BhM9Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM8Txt
        '
        Me.BhM8Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM8Txt.Location = New System.Drawing.Point(383, 68)
        Me.BhM8Txt.Name = "BhM8Txt"
        Me.BhM8Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM8Txt.TabIndex = 22
        Me.BhM8Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM7Txt
        '
        Me.BhM7Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM7Txt.Location = New System.Drawing.Point(347, 68)
        Me.BhM7Txt.Name = "BhM7Txt"
        Me.BhM7Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM7Txt.TabIndex = 21
        Me.BhM7Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM6Txt
        '
        Me.BhM6Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM6Txt.Location = New System.Drawing.Point(311, 68)
        Me.BhM6Txt.Name = "BhM6Txt"
        Me.BhM6Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM6Txt.TabIndex = 20
        Me.BhM6Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM5Txt
        '
        Me.BhM5Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM5Txt.Location = New System.Drawing.Point(275, 68)
        Me.BhM5Txt.Name = "BhM5Txt"
        Me.BhM5Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM5Txt.TabIndex = 19
        Me.BhM5Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM4Txt
        '
        Me.BhM4Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM4Txt.Location = New System.Drawing.Point(235, 68)
        Me.BhM4Txt.Name = "BhM4Txt"
        Me.BhM4Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM4Txt.TabIndex = 18
        Me.BhM4Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM3Txt
        '
        Me.BhM3Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM3Txt.Location = New System.Drawing.Point(199, 68)
        Me.BhM3Txt.Name = "BhM3Txt"
        Me.BhM3Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM3Txt.TabIndex = 17
        Me.BhM3Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM2Txt
        '
        Me.BhM2Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM2Txt.Location = New System.Drawing.Point(163, 68)
        Me.BhM2Txt.Name = "BhM2Txt"
        Me.BhM2Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM2Txt.TabIndex = 16
        Me.BhM2Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BhM1Txt
        '
        Me.BhM1Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BhM1Txt.Location = New System.Drawing.Point(127, 68)
        Me.BhM1Txt.Name = "BhM1Txt"
        Me.BhM1Txt.Size = New System.Drawing.Size(30, 16)
        Me.BhM1Txt.TabIndex = 15
        Me.BhM1Txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(575, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 13)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Året"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(526, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Dec"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(490, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Nov"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(454, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Okt"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(418, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Sept"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(382, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Aug"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(346, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Juli"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(310, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Juni"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(274, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Maj"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(234, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "April"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(198, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Mars"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(162, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Feb"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(126, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Jan"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(559, 448)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "BhTrTransientTerm"
        '
        'BhTrTransientTermTxt
        '
        Me.BhTrTransientTermTxt.Location = New System.Drawing.Point(688, 448)
        Me.BhTrTransientTermTxt.Name = "BhTrTransientTermTxt"
        Me.BhTrTransientTermTxt.Size = New System.Drawing.Size(92, 13)
        Me.BhTrTransientTermTxt.TabIndex = 28
        Me.BhTrTransientTermTxt.Text = "BhTrTransientTerm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(363, 448)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "BhTid"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(416, 448)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 13)
        Me.Label53.TabIndex = 30
        Me.Label53.Text = "BhTid"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(363, 426)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 13)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "Bh W/hål"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(417, 426)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(53, 13)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "Bh W/hål"
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Location = New System.Drawing.Point(467, 503)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 13)
        Me.Label56.TabIndex = 46
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Location = New System.Drawing.Point(506, 503)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 13)
        Me.Label57.TabIndex = 47
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Location = New System.Drawing.Point(542, 503)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 13)
        Me.Label58.TabIndex = 48
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Location = New System.Drawing.Point(578, 503)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 13)
        Me.Label60.TabIndex = 49
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Location = New System.Drawing.Point(578, 525)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 13)
        Me.Label61.TabIndex = 53
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Location = New System.Drawing.Point(542, 525)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 13)
        Me.Label62.TabIndex = 52
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Location = New System.Drawing.Point(506, 525)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 13)
        Me.Label63.TabIndex = 51
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Location = New System.Drawing.Point(467, 525)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 13)
        Me.Label64.TabIndex = 50
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Location = New System.Drawing.Point(578, 546)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 13)
        Me.Label65.TabIndex = 57
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Location = New System.Drawing.Point(542, 546)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 13)
        Me.Label66.TabIndex = 56
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Location = New System.Drawing.Point(506, 546)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 13)
        Me.Label67.TabIndex = 55
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.Location = New System.Drawing.Point(467, 546)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(30, 13)
        Me.Label68.TabIndex = 54
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(386, 504)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(30, 13)
        Me.Label69.TabIndex = 58
        Me.Label69.Text = "Jan"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(386, 525)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 13)
        Me.Label70.TabIndex = 59
        Me.Label70.Text = "Feb"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(386, 546)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 13)
        Me.Label71.TabIndex = 60
        Me.Label71.Text = "Mars"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(467, 481)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(37, 13)
        Me.Label72.TabIndex = 61
        Me.Label72.Text = "Term1"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(503, 481)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(37, 13)
        Me.Label73.TabIndex = 62
        Me.Label73.Text = "Term2"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(539, 481)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(37, 13)
        Me.Label74.TabIndex = 63
        Me.Label74.Text = "Term3"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(575, 481)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(37, 13)
        Me.Label75.TabIndex = 64
        Me.Label75.Text = "Term4"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.Location = New System.Drawing.Point(431, 545)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(30, 13)
        Me.Label76.TabIndex = 67
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Location = New System.Drawing.Point(431, 524)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(30, 13)
        Me.Label77.TabIndex = 66
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Location = New System.Drawing.Point(431, 502)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(30, 13)
        Me.Label78.TabIndex = 65
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label79
        '
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.Location = New System.Drawing.Point(627, 546)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(30, 13)
        Me.Label79.TabIndex = 70
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label80
        '
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.Location = New System.Drawing.Point(627, 525)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(30, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.Location = New System.Drawing.Point(627, 503)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(30, 13)
        Me.Label81.TabIndex = 68
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(424, 481)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(37, 13)
        Me.Label82.TabIndex = 71
        Me.Label82.Text = "Term0"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(624, 481)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(45, 13)
        Me.Label83.TabIndex = 72
        Me.Label83.Text = "Rtemp"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.Location = New System.Drawing.Point(431, 635)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 13)
        Me.Label84.TabIndex = 75
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label85.Location = New System.Drawing.Point(506, 636)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 13)
        Me.Label85.TabIndex = 74
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label86
        '
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label86.Location = New System.Drawing.Point(467, 636)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 13)
        Me.Label86.TabIndex = 73
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.Location = New System.Drawing.Point(627, 635)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(30, 13)
        Me.Label87.TabIndex = 76
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(386, 636)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 13)
        Me.Label88.TabIndex = 77
        Me.Label88.Text = "Juli"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.Location = New System.Drawing.Point(627, 568)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(30, 13)
        Me.Label89.TabIndex = 83
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.Location = New System.Drawing.Point(431, 567)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(30, 13)
        Me.Label90.TabIndex = 82
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label91.Location = New System.Drawing.Point(578, 568)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(30, 13)
        Me.Label91.TabIndex = 81
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label92.Location = New System.Drawing.Point(542, 568)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(30, 13)
        Me.Label92.TabIndex = 80
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label93
        '
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label93.Location = New System.Drawing.Point(506, 568)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(30, 13)
        Me.Label93.TabIndex = 79
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Location = New System.Drawing.Point(467, 568)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(30, 13)
        Me.Label94.TabIndex = 78
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label95.Location = New System.Drawing.Point(627, 590)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(30, 13)
        Me.Label95.TabIndex = 89
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label96
        '
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label96.Location = New System.Drawing.Point(431, 589)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(30, 13)
        Me.Label96.TabIndex = 88
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label97.Location = New System.Drawing.Point(578, 590)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(30, 13)
        Me.Label97.TabIndex = 87
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Location = New System.Drawing.Point(542, 590)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(30, 13)
        Me.Label98.TabIndex = 86
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Location = New System.Drawing.Point(506, 590)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(30, 13)
        Me.Label99.TabIndex = 85
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.Location = New System.Drawing.Point(467, 590)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(30, 13)
        Me.Label100.TabIndex = 84
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(386, 568)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(30, 13)
        Me.Label101.TabIndex = 90
        Me.Label101.Text = "April"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(386, 589)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(30, 13)
        Me.Label102.TabIndex = 91
        Me.Label102.Text = "Maj"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Location = New System.Drawing.Point(627, 614)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(30, 13)
        Me.Label103.TabIndex = 97
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Location = New System.Drawing.Point(431, 613)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 13)
        Me.Label104.TabIndex = 96
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Location = New System.Drawing.Point(578, 614)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(30, 13)
        Me.Label105.TabIndex = 95
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label106.Location = New System.Drawing.Point(542, 614)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 13)
        Me.Label106.TabIndex = 94
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label107.Location = New System.Drawing.Point(506, 614)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 13)
        Me.Label107.TabIndex = 93
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.Location = New System.Drawing.Point(467, 614)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(30, 13)
        Me.Label108.TabIndex = 92
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label109.Location = New System.Drawing.Point(542, 636)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(30, 13)
        Me.Label109.TabIndex = 98
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(386, 615)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(30, 13)
        Me.Label110.TabIndex = 99
        Me.Label110.Text = "Juni"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BeraknaAterga
        '
        Me.BeraknaAterga.Location = New System.Drawing.Point(699, 560)
        Me.BeraknaAterga.Name = "BeraknaAterga"
        Me.BeraknaAterga.Size = New System.Drawing.Size(137, 43)
        Me.BeraknaAterga.TabIndex = 20
        Me.BeraknaAterga.Text = "Återgå och uppdatera KB temperaturen"
        Me.BeraknaAterga.UseVisualStyleBackColor = True
        '
        'BeraknaUtanAterga
        '
        Me.BeraknaUtanAterga.Location = New System.Drawing.Point(699, 614)
        Me.BeraknaUtanAterga.Name = "BeraknaUtanAterga"
        Me.BeraknaUtanAterga.Size = New System.Drawing.Size(137, 43)
        Me.BeraknaUtanAterga.TabIndex = 21
        Me.BeraknaUtanAterga.Text = "Återgå utan att uppdatera KB temperaturen"
        Me.BeraknaUtanAterga.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 590)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 25)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "Test"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(9, 64)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(72, 13)
        Me.Label130.TabIndex = 103
        Me.Label130.Text = "BhQ2arMedel"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(9, 86)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(72, 13)
        Me.Label131.TabIndex = 104
        Me.Label131.Text = "BhQ2arMedel"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(105, 64)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(83, 13)
        Me.Label132.TabIndex = 105
        Me.Label132.Text = "BhQ2EffektM(1)"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(105, 86)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(83, 13)
        Me.Label133.TabIndex = 106
        Me.Label133.Text = "BhQ2EffektM(1)"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(232, 506)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(74, 13)
        Me.Label134.TabIndex = 107
        Me.Label134.Text = "VPQ2energiAr"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(232, 484)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(74, 13)
        Me.Label135.TabIndex = 108
        Me.Label135.Text = "VPQ2energiAr"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(0, 42)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(32, 13)
        Me.Label136.TabIndex = 109
        Me.Label136.Text = "W/år"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(96, 42)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(55, 13)
        Me.Label137.TabIndex = 110
        Me.Label137.Text = "W/månad"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(215, 42)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(47, 13)
        Me.Label138.TabIndex = 111
        Me.Label138.Text = "MWh/år"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(0, 19)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(90, 13)
        Me.Label139.TabIndex = 112
        Me.Label139.Text = "medeleffekt W/år"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(96, 19)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(101, 13)
        Me.Label140.TabIndex = 113
        Me.Label140.Text = "MedelEffekt/månad"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(236, 439)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(70, 13)
        Me.Label141.TabIndex = 114
        Me.Label141.Text = "Q2 energi /år"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(62, 589)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(91, 13)
        Me.Label142.TabIndex = 115
        Me.Label142.Text = "AntalGgrFormload"
        '
        'ForstaTxt
        '
        Me.ForstaTxt.AutoSize = True
        Me.ForstaTxt.Location = New System.Drawing.Point(60, 613)
        Me.ForstaTxt.Name = "ForstaTxt"
        Me.ForstaTxt.Size = New System.Drawing.Size(74, 13)
        Me.ForstaTxt.TabIndex = 116
        Me.ForstaTxt.Text = "AntalGgrforsta"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(838, 426)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(39, 13)
        Me.Label172.TabIndex = 123
        Me.Label172.Text = "Label1"
        '
        'PrintFormBorr
        '
        Me.PrintFormBorr.DocumentName = "document"
        Me.PrintFormBorr.Form = Me
        Me.PrintFormBorr.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintFormBorr.PrinterSettings = CType(resources.GetObject("PrintFormBorr.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintFormBorr.PrintFileName = Nothing
        '
        'PrintBorr
        '
        Me.PrintBorr.Location = New System.Drawing.Point(858, 524)
        Me.PrintBorr.Name = "PrintBorr"
        Me.PrintBorr.Size = New System.Drawing.Size(57, 25)
        Me.PrintBorr.TabIndex = 124
        Me.PrintBorr.Text = "Skriv ut"
        Me.PrintBorr.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Panel1.Controls.Add(Me.Label136)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label130)
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Location = New System.Drawing.Point(12, 420)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(670, 243)
        Me.Panel1.TabIndex = 125
        '
        'BorrhalFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(935, 685)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PrintBorr)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.ForstaTxt)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BeraknaUtanAterga)
        Me.Controls.Add(Me.BeraknaAterga)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.BhTempTransient)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.BhTrTransientTermTxt)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VPenergiArBorr)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AvslutaBorr)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BhTrStatTxt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BorrhalFrm"
        Me.Text = "Borrhål"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
