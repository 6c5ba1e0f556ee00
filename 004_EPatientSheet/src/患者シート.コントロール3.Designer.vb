Partial Class 患者シート
    Inherits System.Windows.Forms.Form

    Public WithEvents 往療明細_特別地域1 As CheckBox
    Public WithEvents 往療明細_特別地域0 As CheckBox
    Public WithEvents Label33 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label30 As Label
    Public WithEvents Label29 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label40 As Label
End Class
