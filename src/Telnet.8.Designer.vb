Partial Class Telnet
    Inherits System.Windows.Forms.Form

    Friend WithEvents Check_20 As CheckBox
    Friend WithEvents Check_30 As CheckBox
    Friend WithEvents Check_40 As CheckBox
    Friend WithEvents Check_80 As CheckBox
    Friend WithEvents Check_16 As CheckBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents List_Call As ListBox
    Friend WithEvents List_Date As ListBox
    Friend WithEvents Check_Cursor As CheckBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents But_Cread As Button
    Friend WithEvents But_Pread As Button
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents But_CPJ_New1 As Button
    Friend WithEvents But_CPJ_New As Button
    Friend WithEvents But_WWken As Button
    Friend WithEvents Check_JaApp As CheckBox
    Friend WithEvents Combo_Filter As ComboBox
    Friend WithEvents But_MordNew As Button
    Friend WithEvents Combo_DEL As ComboBox
    Friend WithEvents But_Pall As Button
    Friend WithEvents But_CAL As Button
    Friend WithEvents But_JAcNew As Button
    Friend WithEvents But_FRQ5 As Button
    Friend WithEvents But_FRQ1 As Button
    Friend WithEvents But_P As Button
    Friend WithEvents But_PRE As Button
    Friend WithEvents But_C As Button
    Friend WithEvents But_JAbNew As Button
    Friend WithEvents But_DxmNew As Button
End Class
