' Declares the controls of a Windows Forms print window: a tab control with its pages, text boxes,
' buttons, check boxes, radio buttons, date pickers, labels, two PrintDocument and PrintDialog
' pairs, a page setup dialog and a tooltip. Every control field is declared WithEvents, so
' procedures in the class can attach to its events with a Handles clause. Besides the controls,
' the class holds a Friend string field and two request streams, each paired with a Shared byte
' buffer. The streams belong to each form instance, while the buffers are shared by every
' instance.
Imports System.Net.Http
Imports System.Drawing.Text
Imports System.Media
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    ''' <summary>
    ''' Despite its prefix, Text_EndNo is a TabPage, not a text box; the TextBox with a similar name
    ''' is TextEndNo, which has no underscore.
    ''' </summary>
    Friend WithEvents Text_EndNo As TabPage
    Friend WithEvents Text_CAL As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Text_Manager As TextBox
    Friend WithEvents But_KEN2 As Button
    Friend WithEvents But_KEN1 As Button
    Friend WithEvents Text_DX As TextBox
    Friend WithEvents Text_MSG As TextBox
    Friend WithEvents Text_MY As TextBox
    Friend WithEvents Text_Font1 As TextBox
    Friend WithEvents Text_Y1 As TextBox
    Friend WithEvents Text_X1 As TextBox
    Friend WithEvents But_Pr2 As Button
    Friend WithEvents But_Pr1 As Button
    Friend WithEvents Check_NoMyQTH As CheckBox
    Friend WithEvents Text_Font2 As TextBox
    Friend WithEvents Text_Y2 As TextBox
    Friend WithEvents Text_X2 As TextBox
    ''' <summary>
    ''' PrintDocument1 and PrintDocument2 are separate fields, each declared WithEvents, so each can
    ''' have its own PrintPage handler.
    ''' </summary>
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents ToolTip1 As ToolTip
    ''' <summary>
    ''' One PageSetupDialog serves both print documents; the settings it edits belong to whichever
    ''' document its Document property points to when it is shown.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents PrintDocument2 As Printing.PrintDocument
    Friend WithEvents PrintDialog2 As PrintDialog
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents But_Sort1 As Button
    Friend WithEvents But_Picup As Button
    Friend WithEvents But_DATE As Button
    Friend WithEvents But_PRINT2 As Button
    Friend WithEvents But_Sort3 As Button
    Friend WithEvents But_Sort2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Check_qslTdel As CheckBox
    Friend WithEvents But_MANE As Button
    Friend WithEvents But_PRE As Button
    Friend WithEvents But_CAL As Button
    Friend WithEvents Text_CalPre As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Text_L94 As TextBox
    Friend WithEvents Text_L84 As TextBox
    Friend WithEvents Text_L74 As TextBox
    Friend WithEvents Text_L64 As TextBox
    Friend WithEvents Text_L54 As TextBox
    Friend WithEvents Text_L44 As TextBox
    Friend WithEvents Text_L34 As TextBox
    Friend WithEvents Text_L24 As TextBox
    Friend WithEvents But_HELP As Button
    Friend WithEvents Label40 As Label
    Friend WithEvents Label_DtNumber As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents But_Sample_White As Button
    Friend WithEvents But_Sample_Free As Button
    Friend WithEvents Text_V1 As TextBox
    Friend WithEvents Text_V3 As TextBox
    Friend WithEvents Text_V2 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents But_Txt As Button
    Friend WithEvents Check_Form As CheckBox
    Friend WithEvents Check_TelNo As CheckBox
    Friend WithEvents Label46 As Label
    Friend WithEvents But_QSLprint As Button
    Friend WithEvents Label_QSLmaisu As Label
    ''' <summary>
    ''' Note the spelling: TextEndNo is the TextBox, while Text_EndNo above is a TabPage.
    ''' </summary>
    Friend WithEvents TextEndNo As TextBox
    Friend WithEvents Text_StartNo As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    ''' <summary>
    ''' Radio buttons that share a parent container clear each other when one is checked, so among
    ''' Radio_Form1 to Radio_Form5 in one container at most one is checked at a time.
    ''' </summary>
    Friend WithEvents Radio_Form5 As RadioButton
    Friend WithEvents Radio_Form4 As RadioButton
    Friend WithEvents Radio_Form3 As RadioButton
    Friend WithEvents Radio_Form2 As RadioButton
    Friend WithEvents Radio_Form1 As RadioButton
    Friend WithEvents But_Cls As Button
    Friend WithEvents DateTimeP_End As DateTimePicker
    Friend WithEvents DateTimeP_Start As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents But_MainIn1 As Button
    Friend WithEvents But_MainIn2 As Button
    Friend WithEvents Check_TAKAO As CheckBox
    Friend WithEvents Label41 As Label
    Friend WithEvents But_SWLprint As Button
    Friend WithEvents Label_DXcal As Label
    Friend WithEvents Label_format As Label
    Friend WithEvents But_Recheck As Button
    Friend WithEvents Label47 As Label
    Friend WithEvents Text_185K As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label45 As Label

    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or set this string; it stays Nothing
    ''' until something assigns it.
    ''' </summary>
    Friend PrintKyouyuDT As String

#Region "Print 変数"

#End Region

    ''' <summary>
    ''' Instance field, Nothing until a stream is created, so each open PRINT form has its own
    ''' request stream.
    ''' </summary>
    Private UsQTH_requestData As System.IO.MemoryStream ' リクエストデータ
    ''' <summary>
    ''' Shared means one array for the whole class: if two PRINT forms are open, both read into the
    ''' same buffer, and a reassignment by one replaces it for the other.
    ''' </summary>
    Private Shared UsQTH_bufferData As Byte()           ' データ読み込み用バッファ

    ''' <summary>
    ''' Same layout as the UsQTH pair above: the stream is per instance and stays Nothing until
    ''' created.
    ''' </summary>
    Private PrinQRZ_requestData As System.IO.MemoryStream ' リクエストデータ
    ''' <summary>
    ''' Also Shared, and separate from UsQTH_bufferData, so the two request paths never overwrite
    ''' each other's buffer. Two forms using this same path do share it.
    ''' </summary>
    Private Shared PrinQRZ_bufferData As Byte()           ' データ読み込み用バッファ

End Class
