Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_OptionMSG = New System.Windows.Forms.TextBox()
        Me.Tab_Option = New System.Windows.Forms.TabControl()
        Me.Option_MAIN = New System.Windows.Forms.TabPage()
        Me.Option_Gamen = New System.Windows.Forms.TabPage()
        Me.But_MainLocation = New System.Windows.Forms.Button()
        Me.But_BunsekiLocation = New System.Windows.Forms.Button()
        Me.But_PrintLocation = New System.Windows.Forms.Button()
        Me.But_KeypadLocation = New System.Windows.Forms.Button()
        Me.But_RtcLocation = New System.Windows.Forms.Button()
        Me.But_GLmap = New System.Windows.Forms.Button()
        Me.But_TelnetLocation = New System.Windows.Forms.Button()
        Me.But_Null = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo_Sort = New System.Windows.Forms.ComboBox()
        Me.Text_Sort = New System.Windows.Forms.TextBox()
        Me.But_Sort = New System.Windows.Forms.Button()
        Me.But_Session = New System.Windows.Forms.Button()
        Me.Option_Mente = New System.Windows.Forms.TabPage()
        Me.Option_Iota = New System.Windows.Forms.TabPage()
        Me.Option_Dxcc = New System.Windows.Forms.TabPage()
        Me.各種アワード = New System.Windows.Forms.TabPage()
        Me.Jarl = New System.Windows.Forms.TabPage()
        Me.Option_Wasa = New System.Windows.Forms.TabPage()
        Me.But_UnUsedTxt = New System.Windows.Forms.Button()
        Me.Check_PRGSource = New System.Windows.Forms.CheckBox()
        Me.But_toPREright = New System.Windows.Forms.Button()
        Me.But_toTEXTfile = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.But_Kousin = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.But_TextToAPP = New System.Windows.Forms.Button()
        Me.But_Mente = New System.Windows.Forms.Button()
        Me.Text_CopyFileName = New System.Windows.Forms.TextBox()
        Me.But_TextCopy = New System.Windows.Forms.Button()
        Me.Text_WasaRead = New System.Windows.Forms.TextBox()
        Me.Chec_Hosi_Cal = New System.Windows.Forms.CheckBox()
        Me.But_GlFrq = New System.Windows.Forms.Button()
        Me.But_GlDelete = New System.Windows.Forms.Button()
        Me.But_WasaJarl = New System.Windows.Forms.Button()
        Me.But_WasaT = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Text_WasaName = New System.Windows.Forms.TextBox()
        Me.But_WasaNewPic = New System.Windows.Forms.Button()
        Me.Text_WASA = New System.Windows.Forms.TextBox()
        Me.But_Option = New System.Windows.Forms.Button()
        Me.But_DxnoToPre = New System.Windows.Forms.Button()
        Me.Inport = New System.Windows.Forms.TabPage()
        Me.List_Inport = New System.Windows.Forms.ListBox()
        Me.Check_date = New System.Windows.Forms.CheckBox()
        Me.Text_File = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.But_FileOpen = New System.Windows.Forms.Button()
        Me.But_FileSentaku = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Text_PAT = New System.Windows.Forms.TextBox()
        Me.But_PAT = New System.Windows.Forms.Button()
        Me.Butt_Ped = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.But_QslDx = New System.Windows.Forms.Button()
        Me.But_DxccToList = New System.Windows.Forms.Button()
        Me.But_With = New System.Windows.Forms.Button()
        Me.JALVOLINDataSet = New JALVOLIN.JALVOLINDataSet()
        Me.JALVOLINDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HAMCANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HAMCANTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMCANTableAdapter()
        Me.But_FuseiDtPicup = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text_W8 = New System.Windows.Forms.TextBox()
        Me.Text_W7 = New System.Windows.Forms.TextBox()
        Me.Text_W6 = New System.Windows.Forms.TextBox()
        Me.Text_W5 = New System.Windows.Forms.TextBox()
        Me.Text_W4 = New System.Windows.Forms.TextBox()
        Me.Text_W3 = New System.Windows.Forms.TextBox()
        Me.Text_W2 = New System.Windows.Forms.TextBox()
        Me.Text_W1 = New System.Windows.Forms.TextBox()
        Me.Text_W29 = New System.Windows.Forms.TextBox()
        Me.Text_W23 = New System.Windows.Forms.TextBox()
        Me.Text_W22 = New System.Windows.Forms.TextBox()
        Me.Text_W21 = New System.Windows.Forms.TextBox()
        Me.Text_W20 = New System.Windows.Forms.TextBox()
        Me.Text_W18 = New System.Windows.Forms.TextBox()
        Me.Text_W17 = New System.Windows.Forms.TextBox()
        Me.Text_W16 = New System.Windows.Forms.TextBox()
        Me.Text_W15 = New System.Windows.Forms.TextBox()
        Me.Text_W14 = New System.Windows.Forms.TextBox()
        Me.Text_W13 = New System.Windows.Forms.TextBox()
        Me.Text_W12 = New System.Windows.Forms.TextBox()
        Me.Text_W11 = New System.Windows.Forms.TextBox()
        Me.Text_W10 = New System.Windows.Forms.TextBox()
        Me.Text_W9 = New System.Windows.Forms.TextBox()
        Me.KankyouTableAdapter1 = New JALVOLIN.JALVOLINDataSetTableAdapters.KankyouTableAdapter()
        Me.But_KanRead = New System.Windows.Forms.Button()
        Me.But_KanApp = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.JCC = New System.Windows.Forms.TabPage()
        Me.But_JCC = New System.Windows.Forms.Button()
        Me.But_QsoToJCC = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ユーティリティ = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Check_JaOnly = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text_DateEnd = New System.Windows.Forms.TextBox()
        Me.Text_DateStart = New System.Windows.Forms.TextBox()
        Me.Butt_JstToUtc = New System.Windows.Forms.Button()
        Me.WASA = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.But_IotaDel = New System.Windows.Forms.Button()
        Me.But_JccDel = New System.Windows.Forms.Button()
        Me.But_CanDel = New System.Windows.Forms.Button()
        Me.But_QsoDel = New System.Windows.Forms.Button()
        Me.OUTPUT = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Text_END = New System.Windows.Forms.TextBox()
        Me.Text_Start = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.But_Call = New System.Windows.Forms.Button()
        Me.But_Date = New System.Windows.Forms.Button()
        Me.But_Mode = New System.Windows.Forms.Button()
        Me.ButFrq = New System.Windows.Forms.Button()
        Me.But_Rst = New System.Windows.Forms.Button()
        Me.But_Pre = New System.Windows.Forms.Button()
        Me.But_DxccNo = New System.Windows.Forms.Button()
        Me.But_QslR = New System.Windows.Forms.Button()
        Me.But_LotwR = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.But_JccToQth = New System.Windows.Forms.Button()
        Me.But_NoJCC = New System.Windows.Forms.Button()
        Me.But_QthToJCCno = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text_F29 = New System.Windows.Forms.TextBox()
        Me.Text_F23 = New System.Windows.Forms.TextBox()
        Me.Text_F22 = New System.Windows.Forms.TextBox()
        Me.Text_F21 = New System.Windows.Forms.TextBox()
        Me.Text_F20 = New System.Windows.Forms.TextBox()
        Me.Text_F18 = New System.Windows.Forms.TextBox()
        Me.Text_F17 = New System.Windows.Forms.TextBox()
        Me.Text_F16 = New System.Windows.Forms.TextBox()
        Me.Text_F15 = New System.Windows.Forms.TextBox()
        Me.Text_F14 = New System.Windows.Forms.TextBox()
        Me.Text_F13 = New System.Windows.Forms.TextBox()
        Me.Text_F12 = New System.Windows.Forms.TextBox()
        Me.Text_F11 = New System.Windows.Forms.TextBox()
        Me.Text_F10 = New System.Windows.Forms.TextBox()
        Me.Text_F9 = New System.Windows.Forms.TextBox()
        Me.Text_F8 = New System.Windows.Forms.TextBox()
        Me.Text_F7 = New System.Windows.Forms.TextBox()
        Me.Text_F6 = New System.Windows.Forms.TextBox()
        Me.Text_F5 = New System.Windows.Forms.TextBox()
        Me.Text_F4 = New System.Windows.Forms.TextBox()
        Me.Text_F3 = New System.Windows.Forms.TextBox()
        Me.Text_F2 = New System.Windows.Forms.TextBox()
        Me.Text_F1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.WSJTXLOG = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.But_Inport = New System.Windows.Forms.Button()
        Me.But_RSThosei = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.But_Call_Del = New System.Windows.Forms.Button()
        Me.Check_Sentaku = New System.Windows.Forms.CheckBox()
        Me.But_FRQhosei = New System.Windows.Forms.Button()
        Me.But_QslrHosei = New System.Windows.Forms.Button()
        Me.Text_Henkanmae = New System.Windows.Forms.TextBox()
        Me.Check_QslrHenkanGo = New System.Windows.Forms.CheckBox()
        Me.Check_LotwrHenkanGo = New System.Windows.Forms.CheckBox()
        Me.Text_HenkanmaeLotwr = New System.Windows.Forms.TextBox()
        Me.But_LotwrHosei = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Text_OpMsg = New System.Windows.Forms.TextBox()
        Me.But_Index = New System.Windows.Forms.Button()
        Me.But_DateSPdel = New System.Windows.Forms.Button()
        Me.But_FT8gamenNyouji = New System.Windows.Forms.Button()
        Me.But_Beem_Input = New System.Windows.Forms.Button()
        Me.Text_80m = New System.Windows.Forms.TextBox()
        Me.Text_160m = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Chec_AllDX = New System.Windows.Forms.CheckBox()
        Me.But_YomiuriHLP = New System.Windows.Forms.Button()
        Me.Check_YomiTextList = New System.Windows.Forms.CheckBox()
        Me.But_ZoneSort = New System.Windows.Forms.Button()
        Me.But_YomiDXcc = New System.Windows.Forms.Button()
        Me.Text_Yomiuri = New System.Windows.Forms.TextBox()
        Me.But_KITEI2 = New System.Windows.Forms.Button()
        Me.But_YomiuriMark = New System.Windows.Forms.Button()
        Me.But_YomiuriDEL = New System.Windows.Forms.Button()
        Me.But_Yomiuri = New System.Windows.Forms.Button()
        Me.But_YomiuriAwardKiteisyo = New System.Windows.Forms.Button()
        Me.List_YomiuriSort = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.But_Make = New System.Windows.Forms.Button()
        Me.But_seatMake = New System.Windows.Forms.Button()
        Me.Text_D18 = New System.Windows.Forms.TextBox()
        Me.Text_D17 = New System.Windows.Forms.TextBox()
        Me.Text_D16 = New System.Windows.Forms.TextBox()
        Me.Text_D15 = New System.Windows.Forms.TextBox()
        Me.Text_D14 = New System.Windows.Forms.TextBox()
        Me.Text_D13 = New System.Windows.Forms.TextBox()
        Me.Text_D12 = New System.Windows.Forms.TextBox()
        Me.Text_D11 = New System.Windows.Forms.TextBox()
        Me.Text_D10 = New System.Windows.Forms.TextBox()
        Me.Text_D9 = New System.Windows.Forms.TextBox()
        Me.Text_D8 = New System.Windows.Forms.TextBox()
        Me.Text_D7 = New System.Windows.Forms.TextBox()
        Me.Text_D6 = New System.Windows.Forms.TextBox()
        Me.Text_D5 = New System.Windows.Forms.TextBox()
        Me.Text_D4 = New System.Windows.Forms.TextBox()
        Me.Text_D3 = New System.Windows.Forms.TextBox()
        Me.Text_D2 = New System.Windows.Forms.TextBox()
        Me.Text_D1 = New System.Windows.Forms.TextBox()
        Me.But_ReadSummary = New System.Windows.Forms.Button()
        Me.But_Kinyurei = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Chec_DateSort = New System.Windows.Forms.CheckBox()
        Me.Check_Form = New System.Windows.Forms.CheckBox()
        Me.Numeric_YEAR = New System.Windows.Forms.NumericUpDown()
        Me.But_CQnenkan = New System.Windows.Forms.Button()
        Me.Text_Made = New System.Windows.Forms.TextBox()
        Me.Text_Kara = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.But_Henkan = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.But_PED = New System.Windows.Forms.Button()
        Me.But_Null_Chk = New System.Windows.Forms.Button()
        Me.But_Dupe_Delete = New System.Windows.Forms.Button()
        Me.Dupe_Delete_2 = New System.Windows.Forms.Button()
        Me.But_Del_Copy = New System.Windows.Forms.Button()
        Me.But_LogHoseiManial = New System.Windows.Forms.Button()
        Me.But_GL = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Check_AutoDEL = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Tab_Option.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Option_Gamen.SuspendLayout()
        Me.Option_MAIN.SuspendLayout()
        Me.Option_Mente.SuspendLayout()
        Me.Option_Dxcc.SuspendLayout()
        Me.Option_Iota.SuspendLayout()
        Me.JCC.SuspendLayout()
        Me.各種アワード.SuspendLayout()
        Me.Option_Wasa.SuspendLayout()
        Me.ユーティリティ.SuspendLayout()
        Me.WASA.SuspendLayout()
        Me.Inport.SuspendLayout()
        Me.WSJTXLOG.SuspendLayout()
        Me.OUTPUT.SuspendLayout()
        Me.Jarl.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JALVOLINDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_YEAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text_OptionMSG
        '
        Me.Text_OptionMSG.Location = New System.Drawing.Point(644, 0)
        Me.Text_OptionMSG.Name = "Text_OptionMSG"
        Me.Text_OptionMSG.Size = New System.Drawing.Size(600, 660)
        Me.Text_OptionMSG.TabIndex = 1
        Me.Text_OptionMSG.Font = New System.Drawing.Font("MS Gothic", 9.0!)
        Me.Text_OptionMSG.Multiline = True
        Me.Text_OptionMSG.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text_OptionMSG.WordWrap = False
        '
        'Tab_Option
        '
        Me.Tab_Option.Location = New System.Drawing.Point(0, 0)
        Me.Tab_Option.Name = "Tab_Option"
        Me.Tab_Option.Size = New System.Drawing.Size(640, 660)
        Me.Tab_Option.TabIndex = 0
        Me.Tab_Option.Multiline = True
        Me.Tab_Option.SelectedIndex = 0
        Me.Tab_Option.Controls.Add(Me.Option_Gamen)
        Me.Tab_Option.Controls.Add(Me.Option_MAIN)
        Me.Tab_Option.Controls.Add(Me.Option_Mente)
        Me.Tab_Option.Controls.Add(Me.Option_Dxcc)
        Me.Tab_Option.Controls.Add(Me.Option_Iota)
        Me.Tab_Option.Controls.Add(Me.JCC)
        Me.Tab_Option.Controls.Add(Me.各種アワード)
        Me.Tab_Option.Controls.Add(Me.Option_Wasa)
        Me.Tab_Option.Controls.Add(Me.ユーティリティ)
        Me.Tab_Option.Controls.Add(Me.WASA)
        Me.Tab_Option.Controls.Add(Me.Inport)
        Me.Tab_Option.Controls.Add(Me.WSJTXLOG)
        Me.Tab_Option.Controls.Add(Me.OUTPUT)
        Me.Tab_Option.Controls.Add(Me.Jarl)
        Me.Tab_Option.Controls.Add(Me.TabPage7)
        '
        'Option_MAIN
        '
        Me.Option_MAIN.Location = New System.Drawing.Point(4, 40)
        Me.Option_MAIN.Name = "Option_MAIN"
        Me.Option_MAIN.Size = New System.Drawing.Size(632, 616)
        Me.Option_MAIN.TabIndex = 0
        Me.Option_MAIN.Text = "メイン"
        Me.Option_MAIN.UseVisualStyleBackColor = True
        Me.Option_MAIN.Controls.Add(Me.But_FuseiDtPicup)
        Me.Option_MAIN.Controls.Add(Me.But_toPREright)
        Me.Option_MAIN.Controls.Add(Me.But_UnUsedTxt)
        Me.Option_MAIN.Controls.Add(Me.Check_PRGSource)
        Me.Option_MAIN.Controls.Add(Me.Label29)
        Me.Option_MAIN.Controls.Add(Me.Text_CopyFileName)
        Me.Option_MAIN.Controls.Add(Me.But_TextCopy)
        Me.Option_MAIN.Controls.Add(Me.But_TextToAPP)
        Me.Option_MAIN.Controls.Add(Me.Label30)
        Me.Option_MAIN.Controls.Add(Me.Label3)
        Me.Option_MAIN.Controls.Add(Me.Label4)
        Me.Option_MAIN.Controls.Add(Me.Label6)
        Me.Option_MAIN.Controls.Add(Me.Label2)
        Me.Option_MAIN.Controls.Add(Me.Label35)
        Me.Option_MAIN.Controls.Add(Me.Label37)
        Me.Option_MAIN.Controls.Add(Me.Text_F1)
        Me.Option_MAIN.Controls.Add(Me.Text_W1)
        Me.Option_MAIN.Controls.Add(Me.Text_F2)
        Me.Option_MAIN.Controls.Add(Me.Text_W2)
        Me.Option_MAIN.Controls.Add(Me.Text_F3)
        Me.Option_MAIN.Controls.Add(Me.Text_W3)
        Me.Option_MAIN.Controls.Add(Me.Text_F4)
        Me.Option_MAIN.Controls.Add(Me.Text_W4)
        Me.Option_MAIN.Controls.Add(Me.Text_F5)
        Me.Option_MAIN.Controls.Add(Me.Text_W5)
        Me.Option_MAIN.Controls.Add(Me.Text_F6)
        Me.Option_MAIN.Controls.Add(Me.Text_W6)
        Me.Option_MAIN.Controls.Add(Me.Text_F7)
        Me.Option_MAIN.Controls.Add(Me.Text_W7)
        Me.Option_MAIN.Controls.Add(Me.Text_F8)
        Me.Option_MAIN.Controls.Add(Me.Text_W8)
        Me.Option_MAIN.Controls.Add(Me.Text_F9)
        Me.Option_MAIN.Controls.Add(Me.Text_W9)
        Me.Option_MAIN.Controls.Add(Me.Text_F10)
        Me.Option_MAIN.Controls.Add(Me.Text_W10)
        Me.Option_MAIN.Controls.Add(Me.Text_F11)
        Me.Option_MAIN.Controls.Add(Me.Text_W11)
        Me.Option_MAIN.Controls.Add(Me.Text_F12)
        Me.Option_MAIN.Controls.Add(Me.Text_W12)
        Me.Option_MAIN.Controls.Add(Me.Text_F13)
        Me.Option_MAIN.Controls.Add(Me.Text_W13)
        Me.Option_MAIN.Controls.Add(Me.Text_F14)
        Me.Option_MAIN.Controls.Add(Me.Text_W14)
        Me.Option_MAIN.Controls.Add(Me.Text_F15)
        Me.Option_MAIN.Controls.Add(Me.Text_W15)
        Me.Option_MAIN.Controls.Add(Me.Text_F16)
        Me.Option_MAIN.Controls.Add(Me.Text_W16)
        Me.Option_MAIN.Controls.Add(Me.Text_F17)
        Me.Option_MAIN.Controls.Add(Me.Text_W17)
        Me.Option_MAIN.Controls.Add(Me.Text_F18)
        Me.Option_MAIN.Controls.Add(Me.Text_W18)
        Me.Option_MAIN.Controls.Add(Me.Text_F20)
        Me.Option_MAIN.Controls.Add(Me.Text_W20)
        Me.Option_MAIN.Controls.Add(Me.Text_F21)
        Me.Option_MAIN.Controls.Add(Me.Text_W21)
        Me.Option_MAIN.Controls.Add(Me.Text_F22)
        Me.Option_MAIN.Controls.Add(Me.Text_W22)
        Me.Option_MAIN.Controls.Add(Me.Text_F23)
        Me.Option_MAIN.Controls.Add(Me.Text_W23)
        Me.Option_MAIN.Controls.Add(Me.Text_F29)
        Me.Option_MAIN.Controls.Add(Me.Text_W29)
        Me.Option_MAIN.Controls.Add(Me.But_KanRead)
        Me.Option_MAIN.Controls.Add(Me.But_KanApp)
        '
        'Option_Gamen
        '
        Me.Option_Gamen.Location = New System.Drawing.Point(4, 40)
        Me.Option_Gamen.Name = "Option_Gamen"
        Me.Option_Gamen.Size = New System.Drawing.Size(632, 616)
        Me.Option_Gamen.TabIndex = 0
        Me.Option_Gamen.Text = "画面位置"
        Me.Option_Gamen.UseVisualStyleBackColor = True
        Me.Option_Gamen.Controls.Add(Me.Label36)
        Me.Option_Gamen.Controls.Add(Me.But_MainLocation)
        Me.Option_Gamen.Controls.Add(Me.But_TelnetLocation)
        Me.Option_Gamen.Controls.Add(Me.But_PrintLocation)
        Me.Option_Gamen.Controls.Add(Me.But_BunsekiLocation)
        Me.Option_Gamen.Controls.Add(Me.But_KeypadLocation)
        Me.Option_Gamen.Controls.Add(Me.But_GLmap)
        Me.Option_Gamen.Controls.Add(Me.But_RtcLocation)
        Me.Option_Gamen.Controls.Add(Me.But_Option)
        Me.Option_Gamen.Controls.Add(Me.But_FT8gamenNyouji)
        '
        'But_MainLocation
        '
        Me.But_MainLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_MainLocation.Location = New System.Drawing.Point(6, 36)
        Me.But_MainLocation.Name = "But_MainLocation"
        Me.But_MainLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_MainLocation.TabIndex = 1
        Me.But_MainLocation.Text = "メイン画面の位置登録"
        Me.But_MainLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_MainLocation, "メイン画面の現在位置を MAIN_X、MAIN_Y へ登録します。")
        '
        'But_BunsekiLocation
        '
        Me.But_BunsekiLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_BunsekiLocation.Location = New System.Drawing.Point(282, 66)
        Me.But_BunsekiLocation.Name = "But_BunsekiLocation"
        Me.But_BunsekiLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_BunsekiLocation.TabIndex = 4
        Me.But_BunsekiLocation.Text = "分析（ＤＸＣＣ集計）画面の位置登録"
        Me.But_BunsekiLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_BunsekiLocation, "ＤＸＣＣ集計（分析）画面の現在位置を BUNSEKI_X、BUNSEKI_Y へ登録します。")
        '
        'But_PrintLocation
        '
        Me.But_PrintLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_PrintLocation.Location = New System.Drawing.Point(6, 66)
        Me.But_PrintLocation.Name = "But_PrintLocation"
        Me.But_PrintLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_PrintLocation.TabIndex = 3
        Me.But_PrintLocation.Text = "印刷画面の位置登録"
        Me.But_PrintLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_PrintLocation, "印刷画面の現在位置を PRINT_X、PRINT_Y へ登録します。")
        '
        'But_KeypadLocation
        '
        Me.But_KeypadLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_KeypadLocation.Location = New System.Drawing.Point(6, 96)
        Me.But_KeypadLocation.Name = "But_KeypadLocation"
        Me.But_KeypadLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_KeypadLocation.TabIndex = 5
        Me.But_KeypadLocation.Text = "キーパッド画面の位置登録"
        Me.But_KeypadLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_KeypadLocation, "キーパッド画面の現在位置を KEY_X、KEY_Y へ登録します。")
        '
        'But_RtcLocation
        '
        Me.But_RtcLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_RtcLocation.Location = New System.Drawing.Point(6, 126)
        Me.But_RtcLocation.Name = "But_RtcLocation"
        Me.But_RtcLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_RtcLocation.TabIndex = 7
        Me.But_RtcLocation.Text = "ＲＴＣ（ＦＴ）画面の位置登録"
        Me.But_RtcLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_RtcLocation, "リアルタイム（ＦＴ）画面の現在位置を FtMsgGamn_X、FtMsgGamn_Y へ登録します。")
        '
        'But_GLmap
        '
        Me.But_GLmap.BackColor = System.Drawing.SystemColors.Control
        Me.But_GLmap.Location = New System.Drawing.Point(282, 96)
        Me.But_GLmap.Name = "But_GLmap"
        Me.But_GLmap.Size = New System.Drawing.Size(270, 24)
        Me.But_GLmap.TabIndex = 6
        Me.But_GLmap.Text = "ＧＬマップ画面の位置登録"
        Me.But_GLmap.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_GLmap, "ＧＬマップ画面の現在位置を GLMAP_X、GLMAP_Y へ登録します。")
        '
        'But_TelnetLocation
        '
        Me.But_TelnetLocation.BackColor = System.Drawing.SystemColors.Control
        Me.But_TelnetLocation.Location = New System.Drawing.Point(282, 36)
        Me.But_TelnetLocation.Name = "But_TelnetLocation"
        Me.But_TelnetLocation.Size = New System.Drawing.Size(270, 24)
        Me.But_TelnetLocation.TabIndex = 2
        Me.But_TelnetLocation.Text = "テルネット画面の位置登録"
        Me.But_TelnetLocation.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_TelnetLocation, "テルネット画面の現在位置を TELNET_X、TELNET_Y へ登録します。")
        '
        'But_Null
        '
        Me.But_Null.BackColor = System.Drawing.SystemColors.Control
        Me.But_Null.Location = New System.Drawing.Point(6, 6)
        Me.But_Null.Name = "But_Null"
        Me.But_Null.Size = New System.Drawing.Size(270, 24)
        Me.But_Null.TabIndex = 0
        Me.But_Null.Text = "ヌル補正チェック"
        Me.But_Null.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Null, "ＨＡＭＬＯＧ内のヌル（未記入）を空白に修正します。")
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(560, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "テキストファイルのソート（ファイルを選ぶか名前を直接記入）"
        '
        'Combo_Sort
        '
        Me.Combo_Sort.Location = New System.Drawing.Point(6, 66)
        Me.Combo_Sort.Name = "Combo_Sort"
        Me.Combo_Sort.Size = New System.Drawing.Size(200, 24)
        Me.Combo_Sort.TabIndex = 3
        Me.Combo_Sort.Items.AddRange(New Object() {"KEYPAD.TXT", "MSG.TXT", "QSLprint.TXT", "InportErr.TXT"})
        '
        'Text_Sort
        '
        Me.Text_Sort.Location = New System.Drawing.Point(212, 66)
        Me.Text_Sort.Name = "Text_Sort"
        Me.Text_Sort.Size = New System.Drawing.Size(200, 24)
        Me.Text_Sort.TabIndex = 4
        '
        'But_Sort
        '
        Me.But_Sort.BackColor = System.Drawing.SystemColors.Control
        Me.But_Sort.Location = New System.Drawing.Point(418, 66)
        Me.But_Sort.Name = "But_Sort"
        Me.But_Sort.Size = New System.Drawing.Size(150, 24)
        Me.But_Sort.TabIndex = 5
        Me.But_Sort.Text = "ソート"
        Me.But_Sort.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Sort, "指定したテキストファイルの行を並べ替えます。")
        '
        'But_Session
        '
        Me.But_Session.BackColor = System.Drawing.SystemColors.Control
        Me.But_Session.Location = New System.Drawing.Point(282, 6)
        Me.But_Session.Name = "But_Session"
        Me.But_Session.Size = New System.Drawing.Size(270, 24)
        Me.But_Session.TabIndex = 1
        Me.But_Session.Text = "ＱＲＺ．ＣＯＭ　セッション再要求"
        Me.But_Session.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Session, "セッションキーを消去し、次の検索時に再接続します。")
        '
        'Option_Mente
        '
        Me.Option_Mente.Location = New System.Drawing.Point(4, 40)
        Me.Option_Mente.Name = "Option_Mente"
        Me.Option_Mente.Size = New System.Drawing.Size(632, 616)
        Me.Option_Mente.TabIndex = 0
        Me.Option_Mente.Text = "コマンド"
        Me.Option_Mente.UseVisualStyleBackColor = True
        Me.Option_Mente.Controls.Add(Me.But_Null)
        Me.Option_Mente.Controls.Add(Me.But_Session)
        Me.Option_Mente.Controls.Add(Me.Label5)
        Me.Option_Mente.Controls.Add(Me.Combo_Sort)
        Me.Option_Mente.Controls.Add(Me.Text_Sort)
        Me.Option_Mente.Controls.Add(Me.But_Sort)
        Me.Option_Mente.Controls.Add(Me.But_GlDelete)
        '
        'Option_Iota
        '
        Me.Option_Iota.Location = New System.Drawing.Point(4, 40)
        Me.Option_Iota.Name = "Option_Iota"
        Me.Option_Iota.Size = New System.Drawing.Size(632, 616)
        Me.Option_Iota.TabIndex = 0
        Me.Option_Iota.Text = "ＩＯＴＡ"
        Me.Option_Iota.UseVisualStyleBackColor = True
        Me.Option_Iota.Controls.Add(Me.But_DxnoToPre)
        '
        'Option_Dxcc
        '
        Me.Option_Dxcc.Location = New System.Drawing.Point(4, 40)
        Me.Option_Dxcc.Name = "Option_Dxcc"
        Me.Option_Dxcc.Size = New System.Drawing.Size(632, 616)
        Me.Option_Dxcc.TabIndex = 0
        Me.Option_Dxcc.Text = "ＤＸＣＣ"
        Me.Option_Dxcc.UseVisualStyleBackColor = True
        Me.Option_Dxcc.Controls.Add(Me.But_Mente)
        Me.Option_Dxcc.Controls.Add(Me.But_Kousin)
        Me.Option_Dxcc.Controls.Add(Me.But_DxccToList)
        Me.Option_Dxcc.Controls.Add(Me.But_toTEXTfile)
        Me.Option_Dxcc.Controls.Add(Me.But_Beem_Input)
        '
        '各種アワード
        '
        Me.各種アワード.Location = New System.Drawing.Point(4, 40)
        Me.各種アワード.Name = "各種アワード"
        Me.各種アワード.Size = New System.Drawing.Size(632, 616)
        Me.各種アワード.TabIndex = 0
        Me.各種アワード.Text = "ＣＱ年間"
        Me.各種アワード.UseVisualStyleBackColor = True
        Me.各種アワード.Controls.Add(Me.TabControl2)
        '
        'Jarl
        '
        Me.Jarl.Location = New System.Drawing.Point(4, 40)
        Me.Jarl.Name = "Jarl"
        Me.Jarl.Size = New System.Drawing.Size(632, 616)
        Me.Jarl.TabIndex = 0
        Me.Jarl.Text = "ＪＡＲＬ"
        Me.Jarl.UseVisualStyleBackColor = True
        Me.Jarl.Controls.Add(Me.Label24)
        Me.Jarl.Controls.Add(Me.Label27)
        Me.Jarl.Controls.Add(Me.TabControl1)
        '
        'Option_Wasa
        '
        Me.Option_Wasa.Location = New System.Drawing.Point(4, 40)
        Me.Option_Wasa.Name = "Option_Wasa"
        Me.Option_Wasa.Size = New System.Drawing.Size(632, 616)
        Me.Option_Wasa.TabIndex = 0
        Me.Option_Wasa.Text = "ＷＡＳＡ"
        Me.Option_Wasa.UseVisualStyleBackColor = True
        Me.Option_Wasa.Controls.Add(Me.Label97)
        Me.Option_Wasa.Controls.Add(Me.Text_WasaName)
        Me.Option_Wasa.Controls.Add(Me.Chec_Hosi_Cal)
        Me.Option_Wasa.Controls.Add(Me.But_WasaT)
        Me.Option_Wasa.Controls.Add(Me.But_GlFrq)
        Me.Option_Wasa.Controls.Add(Me.But_WasaNewPic)
        Me.Option_Wasa.Controls.Add(Me.But_WasaJarl)
        Me.Option_Wasa.Controls.Add(Me.Label33)
        Me.Option_Wasa.Controls.Add(Me.Text_WasaRead)
        Me.Option_Wasa.Controls.Add(Me.Label13)
        Me.Option_Wasa.Controls.Add(Me.Text_WASA)
        '
        'But_UnUsedTxt
        '
        Me.But_UnUsedTxt.BackColor = System.Drawing.SystemColors.Control
        Me.But_UnUsedTxt.Location = New System.Drawing.Point(6, 36)
        Me.But_UnUsedTxt.Name = "But_UnUsedTxt"
        Me.But_UnUsedTxt.Size = New System.Drawing.Size(270, 24)
        Me.But_UnUsedTxt.TabIndex = 2
        Me.But_UnUsedTxt.Text = "不要テキスト削除"
        Me.But_UnUsedTxt.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_UnUsedTxt, "一時ファイル（MSG.TXT、InportErr.TXT、*.TMP）を削除します。")
        '
        'Check_PRGSource
        '
        Me.Check_PRGSource.Location = New System.Drawing.Point(282, 36)
        Me.Check_PRGSource.Name = "Check_PRGSource"
        Me.Check_PRGSource.Size = New System.Drawing.Size(270, 24)
        Me.Check_PRGSource.TabIndex = 3
        Me.Check_PRGSource.Text = "削除前に一覧のみ表示（削除しない）"
        Me.Check_PRGSource.UseVisualStyleBackColor = True
        '
        'But_toPREright
        '
        Me.But_toPREright.BackColor = System.Drawing.SystemColors.Control
        Me.But_toPREright.Location = New System.Drawing.Point(282, 6)
        Me.But_toPREright.Name = "But_toPREright"
        Me.But_toPREright.Size = New System.Drawing.Size(270, 24)
        Me.But_toPREright.TabIndex = 1
        Me.But_toPREright.Text = "不正プリフィックス、ＤＸＣＣ番号補正"
        Me.But_toPREright.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_toPREright, "ヌル、－、？、３桁以外のＤＸＣＣ番号を学習機能で補正します。")
        '
        'But_toTEXTfile
        '
        Me.But_toTEXTfile.BackColor = System.Drawing.SystemColors.Control
        Me.But_toTEXTfile.Location = New System.Drawing.Point(6, 96)
        Me.But_toTEXTfile.Name = "But_toTEXTfile"
        Me.But_toTEXTfile.Size = New System.Drawing.Size(560, 24)
        Me.But_toTEXTfile.TabIndex = 3
        Me.But_toTEXTfile.Text = "⑤　カントリーリストをエクスポート（BGADXCCLIST.TXT）"
        Me.But_toTEXTfile.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_toTEXTfile, "ＤＸＣＣリストをテキストへ出力します。")
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "コピー先ファイル名"
        '
        'But_Kousin
        '
        Me.But_Kousin.BackColor = System.Drawing.SystemColors.Control
        Me.But_Kousin.Location = New System.Drawing.Point(6, 36)
        Me.But_Kousin.Name = "But_Kousin"
        Me.But_Kousin.Size = New System.Drawing.Size(560, 24)
        Me.But_Kousin.TabIndex = 1
        Me.But_Kousin.Text = "②　消滅登録以外の交信済データのＤＸＣＣ更新"
        Me.But_Kousin.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Kousin, "学習機能によりプリフィックス、ＤＸＣＣ番号を更新します。")
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 99)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(560, 20)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "メイン画面の各項目表示の幅（０＝非表示）"
        '
        'But_TextToAPP
        '
        Me.But_TextToAPP.BackColor = System.Drawing.SystemColors.Control
        Me.But_TextToAPP.Location = New System.Drawing.Point(454, 66)
        Me.But_TextToAPP.Name = "But_TextToAPP"
        Me.But_TextToAPP.Size = New System.Drawing.Size(130, 24)
        Me.But_TextToAPP.TabIndex = 7
        Me.But_TextToAPP.Text = "MSG.TXT を開く"
        Me.But_TextToAPP.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_TextToAPP, "MSG.TXT を関連付けられたアプリで開きます。")
        '
        'But_Mente
        '
        Me.But_Mente.BackColor = System.Drawing.SystemColors.Control
        Me.But_Mente.Location = New System.Drawing.Point(6, 6)
        Me.But_Mente.Name = "But_Mente"
        Me.But_Mente.Size = New System.Drawing.Size(560, 24)
        Me.But_Mente.TabIndex = 0
        Me.But_Mente.Text = "①　ＤＸＣＣファイルメンテナンス（BGADXCCLIST.TXT）"
        Me.But_Mente.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Mente, "BGADXCCLIST.TXT に基づきＤＸＣＣファイルを更新します。")
        '
        'Text_CopyFileName
        '
        Me.Text_CopyFileName.Location = New System.Drawing.Point(142, 66)
        Me.Text_CopyFileName.Name = "Text_CopyFileName"
        Me.Text_CopyFileName.Size = New System.Drawing.Size(170, 24)
        Me.Text_CopyFileName.TabIndex = 5
        '
        'But_TextCopy
        '
        Me.But_TextCopy.BackColor = System.Drawing.SystemColors.Control
        Me.But_TextCopy.Location = New System.Drawing.Point(318, 66)
        Me.But_TextCopy.Name = "But_TextCopy"
        Me.But_TextCopy.Size = New System.Drawing.Size(130, 24)
        Me.But_TextCopy.TabIndex = 6
        Me.But_TextCopy.Text = "テキストコピー"
        Me.But_TextCopy.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_TextCopy, "メッセージ欄の内容を指定のファイルへ書き出します。")
        '
        'Text_WasaRead
        '
        Me.Text_WasaRead.Location = New System.Drawing.Point(142, 96)
        Me.Text_WasaRead.Name = "Text_WasaRead"
        Me.Text_WasaRead.Size = New System.Drawing.Size(420, 24)
        Me.Text_WasaRead.TabIndex = 8
        '
        'Chec_Hosi_Cal
        '
        Me.Chec_Hosi_Cal.Location = New System.Drawing.Point(348, 6)
        Me.Chec_Hosi_Cal.Name = "Chec_Hosi_Cal"
        Me.Chec_Hosi_Cal.Size = New System.Drawing.Size(200, 24)
        Me.Chec_Hosi_Cal.TabIndex = 2
        Me.Chec_Hosi_Cal.Text = "コールサインも表示"
        Me.Chec_Hosi_Cal.UseVisualStyleBackColor = True
        '
        'But_GlFrq
        '
        Me.But_GlFrq.BackColor = System.Drawing.SystemColors.Control
        Me.But_GlFrq.Location = New System.Drawing.Point(282, 36)
        Me.But_GlFrq.Name = "But_GlFrq"
        Me.But_GlFrq.Size = New System.Drawing.Size(270, 24)
        Me.But_GlFrq.TabIndex = 4
        Me.But_GlFrq.Text = "バンド別ＧＬ一覧"
        Me.But_GlFrq.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_GlFrq, "バンド別に交信したＧＬを一覧にします。")
        '
        'But_GlDelete
        '
        Me.But_GlDelete.BackColor = System.Drawing.SystemColors.Control
        Me.But_GlDelete.Location = New System.Drawing.Point(6, 96)
        Me.But_GlDelete.Name = "But_GlDelete"
        Me.But_GlDelete.Size = New System.Drawing.Size(270, 24)
        Me.But_GlDelete.TabIndex = 6
        Me.But_GlDelete.Text = "不正ＧＬ番号削除"
        Me.But_GlDelete.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_GlDelete, "２桁、３桁、５桁、－記号のＧＬを削除します。")
        '
        'But_WasaJarl
        '
        Me.But_WasaJarl.BackColor = System.Drawing.SystemColors.Control
        Me.But_WasaJarl.Location = New System.Drawing.Point(282, 66)
        Me.But_WasaJarl.Name = "But_WasaJarl"
        Me.But_WasaJarl.Size = New System.Drawing.Size(270, 24)
        Me.But_WasaJarl.TabIndex = 6
        Me.But_WasaJarl.Text = "ＪＡＲＬ申請リスト作成"
        Me.But_WasaJarl.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_WasaJarl, "申請用リストをファイルへ出力します。")
        '
        'But_WasaT
        '
        Me.But_WasaT.BackColor = System.Drawing.SystemColors.Control
        Me.But_WasaT.Location = New System.Drawing.Point(6, 36)
        Me.But_WasaT.Name = "But_WasaT"
        Me.But_WasaT.Size = New System.Drawing.Size(270, 24)
        Me.But_WasaT.TabIndex = 3
        Me.But_WasaT.Text = "ＷＡＳＡ－ＨＦ　交信済ＧＬ一覧"
        Me.But_WasaT.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_WasaT, "ＨＦで交信したＧＬ（４桁）を一覧にします。")
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(6, 9)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(130, 20)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "申請ファイル名"
        '
        'Text_WasaName
        '
        Me.Text_WasaName.Location = New System.Drawing.Point(142, 6)
        Me.Text_WasaName.Name = "Text_WasaName"
        Me.Text_WasaName.Size = New System.Drawing.Size(200, 24)
        Me.Text_WasaName.TabIndex = 1
        Me.Text_WasaName.Text = "WASA.TXT"
        '
        'But_WasaNewPic
        '
        Me.But_WasaNewPic.BackColor = System.Drawing.SystemColors.Control
        Me.But_WasaNewPic.Location = New System.Drawing.Point(6, 66)
        Me.But_WasaNewPic.Name = "But_WasaNewPic"
        Me.But_WasaNewPic.Size = New System.Drawing.Size(270, 24)
        Me.But_WasaNewPic.TabIndex = 5
        Me.But_WasaNewPic.Text = "未申請ＧＬのピックアップ"
        Me.But_WasaNewPic.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_WasaNewPic, "申請済ＧＬ欄にないＧＬを抽出します。")
        '
        'Text_WASA
        '
        Me.Text_WASA.Location = New System.Drawing.Point(142, 126)
        Me.Text_WASA.Name = "Text_WASA"
        Me.Text_WASA.Size = New System.Drawing.Size(100, 24)
        Me.Text_WASA.TabIndex = 10
        '
        'But_Option
        '
        Me.But_Option.BackColor = System.Drawing.SystemColors.Control
        Me.But_Option.Location = New System.Drawing.Point(282, 126)
        Me.But_Option.Name = "But_Option"
        Me.But_Option.Size = New System.Drawing.Size(270, 24)
        Me.But_Option.TabIndex = 8
        Me.But_Option.Text = "オプション画面の位置登録"
        Me.But_Option.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Option, "このオプション画面の現在位置を OPTION_X、OPTION_Y へ登録します。")
        '
        'But_DxnoToPre
        '
        Me.But_DxnoToPre.BackColor = System.Drawing.SystemColors.Control
        Me.But_DxnoToPre.Location = New System.Drawing.Point(6, 6)
        Me.But_DxnoToPre.Name = "But_DxnoToPre"
        Me.But_DxnoToPre.Size = New System.Drawing.Size(560, 24)
        Me.But_DxnoToPre.TabIndex = 0
        Me.But_DxnoToPre.Text = "「IOTA No」からプリフィックスの書き込み"
        Me.But_DxnoToPre.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_DxnoToPre, "ＤＸＣＣ番号に基づきプリフィックス欄に書き込みます。")
        '
        'Inport
        '
        Me.Inport.Location = New System.Drawing.Point(4, 40)
        Me.Inport.Name = "Inport"
        Me.Inport.Size = New System.Drawing.Size(632, 616)
        Me.Inport.TabIndex = 0
        Me.Inport.Text = "インポート"
        Me.Inport.UseVisualStyleBackColor = True
        Me.Inport.Controls.Add(Me.Label9)
        Me.Inport.Controls.Add(Me.List_Inport)
        Me.Inport.Controls.Add(Me.Check_date)
        Me.Inport.Controls.Add(Me.Label10)
        Me.Inport.Controls.Add(Me.Text_File)
        Me.Inport.Controls.Add(Me.But_FileSentaku)
        Me.Inport.Controls.Add(Me.Label32)
        Me.Inport.Controls.Add(Me.Text_160m)
        Me.Inport.Controls.Add(Me.Text_80m)
        Me.Inport.Controls.Add(Me.But_FileOpen)
        '
        'List_Inport
        '
        Me.List_Inport.Location = New System.Drawing.Point(6, 36)
        Me.List_Inport.Name = "List_Inport"
        Me.List_Inport.Size = New System.Drawing.Size(270, 88)
        Me.List_Inport.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.List_Inport, "取り込むソフトを選択します。")
        Me.List_Inport.Items.AddRange(New Object() {"JALVOLIN", "旧_JALVOLIN", "LOTW(Download)", "HAMLOG", "CTESTWIN", "その他ＡＤＩＦ"})
        Me.List_Inport.ItemHeight = 12
        '
        'Check_date
        '
        Me.Check_date.Location = New System.Drawing.Point(282, 36)
        Me.Check_date.Name = "Check_date"
        Me.Check_date.Size = New System.Drawing.Size(270, 24)
        Me.Check_date.TabIndex = 2
        Me.Check_date.Text = "日付・時間データの無いデータを取り込む"
        Me.Check_date.UseVisualStyleBackColor = True
        '
        'Text_File
        '
        Me.Text_File.Location = New System.Drawing.Point(112, 126)
        Me.Text_File.Name = "Text_File"
        Me.Text_File.Size = New System.Drawing.Size(330, 24)
        Me.Text_File.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Text_File, "取り込む「ＡＤＩＦ」ファイル名です。")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(560, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "①　取り込むソフトを選択"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(6, 159)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 20)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "160m / 80m"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "ＡＤＩＦファイル"
        '
        'But_FileOpen
        '
        Me.But_FileOpen.BackColor = System.Drawing.SystemColors.Control
        Me.But_FileOpen.Location = New System.Drawing.Point(284, 156)
        Me.But_FileOpen.Name = "But_FileOpen"
        Me.But_FileOpen.Size = New System.Drawing.Size(270, 24)
        Me.But_FileOpen.TabIndex = 9
        Me.But_FileOpen.Text = "取り込み開始"
        Me.But_FileOpen.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_FileOpen, "選択した「ＡＤＩＦ」ファイルを取り込みます。エラーは InportErr.TXT へ出力します。")
        '
        'But_FileSentaku
        '
        Me.But_FileSentaku.BackColor = System.Drawing.SystemColors.Control
        Me.But_FileSentaku.Location = New System.Drawing.Point(448, 126)
        Me.But_FileSentaku.Name = "But_FileSentaku"
        Me.But_FileSentaku.Size = New System.Drawing.Size(130, 24)
        Me.But_FileSentaku.TabIndex = 5
        Me.But_FileSentaku.Text = "ファイル選択"
        Me.But_FileSentaku.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_FileSentaku, "取り込む「ＡＤＩＦ」ファイルを選択します。")
        '
        'Text_PAT
        '
        Me.Text_PAT.Location = New System.Drawing.Point(112, 36)
        Me.Text_PAT.Name = "Text_PAT"
        Me.Text_PAT.Size = New System.Drawing.Size(330, 24)
        Me.Text_PAT.TabIndex = 2
        Me.Text_PAT.Text = "wsjtx_log.adi"
        '
        'But_PAT
        '
        Me.But_PAT.BackColor = System.Drawing.SystemColors.Control
        Me.But_PAT.Location = New System.Drawing.Point(448, 36)
        Me.But_PAT.Name = "But_PAT"
        Me.But_PAT.Size = New System.Drawing.Size(130, 24)
        Me.But_PAT.TabIndex = 3
        Me.But_PAT.Text = "②　ログ読込"
        Me.But_PAT.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_PAT, "ログをメッセージ欄に読み込みます。")
        '
        'Butt_Ped
        '
        Me.Butt_Ped.BackColor = System.Drawing.SystemColors.Control
        Me.Butt_Ped.Location = New System.Drawing.Point(6, 96)
        Me.Butt_Ped.Name = "Butt_Ped"
        Me.Butt_Ped.Size = New System.Drawing.Size(270, 24)
        Me.Butt_Ped.TabIndex = 8
        Me.Butt_Ped.Text = "ペディション交信をＡＤＩＦ出力"
        Me.Butt_Ped.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Butt_Ped, "ペディション（Ｐ欄）の交信をＡＤＩＦとして出力します。")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "出力名"
        '
        'But_QslDx
        '
        Me.But_QslDx.BackColor = System.Drawing.SystemColors.Control
        Me.But_QslDx.Location = New System.Drawing.Point(282, 66)
        Me.But_QslDx.Name = "But_QslDx"
        Me.But_QslDx.Size = New System.Drawing.Size(270, 24)
        Me.But_QslDx.TabIndex = 7
        Me.But_QslDx.Text = "ＱＳＬ未着ＤＸをＡＤＩＦ出力"
        Me.But_QslDx.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_QslDx, "ＱＳＬ未着のＤＸ局をＡＤＩＦとして出力します。")
        '
        'But_DxccToList
        '
        Me.But_DxccToList.BackColor = System.Drawing.SystemColors.Control
        Me.But_DxccToList.Location = New System.Drawing.Point(6, 66)
        Me.But_DxccToList.Name = "But_DxccToList"
        Me.But_DxccToList.Size = New System.Drawing.Size(560, 24)
        Me.But_DxccToList.TabIndex = 2
        Me.But_DxccToList.Text = "③　ＤＸＣＣカントリーリストを一括再構築"
        Me.But_DxccToList.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_DxccToList, "交信済データからＤＸＣＣリストのＴ・Ｒ、コールサインを再構築します。")
        '
        'But_With
        '
        Me.But_With.BackColor = System.Drawing.SystemColors.Control
        Me.But_With.Location = New System.Drawing.Point(6, 66)
        Me.But_With.Name = "But_With"
        Me.But_With.Size = New System.Drawing.Size(270, 24)
        Me.But_With.TabIndex = 6
        Me.But_With.Text = "期間指定でＡＤＩＦ出力"
        Me.But_With.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_With, "期間内のデータをＡＤＩＦとして出力します。")
        '
        'But_FuseiDtPicup
        '
        Me.But_FuseiDtPicup.BackColor = System.Drawing.SystemColors.Control
        Me.But_FuseiDtPicup.Location = New System.Drawing.Point(6, 6)
        Me.But_FuseiDtPicup.Name = "But_FuseiDtPicup"
        Me.But_FuseiDtPicup.Size = New System.Drawing.Size(270, 24)
        Me.But_FuseiDtPicup.TabIndex = 0
        Me.But_FuseiDtPicup.Text = "「不正データ」のピックアップ"
        Me.But_FuseiDtPicup.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_FuseiDtPicup, "日付、モード、周波数、プリフィックス、ＤＸＣＣ番号の無いものをメイン画面に抽出します。")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(52, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "項目名"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "列"
        '
        'Text_W8
        '
        Me.Text_W8.Location = New System.Drawing.Point(188, 310)
        Me.Text_W8.Name = "Text_W8"
        Me.Text_W8.Size = New System.Drawing.Size(60, 20)
        Me.Text_W8.TabIndex = 207
        '
        'Text_W7
        '
        Me.Text_W7.Location = New System.Drawing.Point(188, 288)
        Me.Text_W7.Name = "Text_W7"
        Me.Text_W7.Size = New System.Drawing.Size(60, 20)
        Me.Text_W7.TabIndex = 206
        '
        'Text_W6
        '
        Me.Text_W6.Location = New System.Drawing.Point(188, 266)
        Me.Text_W6.Name = "Text_W6"
        Me.Text_W6.Size = New System.Drawing.Size(60, 20)
        Me.Text_W6.TabIndex = 205
        '
        'Text_W5
        '
        Me.Text_W5.Location = New System.Drawing.Point(188, 244)
        Me.Text_W5.Name = "Text_W5"
        Me.Text_W5.Size = New System.Drawing.Size(60, 20)
        Me.Text_W5.TabIndex = 204
        '
        'Text_W4
        '
        Me.Text_W4.Location = New System.Drawing.Point(188, 222)
        Me.Text_W4.Name = "Text_W4"
        Me.Text_W4.Size = New System.Drawing.Size(60, 20)
        Me.Text_W4.TabIndex = 203
        '
        'Text_W3
        '
        Me.Text_W3.Location = New System.Drawing.Point(188, 200)
        Me.Text_W3.Name = "Text_W3"
        Me.Text_W3.Size = New System.Drawing.Size(60, 20)
        Me.Text_W3.TabIndex = 202
        '
        'Text_W2
        '
        Me.Text_W2.Location = New System.Drawing.Point(188, 178)
        Me.Text_W2.Name = "Text_W2"
        Me.Text_W2.Size = New System.Drawing.Size(60, 20)
        Me.Text_W2.TabIndex = 201
        '
        'Text_W1
        '
        Me.Text_W1.Location = New System.Drawing.Point(188, 156)
        Me.Text_W1.Name = "Text_W1"
        Me.Text_W1.Size = New System.Drawing.Size(60, 20)
        Me.Text_W1.TabIndex = 200
        '
        'Text_W29
        '
        Me.Text_W29.Location = New System.Drawing.Point(464, 376)
        Me.Text_W29.Name = "Text_W29"
        Me.Text_W29.Size = New System.Drawing.Size(60, 20)
        Me.Text_W29.TabIndex = 222
        '
        'Text_W23
        '
        Me.Text_W23.Location = New System.Drawing.Point(464, 354)
        Me.Text_W23.Name = "Text_W23"
        Me.Text_W23.Size = New System.Drawing.Size(60, 20)
        Me.Text_W23.TabIndex = 221
        '
        'Text_W22
        '
        Me.Text_W22.Location = New System.Drawing.Point(464, 332)
        Me.Text_W22.Name = "Text_W22"
        Me.Text_W22.Size = New System.Drawing.Size(60, 20)
        Me.Text_W22.TabIndex = 220
        '
        'Text_W21
        '
        Me.Text_W21.Location = New System.Drawing.Point(464, 310)
        Me.Text_W21.Name = "Text_W21"
        Me.Text_W21.Size = New System.Drawing.Size(60, 20)
        Me.Text_W21.TabIndex = 219
        '
        'Text_W20
        '
        Me.Text_W20.Location = New System.Drawing.Point(464, 288)
        Me.Text_W20.Name = "Text_W20"
        Me.Text_W20.Size = New System.Drawing.Size(60, 20)
        Me.Text_W20.TabIndex = 218
        '
        'Text_W18
        '
        Me.Text_W18.Location = New System.Drawing.Point(464, 266)
        Me.Text_W18.Name = "Text_W18"
        Me.Text_W18.Size = New System.Drawing.Size(60, 20)
        Me.Text_W18.TabIndex = 217
        '
        'Text_W17
        '
        Me.Text_W17.Location = New System.Drawing.Point(464, 244)
        Me.Text_W17.Name = "Text_W17"
        Me.Text_W17.Size = New System.Drawing.Size(60, 20)
        Me.Text_W17.TabIndex = 216
        '
        'Text_W16
        '
        Me.Text_W16.Location = New System.Drawing.Point(464, 222)
        Me.Text_W16.Name = "Text_W16"
        Me.Text_W16.Size = New System.Drawing.Size(60, 20)
        Me.Text_W16.TabIndex = 215
        '
        'Text_W15
        '
        Me.Text_W15.Location = New System.Drawing.Point(464, 200)
        Me.Text_W15.Name = "Text_W15"
        Me.Text_W15.Size = New System.Drawing.Size(60, 20)
        Me.Text_W15.TabIndex = 214
        '
        'Text_W14
        '
        Me.Text_W14.Location = New System.Drawing.Point(464, 178)
        Me.Text_W14.Name = "Text_W14"
        Me.Text_W14.Size = New System.Drawing.Size(60, 20)
        Me.Text_W14.TabIndex = 213
        '
        'Text_W13
        '
        Me.Text_W13.Location = New System.Drawing.Point(464, 156)
        Me.Text_W13.Name = "Text_W13"
        Me.Text_W13.Size = New System.Drawing.Size(60, 20)
        Me.Text_W13.TabIndex = 212
        '
        'Text_W12
        '
        Me.Text_W12.Location = New System.Drawing.Point(188, 398)
        Me.Text_W12.Name = "Text_W12"
        Me.Text_W12.Size = New System.Drawing.Size(60, 20)
        Me.Text_W12.TabIndex = 211
        '
        'Text_W11
        '
        Me.Text_W11.Location = New System.Drawing.Point(188, 376)
        Me.Text_W11.Name = "Text_W11"
        Me.Text_W11.Size = New System.Drawing.Size(60, 20)
        Me.Text_W11.TabIndex = 210
        '
        'Text_W10
        '
        Me.Text_W10.Location = New System.Drawing.Point(188, 354)
        Me.Text_W10.Name = "Text_W10"
        Me.Text_W10.Size = New System.Drawing.Size(60, 20)
        Me.Text_W10.TabIndex = 209
        '
        'Text_W9
        '
        Me.Text_W9.Location = New System.Drawing.Point(188, 332)
        Me.Text_W9.Name = "Text_W9"
        Me.Text_W9.Size = New System.Drawing.Size(60, 20)
        Me.Text_W9.TabIndex = 208
        '
        'But_KanRead
        '
        Me.But_KanRead.BackColor = System.Drawing.SystemColors.Control
        Me.But_KanRead.Location = New System.Drawing.Point(6, 426)
        Me.But_KanRead.Name = "But_KanRead"
        Me.But_KanRead.Size = New System.Drawing.Size(270, 24)
        Me.But_KanRead.TabIndex = 15
        Me.But_KanRead.Text = "項目幅 読込"
        Me.But_KanRead.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_KanRead, "メイン画面の各項目の幅を読み込みます。")
        '
        'But_KanApp
        '
        Me.But_KanApp.BackColor = System.Drawing.SystemColors.Control
        Me.But_KanApp.Location = New System.Drawing.Point(282, 426)
        Me.But_KanApp.Name = "But_KanApp"
        Me.But_KanApp.Size = New System.Drawing.Size(270, 24)
        Me.But_KanApp.TabIndex = 16
        Me.But_KanApp.Text = "項目幅 適用"
        Me.But_KanApp.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_KanApp, "入力した幅をメイン画面に適用します（０は非表示）。")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(188, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "幅"
        '
        'JCC
        '
        Me.JCC.Location = New System.Drawing.Point(4, 40)
        Me.JCC.Name = "JCC"
        Me.JCC.Size = New System.Drawing.Size(632, 616)
        Me.JCC.TabIndex = 0
        Me.JCC.Text = "ＪＣＣ"
        Me.JCC.UseVisualStyleBackColor = True
        Me.JCC.Controls.Add(Me.Label12)
        Me.JCC.Controls.Add(Me.But_QsoToJCC)
        Me.JCC.Controls.Add(Me.But_QthToJCCno)
        Me.JCC.Controls.Add(Me.But_JccToQth)
        Me.JCC.Controls.Add(Me.But_NoJCC)
        Me.JCC.Controls.Add(Me.But_JCC)
        Me.JCC.Controls.Add(Me.Label22)
        '
        'But_JCC
        '
        Me.But_JCC.BackColor = System.Drawing.SystemColors.Control
        Me.But_JCC.Location = New System.Drawing.Point(6, 156)
        Me.But_JCC.Name = "But_JCC"
        Me.But_JCC.Size = New System.Drawing.Size(560, 24)
        Me.But_JCC.TabIndex = 5
        Me.But_JCC.Text = "ＪＣＣ番号欄の漢字住所をＪＣＣ番号に変換（ＪＡのみ）"
        Me.But_JCC.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_JCC, "ＪＣＣ番号欄の漢字住所をＪＣＣ番号に変換します。")
        '
        'But_QsoToJCC
        '
        Me.But_QsoToJCC.BackColor = System.Drawing.SystemColors.Control
        Me.But_QsoToJCC.Location = New System.Drawing.Point(6, 36)
        Me.But_QsoToJCC.Name = "But_QsoToJCC"
        Me.But_QsoToJCC.Size = New System.Drawing.Size(560, 24)
        Me.But_QsoToJCC.TabIndex = 1
        Me.But_QsoToJCC.Text = "交信済データからのＪＣＣリスト更新"
        Me.But_QsoToJCC.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_QsoToJCC, "業務日誌のＪＣＣ番号欄によりＪＣＣリストを更新します。")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "ＪＣＣリスト・交信データのＪＣＣ"
        '
        'ユーティリティ
        '
        Me.ユーティリティ.Location = New System.Drawing.Point(4, 40)
        Me.ユーティリティ.Name = "ユーティリティ"
        Me.ユーティリティ.Size = New System.Drawing.Size(632, 616)
        Me.ユーティリティ.TabIndex = 0
        Me.ユーティリティ.Text = "JST⇒GMT"
        Me.ユーティリティ.UseVisualStyleBackColor = True
        Me.ユーティリティ.Controls.Add(Me.Label17)
        Me.ユーティリティ.Controls.Add(Me.Label31)
        Me.ユーティリティ.Controls.Add(Me.Text_DateStart)
        Me.ユーティリティ.Controls.Add(Me.Label8)
        Me.ユーティリティ.Controls.Add(Me.Text_DateEnd)
        Me.ユーティリティ.Controls.Add(Me.Check_JaOnly)
        Me.ユーティリティ.Controls.Add(Me.Butt_JstToUtc)
        Me.ユーティリティ.Controls.Add(Me.Label19)
        Me.ユーティリティ.Controls.Add(Me.Button12)
        Me.ユーティリティ.Controls.Add(Me.Label1)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(6, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(560, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "ＪＳＴ　⇒　ＧＭＴ　（－９時間）"
        '
        'Check_JaOnly
        '
        Me.Check_JaOnly.Location = New System.Drawing.Point(6, 66)
        Me.Check_JaOnly.Name = "Check_JaOnly"
        Me.Check_JaOnly.Size = New System.Drawing.Size(200, 24)
        Me.Check_JaOnly.TabIndex = 5
        Me.Check_JaOnly.Text = "ＪＡ局のみ"
        Me.Check_JaOnly.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(6, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 20)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "開始日"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(248, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "終了日"
        '
        'Text_DateEnd
        '
        Me.Text_DateEnd.Location = New System.Drawing.Point(334, 36)
        Me.Text_DateEnd.Name = "Text_DateEnd"
        Me.Text_DateEnd.Size = New System.Drawing.Size(150, 24)
        Me.Text_DateEnd.TabIndex = 4
        '
        'Text_DateStart
        '
        Me.Text_DateStart.Location = New System.Drawing.Point(92, 36)
        Me.Text_DateStart.Name = "Text_DateStart"
        Me.Text_DateStart.Size = New System.Drawing.Size(150, 24)
        Me.Text_DateStart.TabIndex = 2
        '
        'Butt_JstToUtc
        '
        Me.Butt_JstToUtc.BackColor = System.Drawing.SystemColors.Control
        Me.Butt_JstToUtc.Location = New System.Drawing.Point(212, 66)
        Me.Butt_JstToUtc.Name = "Butt_JstToUtc"
        Me.Butt_JstToUtc.Size = New System.Drawing.Size(270, 24)
        Me.Butt_JstToUtc.TabIndex = 6
        Me.Butt_JstToUtc.Text = "ＪＳＴ　⇒　ＧＭＴ　変換"
        Me.Butt_JstToUtc.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Butt_JstToUtc, "期間内の日時を９時間戻します。")
        '
        'WASA
        '
        Me.WASA.Location = New System.Drawing.Point(4, 40)
        Me.WASA.Name = "WASA"
        Me.WASA.Size = New System.Drawing.Size(632, 616)
        Me.WASA.TabIndex = 0
        Me.WASA.Text = "データ初期化"
        Me.WASA.UseVisualStyleBackColor = True
        Me.WASA.Controls.Add(Me.Label16)
        Me.WASA.Controls.Add(Me.But_QsoDel)
        Me.WASA.Controls.Add(Me.But_CanDel)
        Me.WASA.Controls.Add(Me.But_JccDel)
        Me.WASA.Controls.Add(Me.But_IotaDel)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 99)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(130, 20)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "申請済ＧＬ"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "ＧＬ数"
        '
        'But_IotaDel
        '
        Me.But_IotaDel.BackColor = System.Drawing.SystemColors.Control
        Me.But_IotaDel.Location = New System.Drawing.Point(282, 66)
        Me.But_IotaDel.Name = "But_IotaDel"
        Me.But_IotaDel.Size = New System.Drawing.Size(270, 24)
        Me.But_IotaDel.TabIndex = 4
        Me.But_IotaDel.Text = "ＩＯＴＡデータ初期化"
        Me.But_IotaDel.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_IotaDel, "ＩＯＴＡデータのコールサインを初期化します。")
        '
        'But_JccDel
        '
        Me.But_JccDel.BackColor = System.Drawing.SystemColors.Control
        Me.But_JccDel.Location = New System.Drawing.Point(6, 66)
        Me.But_JccDel.Name = "But_JccDel"
        Me.But_JccDel.Size = New System.Drawing.Size(270, 24)
        Me.But_JccDel.TabIndex = 3
        Me.But_JccDel.Text = "ＪＣＣデータ初期化"
        Me.But_JccDel.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_JccDel, "ＪＣＣデータのＴ・Ｒ、コールサインを初期化します。")
        '
        'But_CanDel
        '
        Me.But_CanDel.BackColor = System.Drawing.SystemColors.Control
        Me.But_CanDel.Location = New System.Drawing.Point(282, 36)
        Me.But_CanDel.Name = "But_CanDel"
        Me.But_CanDel.Size = New System.Drawing.Size(270, 24)
        Me.But_CanDel.TabIndex = 2
        Me.But_CanDel.Text = "ＤＸＣＣリスト初期化"
        Me.But_CanDel.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_CanDel, "ＤＸＣＣリストのＴ・Ｒ、コールサインを初期化します。")
        '
        'But_QsoDel
        '
        Me.But_QsoDel.BackColor = System.Drawing.SystemColors.Control
        Me.But_QsoDel.Location = New System.Drawing.Point(6, 36)
        Me.But_QsoDel.Name = "But_QsoDel"
        Me.But_QsoDel.Size = New System.Drawing.Size(270, 24)
        Me.But_QsoDel.TabIndex = 1
        Me.But_QsoDel.Text = "ＱＳＯデータ初期化"
        Me.But_QsoDel.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_QsoDel, "業務日誌（ＱＳＯデータ）を全て削除します。")
        '
        'OUTPUT
        '
        Me.OUTPUT.Location = New System.Drawing.Point(4, 40)
        Me.OUTPUT.Name = "OUTPUT"
        Me.OUTPUT.Size = New System.Drawing.Size(632, 616)
        Me.OUTPUT.TabIndex = 0
        Me.OUTPUT.Text = "エクスポート"
        Me.OUTPUT.UseVisualStyleBackColor = True
        Me.OUTPUT.Controls.Add(Me.Label15)
        Me.OUTPUT.Controls.Add(Me.Text_Start)
        Me.OUTPUT.Controls.Add(Me.Label18)
        Me.OUTPUT.Controls.Add(Me.Text_END)
        Me.OUTPUT.Controls.Add(Me.Label11)
        Me.OUTPUT.Controls.Add(Me.TextBox2)
        Me.OUTPUT.Controls.Add(Me.But_With)
        Me.OUTPUT.Controls.Add(Me.But_QslDx)
        Me.OUTPUT.Controls.Add(Me.Butt_Ped)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "開始日"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(92, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 24)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "JALVOLIN_OUT"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(248, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "終了日"
        '
        'Text_END
        '
        Me.Text_END.Location = New System.Drawing.Point(334, 6)
        Me.Text_END.Name = "Text_END"
        Me.Text_END.Size = New System.Drawing.Size(150, 24)
        Me.Text_END.TabIndex = 3
        '
        'Text_Start
        '
        Me.Text_Start.Location = New System.Drawing.Point(92, 6)
        Me.Text_Start.Name = "Text_Start"
        Me.Text_Start.Size = New System.Drawing.Size(150, 24)
        Me.Text_Start.TabIndex = 1
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Location = New System.Drawing.Point(6, 126)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(270, 24)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "有効コムポート表示"
        Me.Button12.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Button12, "登録されている有効ポートを表示します。")
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 99)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(560, 20)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "有効コムポートチェック"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(282, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 20)
        Me.Label1.TabIndex = 9
        '
        'But_Call
        '
        Me.But_Call.BackColor = System.Drawing.SystemColors.Control
        Me.But_Call.Location = New System.Drawing.Point(6, 6)
        Me.But_Call.Name = "But_Call"
        Me.But_Call.Size = New System.Drawing.Size(130, 24)
        Me.But_Call.TabIndex = 0
        Me.But_Call.Text = "コールサイン"
        Me.But_Call.UseVisualStyleBackColor = True
        '
        'But_Date
        '
        Me.But_Date.BackColor = System.Drawing.SystemColors.Control
        Me.But_Date.Location = New System.Drawing.Point(142, 6)
        Me.But_Date.Name = "But_Date"
        Me.But_Date.Size = New System.Drawing.Size(130, 24)
        Me.But_Date.TabIndex = 1
        Me.But_Date.Text = "日付"
        Me.But_Date.UseVisualStyleBackColor = True
        '
        'But_Mode
        '
        Me.But_Mode.BackColor = System.Drawing.SystemColors.Control
        Me.But_Mode.Location = New System.Drawing.Point(278, 6)
        Me.But_Mode.Name = "But_Mode"
        Me.But_Mode.Size = New System.Drawing.Size(130, 24)
        Me.But_Mode.TabIndex = 2
        Me.But_Mode.Text = "モード"
        Me.But_Mode.UseVisualStyleBackColor = True
        '
        'ButFrq
        '
        Me.ButFrq.BackColor = System.Drawing.SystemColors.Control
        Me.ButFrq.Location = New System.Drawing.Point(6, 36)
        Me.ButFrq.Name = "ButFrq"
        Me.ButFrq.Size = New System.Drawing.Size(130, 24)
        Me.ButFrq.TabIndex = 4
        Me.ButFrq.Text = "周波数"
        Me.ButFrq.UseVisualStyleBackColor = True
        '
        'But_Rst
        '
        Me.But_Rst.BackColor = System.Drawing.SystemColors.Control
        Me.But_Rst.Location = New System.Drawing.Point(278, 36)
        Me.But_Rst.Name = "But_Rst"
        Me.But_Rst.Size = New System.Drawing.Size(130, 24)
        Me.But_Rst.TabIndex = 6
        Me.But_Rst.Text = "ＲＳＴ"
        Me.But_Rst.UseVisualStyleBackColor = True
        '
        'But_Pre
        '
        Me.But_Pre.BackColor = System.Drawing.SystemColors.Control
        Me.But_Pre.Location = New System.Drawing.Point(6, 66)
        Me.But_Pre.Name = "But_Pre"
        Me.But_Pre.Size = New System.Drawing.Size(130, 24)
        Me.But_Pre.TabIndex = 8
        Me.But_Pre.Text = "プリフィックス"
        Me.But_Pre.UseVisualStyleBackColor = True
        '
        'But_DxccNo
        '
        Me.But_DxccNo.BackColor = System.Drawing.SystemColors.Control
        Me.But_DxccNo.Location = New System.Drawing.Point(142, 66)
        Me.But_DxccNo.Name = "But_DxccNo"
        Me.But_DxccNo.Size = New System.Drawing.Size(130, 24)
        Me.But_DxccNo.TabIndex = 9
        Me.But_DxccNo.Text = "ＤＸＣＣ番号"
        Me.But_DxccNo.UseVisualStyleBackColor = True
        '
        'But_QslR
        '
        Me.But_QslR.BackColor = System.Drawing.SystemColors.Control
        Me.But_QslR.Location = New System.Drawing.Point(6, 96)
        Me.But_QslR.Name = "But_QslR"
        Me.But_QslR.Size = New System.Drawing.Size(130, 24)
        Me.But_QslR.TabIndex = 12
        Me.But_QslR.Text = "ＱＳＬ受領"
        Me.But_QslR.UseVisualStyleBackColor = True
        '
        'But_LotwR
        '
        Me.But_LotwR.BackColor = System.Drawing.SystemColors.Control
        Me.But_LotwR.Location = New System.Drawing.Point(6, 126)
        Me.But_LotwR.Name = "But_LotwR"
        Me.But_LotwR.Size = New System.Drawing.Size(130, 24)
        Me.But_LotwR.TabIndex = 17
        Me.But_LotwR.Text = "ＬｏＴＷ受領"
        Me.But_LotwR.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(560, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "※　実施前にデータベースをバックアップしてください。"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 249)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(560, 20)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "チェック結果の行をクリックするとメイン画面に抽出します。"
        '
        'But_JccToQth
        '
        Me.But_JccToQth.BackColor = System.Drawing.SystemColors.Control
        Me.But_JccToQth.Location = New System.Drawing.Point(6, 96)
        Me.But_JccToQth.Name = "But_JccToQth"
        Me.But_JccToQth.Size = New System.Drawing.Size(560, 24)
        Me.But_JccToQth.TabIndex = 3
        Me.But_JccToQth.Text = "交信データのＪＣＣから市町村名取得"
        Me.But_JccToQth.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_JccToQth, "ＪＣＣ番号から住所（市町村名）を取得します。")
        '
        'But_NoJCC
        '
        Me.But_NoJCC.BackColor = System.Drawing.SystemColors.Control
        Me.But_NoJCC.Location = New System.Drawing.Point(6, 126)
        Me.But_NoJCC.Name = "But_NoJCC"
        Me.But_NoJCC.Size = New System.Drawing.Size(560, 24)
        Me.But_NoJCC.TabIndex = 4
        Me.But_NoJCC.Text = "ＪＣＣ番号欄の数字と英数字以外を削除"
        Me.But_NoJCC.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_NoJCC, "数字と英数字以外が記入されていれば削除します。")
        '
        'But_QthToJCCno
        '
        Me.But_QthToJCCno.BackColor = System.Drawing.SystemColors.Control
        Me.But_QthToJCCno.Location = New System.Drawing.Point(6, 66)
        Me.But_QthToJCCno.Name = "But_QthToJCCno"
        Me.But_QthToJCCno.Size = New System.Drawing.Size(560, 24)
        Me.But_QthToJCCno.TabIndex = 2
        Me.But_QthToJCCno.Text = "交信データの住所からＪＣＣ番号取得"
        Me.But_QthToJCCno.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_QthToJCCno, "住所欄の市、郡によりＪＣＣ番号を登録します。")
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(6, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(560, 20)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "※　市、郡のみの登録を行い区町村は認識しません。"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(254, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "列"
        '
        'Text_F29
        '
        Me.Text_F29.Location = New System.Drawing.Point(328, 376)
        Me.Text_F29.Name = "Text_F29"
        Me.Text_F29.Size = New System.Drawing.Size(130, 20)
        Me.Text_F29.TabIndex = 122
        Me.Text_F29.ReadOnly = True
        '
        'Text_F23
        '
        Me.Text_F23.Location = New System.Drawing.Point(328, 354)
        Me.Text_F23.Name = "Text_F23"
        Me.Text_F23.Size = New System.Drawing.Size(130, 20)
        Me.Text_F23.TabIndex = 121
        Me.Text_F23.ReadOnly = True
        '
        'Text_F22
        '
        Me.Text_F22.Location = New System.Drawing.Point(328, 332)
        Me.Text_F22.Name = "Text_F22"
        Me.Text_F22.Size = New System.Drawing.Size(130, 20)
        Me.Text_F22.TabIndex = 120
        Me.Text_F22.ReadOnly = True
        '
        'Text_F21
        '
        Me.Text_F21.Location = New System.Drawing.Point(328, 310)
        Me.Text_F21.Name = "Text_F21"
        Me.Text_F21.Size = New System.Drawing.Size(130, 20)
        Me.Text_F21.TabIndex = 119
        Me.Text_F21.ReadOnly = True
        '
        'Text_F20
        '
        Me.Text_F20.Location = New System.Drawing.Point(328, 288)
        Me.Text_F20.Name = "Text_F20"
        Me.Text_F20.Size = New System.Drawing.Size(130, 20)
        Me.Text_F20.TabIndex = 118
        Me.Text_F20.ReadOnly = True
        '
        'Text_F18
        '
        Me.Text_F18.Location = New System.Drawing.Point(328, 266)
        Me.Text_F18.Name = "Text_F18"
        Me.Text_F18.Size = New System.Drawing.Size(130, 20)
        Me.Text_F18.TabIndex = 117
        Me.Text_F18.ReadOnly = True
        '
        'Text_F17
        '
        Me.Text_F17.Location = New System.Drawing.Point(328, 244)
        Me.Text_F17.Name = "Text_F17"
        Me.Text_F17.Size = New System.Drawing.Size(130, 20)
        Me.Text_F17.TabIndex = 116
        Me.Text_F17.ReadOnly = True
        '
        'Text_F16
        '
        Me.Text_F16.Location = New System.Drawing.Point(328, 222)
        Me.Text_F16.Name = "Text_F16"
        Me.Text_F16.Size = New System.Drawing.Size(130, 20)
        Me.Text_F16.TabIndex = 115
        Me.Text_F16.ReadOnly = True
        '
        'Text_F15
        '
        Me.Text_F15.Location = New System.Drawing.Point(328, 200)
        Me.Text_F15.Name = "Text_F15"
        Me.Text_F15.Size = New System.Drawing.Size(130, 20)
        Me.Text_F15.TabIndex = 114
        Me.Text_F15.ReadOnly = True
        '
        'Text_F14
        '
        Me.Text_F14.Location = New System.Drawing.Point(328, 178)
        Me.Text_F14.Name = "Text_F14"
        Me.Text_F14.Size = New System.Drawing.Size(130, 20)
        Me.Text_F14.TabIndex = 113
        Me.Text_F14.ReadOnly = True
        '
        'Text_F13
        '
        Me.Text_F13.Location = New System.Drawing.Point(328, 156)
        Me.Text_F13.Name = "Text_F13"
        Me.Text_F13.Size = New System.Drawing.Size(130, 20)
        Me.Text_F13.TabIndex = 112
        Me.Text_F13.ReadOnly = True
        '
        'Text_F12
        '
        Me.Text_F12.Location = New System.Drawing.Point(52, 398)
        Me.Text_F12.Name = "Text_F12"
        Me.Text_F12.Size = New System.Drawing.Size(130, 20)
        Me.Text_F12.TabIndex = 111
        Me.Text_F12.ReadOnly = True
        '
        'Text_F11
        '
        Me.Text_F11.Location = New System.Drawing.Point(52, 376)
        Me.Text_F11.Name = "Text_F11"
        Me.Text_F11.Size = New System.Drawing.Size(130, 20)
        Me.Text_F11.TabIndex = 110
        Me.Text_F11.ReadOnly = True
        '
        'Text_F10
        '
        Me.Text_F10.Location = New System.Drawing.Point(52, 354)
        Me.Text_F10.Name = "Text_F10"
        Me.Text_F10.Size = New System.Drawing.Size(130, 20)
        Me.Text_F10.TabIndex = 109
        Me.Text_F10.ReadOnly = True
        '
        'Text_F9
        '
        Me.Text_F9.Location = New System.Drawing.Point(52, 332)
        Me.Text_F9.Name = "Text_F9"
        Me.Text_F9.Size = New System.Drawing.Size(130, 20)
        Me.Text_F9.TabIndex = 108
        Me.Text_F9.ReadOnly = True
        '
        'Text_F8
        '
        Me.Text_F8.Location = New System.Drawing.Point(52, 310)
        Me.Text_F8.Name = "Text_F8"
        Me.Text_F8.Size = New System.Drawing.Size(130, 20)
        Me.Text_F8.TabIndex = 107
        Me.Text_F8.ReadOnly = True
        '
        'Text_F7
        '
        Me.Text_F7.Location = New System.Drawing.Point(52, 288)
        Me.Text_F7.Name = "Text_F7"
        Me.Text_F7.Size = New System.Drawing.Size(130, 20)
        Me.Text_F7.TabIndex = 106
        Me.Text_F7.ReadOnly = True
        '
        'Text_F6
        '
        Me.Text_F6.Location = New System.Drawing.Point(52, 266)
        Me.Text_F6.Name = "Text_F6"
        Me.Text_F6.Size = New System.Drawing.Size(130, 20)
        Me.Text_F6.TabIndex = 105
        Me.Text_F6.ReadOnly = True
        '
        'Text_F5
        '
        Me.Text_F5.Location = New System.Drawing.Point(52, 244)
        Me.Text_F5.Name = "Text_F5"
        Me.Text_F5.Size = New System.Drawing.Size(130, 20)
        Me.Text_F5.TabIndex = 104
        Me.Text_F5.ReadOnly = True
        '
        'Text_F4
        '
        Me.Text_F4.Location = New System.Drawing.Point(52, 222)
        Me.Text_F4.Name = "Text_F4"
        Me.Text_F4.Size = New System.Drawing.Size(130, 20)
        Me.Text_F4.TabIndex = 103
        Me.Text_F4.ReadOnly = True
        '
        'Text_F3
        '
        Me.Text_F3.Location = New System.Drawing.Point(52, 200)
        Me.Text_F3.Name = "Text_F3"
        Me.Text_F3.Size = New System.Drawing.Size(130, 20)
        Me.Text_F3.TabIndex = 102
        Me.Text_F3.ReadOnly = True
        '
        'Text_F2
        '
        Me.Text_F2.Location = New System.Drawing.Point(52, 178)
        Me.Text_F2.Name = "Text_F2"
        Me.Text_F2.Size = New System.Drawing.Size(130, 20)
        Me.Text_F2.TabIndex = 101
        Me.Text_F2.ReadOnly = True
        '
        'Text_F1
        '
        Me.Text_F1.Location = New System.Drawing.Point(52, 156)
        Me.Text_F1.Name = "Text_F1"
        Me.Text_F1.Size = New System.Drawing.Size(130, 20)
        Me.Text_F1.TabIndex = 100
        Me.Text_F1.ReadOnly = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(560, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "WSJT-X のログ（wsjtx_log.adi）を取り込みます。"
        '
        'WSJTXLOG
        '
        Me.WSJTXLOG.Location = New System.Drawing.Point(4, 40)
        Me.WSJTXLOG.Name = "WSJTXLOG"
        Me.WSJTXLOG.Size = New System.Drawing.Size(632, 616)
        Me.WSJTXLOG.TabIndex = 0
        Me.WSJTXLOG.Text = "WSJT-X"
        Me.WSJTXLOG.UseVisualStyleBackColor = True
        Me.WSJTXLOG.Controls.Add(Me.Label23)
        Me.WSJTXLOG.Controls.Add(Me.Label25)
        Me.WSJTXLOG.Controls.Add(Me.Text_PAT)
        Me.WSJTXLOG.Controls.Add(Me.But_PAT)
        Me.WSJTXLOG.Controls.Add(Me.But_Inport)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 39)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "ログファイル"
        '
        'But_Inport
        '
        Me.But_Inport.BackColor = System.Drawing.SystemColors.Control
        Me.But_Inport.Location = New System.Drawing.Point(6, 66)
        Me.But_Inport.Name = "But_Inport"
        Me.But_Inport.Size = New System.Drawing.Size(270, 24)
        Me.But_Inport.TabIndex = 4
        Me.But_Inport.Text = "④　取り込み"
        Me.But_Inport.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Inport, "メッセージ欄のＡＤＩＦ行をログへ取り込みます。")
        '
        'But_RSThosei
        '
        Me.But_RSThosei.BackColor = System.Drawing.SystemColors.Control
        Me.But_RSThosei.Location = New System.Drawing.Point(414, 36)
        Me.But_RSThosei.Name = "But_RSThosei"
        Me.But_RSThosei.Size = New System.Drawing.Size(130, 24)
        Me.But_RSThosei.TabIndex = 7
        Me.But_RSThosei.Text = "ＲＳＴ自動補正"
        Me.But_RSThosei.UseVisualStyleBackColor = True
        '
        'But_Call_Del
        '
        Me.But_Call_Del.BackColor = System.Drawing.SystemColors.Control
        Me.But_Call_Del.Location = New System.Drawing.Point(414, 156)
        Me.But_Call_Del.Name = "But_Call_Del"
        Me.But_Call_Del.Size = New System.Drawing.Size(130, 24)
        Me.But_Call_Del.TabIndex = 25
        Me.But_Call_Del.Text = "不正コール削除"
        Me.But_Call_Del.UseVisualStyleBackColor = True
        '
        'Check_Sentaku
        '
        Me.Check_Sentaku.Location = New System.Drawing.Point(6, 186)
        Me.Check_Sentaku.Name = "Check_Sentaku"
        Me.Check_Sentaku.Size = New System.Drawing.Size(270, 24)
        Me.Check_Sentaku.TabIndex = 26
        Me.Check_Sentaku.Text = "選択中の１件のみ削除"
        Me.Check_Sentaku.UseVisualStyleBackColor = True
        '
        'But_FRQhosei
        '
        Me.But_FRQhosei.BackColor = System.Drawing.SystemColors.Control
        Me.But_FRQhosei.Location = New System.Drawing.Point(142, 36)
        Me.But_FRQhosei.Name = "But_FRQhosei"
        Me.But_FRQhosei.Size = New System.Drawing.Size(130, 24)
        Me.But_FRQhosei.TabIndex = 5
        Me.But_FRQhosei.Text = "周波数自動補正"
        Me.But_FRQhosei.UseVisualStyleBackColor = True
        '
        'But_QslrHosei
        '
        Me.But_QslrHosei.BackColor = System.Drawing.SystemColors.Control
        Me.But_QslrHosei.Location = New System.Drawing.Point(284, 96)
        Me.But_QslrHosei.Name = "But_QslrHosei"
        Me.But_QslrHosei.Size = New System.Drawing.Size(130, 24)
        Me.But_QslrHosei.TabIndex = 15
        Me.But_QslrHosei.Text = "ＱＳＬ受領補正"
        Me.But_QslrHosei.UseVisualStyleBackColor = True
        '
        'Text_Henkanmae
        '
        Me.Text_Henkanmae.Location = New System.Drawing.Point(142, 96)
        Me.Text_Henkanmae.Name = "Text_Henkanmae"
        Me.Text_Henkanmae.Size = New System.Drawing.Size(60, 24)
        Me.Text_Henkanmae.TabIndex = 13
        Me.Text_Henkanmae.Text = "ALL"
        '
        'Check_QslrHenkanGo
        '
        Me.Check_QslrHenkanGo.Location = New System.Drawing.Point(208, 96)
        Me.Check_QslrHenkanGo.Name = "Check_QslrHenkanGo"
        Me.Check_QslrHenkanGo.Size = New System.Drawing.Size(70, 24)
        Me.Check_QslrHenkanGo.TabIndex = 14
        Me.Check_QslrHenkanGo.Text = "R"
        Me.Check_QslrHenkanGo.UseVisualStyleBackColor = True
        '
        'Check_LotwrHenkanGo
        '
        Me.Check_LotwrHenkanGo.Location = New System.Drawing.Point(208, 126)
        Me.Check_LotwrHenkanGo.Name = "Check_LotwrHenkanGo"
        Me.Check_LotwrHenkanGo.Size = New System.Drawing.Size(70, 24)
        Me.Check_LotwrHenkanGo.TabIndex = 19
        Me.Check_LotwrHenkanGo.Text = "R"
        Me.Check_LotwrHenkanGo.UseVisualStyleBackColor = True
        '
        'Text_HenkanmaeLotwr
        '
        Me.Text_HenkanmaeLotwr.Location = New System.Drawing.Point(142, 126)
        Me.Text_HenkanmaeLotwr.Name = "Text_HenkanmaeLotwr"
        Me.Text_HenkanmaeLotwr.Size = New System.Drawing.Size(60, 24)
        Me.Text_HenkanmaeLotwr.TabIndex = 18
        Me.Text_HenkanmaeLotwr.Text = "ALL"
        '
        'But_LotwrHosei
        '
        Me.But_LotwrHosei.BackColor = System.Drawing.SystemColors.Control
        Me.But_LotwrHosei.Location = New System.Drawing.Point(284, 126)
        Me.But_LotwrHosei.Name = "But_LotwrHosei"
        Me.But_LotwrHosei.Size = New System.Drawing.Size(130, 24)
        Me.But_LotwrHosei.TabIndex = 20
        Me.But_LotwrHosei.Text = "ＬｏＴＷ補正"
        Me.But_LotwrHosei.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(420, 99)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "修正前(ALL)"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(420, 129)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "修正前(ALL)"
        '
        'Text_OpMsg
        '
        Me.Text_OpMsg.Location = New System.Drawing.Point(6, 276)
        Me.Text_OpMsg.Name = "Text_OpMsg"
        Me.Text_OpMsg.Size = New System.Drawing.Size(580, 90)
        Me.Text_OpMsg.TabIndex = 99
        Me.Text_OpMsg.Multiline = True
        Me.Text_OpMsg.ReadOnly = True
        '
        'But_Index
        '
        Me.But_Index.BackColor = System.Drawing.SystemColors.Control
        Me.But_Index.Location = New System.Drawing.Point(414, 6)
        Me.But_Index.Name = "But_Index"
        Me.But_Index.Size = New System.Drawing.Size(130, 24)
        Me.But_Index.TabIndex = 3
        Me.But_Index.Text = "インデックス"
        Me.But_Index.UseVisualStyleBackColor = True
        '
        'But_DateSPdel
        '
        Me.But_DateSPdel.BackColor = System.Drawing.SystemColors.Control
        Me.But_DateSPdel.Location = New System.Drawing.Point(278, 156)
        Me.But_DateSPdel.Name = "But_DateSPdel"
        Me.But_DateSPdel.Size = New System.Drawing.Size(130, 24)
        Me.But_DateSPdel.TabIndex = 24
        Me.But_DateSPdel.Text = "日付の空白削除"
        Me.But_DateSPdel.UseVisualStyleBackColor = True
        '
        'But_FT8gamenNyouji
        '
        Me.But_FT8gamenNyouji.BackColor = System.Drawing.SystemColors.Control
        Me.But_FT8gamenNyouji.Location = New System.Drawing.Point(6, 156)
        Me.But_FT8gamenNyouji.Name = "But_FT8gamenNyouji"
        Me.But_FT8gamenNyouji.Size = New System.Drawing.Size(270, 24)
        Me.But_FT8gamenNyouji.TabIndex = 9
        Me.But_FT8gamenNyouji.Text = "ＦＴ８画面の位置初期化"
        Me.But_FT8gamenNyouji.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_FT8gamenNyouji, "ＦＴ８画面の位置をメイン画面の左上（0,0）に戻します。")
        '
        'But_Beem_Input
        '
        Me.But_Beem_Input.BackColor = System.Drawing.SystemColors.Control
        Me.But_Beem_Input.Location = New System.Drawing.Point(6, 126)
        Me.But_Beem_Input.Name = "But_Beem_Input"
        Me.But_Beem_Input.Size = New System.Drawing.Size(560, 24)
        Me.But_Beem_Input.TabIndex = 4
        Me.But_Beem_Input.Text = "ビーム方向・距離の計算（自局ＧＬから）"
        Me.But_Beem_Input.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Beem_Input, "自局のＧＬ（環境設定 JCCetc の [GL:]）から各カントリーの距離、ビーム方向を計算します。")
        '
        'Text_80m
        '
        Me.Text_80m.Location = New System.Drawing.Point(198, 156)
        Me.Text_80m.Name = "Text_80m"
        Me.Text_80m.Size = New System.Drawing.Size(80, 24)
        Me.Text_80m.TabIndex = 8
        Me.Text_80m.Text = "3.5"
        '
        'Text_160m
        '
        Me.Text_160m.Location = New System.Drawing.Point(112, 156)
        Me.Text_160m.Name = "Text_160m"
        Me.Text_160m.Size = New System.Drawing.Size(80, 24)
        Me.Text_160m.TabIndex = 7
        Me.Text_160m.Text = "1.9"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(270, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "ＪＡＲＬ関連アワード"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(282, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(270, 20)
        Me.Label27.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(6, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(590, 520)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(582, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "読売"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.Add(Me.Chec_AllDX)
        Me.TabPage1.Controls.Add(Me.Check_YomiTextList)
        Me.TabPage1.Controls.Add(Me.But_YomiuriHLP)
        Me.TabPage1.Controls.Add(Me.But_Yomiuri)
        Me.TabPage1.Controls.Add(Me.But_ZoneSort)
        Me.TabPage1.Controls.Add(Me.But_YomiDXcc)
        Me.TabPage1.Controls.Add(Me.But_YomiuriMark)
        Me.TabPage1.Controls.Add(Me.But_YomiuriDEL)
        Me.TabPage1.Controls.Add(Me.But_YomiuriAwardKiteisyo)
        Me.TabPage1.Controls.Add(Me.But_KITEI2)
        Me.TabPage1.Controls.Add(Me.List_YomiuriSort)
        Me.TabPage1.Controls.Add(Me.Text_Yomiuri)
        '
        'Chec_AllDX
        '
        Me.Chec_AllDX.Location = New System.Drawing.Point(6, 6)
        Me.Chec_AllDX.Name = "Chec_AllDX"
        Me.Chec_AllDX.Size = New System.Drawing.Size(180, 24)
        Me.Chec_AllDX.TabIndex = 0
        Me.Chec_AllDX.Text = "未受領も含む"
        Me.Chec_AllDX.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Chec_AllDX, "チェックすると未受領（Ｔ）の交信も含めます。")
        '
        'But_YomiuriHLP
        '
        Me.But_YomiuriHLP.BackColor = System.Drawing.SystemColors.Control
        Me.But_YomiuriHLP.Location = New System.Drawing.Point(378, 6)
        Me.But_YomiuriHLP.Name = "But_YomiuriHLP"
        Me.But_YomiuriHLP.Size = New System.Drawing.Size(180, 24)
        Me.But_YomiuriHLP.TabIndex = 2
        Me.But_YomiuriHLP.Text = "説明"
        Me.But_YomiuriHLP.UseVisualStyleBackColor = True
        '
        'Check_YomiTextList
        '
        Me.Check_YomiTextList.Location = New System.Drawing.Point(192, 6)
        Me.Check_YomiTextList.Name = "Check_YomiTextList"
        Me.Check_YomiTextList.Size = New System.Drawing.Size(180, 24)
        Me.Check_YomiTextList.TabIndex = 1
        Me.Check_YomiTextList.Text = "テキストで表示"
        Me.Check_YomiTextList.UseVisualStyleBackColor = True
        '
        'But_ZoneSort
        '
        Me.But_ZoneSort.BackColor = System.Drawing.SystemColors.Control
        Me.But_ZoneSort.Location = New System.Drawing.Point(192, 36)
        Me.But_ZoneSort.Name = "But_ZoneSort"
        Me.But_ZoneSort.Size = New System.Drawing.Size(180, 24)
        Me.But_ZoneSort.TabIndex = 4
        Me.But_ZoneSort.Text = "ゾーン順"
        Me.But_ZoneSort.UseVisualStyleBackColor = True
        '
        'But_YomiDXcc
        '
        Me.But_YomiDXcc.BackColor = System.Drawing.SystemColors.Control
        Me.But_YomiDXcc.Location = New System.Drawing.Point(378, 36)
        Me.But_YomiDXcc.Name = "But_YomiDXcc"
        Me.But_YomiDXcc.Size = New System.Drawing.Size(180, 24)
        Me.But_YomiDXcc.TabIndex = 5
        Me.But_YomiDXcc.Text = "ＤＸＣＣ番号順"
        Me.But_YomiDXcc.UseVisualStyleBackColor = True
        '
        'Text_Yomiuri
        '
        Me.Text_Yomiuri.Location = New System.Drawing.Point(6, 126)
        Me.Text_Yomiuri.Name = "Text_Yomiuri"
        Me.Text_Yomiuri.Size = New System.Drawing.Size(570, 300)
        Me.Text_Yomiuri.TabIndex = 51
        Me.Text_Yomiuri.Multiline = True
        Me.Text_Yomiuri.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text_Yomiuri.Visible = False
        '
        'But_KITEI2
        '
        Me.But_KITEI2.BackColor = System.Drawing.SystemColors.Control
        Me.But_KITEI2.Location = New System.Drawing.Point(6, 96)
        Me.But_KITEI2.Name = "But_KITEI2"
        Me.But_KITEI2.Size = New System.Drawing.Size(180, 24)
        Me.But_KITEI2.TabIndex = 9
        Me.But_KITEI2.Text = "規定書２"
        Me.But_KITEI2.UseVisualStyleBackColor = True
        '
        'But_YomiuriMark
        '
        Me.But_YomiuriMark.BackColor = System.Drawing.SystemColors.Control
        Me.But_YomiuriMark.Location = New System.Drawing.Point(6, 66)
        Me.But_YomiuriMark.Name = "But_YomiuriMark"
        Me.But_YomiuriMark.Size = New System.Drawing.Size(180, 24)
        Me.But_YomiuriMark.TabIndex = 6
        Me.But_YomiuriMark.Text = "申請済マーク"
        Me.But_YomiuriMark.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_YomiuriMark, "選択した交信に申請済の印を付けます。")
        '
        'But_YomiuriDEL
        '
        Me.But_YomiuriDEL.BackColor = System.Drawing.SystemColors.Control
        Me.But_YomiuriDEL.Location = New System.Drawing.Point(192, 66)
        Me.But_YomiuriDEL.Name = "But_YomiuriDEL"
        Me.But_YomiuriDEL.Size = New System.Drawing.Size(180, 24)
        Me.But_YomiuriDEL.TabIndex = 7
        Me.But_YomiuriDEL.Text = "申請済マーク消去"
        Me.But_YomiuriDEL.UseVisualStyleBackColor = True
        '
        'But_Yomiuri
        '
        Me.But_Yomiuri.BackColor = System.Drawing.SystemColors.Control
        Me.But_Yomiuri.Location = New System.Drawing.Point(6, 36)
        Me.But_Yomiuri.Name = "But_Yomiuri"
        Me.But_Yomiuri.Size = New System.Drawing.Size(180, 24)
        Me.But_Yomiuri.TabIndex = 3
        Me.But_Yomiuri.Text = "プリフィックス順"
        Me.But_Yomiuri.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_Yomiuri, "交信済エンティティをプリフィックス順に一覧します。")
        '
        'But_YomiuriAwardKiteisyo
        '
        Me.But_YomiuriAwardKiteisyo.BackColor = System.Drawing.SystemColors.Control
        Me.But_YomiuriAwardKiteisyo.Location = New System.Drawing.Point(378, 66)
        Me.But_YomiuriAwardKiteisyo.Name = "But_YomiuriAwardKiteisyo"
        Me.But_YomiuriAwardKiteisyo.Size = New System.Drawing.Size(180, 24)
        Me.But_YomiuriAwardKiteisyo.TabIndex = 8
        Me.But_YomiuriAwardKiteisyo.Text = "規定書"
        Me.But_YomiuriAwardKiteisyo.UseVisualStyleBackColor = True
        '
        'List_YomiuriSort
        '
        Me.List_YomiuriSort.Location = New System.Drawing.Point(6, 126)
        Me.List_YomiuriSort.Name = "List_YomiuriSort"
        Me.List_YomiuriSort.Size = New System.Drawing.Size(570, 300)
        Me.List_YomiuriSort.TabIndex = 50
        Me.List_YomiuriSort.Font = New System.Drawing.Font("MS Gothic", 9.0!)
        Me.List_YomiuriSort.HorizontalScrollbar = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(582, 494)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "申請書"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Text_D1)
        Me.TabPage2.Controls.Add(Me.Text_D2)
        Me.TabPage2.Controls.Add(Me.Text_D3)
        Me.TabPage2.Controls.Add(Me.Text_D4)
        Me.TabPage2.Controls.Add(Me.Text_D5)
        Me.TabPage2.Controls.Add(Me.Text_D6)
        Me.TabPage2.Controls.Add(Me.Text_D7)
        Me.TabPage2.Controls.Add(Me.Text_D8)
        Me.TabPage2.Controls.Add(Me.Text_D9)
        Me.TabPage2.Controls.Add(Me.Text_D10)
        Me.TabPage2.Controls.Add(Me.Text_D11)
        Me.TabPage2.Controls.Add(Me.Text_D12)
        Me.TabPage2.Controls.Add(Me.Text_D13)
        Me.TabPage2.Controls.Add(Me.Text_D14)
        Me.TabPage2.Controls.Add(Me.Text_D15)
        Me.TabPage2.Controls.Add(Me.Text_D16)
        Me.TabPage2.Controls.Add(Me.Text_D17)
        Me.TabPage2.Controls.Add(Me.Text_D18)
        Me.TabPage2.Controls.Add(Me.But_ReadSummary)
        Me.TabPage2.Controls.Add(Me.But_Kinyurei)
        Me.TabPage2.Controls.Add(Me.But_Make)
        Me.TabPage2.Controls.Add(Me.But_seatMake)
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(582, 494)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "ＡＪＤ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(582, 494)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "ＷＡＪＡ"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(582, 494)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "ＪＣＣ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(582, 494)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "ＷＡＣ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(632, 616)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "不正データチェック"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.TabPage7.Controls.Add(Me.But_Call)
        Me.TabPage7.Controls.Add(Me.But_Date)
        Me.TabPage7.Controls.Add(Me.But_Mode)
        Me.TabPage7.Controls.Add(Me.But_Index)
        Me.TabPage7.Controls.Add(Me.ButFrq)
        Me.TabPage7.Controls.Add(Me.But_FRQhosei)
        Me.TabPage7.Controls.Add(Me.But_Rst)
        Me.TabPage7.Controls.Add(Me.But_RSThosei)
        Me.TabPage7.Controls.Add(Me.But_Pre)
        Me.TabPage7.Controls.Add(Me.But_DxccNo)
        Me.TabPage7.Controls.Add(Me.But_Null_Chk)
        Me.TabPage7.Controls.Add(Me.But_Henkan)
        Me.TabPage7.Controls.Add(Me.But_QslR)
        Me.TabPage7.Controls.Add(Me.Text_Henkanmae)
        Me.TabPage7.Controls.Add(Me.Check_QslrHenkanGo)
        Me.TabPage7.Controls.Add(Me.But_QslrHosei)
        Me.TabPage7.Controls.Add(Me.Label20)
        Me.TabPage7.Controls.Add(Me.But_LotwR)
        Me.TabPage7.Controls.Add(Me.Text_HenkanmaeLotwr)
        Me.TabPage7.Controls.Add(Me.Check_LotwrHenkanGo)
        Me.TabPage7.Controls.Add(Me.But_LotwrHosei)
        Me.TabPage7.Controls.Add(Me.Label26)
        Me.TabPage7.Controls.Add(Me.But_GL)
        Me.TabPage7.Controls.Add(Me.Check_AutoDEL)
        Me.TabPage7.Controls.Add(Me.But_DateSPdel)
        Me.TabPage7.Controls.Add(Me.But_Call_Del)
        Me.TabPage7.Controls.Add(Me.Check_Sentaku)
        Me.TabPage7.Controls.Add(Me.But_Dupe_Delete)
        Me.TabPage7.Controls.Add(Me.Dupe_Delete_2)
        Me.TabPage7.Controls.Add(Me.But_Del_Copy)
        Me.TabPage7.Controls.Add(Me.But_LogHoseiManial)
        Me.TabPage7.Controls.Add(Me.Label21)
        Me.TabPage7.Controls.Add(Me.Text_OpMsg)
        '
        'But_Make
        '
        Me.But_Make.BackColor = System.Drawing.SystemColors.Control
        Me.But_Make.Location = New System.Drawing.Point(278, 258)
        Me.But_Make.Name = "But_Make"
        Me.But_Make.Size = New System.Drawing.Size(130, 24)
        Me.But_Make.TabIndex = 4
        Me.But_Make.Text = "作成"
        Me.But_Make.UseVisualStyleBackColor = True
        '
        'But_seatMake
        '
        Me.But_seatMake.BackColor = System.Drawing.SystemColors.Control
        Me.But_seatMake.Location = New System.Drawing.Point(414, 258)
        Me.But_seatMake.Name = "But_seatMake"
        Me.But_seatMake.Size = New System.Drawing.Size(130, 24)
        Me.But_seatMake.TabIndex = 5
        Me.But_seatMake.Text = "シート作成"
        Me.But_seatMake.UseVisualStyleBackColor = True
        '
        'Text_D18
        '
        Me.Text_D18.Location = New System.Drawing.Point(296, 228)
        Me.Text_D18.Name = "Text_D18"
        Me.Text_D18.Size = New System.Drawing.Size(280, 20)
        Me.Text_D18.TabIndex = 27
        '
        'Text_D17
        '
        Me.Text_D17.Location = New System.Drawing.Point(296, 204)
        Me.Text_D17.Name = "Text_D17"
        Me.Text_D17.Size = New System.Drawing.Size(280, 20)
        Me.Text_D17.TabIndex = 26
        '
        'Text_D16
        '
        Me.Text_D16.Location = New System.Drawing.Point(296, 180)
        Me.Text_D16.Name = "Text_D16"
        Me.Text_D16.Size = New System.Drawing.Size(280, 20)
        Me.Text_D16.TabIndex = 25
        '
        'Text_D15
        '
        Me.Text_D15.Location = New System.Drawing.Point(296, 156)
        Me.Text_D15.Name = "Text_D15"
        Me.Text_D15.Size = New System.Drawing.Size(280, 20)
        Me.Text_D15.TabIndex = 24
        '
        'Text_D14
        '
        Me.Text_D14.Location = New System.Drawing.Point(296, 132)
        Me.Text_D14.Name = "Text_D14"
        Me.Text_D14.Size = New System.Drawing.Size(280, 20)
        Me.Text_D14.TabIndex = 23
        '
        'Text_D13
        '
        Me.Text_D13.Location = New System.Drawing.Point(296, 108)
        Me.Text_D13.Name = "Text_D13"
        Me.Text_D13.Size = New System.Drawing.Size(280, 20)
        Me.Text_D13.TabIndex = 22
        '
        'Text_D12
        '
        Me.Text_D12.Location = New System.Drawing.Point(296, 84)
        Me.Text_D12.Name = "Text_D12"
        Me.Text_D12.Size = New System.Drawing.Size(280, 20)
        Me.Text_D12.TabIndex = 21
        '
        'Text_D11
        '
        Me.Text_D11.Location = New System.Drawing.Point(296, 60)
        Me.Text_D11.Name = "Text_D11"
        Me.Text_D11.Size = New System.Drawing.Size(280, 20)
        Me.Text_D11.TabIndex = 20
        '
        'Text_D10
        '
        Me.Text_D10.Location = New System.Drawing.Point(296, 36)
        Me.Text_D10.Name = "Text_D10"
        Me.Text_D10.Size = New System.Drawing.Size(280, 20)
        Me.Text_D10.TabIndex = 19
        '
        'Text_D9
        '
        Me.Text_D9.Location = New System.Drawing.Point(6, 228)
        Me.Text_D9.Name = "Text_D9"
        Me.Text_D9.Size = New System.Drawing.Size(280, 20)
        Me.Text_D9.TabIndex = 18
        '
        'Text_D8
        '
        Me.Text_D8.Location = New System.Drawing.Point(6, 204)
        Me.Text_D8.Name = "Text_D8"
        Me.Text_D8.Size = New System.Drawing.Size(280, 20)
        Me.Text_D8.TabIndex = 17
        '
        'Text_D7
        '
        Me.Text_D7.Location = New System.Drawing.Point(6, 180)
        Me.Text_D7.Name = "Text_D7"
        Me.Text_D7.Size = New System.Drawing.Size(280, 20)
        Me.Text_D7.TabIndex = 16
        '
        'Text_D6
        '
        Me.Text_D6.Location = New System.Drawing.Point(6, 156)
        Me.Text_D6.Name = "Text_D6"
        Me.Text_D6.Size = New System.Drawing.Size(280, 20)
        Me.Text_D6.TabIndex = 15
        '
        'Text_D5
        '
        Me.Text_D5.Location = New System.Drawing.Point(6, 132)
        Me.Text_D5.Name = "Text_D5"
        Me.Text_D5.Size = New System.Drawing.Size(280, 20)
        Me.Text_D5.TabIndex = 14
        '
        'Text_D4
        '
        Me.Text_D4.Location = New System.Drawing.Point(6, 108)
        Me.Text_D4.Name = "Text_D4"
        Me.Text_D4.Size = New System.Drawing.Size(280, 20)
        Me.Text_D4.TabIndex = 13
        '
        'Text_D3
        '
        Me.Text_D3.Location = New System.Drawing.Point(6, 84)
        Me.Text_D3.Name = "Text_D3"
        Me.Text_D3.Size = New System.Drawing.Size(280, 20)
        Me.Text_D3.TabIndex = 12
        '
        'Text_D2
        '
        Me.Text_D2.Location = New System.Drawing.Point(6, 60)
        Me.Text_D2.Name = "Text_D2"
        Me.Text_D2.Size = New System.Drawing.Size(280, 20)
        Me.Text_D2.TabIndex = 11
        '
        'Text_D1
        '
        Me.Text_D1.Location = New System.Drawing.Point(6, 36)
        Me.Text_D1.Name = "Text_D1"
        Me.Text_D1.Size = New System.Drawing.Size(280, 20)
        Me.Text_D1.TabIndex = 10
        '
        'But_ReadSummary
        '
        Me.But_ReadSummary.BackColor = System.Drawing.SystemColors.Control
        Me.But_ReadSummary.Location = New System.Drawing.Point(6, 258)
        Me.But_ReadSummary.Name = "But_ReadSummary"
        Me.But_ReadSummary.Size = New System.Drawing.Size(130, 24)
        Me.But_ReadSummary.TabIndex = 2
        Me.But_ReadSummary.Text = "集計読込"
        Me.But_ReadSummary.UseVisualStyleBackColor = True
        '
        'But_Kinyurei
        '
        Me.But_Kinyurei.BackColor = System.Drawing.SystemColors.Control
        Me.But_Kinyurei.Location = New System.Drawing.Point(142, 258)
        Me.But_Kinyurei.Name = "But_Kinyurei"
        Me.But_Kinyurei.Size = New System.Drawing.Size(130, 24)
        Me.But_Kinyurei.TabIndex = 3
        Me.But_Kinyurei.Text = "記入例"
        Me.But_Kinyurei.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "申請書の記入"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(282, 9)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(270, 20)
        Me.Label63.TabIndex = 1
        '
        'TabControl2
        '
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(590, 560)
        Me.TabControl2.TabIndex = 0
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(582, 534)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "ＣＱ年間"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.Numeric_YEAR)
        Me.TabPage8.Controls.Add(Me.Chec_DateSort)
        Me.TabPage8.Controls.Add(Me.Check_Form)
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Controls.Add(Me.Text_Kara)
        Me.TabPage8.Controls.Add(Me.Text_Made)
        Me.TabPage8.Controls.Add(Me.But_CQnenkan)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(560, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "ＣＱ誌［年間ＤＸＣＣ］アワード申請用テキスト作成"
        '
        'Chec_DateSort
        '
        Me.Chec_DateSort.Location = New System.Drawing.Point(92, 36)
        Me.Chec_DateSort.Name = "Chec_DateSort"
        Me.Chec_DateSort.Size = New System.Drawing.Size(200, 24)
        Me.Chec_DateSort.TabIndex = 2
        Me.Chec_DateSort.Text = "新しい交信優先"
        Me.Chec_DateSort.UseVisualStyleBackColor = True
        '
        'Check_Form
        '
        Me.Check_Form.Location = New System.Drawing.Point(298, 36)
        Me.Check_Form.Name = "Check_Form"
        Me.Check_Form.Size = New System.Drawing.Size(200, 24)
        Me.Check_Form.TabIndex = 3
        Me.Check_Form.Text = "ＣＱ出版提出用"
        Me.Check_Form.UseVisualStyleBackColor = True
        '
        'Numeric_YEAR
        '
        Me.Numeric_YEAR.Location = New System.Drawing.Point(6, 36)
        Me.Numeric_YEAR.Name = "Numeric_YEAR"
        Me.Numeric_YEAR.Size = New System.Drawing.Size(80, 24)
        Me.Numeric_YEAR.TabIndex = 1
        Me.Numeric_YEAR.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.Numeric_YEAR.Minimum = New Decimal(New Integer() {1945, 0, 0, 0})
        Me.Numeric_YEAR.Value = New Decimal(New Integer() {2024, 0, 0, 0})
        '
        'But_CQnenkan
        '
        Me.But_CQnenkan.BackColor = System.Drawing.SystemColors.Control
        Me.But_CQnenkan.Location = New System.Drawing.Point(404, 66)
        Me.But_CQnenkan.Name = "But_CQnenkan"
        Me.But_CQnenkan.Size = New System.Drawing.Size(150, 24)
        Me.But_CQnenkan.TabIndex = 7
        Me.But_CQnenkan.Text = "作成"
        Me.But_CQnenkan.UseVisualStyleBackColor = True
        '
        'Text_Made
        '
        Me.Text_Made.Location = New System.Drawing.Point(248, 66)
        Me.Text_Made.Name = "Text_Made"
        Me.Text_Made.Size = New System.Drawing.Size(150, 24)
        Me.Text_Made.TabIndex = 6
        '
        'Text_Kara
        '
        Me.Text_Kara.Location = New System.Drawing.Point(92, 66)
        Me.Text_Kara.Name = "Text_Kara"
        Me.Text_Kara.Size = New System.Drawing.Size(150, 24)
        Me.Text_Kara.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 69)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 20)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "期間"
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(582, 534)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "ペディション"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.TabPage9.Controls.Add(Me.Label34)
        Me.TabPage9.Controls.Add(Me.But_PED)
        Me.TabPage9.Controls.Add(Me.Label14)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(560, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "ペディション局の交信状況"
        '
        'But_Henkan
        '
        Me.But_Henkan.BackColor = System.Drawing.SystemColors.Control
        Me.But_Henkan.Location = New System.Drawing.Point(414, 66)
        Me.But_Henkan.Name = "But_Henkan"
        Me.But_Henkan.Size = New System.Drawing.Size(130, 24)
        Me.But_Henkan.TabIndex = 11
        Me.But_Henkan.Text = "全角⇒半角"
        Me.But_Henkan.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(282, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(270, 20)
        Me.Label14.TabIndex = 2
        '
        'But_PED
        '
        Me.But_PED.BackColor = System.Drawing.SystemColors.Control
        Me.But_PED.Location = New System.Drawing.Point(6, 36)
        Me.But_PED.Name = "But_PED"
        Me.But_PED.Size = New System.Drawing.Size(270, 24)
        Me.But_PED.TabIndex = 1
        Me.But_PED.Text = "ペディション局の交信状況を更新"
        Me.But_PED.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.But_PED, "ペディション局リストへ交信済のバンド・モードを書き込みます。")
        '
        'But_Null_Chk
        '
        Me.But_Null_Chk.BackColor = System.Drawing.SystemColors.Control
        Me.But_Null_Chk.Location = New System.Drawing.Point(278, 66)
        Me.But_Null_Chk.Name = "But_Null_Chk"
        Me.But_Null_Chk.Size = New System.Drawing.Size(130, 24)
        Me.But_Null_Chk.TabIndex = 10
        Me.But_Null_Chk.Text = "ヌル"
        Me.But_Null_Chk.UseVisualStyleBackColor = True
        '
        'But_Dupe_Delete
        '
        Me.But_Dupe_Delete.BackColor = System.Drawing.SystemColors.Control
        Me.But_Dupe_Delete.Location = New System.Drawing.Point(282, 186)
        Me.But_Dupe_Delete.Name = "But_Dupe_Delete"
        Me.But_Dupe_Delete.Size = New System.Drawing.Size(130, 24)
        Me.But_Dupe_Delete.TabIndex = 27
        Me.But_Dupe_Delete.Text = "重複削除"
        Me.But_Dupe_Delete.UseVisualStyleBackColor = True
        '
        'Dupe_Delete_2
        '
        Me.Dupe_Delete_2.BackColor = System.Drawing.SystemColors.Control
        Me.Dupe_Delete_2.Location = New System.Drawing.Point(418, 186)
        Me.Dupe_Delete_2.Name = "Dupe_Delete_2"
        Me.Dupe_Delete_2.Size = New System.Drawing.Size(130, 24)
        Me.Dupe_Delete_2.TabIndex = 28
        Me.Dupe_Delete_2.Text = "重複削除２"
        Me.Dupe_Delete_2.UseVisualStyleBackColor = True
        '
        'But_Del_Copy
        '
        Me.But_Del_Copy.BackColor = System.Drawing.SystemColors.Control
        Me.But_Del_Copy.Location = New System.Drawing.Point(6, 216)
        Me.But_Del_Copy.Name = "But_Del_Copy"
        Me.But_Del_Copy.Size = New System.Drawing.Size(270, 24)
        Me.But_Del_Copy.TabIndex = 29
        Me.But_Del_Copy.Text = "データベースのバックアップ"
        Me.But_Del_Copy.UseVisualStyleBackColor = True
        '
        'But_LogHoseiManial
        '
        Me.But_LogHoseiManial.BackColor = System.Drawing.SystemColors.Control
        Me.But_LogHoseiManial.Location = New System.Drawing.Point(282, 216)
        Me.But_LogHoseiManial.Name = "But_LogHoseiManial"
        Me.But_LogHoseiManial.Size = New System.Drawing.Size(270, 24)
        Me.But_LogHoseiManial.TabIndex = 30
        Me.But_LogHoseiManial.Text = "ログ補正の説明"
        Me.But_LogHoseiManial.UseVisualStyleBackColor = True
        '
        'But_GL
        '
        Me.But_GL.BackColor = System.Drawing.SystemColors.Control
        Me.But_GL.Location = New System.Drawing.Point(6, 156)
        Me.But_GL.Name = "But_GL"
        Me.But_GL.Size = New System.Drawing.Size(130, 24)
        Me.But_GL.TabIndex = 22
        Me.But_GL.Text = "ＧＬ"
        Me.But_GL.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(300, 129)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(130, 20)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "項目名"
        '
        'Check_AutoDEL
        '
        Me.Check_AutoDEL.Location = New System.Drawing.Point(142, 156)
        Me.Check_AutoDEL.Name = "Check_AutoDEL"
        Me.Check_AutoDEL.Size = New System.Drawing.Size(130, 24)
        Me.Check_AutoDEL.TabIndex = 23
        Me.Check_AutoDEL.Text = "不正ＧＬ自動削除"
        Me.Check_AutoDEL.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(6, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(560, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "表示中の画面の位置（左上の角）を環境設定へ登録し、次回の起動時にその位置へ表示します。"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(436, 129)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 20)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "幅"
        '
        'JALVOLINDataSet
        '
        Me.JALVOLINDataSet.DataSetName = "JALVOLINDataSet"
        Me.JALVOLINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JALVOLINDataSetBindingSource
        '
        Me.JALVOLINDataSetBindingSource.DataSource = Me.JALVOLINDataSet
        Me.JALVOLINDataSetBindingSource.Position = 0
        '
        'HAMCANBindingSource
        '
        Me.HAMCANBindingSource.DataMember = "HAMCAN"
        Me.HAMCANBindingSource.DataSource = Me.JALVOLINDataSetBindingSource
        '
        'HAMCANTableAdapter
        '
        Me.HAMCANTableAdapter.ClearBeforeFill = True
        '
        'KankyouTableAdapter1
        '
        Me.KankyouTableAdapter1.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "ADIF (*.adi;*.adif)|*.adi;*.adif|すべてのファイル (*.*)|*.*"
        '
        'MainOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 664)
        Me.Controls.Add(Me.Tab_Option)
        Me.Controls.Add(Me.Text_OptionMSG)
        Me.Name = "MainOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "オプション（各種設定・メンテナンス）"
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Jarl.ResumeLayout(False)
        Me.Jarl.PerformLayout()
        Me.OUTPUT.ResumeLayout(False)
        Me.OUTPUT.PerformLayout()
        Me.WSJTXLOG.ResumeLayout(False)
        Me.WSJTXLOG.PerformLayout()
        Me.Inport.ResumeLayout(False)
        Me.Inport.PerformLayout()
        Me.WASA.ResumeLayout(False)
        Me.WASA.PerformLayout()
        Me.ユーティリティ.ResumeLayout(False)
        Me.ユーティリティ.PerformLayout()
        Me.Option_Wasa.ResumeLayout(False)
        Me.Option_Wasa.PerformLayout()
        Me.各種アワード.ResumeLayout(False)
        Me.各種アワード.PerformLayout()
        Me.JCC.ResumeLayout(False)
        Me.JCC.PerformLayout()
        Me.Option_Iota.ResumeLayout(False)
        Me.Option_Iota.PerformLayout()
        Me.Option_Dxcc.ResumeLayout(False)
        Me.Option_Dxcc.PerformLayout()
        Me.Option_Mente.ResumeLayout(False)
        Me.Option_Mente.PerformLayout()
        Me.Option_MAIN.ResumeLayout(False)
        Me.Option_MAIN.PerformLayout()
        Me.Option_Gamen.ResumeLayout(False)
        Me.Option_Gamen.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Option.ResumeLayout(False)
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JALVOLINDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_YEAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
