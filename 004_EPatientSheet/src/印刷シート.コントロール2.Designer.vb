Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Btn_報告書 As System.Windows.Forms.Button
    Public WithEvents Btn_印刷 As System.Windows.Forms.Button
    Public WithEvents Btn_患者 As System.Windows.Forms.Button
    Public WithEvents Btn_施術 As System.Windows.Forms.Button
    Public WithEvents Btn_傷病 As System.Windows.Forms.Button
    Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Chk_往療料詳細 As System.Windows.Forms.CheckBox
    Public WithEvents chk_傷病名 As System.Windows.Forms.CheckBox
    Public WithEvents chk_医師名 As System.Windows.Forms.CheckBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' These lbl_ labels hold amounts only as Text strings. Code that reads a figure back has to
    ''' parse it, and an empty label yields no number.
    ''' </summary>
    Public WithEvents lbl_特地回 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lbl_特地金額 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents lbl_訪問4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lbl_訪問3 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents lbl_訪問2 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents lbl_訪問1 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents lbl_通所 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents lbl_償還払い As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告書交付料 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents lbl_窓口負担額 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents lbl_まる福負担額 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents lbl_一部負担額 As System.Windows.Forms.Label
    Public WithEvents lbl_負担割合 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lbl_合計金額 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lbl_往療金額 As System.Windows.Forms.Label
    Public WithEvents lbl_施術金額 As System.Windows.Forms.Label
End Class
