Partial Class Varmepump
    Inherits System.Windows.Forms.Form

    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents la1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents KB2Opt As System.Windows.Forms.RadioButton
    Public WithEvents KB1Opt As System.Windows.Forms.RadioButton
    Public WithEvents KB3Opt As System.Windows.Forms.RadioButton
    Public WithEvents KB4Opt As System.Windows.Forms.RadioButton
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents VPParallellOpt As System.Windows.Forms.RadioButton
    Public WithEvents VPEfterOpt As System.Windows.Forms.RadioButton
    Public WithEvents VPForeOpt As System.Windows.Forms.RadioButton
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents TestOpt As System.Windows.Forms.RadioButton
    Public WithEvents R8060Opt As System.Windows.Forms.RadioButton
    Public WithEvents R7045Opt As System.Windows.Forms.RadioButton
    Public WithEvents R6040Opt As System.Windows.Forms.RadioButton
    Public WithEvents R5545Opt As System.Windows.Forms.RadioButton
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents R22Opt As System.Windows.Forms.RadioButton
    Public WithEvents R404Opt As System.Windows.Forms.RadioButton
    Public WithEvents R134Opt As System.Windows.Forms.RadioButton
    Public WithEvents R407Opt As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
End Class
