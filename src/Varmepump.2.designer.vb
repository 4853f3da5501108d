Partial Class Varmepump
    Inherits System.Windows.Forms.Form

    Public WithEvents Q2M11Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M10Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M9Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M8Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M7Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M6Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M5Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M4Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M3Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M2Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M12Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M11Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M10Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M9Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M8Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M7Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M6Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M5Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M4Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M3Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M2Txt As System.Windows.Forms.TextBox
    Public WithEvents Q1M1Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM1Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM1Txt As System.Windows.Forms.TextBox
    Public WithEvents BerOpt As System.Windows.Forms.RadioButton
    Public WithEvents EgnaOpt As System.Windows.Forms.RadioButton
    Public WithEvents Q2M1Txt As System.Windows.Forms.TextBox
    Public WithEvents EM1Txt As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents VisaDriftpunktLabel As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
End Class
