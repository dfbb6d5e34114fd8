Partial Class PRINT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PRINT))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Text_EndNo = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.But_MainIn1 = New System.Windows.Forms.Button
        Me.But_MainIn2 = New System.Windows.Forms.Button
        Me.DateTimeP_End = New System.Windows.Forms.DateTimePicker
        Me.DateTimeP_Start = New System.Windows.Forms.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.But_Cls = New System.Windows.Forms.Button
        Me.Radio_Form5 = New System.Windows.Forms.RadioButton
        Me.Radio_Form4 = New System.Windows.Forms.RadioButton
        Me.Radio_Form3 = New System.Windows.Forms.RadioButton
        Me.Radio_Form2 = New System.Windows.Forms.RadioButton
        Me.Radio_Form1 = New System.Windows.Forms.RadioButton
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.But_QSLprint = New System.Windows.Forms.Button
        Me.But_Picup = New System.Windows.Forms.Button
        Me.But_DATE = New System.Windows.Forms.Button
        Me.Text_CalPre = New System.Windows.Forms.TextBox
        Me.Check_KETA = New System.Windows.Forms.CheckBox
        Me.Butt_Tdel = New System.Windows.Forms.Button
        Me.Check_TAKAO = New System.Windows.Forms.CheckBox
        Me.Check_DTend = New System.Windows.Forms.CheckBox
        Me.Check_JstGmt = New System.Windows.Forms.CheckBox
        Me.Check_portable = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Text_QslT = New System.Windows.Forms.TextBox
        Me.But_QslT = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Check_qslTdel = New System.Windows.Forms.CheckBox
        Me.But_MANE = New System.Windows.Forms.Button
        Me.But_PRE = New System.Windows.Forms.Button
        Me.But_CAL = New System.Windows.Forms.Button
        Me.But_PRINT2 = New System.Windows.Forms.Button
        Me.But_Sort3 = New System.Windows.Forms.Button
        Me.But_Sort2 = New System.Windows.Forms.Button
        Me.But_Sort1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Group_DxJa = New System.Windows.Forms.GroupBox
        Me.Radio_JA = New System.Windows.Forms.RadioButton
        Me.Radio_DX = New System.Windows.Forms.RadioButton
        Me.Radio_ALL = New System.Windows.Forms.RadioButton
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextEndNo = New System.Windows.Forms.TextBox
        Me.Text_StartNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.But_Sample_White = New System.Windows.Forms.Button
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.But_TOUROKU = New System.Windows.Forms.Button
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.But_Sample_Free = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Text_Pname = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Text_G4 = New System.Windows.Forms.TextBox
        Me.Text_G3 = New System.Windows.Forms.TextBox
        Me.Text_G2 = New System.Windows.Forms.TextBox
        Me.Text_G1 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Text_DataEnd = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Text_MergeY = New System.Windows.Forms.TextBox
        Me.Text_MergeX = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Text_K143 = New System.Windows.Forms.TextBox
        Me.Text_K133 = New System.Windows.Forms.TextBox
        Me.Text_K123 = New System.Windows.Forms.TextBox
        Me.Text_K113 = New System.Windows.Forms.TextBox
        Me.Text_K142 = New System.Windows.Forms.TextBox
        Me.Text_K132 = New System.Windows.Forms.TextBox
        Me.Text_K122 = New System.Windows.Forms.TextBox
        Me.Text_K112 = New System.Windows.Forms.TextBox
        Me.Text_K141 = New System.Windows.Forms.TextBox
        Me.Text_K131 = New System.Windows.Forms.TextBox
        Me.Text_K121 = New System.Windows.Forms.TextBox
        Me.Text_K111 = New System.Windows.Forms.TextBox
        Me.Text_Maisuu = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Text_JARLprint = New System.Windows.Forms.TextBox
        Me.But_Read = New System.Windows.Forms.Button
        Me.But_Right = New System.Windows.Forms.Button
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Text_L96 = New System.Windows.Forms.TextBox
        Me.Text_L86 = New System.Windows.Forms.TextBox
        Me.Text_L76 = New System.Windows.Forms.TextBox
        Me.Text_L66 = New System.Windows.Forms.TextBox
        Me.Text_L56 = New System.Windows.Forms.TextBox
        Me.Text_L46 = New System.Windows.Forms.TextBox
        Me.Text_L36 = New System.Windows.Forms.TextBox
        Me.Text_L26 = New System.Windows.Forms.TextBox
        Me.Text_L16 = New System.Windows.Forms.TextBox
        Me.Text_L6 = New System.Windows.Forms.TextBox
        Me.Text_RE6 = New System.Windows.Forms.TextBox
        Me.Text_L95 = New System.Windows.Forms.TextBox
        Me.Text_L85 = New System.Windows.Forms.TextBox
        Me.Text_L75 = New System.Windows.Forms.TextBox
        Me.Text_L65 = New System.Windows.Forms.TextBox
        Me.Text_L55 = New System.Windows.Forms.TextBox
        Me.Text_L45 = New System.Windows.Forms.TextBox
        Me.Text_L35 = New System.Windows.Forms.TextBox
        Me.Text_L25 = New System.Windows.Forms.TextBox
        Me.Text_L15 = New System.Windows.Forms.TextBox
        Me.Text_L5 = New System.Windows.Forms.TextBox
        Me.Text_RE5 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Text_L94 = New System.Windows.Forms.TextBox
        Me.Text_L84 = New System.Windows.Forms.TextBox
        Me.Text_L74 = New System.Windows.Forms.TextBox
        Me.Text_L64 = New System.Windows.Forms.TextBox
        Me.Text_L54 = New System.Windows.Forms.TextBox
        Me.Text_L44 = New System.Windows.Forms.TextBox
        Me.Text_L34 = New System.Windows.Forms.TextBox
        Me.Text_L24 = New System.Windows.Forms.TextBox
        Me.Text_L14 = New System.Windows.Forms.TextBox
        Me.Text_L4 = New System.Windows.Forms.TextBox
        Me.Text_RE4 = New System.Windows.Forms.TextBox
        Me.Text_L93 = New System.Windows.Forms.TextBox
        Me.Text_L83 = New System.Windows.Forms.TextBox
        Me.Text_L73 = New System.Windows.Forms.TextBox
        Me.Text_L63 = New System.Windows.Forms.TextBox
        Me.Text_L53 = New System.Windows.Forms.TextBox
        Me.Text_L43 = New System.Windows.Forms.TextBox
        Me.Text_L33 = New System.Windows.Forms.TextBox
        Me.Text_L23 = New System.Windows.Forms.TextBox
        Me.Text_L13 = New System.Windows.Forms.TextBox
        Me.Text_L3 = New System.Windows.Forms.TextBox
        Me.Text_RE3 = New System.Windows.Forms.TextBox
        Me.Text_L92 = New System.Windows.Forms.TextBox
        Me.Text_L82 = New System.Windows.Forms.TextBox
        Me.Text_L72 = New System.Windows.Forms.TextBox
        Me.Text_L62 = New System.Windows.Forms.TextBox
        Me.Text_L52 = New System.Windows.Forms.TextBox
        Me.Text_L42 = New System.Windows.Forms.TextBox
        Me.Text_L32 = New System.Windows.Forms.TextBox
        Me.Text_L22 = New System.Windows.Forms.TextBox
        Me.Text_L12 = New System.Windows.Forms.TextBox
        Me.Text_L2 = New System.Windows.Forms.TextBox
        Me.Text_RE2 = New System.Windows.Forms.TextBox
        Me.Text_L91 = New System.Windows.Forms.TextBox
        Me.Text_L81 = New System.Windows.Forms.TextBox
        Me.Text_L71 = New System.Windows.Forms.TextBox
        Me.Text_L61 = New System.Windows.Forms.TextBox
        Me.Text_L51 = New System.Windows.Forms.TextBox
        Me.Text_L41 = New System.Windows.Forms.TextBox
        Me.Text_L31 = New System.Windows.Forms.TextBox
        Me.Text_L21 = New System.Windows.Forms.TextBox
        Me.Text_L11 = New System.Windows.Forms.TextBox
        Me.Text_L1 = New System.Windows.Forms.TextBox
        Me.Text_RE1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Text_163K = New System.Windows.Forms.TextBox
        Me.Text_185K = New System.Windows.Forms.TextBox
        Me.Text_183K = New System.Windows.Forms.TextBox
        Me.Text_182K = New System.Windows.Forms.TextBox
        Me.Text_181K = New System.Windows.Forms.TextBox
        Me.Text_175K = New System.Windows.Forms.TextBox
        Me.Text_173K = New System.Windows.Forms.TextBox
        Me.Text_172K = New System.Windows.Forms.TextBox
        Me.Text_171K = New System.Windows.Forms.TextBox
        Me.Text_165K = New System.Windows.Forms.TextBox
        Me.Text_155K = New System.Windows.Forms.TextBox
        Me.Text_153K = New System.Windows.Forms.TextBox
        Me.Text_162K = New System.Windows.Forms.TextBox
        Me.Text_152K = New System.Windows.Forms.TextBox
        Me.Text_161K = New System.Windows.Forms.TextBox
        Me.Text_151K = New System.Windows.Forms.TextBox
        Me.Text_125K = New System.Windows.Forms.TextBox
        Me.Text_123K = New System.Windows.Forms.TextBox
        Me.Text_122K = New System.Windows.Forms.TextBox
        Me.Text_121K = New System.Windows.Forms.TextBox
        Me.Text_115K = New System.Windows.Forms.TextBox
        Me.Text_113K = New System.Windows.Forms.TextBox
        Me.Text_112K = New System.Windows.Forms.TextBox
        Me.Text_111K = New System.Windows.Forms.TextBox
        Me.Text_K105 = New System.Windows.Forms.TextBox
        Me.Text_K95 = New System.Windows.Forms.TextBox
        Me.Text_K85 = New System.Windows.Forms.TextBox
        Me.Text_K75 = New System.Windows.Forms.TextBox
        Me.Text_K65 = New System.Windows.Forms.TextBox
        Me.Text_K55 = New System.Windows.Forms.TextBox
        Me.Text_K45 = New System.Windows.Forms.TextBox
        Me.Text_K35 = New System.Windows.Forms.TextBox
        Me.Text_K25 = New System.Windows.Forms.TextBox
        Me.Text_K15 = New System.Windows.Forms.TextBox
        Me.Text_K5 = New System.Windows.Forms.TextBox
        Me.Text_K103 = New System.Windows.Forms.TextBox
        Me.Text_K93 = New System.Windows.Forms.TextBox
        Me.Text_K83 = New System.Windows.Forms.TextBox
        Me.Text_K73 = New System.Windows.Forms.TextBox
        Me.Text_K63 = New System.Windows.Forms.TextBox
        Me.Text_K53 = New System.Windows.Forms.TextBox
        Me.Text_K43 = New System.Windows.Forms.TextBox
        Me.Text_K33 = New System.Windows.Forms.TextBox
        Me.Text_K23 = New System.Windows.Forms.TextBox
        Me.Text_K13 = New System.Windows.Forms.TextBox
        Me.Text_K3 = New System.Windows.Forms.TextBox
        Me.Text_K102 = New System.Windows.Forms.TextBox
        Me.Text_K92 = New System.Windows.Forms.TextBox
        Me.Text_K82 = New System.Windows.Forms.TextBox
        Me.Text_K72 = New System.Windows.Forms.TextBox
        Me.Text_K62 = New System.Windows.Forms.TextBox
        Me.Text_K52 = New System.Windows.Forms.TextBox
        Me.Text_K42 = New System.Windows.Forms.TextBox
        Me.Text_K32 = New System.Windows.Forms.TextBox
        Me.Text_K22 = New System.Windows.Forms.TextBox
        Me.Text_K12 = New System.Windows.Forms.TextBox
        Me.Text_K2 = New System.Windows.Forms.TextBox
        Me.Text_K101 = New System.Windows.Forms.TextBox
        Me.Text_K91 = New System.Windows.Forms.TextBox
        Me.Text_K81 = New System.Windows.Forms.TextBox
        Me.Text_K71 = New System.Windows.Forms.TextBox
        Me.Text_K61 = New System.Windows.Forms.TextBox
        Me.Text_K51 = New System.Windows.Forms.TextBox
        Me.Text_K41 = New System.Windows.Forms.TextBox
        Me.Text_K31 = New System.Windows.Forms.TextBox
        Me.Text_K21 = New System.Windows.Forms.TextBox
        Me.Text_K11 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Text_K1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Text_V1 = New System.Windows.Forms.TextBox
        Me.Text_V3 = New System.Windows.Forms.TextBox
        Me.Text_V2 = New System.Windows.Forms.TextBox
        Me.Text_P1 = New System.Windows.Forms.TextBox
        Me.Text_R1 = New System.Windows.Forms.TextBox
        Me.Text_MM1 = New System.Windows.Forms.TextBox
        Me.Text_HM1 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Text_P3 = New System.Windows.Forms.TextBox
        Me.Text_R3 = New System.Windows.Forms.TextBox
        Me.Text_MM3 = New System.Windows.Forms.TextBox
        Me.Text_HM3 = New System.Windows.Forms.TextBox
        Me.Text_RS3 = New System.Windows.Forms.TextBox
        Me.Text_FR3 = New System.Windows.Forms.TextBox
        Me.Text_M3 = New System.Windows.Forms.TextBox
        Me.Text_D3 = New System.Windows.Forms.TextBox
        Me.Text_C3 = New System.Windows.Forms.TextBox
        Me.Text_P2 = New System.Windows.Forms.TextBox
        Me.Text_R2 = New System.Windows.Forms.TextBox
        Me.Text_MM2 = New System.Windows.Forms.TextBox
        Me.Text_HM2 = New System.Windows.Forms.TextBox
        Me.Text_RS2 = New System.Windows.Forms.TextBox
        Me.Text_FR2 = New System.Windows.Forms.TextBox
        Me.Text_M2 = New System.Windows.Forms.TextBox
        Me.Text_D2 = New System.Windows.Forms.TextBox
        Me.Text_C2 = New System.Windows.Forms.TextBox
        Me.Text_RS1 = New System.Windows.Forms.TextBox
        Me.Text_FR1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Text_M1 = New System.Windows.Forms.TextBox
        Me.Text_D1 = New System.Windows.Forms.TextBox
        Me.Text_C1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Check_TelNo = New System.Windows.Forms.CheckBox
        Me.Check_Form = New System.Windows.Forms.CheckBox
        Me.But_Txt = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.But_LOC_UP = New System.Windows.Forms.Button
        Me.But_LOC_LOD = New System.Windows.Forms.Button
        Me.But_ManagerInDb = New System.Windows.Forms.Button
        Me.But_InWork = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Check_NoMyQTH = New System.Windows.Forms.CheckBox
        Me.Text_Font2 = New System.Windows.Forms.TextBox
        Me.Text_Y2 = New System.Windows.Forms.TextBox
        Me.Text_X2 = New System.Windows.Forms.TextBox
        Me.Text_Font1 = New System.Windows.Forms.TextBox
        Me.Text_Y1 = New System.Windows.Forms.TextBox
        Me.Text_X1 = New System.Windows.Forms.TextBox
        Me.But_Pr2 = New System.Windows.Forms.Button
        Me.But_Pr1 = New System.Windows.Forms.Button
        Me.Text_MY = New System.Windows.Forms.TextBox
        Me.But_KEN2 = New System.Windows.Forms.Button
        Me.But_KEN1 = New System.Windows.Forms.Button
        Me.Text_DX = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text_Manager = New System.Windows.Forms.TextBox
        Me.Text_CAL = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Tab_SWLprint = New System.Windows.Forms.TabPage
        Me.But_Recheck = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label_format = New System.Windows.Forms.Label
        Me.But_SWLprint = New System.Windows.Forms.Button
        Me.Label_DXcal = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Text_SWLmsg = New System.Windows.Forms.TextBox
        Me.Text_SWL = New System.Windows.Forms.TextBox
        Me.Text_MSG = New System.Windows.Forms.TextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label_DtNumber = New System.Windows.Forms.Label
        Me.Label_QSLmaisu = New System.Windows.Forms.Label
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog3 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument
        Me.But_HELP = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.Text_EndNo.SuspendLayout()
        Me.Group_DxJa.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tab_SWLprint.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Text_EndNo)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.Tab_SWLprint)
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1269, 671)
        Me.TabControl1.TabIndex = 0
        '
        'Text_EndNo
        '
        Me.Text_EndNo.AutoScroll = True
        Me.Text_EndNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_EndNo.Controls.Add(Me.Label23)
        Me.Text_EndNo.Controls.Add(Me.But_MainIn1)
        Me.Text_EndNo.Controls.Add(Me.But_MainIn2)
        Me.Text_EndNo.Controls.Add(Me.DateTimeP_End)
        Me.Text_EndNo.Controls.Add(Me.DateTimeP_Start)
        Me.Text_EndNo.Controls.Add(Me.Label30)
        Me.Text_EndNo.Controls.Add(Me.But_Cls)
        Me.Text_EndNo.Controls.Add(Me.Radio_Form5)
        Me.Text_EndNo.Controls.Add(Me.Radio_Form4)
        Me.Text_EndNo.Controls.Add(Me.Radio_Form3)
        Me.Text_EndNo.Controls.Add(Me.Radio_Form2)
        Me.Text_EndNo.Controls.Add(Me.Radio_Form1)
        Me.Text_EndNo.Controls.Add(Me.Label31)
        Me.Text_EndNo.Controls.Add(Me.Label25)
        Me.Text_EndNo.Controls.Add(Me.But_QSLprint)
        Me.Text_EndNo.Controls.Add(Me.But_Picup)
        Me.Text_EndNo.Controls.Add(Me.But_DATE)
        Me.Text_EndNo.Controls.Add(Me.Text_CalPre)
        Me.Text_EndNo.Controls.Add(Me.Check_KETA)
        Me.Text_EndNo.Controls.Add(Me.Butt_Tdel)
        Me.Text_EndNo.Controls.Add(Me.Check_TAKAO)
        Me.Text_EndNo.Controls.Add(Me.Check_DTend)
        Me.Text_EndNo.Controls.Add(Me.Check_JstGmt)
        Me.Text_EndNo.Controls.Add(Me.Check_portable)
        Me.Text_EndNo.Controls.Add(Me.Label24)
        Me.Text_EndNo.Controls.Add(Me.Label4)
        Me.Text_EndNo.Controls.Add(Me.Text_QslT)
        Me.Text_EndNo.Controls.Add(Me.But_QslT)
        Me.Text_EndNo.Controls.Add(Me.Label18)
        Me.Text_EndNo.Controls.Add(Me.Check_qslTdel)
        Me.Text_EndNo.Controls.Add(Me.But_MANE)
        Me.Text_EndNo.Controls.Add(Me.But_PRE)
        Me.Text_EndNo.Controls.Add(Me.But_CAL)
        Me.Text_EndNo.Controls.Add(Me.But_PRINT2)
        Me.Text_EndNo.Controls.Add(Me.But_Sort3)
        Me.Text_EndNo.Controls.Add(Me.But_Sort2)
        Me.Text_EndNo.Controls.Add(Me.But_Sort1)
        Me.Text_EndNo.Controls.Add(Me.Label3)
        Me.Text_EndNo.Controls.Add(Me.Group_DxJa)
        Me.Text_EndNo.Controls.Add(Me.Label27)
        Me.Text_EndNo.Controls.Add(Me.Label28)
        Me.Text_EndNo.Controls.Add(Me.TextEndNo)
        Me.Text_EndNo.Controls.Add(Me.Text_StartNo)
        Me.Text_EndNo.Controls.Add(Me.Label5)
        Me.Text_EndNo.Controls.Add(Me.Label48)
        Me.Text_EndNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_EndNo.Location = New System.Drawing.Point(4, 22)
        Me.Text_EndNo.Name = "Text_EndNo"
        Me.Text_EndNo.Padding = New System.Windows.Forms.Padding(3)
        Me.Text_EndNo.Size = New System.Drawing.Size(1261, 645)
        Me.Text_EndNo.TabIndex = 1
        Me.Text_EndNo.Text = "　ＱＳＬカード印刷　"
        Me.Text_EndNo.ToolTipText = "用紙を選択します。"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(652, 291)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(568, 32)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = "★　ＪＡＲＬ未登録者の削除：②の「未発行データ、日付指定データ」に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ついては、ＱＳＬＴ欄が「＃（JARL未登録）」のものを除きます。"
        Me.ToolTip1.SetToolTip(Me.Label23, "作成された「QSLprint.TXT」の内容を確認してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内容確認次で確認できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　メイン画面の⑩ファイル内容確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　印刷ソート欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'But_MainIn1
        '
        Me.But_MainIn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_MainIn1.Location = New System.Drawing.Point(193, 83)
        Me.But_MainIn1.Name = "But_MainIn1"
        Me.But_MainIn1.Size = New System.Drawing.Size(16, 17)
        Me.But_MainIn1.TabIndex = 75
        Me.But_MainIn1.Text = "M"
        Me.ToolTip1.SetToolTip(Me.But_MainIn1, "メイン画面のカレントレコードから取込")
        Me.But_MainIn1.UseVisualStyleBackColor = False
        '
        'But_MainIn2
        '
        Me.But_MainIn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_MainIn2.Location = New System.Drawing.Point(193, 109)
        Me.But_MainIn2.Name = "But_MainIn2"
        Me.But_MainIn2.Size = New System.Drawing.Size(16, 17)
        Me.But_MainIn2.TabIndex = 74
        Me.But_MainIn2.Text = "M"
        Me.ToolTip1.SetToolTip(Me.But_MainIn2, "メイン画面のカレントレコードから取込")
        Me.But_MainIn2.UseVisualStyleBackColor = False
        '
        'DateTimeP_End
        '
        Me.DateTimeP_End.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimeP_End.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimeP_End.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeP_End.Location = New System.Drawing.Point(38, 105)
        Me.DateTimeP_End.Name = "DateTimeP_End"
        Me.DateTimeP_End.Size = New System.Drawing.Size(153, 20)
        Me.DateTimeP_End.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.DateTimeP_End, "終了日付を選択します。開始日付を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右のＭボタンでメイン画面のカレントレコ" & _
                "ードの日時を取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼ボタンでカレンダーを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DateTimeP_Start
        '
        Me.DateTimeP_Start.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimeP_Start.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimeP_Start.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeP_Start.Location = New System.Drawing.Point(38, 82)
        Me.DateTimeP_Start.Name = "DateTimeP_Start"
        Me.DateTimeP_Start.Size = New System.Drawing.Size(153, 20)
        Me.DateTimeP_Start.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.DateTimeP_Start, "開始日付を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値＝環境へ登録日（前回印刷等を行った日付）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右のＭボタンでメイン画面のカレントレコードの日時を取" & _
                "り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼ボタンでカレンダーを表示します。")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(211, 22)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "裏白紙　フリー　枠のみ　　－ ＳＷＬ －" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　" & "　　　　　　　　" & "裏白紙　 フリー"
        Me.ToolTip1.SetToolTip(Me.Label30, "様式を選択してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "裏面白紙とフリーフォーマットについては次回も自動で選択されます。")
        '
        'But_Cls
        '
        Me.But_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Cls.Location = New System.Drawing.Point(31, 146)
        Me.But_Cls.Name = "But_Cls"
        Me.But_Cls.Size = New System.Drawing.Size(70, 19)
        Me.But_Cls.TabIndex = 71
        Me.But_Cls.Text = "ｸﾘｱｰ"
        Me.ToolTip1.SetToolTip(Me.But_Cls, "開始、終了、コールサイン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上下のテキスト欄をクリアーします。")
        Me.But_Cls.UseVisualStyleBackColor = False
        '
        'Radio_Form5
        '
        Me.Radio_Form5.AutoSize = True
        Me.Radio_Form5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Radio_Form5.Location = New System.Drawing.Point(182, 60)
        Me.Radio_Form5.Name = "Radio_Form5"
        Me.Radio_Form5.Size = New System.Drawing.Size(14, 13)
        Me.Radio_Form5.TabIndex = 69
        Me.Radio_Form5.TabStop = True
        Me.Radio_Form5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_Form5, "フリー様式によりＳＷＬ印刷を行います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "終了するとフリー印刷にチェックが変更されます。")
        Me.Radio_Form5.UseVisualStyleBackColor = True
        '
        'Radio_Form4
        '
        Me.Radio_Form4.AutoSize = True
        Me.Radio_Form4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Radio_Form4.Location = New System.Drawing.Point(139, 60)
        Me.Radio_Form4.Name = "Radio_Form4"
        Me.Radio_Form4.Size = New System.Drawing.Size(14, 13)
        Me.Radio_Form4.TabIndex = 68
        Me.Radio_Form4.TabStop = True
        Me.Radio_Form4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_Form4, "裏面白紙によりＳＷＬ印刷を行います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷後は裏面白紙が選択されます。")
        Me.Radio_Form4.UseVisualStyleBackColor = True
        '
        'Radio_Form3
        '
        Me.Radio_Form3.AutoSize = True
        Me.Radio_Form3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Radio_Form3.Location = New System.Drawing.Point(96, 60)
        Me.Radio_Form3.Name = "Radio_Form3"
        Me.Radio_Form3.Size = New System.Drawing.Size(14, 13)
        Me.Radio_Form3.TabIndex = 67
        Me.Radio_Form3.TabStop = True
        Me.Radio_Form3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_Form3, "裏面白紙の枠のみを印刷します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "データは印刷されません。")
        Me.Radio_Form3.UseVisualStyleBackColor = True
        '
        'Radio_Form2
        '
        Me.Radio_Form2.AutoSize = True
        Me.Radio_Form2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Radio_Form2.Location = New System.Drawing.Point(53, 60)
        Me.Radio_Form2.Name = "Radio_Form2"
        Me.Radio_Form2.Size = New System.Drawing.Size(14, 13)
        Me.Radio_Form2.TabIndex = 66
        Me.Radio_Form2.TabStop = True
        Me.Radio_Form2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_Form2, "フリースタイル印刷を行います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事前にフォーマットを選択しておいてください。")
        Me.Radio_Form2.UseVisualStyleBackColor = True
        '
        'Radio_Form1
        '
        Me.Radio_Form1.AutoSize = True
        Me.Radio_Form1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Radio_Form1.Location = New System.Drawing.Point(10, 60)
        Me.Radio_Form1.Name = "Radio_Form1"
        Me.Radio_Form1.Size = New System.Drawing.Size(14, 13)
        Me.Radio_Form1.TabIndex = 65
        Me.Radio_Form1.TabStop = True
        Me.Radio_Form1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_Form1, "裏面白紙の定型印刷を行います。")
        Me.Radio_Form1.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(413, 235)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(194, 32)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "★　フリー様式の場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　事前に様式を要選択"
        Me.ToolTip1.SetToolTip(Me.Label31, "作成された「QSLprint.TXT」の内容を確認してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内容確認次で確認できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　メイン画面の⑩ファイル内容確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　印刷ソート欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(619, 105)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(387, 48)
        Me.Label25.TabIndex = 62
        Me.Label25.Text = "★　事前に「QSLprint.TXT」を要チェック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　⑤の印刷開始後は①～③は「QSLp" & _
            "rint.TXT」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　が更新（再作成）されるため要注意"
        Me.ToolTip1.SetToolTip(Me.Label25, "作成された「QSLprint.TXT」の内容を確認してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内容確認次で確認できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　メイン画面の⑩ファイル内容確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　印刷ソート欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'But_QSLprint
        '
        Me.But_QSLprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_QSLprint.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_QSLprint.Location = New System.Drawing.Point(751, 27)
        Me.But_QSLprint.Name = "But_QSLprint"
        Me.But_QSLprint.Size = New System.Drawing.Size(146, 51)
        Me.But_QSLprint.TabIndex = 56
        Me.But_QSLprint.Text = "⑤　印  刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.But_QSLprint, "④実施時に作成される「QSLprint.TXT」の「Cardno」を指定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "全印刷の場合　⇒　1　~　9999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "範囲指定印刷　⇒　印刷範囲数値を入力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1枚印刷　⇒　開始・終" & _
                "了共に同一数字を記入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　" & "or、現レコードを使用")
        Me.But_QSLprint.UseVisualStyleBackColor = False
        '
        'But_Picup
        '
        Me.But_Picup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Picup.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Picup.Location = New System.Drawing.Point(227, 31)
        Me.But_Picup.Name = "But_Picup"
        Me.But_Picup.Size = New System.Drawing.Size(171, 39)
        Me.But_Picup.TabIndex = 1
        Me.But_Picup.Text = "②　未発行データ抽出"
        Me.But_Picup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_Picup, "未発行データ「ＱＱＳＬＴ」欄が半角のスペースの局のみを次の条件により抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ラジオボタンの選" & _
                "択状態により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＡＬＬ　＝　全て抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＤＸ　　＝　ＪＡ以外を抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＪＡ　　＝　ＪＡのみを抽出")
        Me.But_Picup.UseVisualStyleBackColor = False
        '
        'But_DATE
        '
        Me.But_DATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_DATE.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_DATE.Location = New System.Drawing.Point(227, 95)
        Me.But_DATE.Name = "But_DATE"
        Me.But_DATE.Size = New System.Drawing.Size(171, 39)
        Me.But_DATE.TabIndex = 9
        Me.But_DATE.Text = "②　日付指定抽出"
        Me.But_DATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_DATE, "左のいつから～いつまでの範囲のデータを次により抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　条件１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　　発送等チェックＯＮ　　＝　発送欄が未記入の物" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　発送等チェックＯＦＦ　＝　発送済にかかわらず" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　条件２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ＡＬＬ　＝　全て抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ＤＸ　　＝　ＪＡ以外を抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ＪＡ　　＝　ＪＡのみを抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_DATE.UseVisualStyleBackColor = False
        '
        'Text_CalPre
        '
        Me.Text_CalPre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_CalPre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text_CalPre.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_CalPre.Location = New System.Drawing.Point(34, 187)
        Me.Text_CalPre.Name = "Text_CalPre"
        Me.Text_CalPre.Size = New System.Drawing.Size(157, 25)
        Me.Text_CalPre.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Text_CalPre, "プリフィックスまたはコールサインを記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　此処をダブルクリックでワーク欄のコールサインを取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ワーク欄にコールサインが記入されていない場合はカレントレコードからコールサインを取得し" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　未記入状態で右の「コールサイン検索」～「マネージャ検索」でワークランまたはカレントディレクトリ" & _
                "ー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　より自動で記入検索を行います。")
        '
        'Check_KETA
        '
        Me.Check_KETA.AutoSize = True
        Me.Check_KETA.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_KETA.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_KETA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_KETA.Location = New System.Drawing.Point(686, 258)
        Me.Check_KETA.Name = "Check_KETA"
        Me.Check_KETA.Size = New System.Drawing.Size(578, 20)
        Me.Check_KETA.TabIndex = 50
        Me.Check_KETA.Text = "⑥ レ＝周波数表示(160m、80m、3桁（100HZまで）、その他は「.」まで"
        Me.ToolTip1.SetToolTip(Me.Check_KETA, resources.GetString("Check_KETA.ToolTip"))
        Me.Check_KETA.UseVisualStyleBackColor = False
        '
        'Butt_Tdel
        '
        Me.Butt_Tdel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Butt_Tdel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Butt_Tdel.Location = New System.Drawing.Point(227, 251)
        Me.Butt_Tdel.Name = "Butt_Tdel"
        Me.Butt_Tdel.Size = New System.Drawing.Size(171, 28)
        Me.Butt_Tdel.TabIndex = 49
        Me.Butt_Tdel.Text = "メイン検索時の発送済削除"
        Me.ToolTip1.SetToolTip(Me.Butt_Tdel, "現在の抽出済データから発送済のものを除きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＱＳＬＴ欄が「半角スペース」以外のものを除きま" & _
                "す。")
        Me.Butt_Tdel.UseVisualStyleBackColor = False
        '
        'Check_TAKAO
        '
        Me.Check_TAKAO.AutoSize = True
        Me.Check_TAKAO.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_TAKAO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_TAKAO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_TAKAO.Location = New System.Drawing.Point(686, 235)
        Me.Check_TAKAO.Name = "Check_TAKAO"
        Me.Check_TAKAO.Size = New System.Drawing.Size(199, 20)
        Me.Check_TAKAO.TabIndex = 47
        Me.Check_TAKAO.Text = "⑤ TAKAOフォント使用"
        Me.ToolTip1.SetToolTip(Me.Check_TAKAO, resources.GetString("Check_TAKAO.ToolTip"))
        Me.Check_TAKAO.UseVisualStyleBackColor = False
        '
        'Check_DTend
        '
        Me.Check_DTend.AutoSize = True
        Me.Check_DTend.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_DTend.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_DTend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_DTend.Location = New System.Drawing.Point(686, 189)
        Me.Check_DTend.Name = "Check_DTend"
        Me.Check_DTend.Size = New System.Drawing.Size(371, 20)
        Me.Check_DTend.TabIndex = 46
        Me.Check_DTend.Text = "③ Data End 印刷　レ＝印刷　　□＝未印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.Check_DTend, resources.GetString("Check_DTend.ToolTip"))
        Me.Check_DTend.UseVisualStyleBackColor = False
        '
        'Check_JstGmt
        '
        Me.Check_JstGmt.AutoSize = True
        Me.Check_JstGmt.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_JstGmt.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_JstGmt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_JstGmt.Location = New System.Drawing.Point(686, 212)
        Me.Check_JstGmt.Name = "Check_JstGmt"
        Me.Check_JstGmt.Size = New System.Drawing.Size(514, 20)
        Me.Check_JstGmt.TabIndex = 45
        Me.Check_JstGmt.Text = "④ ＪＡ局の場合の時間、メッセージ変更　レ＝JST　　□＝GMT"
        Me.ToolTip1.SetToolTip(Me.Check_JstGmt, resources.GetString("Check_JstGmt.ToolTip"))
        Me.Check_JstGmt.UseVisualStyleBackColor = False
        '
        'Check_portable
        '
        Me.Check_portable.AutoSize = True
        Me.Check_portable.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_portable.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_portable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_portable.Location = New System.Drawing.Point(686, 166)
        Me.Check_portable.Name = "Check_portable"
        Me.Check_portable.Size = New System.Drawing.Size(307, 20)
        Me.Check_portable.TabIndex = 44
        Me.Check_portable.Text = "② 移動局の場合ホームコールへ送る"
        Me.ToolTip1.SetToolTip(Me.Check_portable, "　「/」のある場合は移動地を除く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　設定内容は画面終了時に" & _
                "次の環境へ自動保存されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　70000050   AllCardOption　（データは６桁の０or１、０＝チェックオフ、１＝チェックオン）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　左から" & _
                "①発送除く、②ホームコールへ送る、③ＤＡＴＡＥＮＤ印刷、④ＪＡの時間変換、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　⑤タカオフォントの使用、⑥周波数の桁揃等")
        Me.Check_portable.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(19, 291)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(583, 32)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "② の抽出はこの画面またはメイン画面で抽出" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③ のソートでマネー" & _
            "ジャチェック＆「QSLprint.TXT」の更新（作成）実施"
        Me.ToolTip1.SetToolTip(Me.Label24, "現レコード印刷以外は、メイン画面に表示されているすべてのデータを印刷します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "このため、「④印刷」実施前に必ずデータの抽出を行っておく必要があります。")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(942, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 11)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "書換文字"
        '
        'Text_QslT
        '
        Me.Text_QslT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_QslT.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_QslT.Location = New System.Drawing.Point(944, 61)
        Me.Text_QslT.Name = "Text_QslT"
        Me.Text_QslT.Size = New System.Drawing.Size(59, 26)
        Me.Text_QslT.TabIndex = 33
        Me.Text_QslT.Text = "T"
        Me.Text_QslT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_QslT, "ＱＳＬＴ欄（カード発行欄へ記入する文字）を書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　「T」が標準ですが、「G」、「D」、「J」、「T0605」など半角5文字以内の文字を入れることが出来ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　メイン" & _
                "画面に選択されている全てのデータに記号が書き込まれます。")
        '
        'But_QslT
        '
        Me.But_QslT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_QslT.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_QslT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.But_QslT.Location = New System.Drawing.Point(1027, 24)
        Me.But_QslT.Name = "But_QslT"
        Me.But_QslT.Size = New System.Drawing.Size(226, 60)
        Me.But_QslT.TabIndex = 32
        Me.But_QslT.Text = "⑦　抽出データへ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　発行済処理"
        Me.ToolTip1.SetToolTip(Me.But_QslT, resources.GetString("But_QslT.ToolTip"))
        Me.But_QslT.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 171)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 11)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "コールサイン、プリフィックス"
        '
        'Check_qslTdel
        '
        Me.Check_qslTdel.AutoSize = True
        Me.Check_qslTdel.BackColor = System.Drawing.Color.MediumBlue
        Me.Check_qslTdel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_qslTdel.ForeColor = System.Drawing.Color.Yellow
        Me.Check_qslTdel.Location = New System.Drawing.Point(4, 231)
        Me.Check_qslTdel.Name = "Check_qslTdel"
        Me.Check_qslTdel.Size = New System.Drawing.Size(196, 52)
        Me.Check_qslTdel.TabIndex = 21
        Me.Check_qslTdel.Text = "① 発送済等を除く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ｔ欄がスペース以外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　の場合は印刷しない"
        Me.ToolTip1.SetToolTip(Me.Check_qslTdel, resources.GetString("Check_qslTdel.ToolTip"))
        Me.Check_qslTdel.UseVisualStyleBackColor = False
        '
        'But_MANE
        '
        Me.But_MANE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_MANE.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_MANE.Location = New System.Drawing.Point(227, 213)
        Me.But_MANE.Name = "But_MANE"
        Me.But_MANE.Size = New System.Drawing.Size(171, 32)
        Me.But_MANE.TabIndex = 20
        Me.But_MANE.Text = "②　マネージャ検索　"
        Me.But_MANE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_MANE, "左に記入のマネージャから同じマネージャの局を抽出します。")
        Me.But_MANE.UseVisualStyleBackColor = False
        '
        'But_PRE
        '
        Me.But_PRE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_PRE.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_PRE.Location = New System.Drawing.Point(227, 180)
        Me.But_PRE.Name = "But_PRE"
        Me.But_PRE.Size = New System.Drawing.Size(171, 32)
        Me.But_PRE.TabIndex = 18
        Me.But_PRE.Text = "②　プリフィックス検索"
        Me.But_PRE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_PRE, "左に記入のデータをプリフィックス欄から抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　未記入の場合はワークランから取得しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ワーク欄にも未記入の場合はカレントレコードより取得します。")
        Me.But_PRE.UseVisualStyleBackColor = False
        '
        'But_CAL
        '
        Me.But_CAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_CAL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_CAL.Location = New System.Drawing.Point(227, 147)
        Me.But_CAL.Name = "But_CAL"
        Me.But_CAL.Size = New System.Drawing.Size(171, 32)
        Me.But_CAL.TabIndex = 17
        Me.But_CAL.Text = "②　コールサイン検索"
        Me.But_CAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_CAL, "左に記入のデータをコールサイン欄から抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　未記入の場合はワークランから取得します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　ワーク欄にも未記入の場合はカレントレコードより取得します。")
        Me.But_CAL.UseVisualStyleBackColor = False
        '
        'But_PRINT2
        '
        Me.But_PRINT2.BackColor = System.Drawing.Color.Turquoise
        Me.But_PRINT2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_PRINT2.Location = New System.Drawing.Point(1027, 98)
        Me.But_PRINT2.Name = "But_PRINT2"
        Me.But_PRINT2.Size = New System.Drawing.Size(226, 84)
        Me.But_PRINT2.TabIndex = 8
        Me.But_PRINT2.Text = "現レコード印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "②～⑦を一括処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＳWL⇒ＳＷＬ印刷画面"
        Me.ToolTip1.SetToolTip(Me.But_PRINT2, resources.GetString("But_PRINT2.ToolTip"))
        Me.But_PRINT2.UseVisualStyleBackColor = False
        '
        'But_Sort3
        '
        Me.But_Sort3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Sort3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Sort3.Location = New System.Drawing.Point(416, 160)
        Me.But_Sort3.Name = "But_Sort3"
        Me.But_Sort3.Size = New System.Drawing.Size(177, 45)
        Me.But_Sort3.TabIndex = 7
        Me.But_Sort3.Text = "③ ｺｰﾙ順単純ｿｰﾄ"
        Me.But_Sort3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_Sort3, "コール順単純ソートを実施します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　カート゛発送用のデータを「ソートＤＴ」欄に書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　併せてマネージャチェックとQSLp" & _
                "rint.TXTを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　印刷開始後はソートは実施しないでください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_Sort3.UseVisualStyleBackColor = False
        '
        'But_Sort2
        '
        Me.But_Sort2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Sort2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Sort2.Location = New System.Drawing.Point(416, 95)
        Me.But_Sort2.Name = "But_Sort2"
        Me.But_Sort2.Size = New System.Drawing.Size(177, 51)
        Me.But_Sort2.TabIndex = 6
        Me.But_Sort2.Text = "③　降順ソート"
        Me.But_Sort2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_Sort2, "カード発送用に降順ソートします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　カート゛発送用のデータを「ソートＤＴ」欄に書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　併せてマネージャチェックとQSLprint.TXTを" & _
                "作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　印刷開始後はソートは実施しないでください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_Sort2.UseVisualStyleBackColor = False
        '
        'But_Sort1
        '
        Me.But_Sort1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Sort1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Sort1.Location = New System.Drawing.Point(415, 31)
        Me.But_Sort1.Name = "But_Sort1"
        Me.But_Sort1.Size = New System.Drawing.Size(177, 51)
        Me.But_Sort1.TabIndex = 2
        Me.But_Sort1.Text = "③　昇順ソート"
        Me.But_Sort1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_Sort1, "カード発送用に昇順ソートを実施します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　カート゛発送用のデータを「ソートＤＴ」欄に" & _
                "書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　併せてマネージャチェックとQSLprint.TXTを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フリーフォーマットの場合は実施前に様式を選択しておいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　印刷開始後はソートは実施しないでください。")
        Me.But_Sort1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(21, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1153, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "① 用紙選択　　　⇒　　　② データ抽出　　⇒　 ③ ソート　　⇒ 　　　④ 範囲指定　 " & _
            "⇒ 　⑤ 印刷　⇒　　⑥ 発行済記号　⇒   ⑦ 発行記録"
        '
        'Group_DxJa
        '
        Me.Group_DxJa.Controls.Add(Me.Radio_JA)
        Me.Group_DxJa.Controls.Add(Me.Radio_DX)
        Me.Group_DxJa.Controls.Add(Me.Radio_ALL)
        Me.Group_DxJa.Controls.Add(Me.Label36)
        Me.Group_DxJa.Location = New System.Drawing.Point(236, 70)
        Me.Group_DxJa.Name = "Group_DxJa"
        Me.Group_DxJa.Size = New System.Drawing.Size(160, 33)
        Me.Group_DxJa.TabIndex = 48
        Me.Group_DxJa.TabStop = False
        '
        'Radio_JA
        '
        Me.Radio_JA.AutoSize = True
        Me.Radio_JA.Location = New System.Drawing.Point(114, 6)
        Me.Radio_JA.Name = "Radio_JA"
        Me.Radio_JA.Size = New System.Drawing.Size(35, 15)
        Me.Radio_JA.TabIndex = 2
        Me.Radio_JA.Text = "JA"
        Me.ToolTip1.SetToolTip(Me.Radio_JA, "ＪＡのみを選択します。")
        Me.Radio_JA.UseVisualStyleBackColor = True
        '
        'Radio_DX
        '
        Me.Radio_DX.AutoSize = True
        Me.Radio_DX.Location = New System.Drawing.Point(73, 6)
        Me.Radio_DX.Name = "Radio_DX"
        Me.Radio_DX.Size = New System.Drawing.Size(35, 15)
        Me.Radio_DX.TabIndex = 1
        Me.Radio_DX.Text = "DX"
        Me.ToolTip1.SetToolTip(Me.Radio_DX, "ＤＸのみを選択します。")
        Me.Radio_DX.UseVisualStyleBackColor = True
        '
        'Radio_ALL
        '
        Me.Radio_ALL.AutoSize = True
        Me.Radio_ALL.Checked = True
        Me.Radio_ALL.Location = New System.Drawing.Point(28, 6)
        Me.Radio_ALL.Name = "Radio_ALL"
        Me.Radio_ALL.Size = New System.Drawing.Size(41, 15)
        Me.Radio_ALL.TabIndex = 0
        Me.Radio_ALL.TabStop = True
        Me.Radio_ALL.Text = "All"
        Me.ToolTip1.SetToolTip(Me.Radio_ALL, "全てを選択（ＪＡ　&　ＤＸ）")
        Me.Radio_ALL.UseVisualStyleBackColor = True
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
