Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Telnet))
        Me.Timer_TelnetDEL = New System.Windows.Forms.Timer(Me.components)
        Me.Radio_16 = New System.Windows.Forms.RadioButton()
        Me.Radio_80 = New System.Windows.Forms.RadioButton()
        Me.Radio_40 = New System.Windows.Forms.RadioButton()
        Me.Radio_30 = New System.Windows.Forms.RadioButton()
        Me.Radio_20 = New System.Windows.Forms.RadioButton()
        Me.Radio_17 = New System.Windows.Forms.RadioButton()
        Me.Radio_15 = New System.Windows.Forms.RadioButton()
        Me.Radio_12 = New System.Windows.Forms.RadioButton()
        Me.Radio_10 = New System.Windows.Forms.RadioButton()
        Me.Radio_06 = New System.Windows.Forms.RadioButton()
        Me.List_Call = New System.Windows.Forms.ListBox()
        Me.But_Pread = New System.Windows.Forms.Button()
        Me.Combo_Filter = New System.Windows.Forms.ComboBox()
        Me.But_JAlocal = New System.Windows.Forms.Button()
        Me.Combo_Count = New System.Windows.Forms.ComboBox()
        Me.Combo_DxJa = New System.Windows.Forms.ComboBox()
        Me.Combo_Band = New System.Windows.Forms.ComboBox()
        Me.But_VoiceHELP = New System.Windows.Forms.Button()
        Me.But_ONOFF = New System.Windows.Forms.Button()
        Me.Combo_FONT = New System.Windows.Forms.ComboBox()
        Me.Chec_RP = New System.Windows.Forms.CheckBox()
        Me.Check_JaApp = New System.Windows.Forms.CheckBox()
        Me.But_Cread = New System.Windows.Forms.Button()
        Me.But_Wonted = New System.Windows.Forms.Button()
        Me.List_Wonted = New System.Windows.Forms.ListBox()
        Me.List_Date = New System.Windows.Forms.ListBox()
        Me.But_App = New System.Windows.Forms.Button()
        Me.But_PedEndCheck = New System.Windows.Forms.Button()
        Me.But_MemoToDel = New System.Windows.Forms.Button()
        Me.Combot_Hyoujisu = New System.Windows.Forms.ComboBox()
        Me.Check_16 = New System.Windows.Forms.CheckBox()
        Me.Check_80 = New System.Windows.Forms.CheckBox()
        Me.Check_40 = New System.Windows.Forms.CheckBox()
        Me.Check_30 = New System.Windows.Forms.CheckBox()
        Me.Check_20 = New System.Windows.Forms.CheckBox()
        Me.Check_17 = New System.Windows.Forms.CheckBox()
        Me.Check_15 = New System.Windows.Forms.CheckBox()
        Me.Check_12 = New System.Windows.Forms.CheckBox()
        Me.Check_10 = New System.Windows.Forms.CheckBox()
        Me.Check_06 = New System.Windows.Forms.CheckBox()
        Me.Check_Cursor = New System.Windows.Forms.CheckBox()
        Me.Check_Picup = New System.Windows.Forms.CheckBox()
        Me.Radio_All = New System.Windows.Forms.RadioButton()
        Me.Check_Scope = New System.Windows.Forms.CheckBox()
        Me.Combo_EnyMODE = New System.Windows.Forms.ComboBox()
        Me.Combo_DEL = New System.Windows.Forms.ComboBox()
        Me.But_CLS = New System.Windows.Forms.Button()
        Me.Group_BandScope = New System.Windows.Forms.GroupBox()
        Me.Combo_OverTime = New System.Windows.Forms.ComboBox()
        Me.Label_Tani = New System.Windows.Forms.Label()
        Me.Chec_Stop = New System.Windows.Forms.CheckBox()
        Me.Label_StokTIme = New System.Windows.Forms.Label()
        Me.But_Option = New System.Windows.Forms.Button()
        Me.Group_BandSelect = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Check_DispFT4 = New System.Windows.Forms.CheckBox()
        Me.Text_Hyoujisu = New System.Windows.Forms.TextBox()
        Me.Check_Disp4to6 = New System.Windows.Forms.CheckBox()
        Me.Radio_AllMode = New System.Windows.Forms.RadioButton()
        Me.Radio_FT8 = New System.Windows.Forms.RadioButton()
        Me.Radio_JT = New System.Windows.Forms.RadioButton()
        Me.Radio_PSK = New System.Windows.Forms.RadioButton()
        Me.Radio_RTTY = New System.Windows.Forms.RadioButton()
        Me.Radio_CW = New System.Windows.Forms.RadioButton()
        Me.Radio_SSB = New System.Windows.Forms.RadioButton()
        Me.Check_DispFT8 = New System.Windows.Forms.CheckBox()
        Me.Check_Beacon = New System.Windows.Forms.CheckBox()
        Me.Check_DispJT65 = New System.Windows.Forms.CheckBox()
        Me.Check_DispPSK = New System.Windows.Forms.CheckBox()
        Me.Check_DispROS = New System.Windows.Forms.CheckBox()
        Me.Check_DispRTTY = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Combo_Scope = New System.Windows.Forms.ComboBox()
        Me.Check_DispCW = New System.Windows.Forms.CheckBox()
        Me.Check_DispSSB = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Check_TimOnOff = New System.Windows.Forms.CheckBox()
        Me.Label_NowTime = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.But_Year = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.List_Scope = New System.Windows.Forms.ListBox()
        Me.But_WWken = New System.Windows.Forms.Button()
        Me.Check_List = New System.Windows.Forms.CheckBox()
        Me.Check_QSOdel = New System.Windows.Forms.CheckBox()
        Me.But_IoTA = New System.Windows.Forms.Button()
        Me.But_JAcNew = New System.Windows.Forms.Button()
        Me.But_MordNew = New System.Windows.Forms.Button()
        Me.But_JAbNew = New System.Windows.Forms.Button()
        Me.But_JA = New System.Windows.Forms.Button()
        Me.But_CPJ_New1 = New System.Windows.Forms.Button()
        Me.But_DxmNew = New System.Windows.Forms.Button()
        Me.But_DxbNew = New System.Windows.Forms.Button()
        Me.But_CPJ_New = New System.Windows.Forms.Button()
        Me.But_Pall = New System.Windows.Forms.Button()
        Me.But_CandP = New System.Windows.Forms.Button()
        Me.But_W = New System.Windows.Forms.Button()
        Me.But_P = New System.Windows.Forms.Button()
        Me.But_FRQ5 = New System.Windows.Forms.Button()
        Me.But_C = New System.Windows.Forms.Button()
        Me.But_FRQ1 = New System.Windows.Forms.Button()
        Me.But_PRE = New System.Windows.Forms.Button()
        Me.Check_Siborikomi = New System.Windows.Forms.CheckBox()
        Me.Text_KEN = New System.Windows.Forms.TextBox()
        Me.But_CalIN = New System.Windows.Forms.Button()
        Me.But_CAL = New System.Windows.Forms.Button()
        Me.But_06 = New System.Windows.Forms.Button()
        Me.But_10 = New System.Windows.Forms.Button()
        Me.But_12 = New System.Windows.Forms.Button()
        Me.But_15 = New System.Windows.Forms.Button()
        Me.But_17 = New System.Windows.Forms.Button()
        Me.But_20 = New System.Windows.Forms.Button()
        Me.But_30 = New System.Windows.Forms.Button()
        Me.But_40 = New System.Windows.Forms.Button()
        Me.But_80 = New System.Windows.Forms.Button()
        Me.But_160 = New System.Windows.Forms.Button()
        Me.But_PSK = New System.Windows.Forms.Button()
        Me.But_RTTY = New System.Windows.Forms.Button()
        Me.But_SSB = New System.Windows.Forms.Button()
        Me.But_CW = New System.Windows.Forms.Button()
        Me.But_Tel_Help = New System.Windows.Forms.Button()
        Me.But_TelRefresh = New System.Windows.Forms.Button()
        Me.But_TX = New System.Windows.Forms.Button()
        Me.Text_TelnetMSG = New System.Windows.Forms.TextBox()
        Me.Text_Indication = New System.Windows.Forms.TextBox()
        Me.Timer_TELNET = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.But_MemoWon = New System.Windows.Forms.Button()
        Me.But_MemoCulb = New System.Windows.Forms.Button()
        Me.But_MemoPed = New System.Windows.Forms.Button()
        Me.List_Club = New System.Windows.Forms.ListBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Tab_Telnet = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Group_Mode = New System.Windows.Forms.GroupBox()
        Me.But_MordChangeEnd = New System.Windows.Forms.Button()
        Me.But_MordChangeRun = New System.Windows.Forms.Button()
        Me.Text_DelFrq = New System.Windows.Forms.TextBox()
        Me.Text_DelCall = New System.Windows.Forms.TextBox()
        Me.Combo_MordChange = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupOption = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.But_Merge = New System.Windows.Forms.Button()
        Me.Check_Bold = New System.Windows.Forms.CheckBox()
        Me.But_test = New System.Windows.Forms.Button()
        Me.Text_HyujiMojisu = New System.Windows.Forms.TextBox()
        Me.Chec_NotDel = New System.Windows.Forms.CheckBox()
        Me.Check_Kakunin = New System.Windows.Forms.CheckBox()
        Me.Text_Torikomisaki = New System.Windows.Forms.TextBox()
        Me.Chec_DispReverse = New System.Windows.Forms.CheckBox()
        Me.Chec_Lotw = New System.Windows.Forms.CheckBox()
        Me.Check_Sauce = New System.Windows.Forms.CheckBox()
        Me.Check_FtStart = New System.Windows.Forms.CheckBox()
        Me.Text_FontPoint = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Combo_KenFile = New System.Windows.Forms.ComboBox()
        Me.But_FTaddress = New System.Windows.Forms.Button()
        Me.Text_WsjtAddress = New System.Windows.Forms.TextBox()
        Me.Text_JtdxAddress = New System.Windows.Forms.TextBox()
        Me.But_JtFtData = New System.Windows.Forms.Button()
        Me.But_DispLocationCLS = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.But_FT8tourokuCHK = New System.Windows.Forms.Button()
        Me.Check_Pre_Ft = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.But_NW_ref = New System.Windows.Forms.Button()
        Me.But_JC = New System.Windows.Forms.Button()
        Me.But_DelDupe = New System.Windows.Forms.Button()
        Me.But_NenNewPic = New System.Windows.Forms.Button()
        Me.But_FT8option = New System.Windows.Forms.Button()
        Me.But_DigtalNew = New System.Windows.Forms.Button()
        Me.Check_Voice = New System.Windows.Forms.CheckBox()
        Me.Butt_FH = New System.Windows.Forms.Button()
        Me.Butt_Ft = New System.Windows.Forms.Button()
        Me.Check_Memo = New System.Windows.Forms.CheckBox()
        Me.Label_Ped = New System.Windows.Forms.Label()
        Me.Check_Band = New System.Windows.Forms.CheckBox()
        Me.Check_Ped = New System.Windows.Forms.CheckBox()
        Me.But_Del = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TelNetDataGridView = New System.Windows.Forms.DataGridView()
        Me.AddTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeditionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrequencyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DxCallDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MessageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UpTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrefixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSOetcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TcallDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelNetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JALVOLINDataSet = New JALVOLIN.JALVOLINDataSet()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_Count = New System.Windows.Forms.Label()
        Me.But_ReUpdateAll = New System.Windows.Forms.Button()
        Me.pedStationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PedStationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Check_ALLorYEAR = New System.Windows.Forms.CheckBox()
        Me.But_ReUpdate = New System.Windows.Forms.Button()
        Me.PedStationDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yobi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Group_Option = New System.Windows.Forms.GroupBox()
        Me.Check_YearNew = New System.Windows.Forms.CheckBox()
        Me.Chec_TelInChk = New System.Windows.Forms.CheckBox()
        Me.Check_Manager = New System.Windows.Forms.CheckBox()
        Me.Check_AllinTelnet = New System.Windows.Forms.CheckBox()
        Me.Group_Eny = New System.Windows.Forms.GroupBox()
        Me.But_PedDel = New System.Windows.Forms.Button()
        Me.Check_QsoJoukyou = New System.Windows.Forms.CheckBox()
        Me.Group_JCluster = New System.Windows.Forms.GroupBox()
        Me.But_Sound_chk = New System.Windows.Forms.Button()
        Me.Check_Dxcc_VoiceOFF = New System.Windows.Forms.CheckBox()
        Me.Label_Sawnd = New System.Windows.Forms.Label()
        Me.Chec_NenkanOtoJA = New System.Windows.Forms.CheckBox()
        Me.Chec_NenkanOto = New System.Windows.Forms.CheckBox()
        Me.Check_V9 = New System.Windows.Forms.CheckBox()
        Me.Check_V8 = New System.Windows.Forms.CheckBox()
        Me.Check_V7 = New System.Windows.Forms.CheckBox()
        Me.Check_V6 = New System.Windows.Forms.CheckBox()
        Me.Check_V5 = New System.Windows.Forms.CheckBox()
        Me.Check_V4 = New System.Windows.Forms.CheckBox()
        Me.Check_V3 = New System.Windows.Forms.CheckBox()
        Me.Check_V2 = New System.Windows.Forms.CheckBox()
        Me.Check_V1 = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Tab_TelNen = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.But_NenListBuild = New System.Windows.Forms.Button()
        Me.Label_Challenge = New System.Windows.Forms.Label()
        Me.Label_06 = New System.Windows.Forms.Label()
        Me.Label_10 = New System.Windows.Forms.Label()
        Me.Label_12 = New System.Windows.Forms.Label()
        Me.Label_15 = New System.Windows.Forms.Label()
        Me.Label_17 = New System.Windows.Forms.Label()
        Me.Label_20 = New System.Windows.Forms.Label()
        Me.Label_30 = New System.Windows.Forms.Label()
        Me.Label_40 = New System.Windows.Forms.Label()
        Me.Label_80 = New System.Windows.Forms.Label()
        Me.Label_16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_Digital = New System.Windows.Forms.Label()
        Me.Label_SSB = New System.Windows.Forms.Label()
        Me.Label_CW = New System.Windows.Forms.Label()
        Me.Label_MIX = New System.Windows.Forms.Label()
        Me.But_Bunseki = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NenHamCanBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.NenHamCanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.NenHamCanDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericUpDown_Nen = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.But_Nen_New = New System.Windows.Forms.Button()
        Me.Check_EntFt8 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.HAMCANDataGridView = New System.Windows.Forms.DataGridView()
        Me.PREDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXCCnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZONEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TRAGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RTTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F160DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F80DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F40DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C80DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S80DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R80DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C40DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S40DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R40DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F10DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F06DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SA02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YOBIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEMO1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HAMCANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HAMLOGDataGridView = New System.Windows.Forms.DataGridView()
        Me.QSOnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallsignDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FRQDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HRSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PREDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXCCnoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HandleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManagerDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZONEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSLTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSLRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoTWRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQSLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEMO1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEMO2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IOTADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HidouDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MidouDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PREsortDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXsinseiDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yobi1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yobi2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HAMLOGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.HAMXCDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HAMXCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Text_TelMsg = New System.Windows.Forms.TextBox()
        Me.Timer_Msg = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATETIMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManagerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UPNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YOBI1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSOnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallsignDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FRQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HandleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PREDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSLTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QSLRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEMO1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZONEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEMO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IOTADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MidouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PREsortDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoTWRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HidouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXCCnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DXsinseiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelnetBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.But_MordChange = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager()
        Me.NenHamCanTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.NenHamCanTableAdapter()
        Me.PedStationTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.pedStationTableAdapter()
        Me.TelNetTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.TelNetTableAdapter()
        Me.HAMCANTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMCANTableAdapter()
        Me.HAMLOGTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMLOGTableAdapter()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.HAMXCTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMXCTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_FT_Henkan = New System.Windows.Forms.CheckBox()
        Me.Combo_Web = New System.Windows.Forms.ComboBox()
        Me.Timer_PEDck = New System.Windows.Forms.Timer(Me.components)
        Me.Group_BandScope.SuspendLayout()
        Me.Group_BandSelect.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Tab_Telnet.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Group_Mode.SuspendLayout()
        Me.GroupOption.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TelNetDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TelNetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pedStationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pedStationBindingNavigator.SuspendLayout()
        CType(Me.PedStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedStationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Group_Option.SuspendLayout()
        Me.Group_Eny.SuspendLayout()
        Me.Group_JCluster.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Tab_TelNen.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.NenHamCanBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NenHamCanBindingNavigator.SuspendLayout()
        CType(Me.NenHamCanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NenHamCanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Nen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.HAMCANDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.HAMLOGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMLOGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.HAMXCDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMXCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TelnetBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TelnetBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_TelnetDEL
        '
        Me.Timer_TelnetDEL.Enabled = True
        Me.Timer_TelnetDEL.Interval = 600000
        '
        'Radio_16
        '
        Me.Radio_16.AutoSize = True
        Me.Radio_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_16.Location = New System.Drawing.Point(84, 21)
        Me.Radio_16.Name = "Radio_16"
        Me.Radio_16.Size = New System.Drawing.Size(14, 13)
        Me.Radio_16.TabIndex = 108
        Me.ToolTip1.SetToolTip(Me.Radio_16, "選択した周波数のみを表示します。")
        Me.Radio_16.UseVisualStyleBackColor = False
        '
        'Radio_80
        '
        Me.Radio_80.AutoSize = True
        Me.Radio_80.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_80.Location = New System.Drawing.Point(99, 21)
        Me.Radio_80.Name = "Radio_80"
        Me.Radio_80.Size = New System.Drawing.Size(14, 13)
        Me.Radio_80.TabIndex = 109
        Me.ToolTip1.SetToolTip(Me.Radio_80, "選択した周波数のみを表示します")
        Me.Radio_80.UseVisualStyleBackColor = False
        '
        'Radio_40
        '
        Me.Radio_40.AutoSize = True
        Me.Radio_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_40.Location = New System.Drawing.Point(114, 21)
        Me.Radio_40.Name = "Radio_40"
        Me.Radio_40.Size = New System.Drawing.Size(14, 13)
        Me.Radio_40.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.Radio_40, "選択した周波数のみを表示します。")
        Me.Radio_40.UseVisualStyleBackColor = False
        '
        'Radio_30
        '
        Me.Radio_30.AutoSize = True
        Me.Radio_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_30.Location = New System.Drawing.Point(129, 21)
        Me.Radio_30.Name = "Radio_30"
        Me.Radio_30.Size = New System.Drawing.Size(14, 13)
        Me.Radio_30.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.Radio_30, "選択した周波数のみを表示します。")
        Me.Radio_30.UseVisualStyleBackColor = True
        '
        'Radio_20
        '
        Me.Radio_20.AutoSize = True
        Me.Radio_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_20.Location = New System.Drawing.Point(144, 21)
        Me.Radio_20.Name = "Radio_20"
        Me.Radio_20.Size = New System.Drawing.Size(14, 13)
        Me.Radio_20.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.Radio_20, "選択した周波数のみを表示します。")
        Me.Radio_20.UseVisualStyleBackColor = False
        '
        'Radio_17
        '
        Me.Radio_17.AutoSize = True
        Me.Radio_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_17.Location = New System.Drawing.Point(159, 21)
        Me.Radio_17.Name = "Radio_17"
        Me.Radio_17.Size = New System.Drawing.Size(14, 13)
        Me.Radio_17.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.Radio_17, "選択した周波数のみを表示します。")
        Me.Radio_17.UseVisualStyleBackColor = True
        '
        'Radio_15
        '
        Me.Radio_15.AutoSize = True
        Me.Radio_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_15.Location = New System.Drawing.Point(174, 21)
        Me.Radio_15.Name = "Radio_15"
        Me.Radio_15.Size = New System.Drawing.Size(14, 13)
        Me.Radio_15.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.Radio_15, "選択した周波数のみを表示します。")
        Me.Radio_15.UseVisualStyleBackColor = False
        '
        'Radio_12
        '
        Me.Radio_12.AutoSize = True
        Me.Radio_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_12.Location = New System.Drawing.Point(189, 21)
        Me.Radio_12.Name = "Radio_12"
        Me.Radio_12.Size = New System.Drawing.Size(14, 13)
        Me.Radio_12.TabIndex = 115
        Me.ToolTip1.SetToolTip(Me.Radio_12, "選択した周波数のみを表示します。")
        Me.Radio_12.UseVisualStyleBackColor = True
        '
        'Radio_10
        '
        Me.Radio_10.AutoSize = True
        Me.Radio_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_10.Location = New System.Drawing.Point(204, 21)
        Me.Radio_10.Name = "Radio_10"
        Me.Radio_10.Size = New System.Drawing.Size(14, 13)
        Me.Radio_10.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.Radio_10, "選択した周波数のみを表示します。")
        Me.Radio_10.UseVisualStyleBackColor = False
        '
        'Radio_06
        '
        Me.Radio_06.AutoSize = True
        Me.Radio_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_06.Location = New System.Drawing.Point(220, 21)
        Me.Radio_06.Name = "Radio_06"
        Me.Radio_06.Size = New System.Drawing.Size(14, 13)
        Me.Radio_06.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.Radio_06, "選択した周波数のみを表示します。")
        Me.Radio_06.UseVisualStyleBackColor = False
        '
        'List_Call
        '
        Me.List_Call.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_Call.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.List_Call.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Call.FormattingEnabled = True
        Me.List_Call.ItemHeight = 15
        Me.List_Call.Location = New System.Drawing.Point(371, 34)
        Me.List_Call.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.List_Call.Name = "List_Call"
        Me.List_Call.Size = New System.Drawing.Size(397, 379)
        Me.List_Call.Sorted = True
        Me.List_Call.TabIndex = 7
        '
        'But_Pread
        '
        Me.But_Pread.BackColor = System.Drawing.Color.Blue
        Me.But_Pread.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Pread.Location = New System.Drawing.Point(345, 4)
        Me.But_Pread.Name = "But_Pread"
        Me.But_Pread.Size = New System.Drawing.Size(72, 27)
        Me.But_Pread.TabIndex = 12
        Me.But_Pread.Text = "再読込"
        Me.ToolTip1.SetToolTip(Me.But_Pread, "ペディション局を再読込（通常は不要）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＢＧＡＬＯＧ起動の都度に自動的にＮＷより取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　取り込み先＝http://www.ng3k.co" &
        "m/Misc/adxod.html")
        Me.But_Pread.UseVisualStyleBackColor = False
        '
        'Combo_Filter
        '
        Me.Combo_Filter.BackColor = System.Drawing.Color.Aquamarine
        Me.Combo_Filter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Filter.FormattingEnabled = True
        Me.Combo_Filter.Items.AddRange(New Object() {"±１", "±５", "CAL", "無操作"})
        Me.Combo_Filter.Location = New System.Drawing.Point(2, 118)
        Me.Combo_Filter.Name = "Combo_Filter"
        Me.Combo_Filter.Size = New System.Drawing.Size(99, 21)
        Me.Combo_Filter.TabIndex = 270
        Me.Combo_Filter.Text = "CAL"
        Me.ToolTip1.SetToolTip(Me.Combo_Filter, "バンドスコープをクリックした場合の動作設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（検索欄にクリック行の結果が次の内容で抽出されます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "±１　＝　その周波数から１ＫＣ以内の局を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "±５　＝　その周波数から５ＫＣ以内の局を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CA" &
        "L　＝　その局を抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無操作")
        '
        'But_JAlocal
        '
        Me.But_JAlocal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_JAlocal.BackColor = System.Drawing.Color.Yellow
        Me.But_JAlocal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_JAlocal.Location = New System.Drawing.Point(50, 162)
        Me.But_JAlocal.Name = "But_JAlocal"
        Me.But_JAlocal.Size = New System.Drawing.Size(82, 24)
        Me.But_JAlocal.TabIndex = 254
        Me.But_JAlocal.Text = "JA ＋ local"
        Me.ToolTip1.SetToolTip(Me.But_JAlocal, "ＪＡ 及び ＪＡローカル からのレポートを表示します。")
        Me.But_JAlocal.UseVisualStyleBackColor = False
        '
        'Combo_Count
        '
        Me.Combo_Count.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_Count.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Count.FormattingEnabled = True
        Me.Combo_Count.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "150", "200"})
        Me.Combo_Count.Location = New System.Drawing.Point(144, 210)
        Me.Combo_Count.Name = "Combo_Count"
        Me.Combo_Count.Size = New System.Drawing.Size(43, 20)
        Me.Combo_Count.TabIndex = 284
        Me.Combo_Count.Text = "50"
        Me.ToolTip1.SetToolTip(Me.Combo_Count, "取り込む件数を選択できます。")
        '
        'Combo_DxJa
        '
        Me.Combo_DxJa.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_DxJa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_DxJa.FormattingEnabled = True
        Me.Combo_DxJa.Items.AddRange(New Object() {"WW", "DX", "JA"})
        Me.Combo_DxJa.Location = New System.Drawing.Point(188, 210)
        Me.Combo_DxJa.Name = "Combo_DxJa"
        Me.Combo_DxJa.Size = New System.Drawing.Size(50, 20)
        Me.Combo_DxJa.TabIndex = 286
        Me.Combo_DxJa.Text = "WWW"
        Me.ToolTip1.SetToolTip(Me.Combo_DxJa, "ＷＷＷ（全世界） or ＪＡを選択できます。")
        '
        'Combo_Band
        '
        Me.Combo_Band.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_Band.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Band.FormattingEnabled = True
        Me.Combo_Band.Items.AddRange(New Object() {"ALL", "QSL", "VHF", "LOW", "160", "80", "40", "30", "20", "17", "15", "12", "10", "6", "2"})
        Me.Combo_Band.Location = New System.Drawing.Point(93, 210)
        Me.Combo_Band.Name = "Combo_Band"
        Me.Combo_Band.Size = New System.Drawing.Size(50, 20)
        Me.Combo_Band.TabIndex = 287
        Me.Combo_Band.Text = "ALL"
        Me.ToolTip1.SetToolTip(Me.Combo_Band, "ALL、QSL、VHF、LOW、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "160、80、40、30、・・・などを設定できます。")
        '
        'But_VoiceHELP
        '
        Me.But_VoiceHELP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_VoiceHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_VoiceHELP.Location = New System.Drawing.Point(262, 9)
        Me.But_VoiceHELP.Name = "But_VoiceHELP"
        Me.But_VoiceHELP.Size = New System.Drawing.Size(111, 38)
        Me.But_VoiceHELP.TabIndex = 10
        Me.But_VoiceHELP.Text = "音設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "マニアル"
        Me.ToolTip1.SetToolTip(Me.But_VoiceHELP, "ヘルプ画面が表示されます。")
        Me.But_VoiceHELP.UseVisualStyleBackColor = False
        '
        'But_ONOFF
        '
        Me.But_ONOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_ONOFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_ONOFF.Location = New System.Drawing.Point(24, 20)
        Me.But_ONOFF.Name = "But_ONOFF"
        Me.But_ONOFF.Size = New System.Drawing.Size(283, 28)
        Me.But_ONOFF.TabIndex = 284
        Me.But_ONOFF.Text = "インデックス欄　⇒　表示　（ドグルスイッチ）"
        Me.ToolTip1.SetToolTip(Me.But_ONOFF, resources.GetString("But_ONOFF.ToolTip"))
        Me.But_ONOFF.UseVisualStyleBackColor = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
