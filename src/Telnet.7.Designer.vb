Partial Class Telnet
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableAdapterManager As JALVOLINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents But_TelRefresh As Button
    Friend WithEvents But_TX As Button
    Friend WithEvents Timer_TELNET As Timer
    Friend WithEvents Text_TelnetMSG As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents Tab_Telnet As TabControl
    Friend WithEvents But_CLS As Button
    Friend WithEvents But_MemoToDel As Button
    Friend WithEvents List_Scope As ListBox
    Friend WithEvents Group_BandScope As GroupBox
    Friend WithEvents Check_Scope As CheckBox
    Friend WithEvents Combot_Hyoujisu As ComboBox
    Friend WithEvents Radio_06 As RadioButton
    Friend WithEvents Radio_10 As RadioButton
    Friend WithEvents Radio_12 As RadioButton
    Friend WithEvents Radio_15 As RadioButton
    Friend WithEvents Radio_17 As RadioButton
    Friend WithEvents Radio_20 As RadioButton
    Friend WithEvents Radio_30 As RadioButton
    Friend WithEvents Radio_40 As RadioButton
    Friend WithEvents Radio_80 As RadioButton
    Friend WithEvents Radio_16 As RadioButton
    Friend WithEvents Radio_All As RadioButton
    Friend WithEvents Combo_FONT As ComboBox
    Friend WithEvents Check_06 As CheckBox
    Friend WithEvents Check_10 As CheckBox
    Friend WithEvents Check_12 As CheckBox
    Friend WithEvents Check_15 As CheckBox
    Friend WithEvents Check_17 As CheckBox
End Class
