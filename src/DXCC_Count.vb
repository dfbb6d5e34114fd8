' Declares the designer half of a Windows Forms form: its input controls (text boxes, radio
' buttons, check boxes, buttons, labels, a tooltip) and a set of private Integer and String
' fields; no logic is shown here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DXCC_Count
    Inherits System.Windows.Forms.Form

    'Visual Basic フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive this control's events, and reassigning
    ''' the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Text_315 As System.Windows.Forms.TextBox
    Friend WithEvents Text_215 As System.Windows.Forms.TextBox
    Friend WithEvents Text_015 As System.Windows.Forms.TextBox
    Friend WithEvents Text_115 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Radio buttons placed in the same container are mutually exclusive, so only one of these
    ''' three can be checked at a time.
    ''' </summary>
    Friend WithEvents Radio_SP As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_T As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_R As System.Windows.Forms.RadioButton
    Friend WithEvents Check_ListPrint As System.Windows.Forms.CheckBox
    Friend WithEvents Text_519 As System.Windows.Forms.TextBox
    Friend WithEvents But_Count As System.Windows.Forms.Button
    Friend WithEvents Check_NotKey As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents But_Digtal As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_419 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level makes this field Private.
    ''' </summary>
    Dim QsoTR As String
    ''' <summary>
    ''' Each Integer field starts at 0 until assigned.
    ''' </summary>
    Private DMix, DSsb, DCw, DRtty, D16, D80, D40, D30, D20, D17, D15, D12, D10, D06 As Integer
    Private Dc19, Ds19, Dr19, Dc80, Ds80, Dr80, Dc40, Ds40, Dr40, Dc30, Dr30, Dc20, Ds20, Dr20, Dc17, Ds17, Dr17, Dc15, Ds15, Dr15, Dc12, Ds12, Dr12, Dc10, Ds10, Dr10, Dc06, Ds06, Dr06 As Integer
    Private T1, T2, T3 As Integer
    Private Al1, Al2, Al3 As Integer
    Private TitlesName As String    'Titleの名称
End Class
