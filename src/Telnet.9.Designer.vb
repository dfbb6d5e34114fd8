Partial Class Telnet
    Inherits System.Windows.Forms.Form

    Friend WithEvents But_JAlocal As Button
    Friend WithEvents But_PSK As Button
    Friend WithEvents But_JA As Button
    Friend WithEvents But_DxbNew As Button
    Friend WithEvents But_RTTY As Button
    Friend WithEvents But_SSB As Button
    Friend WithEvents But_CW As Button
    Friend WithEvents Text_KEN As TextBox
    Friend WithEvents But_06 As Button
    Friend WithEvents But_10 As Button
    Friend WithEvents But_12 As Button
    Friend WithEvents But_15 As Button
    Friend WithEvents But_17 As Button
    Friend WithEvents But_20 As Button
    Friend WithEvents But_30 As Button
    Friend WithEvents But_40 As Button
    Friend WithEvents But_80 As Button
    Friend WithEvents But_160 As Button
    Friend WithEvents Text_Indication As TextBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents But_CalIN As Button
    Friend WithEvents But_IoTA As Button
    Friend WithEvents Chec_RP As CheckBox
    Friend WithEvents Group_BandSelect As GroupBox
    Friend WithEvents Check_QSOdel As CheckBox
    Friend WithEvents Group_Option As GroupBox
    Friend WithEvents Check_Siborikomi As CheckBox
    Friend WithEvents Combo_Count As ComboBox
    Friend WithEvents Combo_Band As ComboBox
    Friend WithEvents Combo_DxJa As ComboBox
    Friend WithEvents Check_List As CheckBox
    Friend WithEvents Label33 As Label
End Class
