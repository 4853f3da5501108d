Partial Class Varmepump
    Inherits System.Windows.Forms.Form
    Public WithEvents COPM9Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM8Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM7Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM6Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM5Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM4Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM3Txt As System.Windows.Forms.TextBox
    Public WithEvents COPM2Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM12Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM11Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM10Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM9Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM8Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM7Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM6Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM5Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM4Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM3Txt As System.Windows.Forms.TextBox
    Public WithEvents TidReduM2Txt As System.Windows.Forms.TextBox
    Public WithEvents EM12Txt As System.Windows.Forms.TextBox
    Public WithEvents EM11Txt As System.Windows.Forms.TextBox
    Public WithEvents EM10Txt As System.Windows.Forms.TextBox
    Public WithEvents EM9Txt As System.Windows.Forms.TextBox
    Public WithEvents EM8Txt As System.Windows.Forms.TextBox
    Public WithEvents EM7Txt As System.Windows.Forms.TextBox
    Public WithEvents EM6Txt As System.Windows.Forms.TextBox
    Public WithEvents EM5Txt As System.Windows.Forms.TextBox
    Public WithEvents EM4Txt As System.Windows.Forms.TextBox
    Public WithEvents EM3Txt As System.Windows.Forms.TextBox
    Public WithEvents EM2Txt As System.Windows.Forms.TextBox
    Public WithEvents Q2M12Txt As System.Windows.Forms.TextBox
End Class
