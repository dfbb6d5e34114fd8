Partial Class DXCC_Count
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
    '（Mono の Chart は BeginInit/EndInit と ChartAreas・Series・Legends・Titles の追加で例外になるので使わない。グラフは Chart1_Paint が描く）
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tab_DXCC = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.But_Count = New System.Windows.Forms.Button()
        Me.Check_NotKey = New System.Windows.Forms.CheckBox()
        Me.Check_Print = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Text_219 = New System.Windows.Forms.TextBox()
        Me.Text_235 = New System.Windows.Forms.TextBox()
        Me.Text_240 = New System.Windows.Forms.TextBox()
        Me.Text_230 = New System.Windows.Forms.TextBox()
        Me.Text_220 = New System.Windows.Forms.TextBox()
        Me.Text_218 = New System.Windows.Forms.TextBox()
        Me.Text_221 = New System.Windows.Forms.TextBox()
        Me.Text_224 = New System.Windows.Forms.TextBox()
        Me.Text_228 = New System.Windows.Forms.TextBox()
        Me.Text_250 = New System.Windows.Forms.TextBox()
        Me.Text_2T = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text_319 = New System.Windows.Forms.TextBox()
        Me.Text_335 = New System.Windows.Forms.TextBox()
        Me.Text_370 = New System.Windows.Forms.TextBox()
        Me.Text_310 = New System.Windows.Forms.TextBox()
        Me.Text_314 = New System.Windows.Forms.TextBox()
        Me.Text_318 = New System.Windows.Forms.TextBox()
        Me.Text_321 = New System.Windows.Forms.TextBox()
        Me.Text_324 = New System.Windows.Forms.TextBox()
        Me.Text_328 = New System.Windows.Forms.TextBox()
        Me.Text_350 = New System.Windows.Forms.TextBox()
        Me.Text_3T = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text_419 = New System.Windows.Forms.TextBox()
        Me.Text_435 = New System.Windows.Forms.TextBox()
        Me.Text_470 = New System.Windows.Forms.TextBox()
        Me.Text_414 = New System.Windows.Forms.TextBox()
        Me.Text_418 = New System.Windows.Forms.TextBox()
        Me.Text_421 = New System.Windows.Forms.TextBox()
        Me.Text_424 = New System.Windows.Forms.TextBox()
        Me.Text_428 = New System.Windows.Forms.TextBox()
        Me.Text_450 = New System.Windows.Forms.TextBox()
        Me.Text_4T = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Text_519 = New System.Windows.Forms.TextBox()
        Me.Text_535 = New System.Windows.Forms.TextBox()
        Me.Text_570 = New System.Windows.Forms.TextBox()
        Me.Text_510 = New System.Windows.Forms.TextBox()
        Me.Text_514 = New System.Windows.Forms.TextBox()
        Me.Text_518 = New System.Windows.Forms.TextBox()
        Me.Text_521 = New System.Windows.Forms.TextBox()
        Me.Text_524 = New System.Windows.Forms.TextBox()
        Me.Text_528 = New System.Windows.Forms.TextBox()
        Me.Text_550 = New System.Windows.Forms.TextBox()
        Me.Text_5T = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Text_719 = New System.Windows.Forms.TextBox()
        Me.Text_735 = New System.Windows.Forms.TextBox()
        Me.Text_770 = New System.Windows.Forms.TextBox()
        Me.Text_710 = New System.Windows.Forms.TextBox()
        Me.Text_714 = New System.Windows.Forms.TextBox()
        Me.Text_718 = New System.Windows.Forms.TextBox()
        Me.Text_721 = New System.Windows.Forms.TextBox()
        Me.Text_724 = New System.Windows.Forms.TextBox()
        Me.Text_728 = New System.Windows.Forms.TextBox()
        Me.Text_750 = New System.Windows.Forms.TextBox()
        Me.Text_7T = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_1M = New System.Windows.Forms.TextBox()
        Me.Text_1C = New System.Windows.Forms.TextBox()
        Me.Text_1S = New System.Windows.Forms.TextBox()
        Me.Text_1R = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text_All = New System.Windows.Forms.TextBox()
        Me.Text_On = New System.Windows.Forms.TextBox()
        Me.Text_Delete = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Text_AllMyR = New System.Windows.Forms.TextBox()
        Me.Text_OnMyR = New System.Windows.Forms.TextBox()
        Me.Text_DeleteMyR = New System.Windows.Forms.TextBox()
        Me.Text_AllMyT = New System.Windows.Forms.TextBox()
        Me.Text_OnMyT = New System.Windows.Forms.TextBox()
        Me.Text_DeleteMyT = New System.Windows.Forms.TextBox()
        Me.Text_AllMyTR = New System.Windows.Forms.TextBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Text_PicData = New System.Windows.Forms.TextBox()
        Me.But_KenDxcc = New System.Windows.Forms.Button()
        Me.Numeric_YEAR = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.But_Year = New System.Windows.Forms.Button()
        Me.ChecCalOut = New System.Windows.Forms.CheckBox()
        Me.ChecDateOut = New System.Windows.Forms.CheckBox()
        Me.ChecDateOutJST = New System.Windows.Forms.CheckBox()
        Me.ChecMixNew = New System.Windows.Forms.CheckBox()
        Me.Chec_PreOut = New System.Windows.Forms.CheckBox()
        Me.CheckDxccNo = New System.Windows.Forms.CheckBox()
        Me.Check_NotBando = New System.Windows.Forms.CheckBox()
        Me.Check_ListPrint = New System.Windows.Forms.CheckBox()
        Me.Text_DxccMsg = New System.Windows.Forms.TextBox()
        Me.But_LotwWW = New System.Windows.Forms.Button()
        Me.But_Digtal = New System.Windows.Forms.Button()
        Me.Radio_R = New System.Windows.Forms.RadioButton()
        Me.Radio_T = New System.Windows.Forms.RadioButton()
        Me.Radio_SP = New System.Windows.Forms.RadioButton()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Text_000 = New System.Windows.Forms.TextBox()
        Me.Text_001 = New System.Windows.Forms.TextBox()
        Me.Text_002 = New System.Windows.Forms.TextBox()
        Me.Text_003 = New System.Windows.Forms.TextBox()
        Me.Text_005 = New System.Windows.Forms.TextBox()
        Me.Text_006 = New System.Windows.Forms.TextBox()
        Me.Text_007 = New System.Windows.Forms.TextBox()
        Me.Text_008 = New System.Windows.Forms.TextBox()
        Me.Text_009 = New System.Windows.Forms.TextBox()
        Me.Text_010 = New System.Windows.Forms.TextBox()
        Me.Text_011 = New System.Windows.Forms.TextBox()
        Me.Text_012 = New System.Windows.Forms.TextBox()
        Me.Text_013 = New System.Windows.Forms.TextBox()
        Me.Text_014 = New System.Windows.Forms.TextBox()
        Me.Text_015 = New System.Windows.Forms.TextBox()
        Me.Text_100 = New System.Windows.Forms.TextBox()
        Me.Text_101 = New System.Windows.Forms.TextBox()
        Me.Text_102 = New System.Windows.Forms.TextBox()
        Me.Text_103 = New System.Windows.Forms.TextBox()
        Me.Text_105 = New System.Windows.Forms.TextBox()
        Me.Text_106 = New System.Windows.Forms.TextBox()
        Me.Text_107 = New System.Windows.Forms.TextBox()
        Me.Text_108 = New System.Windows.Forms.TextBox()
        Me.Text_109 = New System.Windows.Forms.TextBox()
        Me.Text_110 = New System.Windows.Forms.TextBox()
        Me.Text_111 = New System.Windows.Forms.TextBox()
        Me.Text_112 = New System.Windows.Forms.TextBox()
        Me.Text_113 = New System.Windows.Forms.TextBox()
        Me.Text_114 = New System.Windows.Forms.TextBox()
        Me.Text_115 = New System.Windows.Forms.TextBox()
        Me.Text_200 = New System.Windows.Forms.TextBox()
        Me.Text_201 = New System.Windows.Forms.TextBox()
        Me.Text_202 = New System.Windows.Forms.TextBox()
        Me.Text_203 = New System.Windows.Forms.TextBox()
        Me.Text_205 = New System.Windows.Forms.TextBox()
        Me.Text_206 = New System.Windows.Forms.TextBox()
        Me.Text_207 = New System.Windows.Forms.TextBox()
        Me.Text_208 = New System.Windows.Forms.TextBox()
        Me.Text_209 = New System.Windows.Forms.TextBox()
        Me.Text_210 = New System.Windows.Forms.TextBox()
        Me.Text_211 = New System.Windows.Forms.TextBox()
        Me.Text_212 = New System.Windows.Forms.TextBox()
        Me.Text_213 = New System.Windows.Forms.TextBox()
        Me.Text_214 = New System.Windows.Forms.TextBox()
        Me.Text_215 = New System.Windows.Forms.TextBox()
        Me.Text_300 = New System.Windows.Forms.TextBox()
        Me.Text_301 = New System.Windows.Forms.TextBox()
        Me.Text_302 = New System.Windows.Forms.TextBox()
        Me.Text_303 = New System.Windows.Forms.TextBox()
        Me.Text_305 = New System.Windows.Forms.TextBox()
        Me.Text_306 = New System.Windows.Forms.TextBox()
        Me.Text_307 = New System.Windows.Forms.TextBox()
        Me.Text_308 = New System.Windows.Forms.TextBox()
        Me.Text_309 = New System.Windows.Forms.TextBox()
        Me.Text310 = New System.Windows.Forms.TextBox()
        Me.Text_311 = New System.Windows.Forms.TextBox()
        Me.Text_312 = New System.Windows.Forms.TextBox()
        Me.Text_313 = New System.Windows.Forms.TextBox()
        Me.Text314 = New System.Windows.Forms.TextBox()
        Me.Text_315 = New System.Windows.Forms.TextBox()
        Me.Text_400 = New System.Windows.Forms.TextBox()
        Me.Text_401 = New System.Windows.Forms.TextBox()
        Me.Text_402 = New System.Windows.Forms.TextBox()
        Me.Text_403 = New System.Windows.Forms.TextBox()
        Me.Text_405 = New System.Windows.Forms.TextBox()
        Me.Text_406 = New System.Windows.Forms.TextBox()
        Me.Text_407 = New System.Windows.Forms.TextBox()
        Me.Text_408 = New System.Windows.Forms.TextBox()
        Me.Text_409 = New System.Windows.Forms.TextBox()
        Me.Text_410 = New System.Windows.Forms.TextBox()
        Me.Text_411 = New System.Windows.Forms.TextBox()
        Me.Text_412 = New System.Windows.Forms.TextBox()
        Me.Text_413 = New System.Windows.Forms.TextBox()
        Me.Text414 = New System.Windows.Forms.TextBox()
        Me.Text_415 = New System.Windows.Forms.TextBox()
        Me.Text_500 = New System.Windows.Forms.TextBox()
        Me.Text_501 = New System.Windows.Forms.TextBox()
        Me.Text_502 = New System.Windows.Forms.TextBox()
        Me.Text_503 = New System.Windows.Forms.TextBox()
        Me.Text_505 = New System.Windows.Forms.TextBox()
        Me.Text_506 = New System.Windows.Forms.TextBox()
        Me.Text_507 = New System.Windows.Forms.TextBox()
        Me.Text_508 = New System.Windows.Forms.TextBox()
        Me.Text_509 = New System.Windows.Forms.TextBox()
        Me.Text510 = New System.Windows.Forms.TextBox()
        Me.Text_511 = New System.Windows.Forms.TextBox()
        Me.Text_512 = New System.Windows.Forms.TextBox()
        Me.Text_513 = New System.Windows.Forms.TextBox()
        Me.Text514 = New System.Windows.Forms.TextBox()
        Me.Text_515 = New System.Windows.Forms.TextBox()
        Me.Text_600 = New System.Windows.Forms.TextBox()
        Me.Text_601 = New System.Windows.Forms.TextBox()
        Me.Text_602 = New System.Windows.Forms.TextBox()
        Me.Text_603 = New System.Windows.Forms.TextBox()
        Me.Text_605 = New System.Windows.Forms.TextBox()
        Me.Text_606 = New System.Windows.Forms.TextBox()
        Me.Text_607 = New System.Windows.Forms.TextBox()
        Me.Text_608 = New System.Windows.Forms.TextBox()
        Me.Text_609 = New System.Windows.Forms.TextBox()
        Me.Text_610 = New System.Windows.Forms.TextBox()
        Me.Text_611 = New System.Windows.Forms.TextBox()
        Me.Text_612 = New System.Windows.Forms.TextBox()
        Me.Text_613 = New System.Windows.Forms.TextBox()
        Me.Text_614 = New System.Windows.Forms.TextBox()
        Me.Text_615 = New System.Windows.Forms.TextBox()
        Me.Text_800 = New System.Windows.Forms.TextBox()
        Me.Text_801 = New System.Windows.Forms.TextBox()
        Me.Text_802 = New System.Windows.Forms.TextBox()
        Me.Text_803 = New System.Windows.Forms.TextBox()
        Me.Text_805 = New System.Windows.Forms.TextBox()
        Me.Text_806 = New System.Windows.Forms.TextBox()
        Me.Text_807 = New System.Windows.Forms.TextBox()
        Me.Text_808 = New System.Windows.Forms.TextBox()
        Me.Text_809 = New System.Windows.Forms.TextBox()
        Me.Text_810 = New System.Windows.Forms.TextBox()
        Me.Text_811 = New System.Windows.Forms.TextBox()
        Me.Text_812 = New System.Windows.Forms.TextBox()
        Me.Text_813 = New System.Windows.Forms.TextBox()
        Me.Text_814 = New System.Windows.Forms.TextBox()
        Me.Text_815 = New System.Windows.Forms.TextBox()
        Me.Label_AN = New System.Windows.Forms.Label()
        Me.Label_AF = New System.Windows.Forms.Label()
        Me.Label_AS = New System.Windows.Forms.Label()
        Me.Label_EU = New System.Windows.Forms.Label()
        Me.Label_NA = New System.Windows.Forms.Label()
        Me.Label_OC = New System.Windows.Forms.Label()
        Me.Label_SA = New System.Windows.Forms.Label()
        Me.Label_AL = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tab_DXCC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Numeric_YEAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_DXCC
        '
        Me.Tab_DXCC.Controls.Add(Me.TabPage1)
        Me.Tab_DXCC.Controls.Add(Me.TabPage2)
        Me.Tab_DXCC.Location = New System.Drawing.Point(4, 4)
        Me.Tab_DXCC.Name = "Tab_DXCC"
        Me.Tab_DXCC.SelectedIndex = 0
        Me.Tab_DXCC.Size = New System.Drawing.Size(1042, 672)
        Me.Tab_DXCC.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.But_Count)
        Me.TabPage1.Controls.Add(Me.Check_NotKey)
        Me.TabPage1.Controls.Add(Me.Check_Print)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Chart1)
        Me.TabPage1.Controls.Add(Me.Label91)
        Me.TabPage1.Controls.Add(Me.Text_PicData)
        Me.TabPage1.Controls.Add(Me.But_KenDxcc)
        Me.TabPage1.Controls.Add(Me.Numeric_YEAR)
        Me.TabPage1.Controls.Add(Me.Label95)
        Me.TabPage1.Controls.Add(Me.But_Year)
        Me.TabPage1.Controls.Add(Me.ChecCalOut)
        Me.TabPage1.Controls.Add(Me.ChecDateOut)
        Me.TabPage1.Controls.Add(Me.ChecDateOutJST)
        Me.TabPage1.Controls.Add(Me.ChecMixNew)
        Me.TabPage1.Controls.Add(Me.Chec_PreOut)
        Me.TabPage1.Controls.Add(Me.CheckDxccNo)
        Me.TabPage1.Controls.Add(Me.Check_NotBando)
        Me.TabPage1.Controls.Add(Me.Check_ListPrint)
        Me.TabPage1.Controls.Add(Me.Text_DxccMsg)
        Me.TabPage1.Controls.Add(Me.But_LotwWW)
        Me.TabPage1.Controls.Add(Me.But_Digtal)
        Me.TabPage1.Size = New System.Drawing.Size(1034, 646)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "ＤＸＣＣ集計"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Controls.Add(Me.Radio_R)
        Me.TabPage2.Controls.Add(Me.Radio_T)
        Me.TabPage2.Controls.Add(Me.Radio_SP)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.Text_000)
        Me.TabPage2.Controls.Add(Me.Text_001)
        Me.TabPage2.Controls.Add(Me.Text_002)
        Me.TabPage2.Controls.Add(Me.Text_003)
        Me.TabPage2.Controls.Add(Me.Text_005)
        Me.TabPage2.Controls.Add(Me.Text_006)
        Me.TabPage2.Controls.Add(Me.Text_007)
        Me.TabPage2.Controls.Add(Me.Text_008)
        Me.TabPage2.Controls.Add(Me.Text_009)
        Me.TabPage2.Controls.Add(Me.Text_010)
        Me.TabPage2.Controls.Add(Me.Text_011)
        Me.TabPage2.Controls.Add(Me.Text_012)
        Me.TabPage2.Controls.Add(Me.Text_013)
        Me.TabPage2.Controls.Add(Me.Text_014)
        Me.TabPage2.Controls.Add(Me.Text_015)
        Me.TabPage2.Controls.Add(Me.Text_100)
        Me.TabPage2.Controls.Add(Me.Text_101)
        Me.TabPage2.Controls.Add(Me.Text_102)
        Me.TabPage2.Controls.Add(Me.Text_103)
        Me.TabPage2.Controls.Add(Me.Text_105)
        Me.TabPage2.Controls.Add(Me.Text_106)
        Me.TabPage2.Controls.Add(Me.Text_107)
        Me.TabPage2.Controls.Add(Me.Text_108)
        Me.TabPage2.Controls.Add(Me.Text_109)
        Me.TabPage2.Controls.Add(Me.Text_110)
        Me.TabPage2.Controls.Add(Me.Text_111)
        Me.TabPage2.Controls.Add(Me.Text_112)
        Me.TabPage2.Controls.Add(Me.Text_113)
        Me.TabPage2.Controls.Add(Me.Text_114)
        Me.TabPage2.Controls.Add(Me.Text_115)
        Me.TabPage2.Controls.Add(Me.Text_200)
        Me.TabPage2.Controls.Add(Me.Text_201)
        Me.TabPage2.Controls.Add(Me.Text_202)
        Me.TabPage2.Controls.Add(Me.Text_203)
        Me.TabPage2.Controls.Add(Me.Text_205)
        Me.TabPage2.Controls.Add(Me.Text_206)
        Me.TabPage2.Controls.Add(Me.Text_207)
        Me.TabPage2.Controls.Add(Me.Text_208)
        Me.TabPage2.Controls.Add(Me.Text_209)
        Me.TabPage2.Controls.Add(Me.Text_210)
        Me.TabPage2.Controls.Add(Me.Text_211)
        Me.TabPage2.Controls.Add(Me.Text_212)
        Me.TabPage2.Controls.Add(Me.Text_213)
        Me.TabPage2.Controls.Add(Me.Text_214)
        Me.TabPage2.Controls.Add(Me.Text_215)
        Me.TabPage2.Controls.Add(Me.Text_300)
        Me.TabPage2.Controls.Add(Me.Text_301)
        Me.TabPage2.Controls.Add(Me.Text_302)
        Me.TabPage2.Controls.Add(Me.Text_303)
        Me.TabPage2.Controls.Add(Me.Text_305)
        Me.TabPage2.Controls.Add(Me.Text_306)
        Me.TabPage2.Controls.Add(Me.Text_307)
        Me.TabPage2.Controls.Add(Me.Text_308)
        Me.TabPage2.Controls.Add(Me.Text_309)
        Me.TabPage2.Controls.Add(Me.Text310)
        Me.TabPage2.Controls.Add(Me.Text_311)
        Me.TabPage2.Controls.Add(Me.Text_312)
        Me.TabPage2.Controls.Add(Me.Text_313)
        Me.TabPage2.Controls.Add(Me.Text314)
        Me.TabPage2.Controls.Add(Me.Text_315)
        Me.TabPage2.Controls.Add(Me.Text_400)
        Me.TabPage2.Controls.Add(Me.Text_401)
        Me.TabPage2.Controls.Add(Me.Text_402)
        Me.TabPage2.Controls.Add(Me.Text_403)
        Me.TabPage2.Controls.Add(Me.Text_405)
        Me.TabPage2.Controls.Add(Me.Text_406)
        Me.TabPage2.Controls.Add(Me.Text_407)
        Me.TabPage2.Controls.Add(Me.Text_408)
        Me.TabPage2.Controls.Add(Me.Text_409)
        Me.TabPage2.Controls.Add(Me.Text_410)
        Me.TabPage2.Controls.Add(Me.Text_411)
        Me.TabPage2.Controls.Add(Me.Text_412)
        Me.TabPage2.Controls.Add(Me.Text_413)
        Me.TabPage2.Controls.Add(Me.Text414)
        Me.TabPage2.Controls.Add(Me.Text_415)
        Me.TabPage2.Controls.Add(Me.Text_500)
        Me.TabPage2.Controls.Add(Me.Text_501)
        Me.TabPage2.Controls.Add(Me.Text_502)
        Me.TabPage2.Controls.Add(Me.Text_503)
        Me.TabPage2.Controls.Add(Me.Text_505)
        Me.TabPage2.Controls.Add(Me.Text_506)
        Me.TabPage2.Controls.Add(Me.Text_507)
        Me.TabPage2.Controls.Add(Me.Text_508)
        Me.TabPage2.Controls.Add(Me.Text_509)
        Me.TabPage2.Controls.Add(Me.Text510)
        Me.TabPage2.Controls.Add(Me.Text_511)
        Me.TabPage2.Controls.Add(Me.Text_512)
        Me.TabPage2.Controls.Add(Me.Text_513)
        Me.TabPage2.Controls.Add(Me.Text514)
        Me.TabPage2.Controls.Add(Me.Text_515)
        Me.TabPage2.Controls.Add(Me.Text_600)
        Me.TabPage2.Controls.Add(Me.Text_601)
        Me.TabPage2.Controls.Add(Me.Text_602)
        Me.TabPage2.Controls.Add(Me.Text_603)
        Me.TabPage2.Controls.Add(Me.Text_605)
        Me.TabPage2.Controls.Add(Me.Text_606)
        Me.TabPage2.Controls.Add(Me.Text_607)
        Me.TabPage2.Controls.Add(Me.Text_608)
        Me.TabPage2.Controls.Add(Me.Text_609)
        Me.TabPage2.Controls.Add(Me.Text_610)
        Me.TabPage2.Controls.Add(Me.Text_611)
        Me.TabPage2.Controls.Add(Me.Text_612)
        Me.TabPage2.Controls.Add(Me.Text_613)
        Me.TabPage2.Controls.Add(Me.Text_614)
        Me.TabPage2.Controls.Add(Me.Text_615)
        Me.TabPage2.Controls.Add(Me.Text_800)
        Me.TabPage2.Controls.Add(Me.Text_801)
        Me.TabPage2.Controls.Add(Me.Text_802)
        Me.TabPage2.Controls.Add(Me.Text_803)
        Me.TabPage2.Controls.Add(Me.Text_805)
        Me.TabPage2.Controls.Add(Me.Text_806)
        Me.TabPage2.Controls.Add(Me.Text_807)
        Me.TabPage2.Controls.Add(Me.Text_808)
        Me.TabPage2.Controls.Add(Me.Text_809)
        Me.TabPage2.Controls.Add(Me.Text_810)
        Me.TabPage2.Controls.Add(Me.Text_811)
        Me.TabPage2.Controls.Add(Me.Text_812)
        Me.TabPage2.Controls.Add(Me.Text_813)
        Me.TabPage2.Controls.Add(Me.Text_814)
        Me.TabPage2.Controls.Add(Me.Text_815)
        Me.TabPage2.Controls.Add(Me.Label_AN)
        Me.TabPage2.Controls.Add(Me.Label_AF)
        Me.TabPage2.Controls.Add(Me.Label_AS)
        Me.TabPage2.Controls.Add(Me.Label_EU)
        Me.TabPage2.Controls.Add(Me.Label_NA)
        Me.TabPage2.Controls.Add(Me.Label_OC)
        Me.TabPage2.Controls.Add(Me.Label_SA)
        Me.TabPage2.Controls.Add(Me.Label_AL)
        Me.TabPage2.Size = New System.Drawing.Size(1034, 646)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "世界カバレージ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "集計条件"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"① カード受領分　消滅カントリー除く", "② カード受領分　消滅カントリー含む", "③ ＱＳＯ済分　　消滅カントリー除く", "④ ＱＳＯ済分　　消滅カントリーを含む"})
        Me.ComboBox1.Location = New System.Drawing.Point(70, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(300, 20)
        Me.ComboBox1.TabIndex = 5
        '
        'But_Count
        '
        Me.But_Count.Location = New System.Drawing.Point(380, 6)
        Me.But_Count.Name = "But_Count"
        Me.But_Count.Size = New System.Drawing.Size(130, 25)
        Me.But_Count.TabIndex = 6
        Me.But_Count.Text = "抽出データ集計"
        Me.But_Count.UseVisualStyleBackColor = True
        '
        'Check_NotKey
        '
        Me.Check_NotKey.AutoSize = True
        Me.Check_NotKey.Checked = True
        Me.Check_NotKey.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NotKey.Location = New System.Drawing.Point(520, 10)
        Me.Check_NotKey.Name = "Check_NotKey"
        Me.Check_NotKey.TabIndex = 7
        Me.Check_NotKey.Text = "モード別件数を表示"
        Me.Check_NotKey.UseVisualStyleBackColor = True
        '
        'Check_Print
        '
        Me.Check_Print.AutoSize = True
        Me.Check_Print.Location = New System.Drawing.Point(660, 10)
        Me.Check_Print.Name = "Check_Print"
        Me.Check_Print.TabIndex = 8
        Me.Check_Print.Text = "合計に６ｍを含めない"
        Me.Check_Print.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Text_219)
        Me.GroupBox2.Controls.Add(Me.Text_235)
        Me.GroupBox2.Controls.Add(Me.Text_240)
        Me.GroupBox2.Controls.Add(Me.Text_230)
        Me.GroupBox2.Controls.Add(Me.Text_220)
        Me.GroupBox2.Controls.Add(Me.Text_218)
        Me.GroupBox2.Controls.Add(Me.Text_221)
        Me.GroupBox2.Controls.Add(Me.Text_224)
        Me.GroupBox2.Controls.Add(Me.Text_228)
        Me.GroupBox2.Controls.Add(Me.Text_250)
        Me.GroupBox2.Controls.Add(Me.Text_2T)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Text_319)
        Me.GroupBox2.Controls.Add(Me.Text_335)
        Me.GroupBox2.Controls.Add(Me.Text_370)
        Me.GroupBox2.Controls.Add(Me.Text_310)
        Me.GroupBox2.Controls.Add(Me.Text_314)
        Me.GroupBox2.Controls.Add(Me.Text_318)
        Me.GroupBox2.Controls.Add(Me.Text_321)
        Me.GroupBox2.Controls.Add(Me.Text_324)
        Me.GroupBox2.Controls.Add(Me.Text_328)
        Me.GroupBox2.Controls.Add(Me.Text_350)
        Me.GroupBox2.Controls.Add(Me.Text_3T)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Text_419)
        Me.GroupBox2.Controls.Add(Me.Text_435)
        Me.GroupBox2.Controls.Add(Me.Text_470)
        Me.GroupBox2.Controls.Add(Me.Text_414)
        Me.GroupBox2.Controls.Add(Me.Text_418)
        Me.GroupBox2.Controls.Add(Me.Text_421)
        Me.GroupBox2.Controls.Add(Me.Text_424)
        Me.GroupBox2.Controls.Add(Me.Text_428)
        Me.GroupBox2.Controls.Add(Me.Text_450)
        Me.GroupBox2.Controls.Add(Me.Text_4T)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Text_519)
        Me.GroupBox2.Controls.Add(Me.Text_535)
        Me.GroupBox2.Controls.Add(Me.Text_570)
        Me.GroupBox2.Controls.Add(Me.Text_510)
        Me.GroupBox2.Controls.Add(Me.Text_514)
        Me.GroupBox2.Controls.Add(Me.Text_518)
        Me.GroupBox2.Controls.Add(Me.Text_521)
        Me.GroupBox2.Controls.Add(Me.Text_524)
        Me.GroupBox2.Controls.Add(Me.Text_528)
        Me.GroupBox2.Controls.Add(Me.Text_550)
        Me.GroupBox2.Controls.Add(Me.Text_5T)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Text_719)
        Me.GroupBox2.Controls.Add(Me.Text_735)
        Me.GroupBox2.Controls.Add(Me.Text_770)
        Me.GroupBox2.Controls.Add(Me.Text_710)
        Me.GroupBox2.Controls.Add(Me.Text_714)
        Me.GroupBox2.Controls.Add(Me.Text_718)
        Me.GroupBox2.Controls.Add(Me.Text_721)
        Me.GroupBox2.Controls.Add(Me.Text_724)
        Me.GroupBox2.Controls.Add(Me.Text_728)
        Me.GroupBox2.Controls.Add(Me.Text_750)
        Me.GroupBox2.Controls.Add(Me.Text_7T)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Text_1M)
        Me.GroupBox2.Controls.Add(Me.Text_1C)
        Me.GroupBox2.Controls.Add(Me.Text_1S)
        Me.GroupBox2.Controls.Add(Me.Text_1R)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Text_All)
        Me.GroupBox2.Controls.Add(Me.Text_On)
        Me.GroupBox2.Controls.Add(Me.Text_Delete)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Text_AllMyR)
        Me.GroupBox2.Controls.Add(Me.Text_OnMyR)
        Me.GroupBox2.Controls.Add(Me.Text_DeleteMyR)
        Me.GroupBox2.Controls.Add(Me.Text_AllMyT)
        Me.GroupBox2.Controls.Add(Me.Text_OnMyT)
        Me.GroupBox2.Controls.Add(Me.Text_DeleteMyT)
        Me.GroupBox2.Controls.Add(Me.Text_AllMyTR)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 218)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "集計結果"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "1.9"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "3.5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(192, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(248, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "10"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(304, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "14"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(360, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "18"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(416, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "21"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(472, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "24"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(528, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "28"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(584, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "50"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(640, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "合計"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "バンド"
        '
        'Text_219
        '
        Me.Text_219.Location = New System.Drawing.Point(70, 36)
        Me.Text_219.Name = "Text_219"
        Me.Text_219.ReadOnly = True
        Me.Text_219.Size = New System.Drawing.Size(52, 19)
        Me.Text_219.TabIndex = 22
        Me.Text_219.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_235
        '
        Me.Text_235.Location = New System.Drawing.Point(126, 36)
        Me.Text_235.Name = "Text_235"
        Me.Text_235.ReadOnly = True
        Me.Text_235.Size = New System.Drawing.Size(52, 19)
        Me.Text_235.TabIndex = 23
        Me.Text_235.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_240
        '
        Me.Text_240.Location = New System.Drawing.Point(182, 36)
        Me.Text_240.Name = "Text_240"
        Me.Text_240.ReadOnly = True
        Me.Text_240.Size = New System.Drawing.Size(52, 19)
        Me.Text_240.TabIndex = 24
        Me.Text_240.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_230
        '
        Me.Text_230.Location = New System.Drawing.Point(238, 36)
        Me.Text_230.Name = "Text_230"
        Me.Text_230.ReadOnly = True
        Me.Text_230.Size = New System.Drawing.Size(52, 19)
        Me.Text_230.TabIndex = 25
        Me.Text_230.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_220
        '
        Me.Text_220.Location = New System.Drawing.Point(294, 36)
        Me.Text_220.Name = "Text_220"
        Me.Text_220.ReadOnly = True
        Me.Text_220.Size = New System.Drawing.Size(52, 19)
        Me.Text_220.TabIndex = 26
        Me.Text_220.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_218
        '
        Me.Text_218.Location = New System.Drawing.Point(350, 36)
        Me.Text_218.Name = "Text_218"
        Me.Text_218.ReadOnly = True
        Me.Text_218.Size = New System.Drawing.Size(52, 19)
        Me.Text_218.TabIndex = 27
        Me.Text_218.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_221
        '
        Me.Text_221.Location = New System.Drawing.Point(406, 36)
        Me.Text_221.Name = "Text_221"
        Me.Text_221.ReadOnly = True
        Me.Text_221.Size = New System.Drawing.Size(52, 19)
        Me.Text_221.TabIndex = 28
        Me.Text_221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_224
        '
        Me.Text_224.Location = New System.Drawing.Point(462, 36)
        Me.Text_224.Name = "Text_224"
        Me.Text_224.ReadOnly = True
        Me.Text_224.Size = New System.Drawing.Size(52, 19)
        Me.Text_224.TabIndex = 29
        Me.Text_224.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_228
        '
        Me.Text_228.Location = New System.Drawing.Point(518, 36)
        Me.Text_228.Name = "Text_228"
        Me.Text_228.ReadOnly = True
        Me.Text_228.Size = New System.Drawing.Size(52, 19)
        Me.Text_228.TabIndex = 30
        Me.Text_228.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_250
        '
        Me.Text_250.Location = New System.Drawing.Point(574, 36)
        Me.Text_250.Name = "Text_250"
        Me.Text_250.ReadOnly = True
        Me.Text_250.Size = New System.Drawing.Size(52, 19)
        Me.Text_250.TabIndex = 31
        Me.Text_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_2T
        '
        Me.Text_2T.Location = New System.Drawing.Point(630, 36)
        Me.Text_2T.Name = "Text_2T"
        Me.Text_2T.ReadOnly = True
        Me.Text_2T.Size = New System.Drawing.Size(52, 19)
        Me.Text_2T.TabIndex = 32
        Me.Text_2T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "CW"
        '
        'Text_319
        '
        Me.Text_319.Location = New System.Drawing.Point(70, 60)
        Me.Text_319.Name = "Text_319"
        Me.Text_319.ReadOnly = True
        Me.Text_319.Size = New System.Drawing.Size(52, 19)
        Me.Text_319.TabIndex = 34
        Me.Text_319.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_335
        '
        Me.Text_335.Location = New System.Drawing.Point(126, 60)
        Me.Text_335.Name = "Text_335"
        Me.Text_335.ReadOnly = True
        Me.Text_335.Size = New System.Drawing.Size(52, 19)
        Me.Text_335.TabIndex = 35
        Me.Text_335.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_370
        '
        Me.Text_370.Location = New System.Drawing.Point(182, 60)
        Me.Text_370.Name = "Text_370"
        Me.Text_370.ReadOnly = True
        Me.Text_370.Size = New System.Drawing.Size(52, 19)
        Me.Text_370.TabIndex = 36
        Me.Text_370.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_310
        '
        Me.Text_310.Location = New System.Drawing.Point(238, 60)
        Me.Text_310.Name = "Text_310"
        Me.Text_310.ReadOnly = True
        Me.Text_310.Size = New System.Drawing.Size(52, 19)
        Me.Text_310.TabIndex = 37
        Me.Text_310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_314
        '
        Me.Text_314.Location = New System.Drawing.Point(294, 60)
        Me.Text_314.Name = "Text_314"
        Me.Text_314.ReadOnly = True
        Me.Text_314.Size = New System.Drawing.Size(52, 19)
        Me.Text_314.TabIndex = 38
        Me.Text_314.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_318
        '
        Me.Text_318.Location = New System.Drawing.Point(350, 60)
        Me.Text_318.Name = "Text_318"
        Me.Text_318.ReadOnly = True
        Me.Text_318.Size = New System.Drawing.Size(52, 19)
        Me.Text_318.TabIndex = 39
        Me.Text_318.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_321
        '
        Me.Text_321.Location = New System.Drawing.Point(406, 60)
        Me.Text_321.Name = "Text_321"
        Me.Text_321.ReadOnly = True
        Me.Text_321.Size = New System.Drawing.Size(52, 19)
        Me.Text_321.TabIndex = 40
        Me.Text_321.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_324
        '
        Me.Text_324.Location = New System.Drawing.Point(462, 60)
        Me.Text_324.Name = "Text_324"
        Me.Text_324.ReadOnly = True
        Me.Text_324.Size = New System.Drawing.Size(52, 19)
        Me.Text_324.TabIndex = 41
        Me.Text_324.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_328
        '
        Me.Text_328.Location = New System.Drawing.Point(518, 60)
        Me.Text_328.Name = "Text_328"
        Me.Text_328.ReadOnly = True
        Me.Text_328.Size = New System.Drawing.Size(52, 19)
        Me.Text_328.TabIndex = 42
        Me.Text_328.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_350
        '
        Me.Text_350.Location = New System.Drawing.Point(574, 60)
        Me.Text_350.Name = "Text_350"
        Me.Text_350.ReadOnly = True
        Me.Text_350.Size = New System.Drawing.Size(52, 19)
        Me.Text_350.TabIndex = 43
        Me.Text_350.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_3T
        '
        Me.Text_3T.Location = New System.Drawing.Point(630, 60)
        Me.Text_3T.Name = "Text_3T"
        Me.Text_3T.ReadOnly = True
        Me.Text_3T.Size = New System.Drawing.Size(52, 19)
        Me.Text_3T.TabIndex = 44
        Me.Text_3T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "SSB"
        '
        'Text_419
        '
        Me.Text_419.Location = New System.Drawing.Point(70, 84)
        Me.Text_419.Name = "Text_419"
        Me.Text_419.ReadOnly = True
        Me.Text_419.Size = New System.Drawing.Size(52, 19)
        Me.Text_419.TabIndex = 46
        Me.Text_419.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_435
        '
        Me.Text_435.Location = New System.Drawing.Point(126, 84)
        Me.Text_435.Name = "Text_435"
        Me.Text_435.ReadOnly = True
        Me.Text_435.Size = New System.Drawing.Size(52, 19)
        Me.Text_435.TabIndex = 47
        Me.Text_435.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_470
        '
        Me.Text_470.Location = New System.Drawing.Point(182, 84)
        Me.Text_470.Name = "Text_470"
        Me.Text_470.ReadOnly = True
        Me.Text_470.Size = New System.Drawing.Size(52, 19)
        Me.Text_470.TabIndex = 48
        Me.Text_470.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_414
        '
        Me.Text_414.Location = New System.Drawing.Point(294, 84)
        Me.Text_414.Name = "Text_414"
        Me.Text_414.ReadOnly = True
        Me.Text_414.Size = New System.Drawing.Size(52, 19)
        Me.Text_414.TabIndex = 49
        Me.Text_414.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_418
        '
        Me.Text_418.Location = New System.Drawing.Point(350, 84)
        Me.Text_418.Name = "Text_418"
        Me.Text_418.ReadOnly = True
        Me.Text_418.Size = New System.Drawing.Size(52, 19)
        Me.Text_418.TabIndex = 50
        Me.Text_418.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_421
        '
        Me.Text_421.Location = New System.Drawing.Point(406, 84)
        Me.Text_421.Name = "Text_421"
        Me.Text_421.ReadOnly = True
        Me.Text_421.Size = New System.Drawing.Size(52, 19)
        Me.Text_421.TabIndex = 51
        Me.Text_421.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_424
        '
        Me.Text_424.Location = New System.Drawing.Point(462, 84)
        Me.Text_424.Name = "Text_424"
        Me.Text_424.ReadOnly = True
        Me.Text_424.Size = New System.Drawing.Size(52, 19)
        Me.Text_424.TabIndex = 52
        Me.Text_424.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_428
        '
        Me.Text_428.Location = New System.Drawing.Point(518, 84)
        Me.Text_428.Name = "Text_428"
        Me.Text_428.ReadOnly = True
        Me.Text_428.Size = New System.Drawing.Size(52, 19)
        Me.Text_428.TabIndex = 53
        Me.Text_428.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_450
        '
        Me.Text_450.Location = New System.Drawing.Point(574, 84)
        Me.Text_450.Name = "Text_450"
        Me.Text_450.ReadOnly = True
        Me.Text_450.Size = New System.Drawing.Size(52, 19)
        Me.Text_450.TabIndex = 54
        Me.Text_450.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_4T
        '
        Me.Text_4T.Location = New System.Drawing.Point(630, 84)
        Me.Text_4T.Name = "Text_4T"
        Me.Text_4T.ReadOnly = True
        Me.Text_4T.Size = New System.Drawing.Size(52, 19)
        Me.Text_4T.TabIndex = 55
        Me.Text_4T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "デジ"
        '
        'Text_519
        '
        Me.Text_519.Location = New System.Drawing.Point(70, 108)
        Me.Text_519.Name = "Text_519"
        Me.Text_519.ReadOnly = True
        Me.Text_519.Size = New System.Drawing.Size(52, 19)
        Me.Text_519.TabIndex = 57
        Me.Text_519.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_535
        '
        Me.Text_535.Location = New System.Drawing.Point(126, 108)
        Me.Text_535.Name = "Text_535"
        Me.Text_535.ReadOnly = True
        Me.Text_535.Size = New System.Drawing.Size(52, 19)
        Me.Text_535.TabIndex = 58
        Me.Text_535.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_570
        '
        Me.Text_570.Location = New System.Drawing.Point(182, 108)
        Me.Text_570.Name = "Text_570"
        Me.Text_570.ReadOnly = True
        Me.Text_570.Size = New System.Drawing.Size(52, 19)
        Me.Text_570.TabIndex = 59
        Me.Text_570.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_510
        '
        Me.Text_510.Location = New System.Drawing.Point(238, 108)
        Me.Text_510.Name = "Text_510"
        Me.Text_510.ReadOnly = True
        Me.Text_510.Size = New System.Drawing.Size(52, 19)
        Me.Text_510.TabIndex = 60
        Me.Text_510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_514
        '
        Me.Text_514.Location = New System.Drawing.Point(294, 108)
        Me.Text_514.Name = "Text_514"
        Me.Text_514.ReadOnly = True
        Me.Text_514.Size = New System.Drawing.Size(52, 19)
        Me.Text_514.TabIndex = 61
        Me.Text_514.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_518
        '
        Me.Text_518.Location = New System.Drawing.Point(350, 108)
        Me.Text_518.Name = "Text_518"
        Me.Text_518.ReadOnly = True
        Me.Text_518.Size = New System.Drawing.Size(52, 19)
        Me.Text_518.TabIndex = 62
        Me.Text_518.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_521
        '
        Me.Text_521.Location = New System.Drawing.Point(406, 108)
        Me.Text_521.Name = "Text_521"
        Me.Text_521.ReadOnly = True
        Me.Text_521.Size = New System.Drawing.Size(52, 19)
        Me.Text_521.TabIndex = 63
        Me.Text_521.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_524
        '
        Me.Text_524.Location = New System.Drawing.Point(462, 108)
        Me.Text_524.Name = "Text_524"
        Me.Text_524.ReadOnly = True
        Me.Text_524.Size = New System.Drawing.Size(52, 19)
        Me.Text_524.TabIndex = 64
        Me.Text_524.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_528
        '
        Me.Text_528.Location = New System.Drawing.Point(518, 108)
        Me.Text_528.Name = "Text_528"
        Me.Text_528.ReadOnly = True
        Me.Text_528.Size = New System.Drawing.Size(52, 19)
        Me.Text_528.TabIndex = 65
        Me.Text_528.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_550
        '
        Me.Text_550.Location = New System.Drawing.Point(574, 108)
        Me.Text_550.Name = "Text_550"
        Me.Text_550.ReadOnly = True
        Me.Text_550.Size = New System.Drawing.Size(52, 19)
        Me.Text_550.TabIndex = 66
        Me.Text_550.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_5T
        '
        Me.Text_5T.Location = New System.Drawing.Point(630, 108)
        Me.Text_5T.Name = "Text_5T"
        Me.Text_5T.ReadOnly = True
        Me.Text_5T.Size = New System.Drawing.Size(52, 19)
        Me.Text_5T.TabIndex = 67
        Me.Text_5T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "合計"
        '
        'Text_719
        '
        Me.Text_719.Location = New System.Drawing.Point(70, 132)
        Me.Text_719.Name = "Text_719"
        Me.Text_719.ReadOnly = True
        Me.Text_719.Size = New System.Drawing.Size(52, 19)
        Me.Text_719.TabIndex = 69
        Me.Text_719.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_735
        '
        Me.Text_735.Location = New System.Drawing.Point(126, 132)
        Me.Text_735.Name = "Text_735"
        Me.Text_735.ReadOnly = True
        Me.Text_735.Size = New System.Drawing.Size(52, 19)
        Me.Text_735.TabIndex = 70
        Me.Text_735.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_770
        '
        Me.Text_770.Location = New System.Drawing.Point(182, 132)
        Me.Text_770.Name = "Text_770"
        Me.Text_770.ReadOnly = True
        Me.Text_770.Size = New System.Drawing.Size(52, 19)
        Me.Text_770.TabIndex = 71
        Me.Text_770.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_710
        '
        Me.Text_710.Location = New System.Drawing.Point(238, 132)
        Me.Text_710.Name = "Text_710"
        Me.Text_710.ReadOnly = True
        Me.Text_710.Size = New System.Drawing.Size(52, 19)
        Me.Text_710.TabIndex = 72
        Me.Text_710.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_714
        '
        Me.Text_714.Location = New System.Drawing.Point(294, 132)
        Me.Text_714.Name = "Text_714"
        Me.Text_714.ReadOnly = True
        Me.Text_714.Size = New System.Drawing.Size(52, 19)
        Me.Text_714.TabIndex = 73
        Me.Text_714.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_718
        '
        Me.Text_718.Location = New System.Drawing.Point(350, 132)
        Me.Text_718.Name = "Text_718"
        Me.Text_718.ReadOnly = True
        Me.Text_718.Size = New System.Drawing.Size(52, 19)
        Me.Text_718.TabIndex = 74
        Me.Text_718.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_721
        '
        Me.Text_721.Location = New System.Drawing.Point(406, 132)
        Me.Text_721.Name = "Text_721"
        Me.Text_721.ReadOnly = True
        Me.Text_721.Size = New System.Drawing.Size(52, 19)
        Me.Text_721.TabIndex = 75
        Me.Text_721.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_724
        '
        Me.Text_724.Location = New System.Drawing.Point(462, 132)
        Me.Text_724.Name = "Text_724"
        Me.Text_724.ReadOnly = True
        Me.Text_724.Size = New System.Drawing.Size(52, 19)
        Me.Text_724.TabIndex = 76
        Me.Text_724.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_728
        '
        Me.Text_728.Location = New System.Drawing.Point(518, 132)
        Me.Text_728.Name = "Text_728"
        Me.Text_728.ReadOnly = True
        Me.Text_728.Size = New System.Drawing.Size(52, 19)
        Me.Text_728.TabIndex = 77
        Me.Text_728.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_750
        '
        Me.Text_750.Location = New System.Drawing.Point(574, 132)
        Me.Text_750.Name = "Text_750"
        Me.Text_750.ReadOnly = True
        Me.Text_750.Size = New System.Drawing.Size(52, 19)
        Me.Text_750.TabIndex = 78
        Me.Text_750.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_7T
        '
        Me.Text_7T.Location = New System.Drawing.Point(630, 132)
        Me.Text_7T.Name = "Text_7T"
        Me.Text_7T.ReadOnly = True
        Me.Text_7T.Size = New System.Drawing.Size(52, 19)
        Me.Text_7T.TabIndex = 79
        Me.Text_7T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "モード"
        '
        'Text_1M
        '
        Me.Text_1M.Location = New System.Drawing.Point(70, 160)
        Me.Text_1M.Name = "Text_1M"
        Me.Text_1M.ReadOnly = True
        Me.Text_1M.Size = New System.Drawing.Size(52, 19)
        Me.Text_1M.TabIndex = 81
        Me.Text_1M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_1C
        '
        Me.Text_1C.Location = New System.Drawing.Point(126, 160)
        Me.Text_1C.Name = "Text_1C"
        Me.Text_1C.ReadOnly = True
        Me.Text_1C.Size = New System.Drawing.Size(52, 19)
        Me.Text_1C.TabIndex = 82
        Me.Text_1C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_1S
        '
        Me.Text_1S.Location = New System.Drawing.Point(182, 160)
        Me.Text_1S.Name = "Text_1S"
        Me.Text_1S.ReadOnly = True
        Me.Text_1S.Size = New System.Drawing.Size(52, 19)
        Me.Text_1S.TabIndex = 83
        Me.Text_1S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_1R
        '
        Me.Text_1R.Location = New System.Drawing.Point(238, 160)
        Me.Text_1R.Name = "Text_1R"
        Me.Text_1R.ReadOnly = True
        Me.Text_1R.Size = New System.Drawing.Size(52, 19)
        Me.Text_1R.TabIndex = 84
        Me.Text_1R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "全件/有効/削除"
        '
        'Text_All
        '
        Me.Text_All.Location = New System.Drawing.Point(406, 160)
        Me.Text_All.Name = "Text_All"
        Me.Text_All.ReadOnly = True
        Me.Text_All.Size = New System.Drawing.Size(52, 19)
        Me.Text_All.TabIndex = 86
        Me.Text_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_On
        '
        Me.Text_On.Location = New System.Drawing.Point(462, 160)
        Me.Text_On.Name = "Text_On"
        Me.Text_On.ReadOnly = True
        Me.Text_On.Size = New System.Drawing.Size(52, 19)
        Me.Text_On.TabIndex = 87
        Me.Text_On.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Delete
        '
        Me.Text_Delete.Location = New System.Drawing.Point(518, 160)
        Me.Text_Delete.Name = "Text_Delete"
        Me.Text_Delete.ReadOnly = True
        Me.Text_Delete.Size = New System.Drawing.Size(52, 19)
        Me.Text_Delete.TabIndex = 88
        Me.Text_Delete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 187)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "自局"
        '
        'Text_AllMyR
        '
        Me.Text_AllMyR.Location = New System.Drawing.Point(70, 184)
        Me.Text_AllMyR.Name = "Text_AllMyR"
        Me.Text_AllMyR.ReadOnly = True
        Me.Text_AllMyR.Size = New System.Drawing.Size(52, 19)
        Me.Text_AllMyR.TabIndex = 90
        Me.Text_AllMyR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_OnMyR
        '
        Me.Text_OnMyR.Location = New System.Drawing.Point(126, 184)
        Me.Text_OnMyR.Name = "Text_OnMyR"
        Me.Text_OnMyR.ReadOnly = True
        Me.Text_OnMyR.Size = New System.Drawing.Size(52, 19)
        Me.Text_OnMyR.TabIndex = 91
        Me.Text_OnMyR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_DeleteMyR
        '
        Me.Text_DeleteMyR.Location = New System.Drawing.Point(182, 184)
        Me.Text_DeleteMyR.Name = "Text_DeleteMyR"
        Me.Text_DeleteMyR.ReadOnly = True
        Me.Text_DeleteMyR.Size = New System.Drawing.Size(52, 19)
        Me.Text_DeleteMyR.TabIndex = 92
        Me.Text_DeleteMyR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_AllMyT
        '
        Me.Text_AllMyT.Location = New System.Drawing.Point(238, 184)
        Me.Text_AllMyT.Name = "Text_AllMyT"
        Me.Text_AllMyT.ReadOnly = True
        Me.Text_AllMyT.Size = New System.Drawing.Size(52, 19)
        Me.Text_AllMyT.TabIndex = 93
        Me.Text_AllMyT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_OnMyT
        '
        Me.Text_OnMyT.Location = New System.Drawing.Point(294, 184)
        Me.Text_OnMyT.Name = "Text_OnMyT"
        Me.Text_OnMyT.ReadOnly = True
        Me.Text_OnMyT.Size = New System.Drawing.Size(52, 19)
        Me.Text_OnMyT.TabIndex = 94
        Me.Text_OnMyT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_DeleteMyT
        '
        Me.Text_DeleteMyT.Location = New System.Drawing.Point(350, 184)
        Me.Text_DeleteMyT.Name = "Text_DeleteMyT"
        Me.Text_DeleteMyT.ReadOnly = True
        Me.Text_DeleteMyT.Size = New System.Drawing.Size(52, 19)
        Me.Text_DeleteMyT.TabIndex = 95
        Me.Text_DeleteMyT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_AllMyTR
        '
        Me.Text_AllMyTR.Location = New System.Drawing.Point(406, 184)
        Me.Text_AllMyTR.Name = "Text_AllMyTR"
        Me.Text_AllMyTR.ReadOnly = True
        Me.Text_AllMyTR.Size = New System.Drawing.Size(52, 19)
        Me.Text_AllMyTR.TabIndex = 96
        Me.Text_AllMyTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chart1
        '
        Me.Chart1.Location = New System.Drawing.Point(8, 260)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(764, 376)
        Me.Chart1.TabIndex = 97
        Me.Chart1.Text = "Chart1"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(784, 44)
        Me.Label91.Name = "Label91"
        Me.Label91.TabIndex = 98
        Me.Label91.Text = "抽出件数"
        '
        'Text_PicData
        '
        Me.Text_PicData.Location = New System.Drawing.Point(850, 40)
        Me.Text_PicData.Name = "Text_PicData"
        Me.Text_PicData.ReadOnly = True
        Me.Text_PicData.Size = New System.Drawing.Size(80, 19)
        Me.Text_PicData.TabIndex = 99
        Me.Text_PicData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'But_KenDxcc
        '
        Me.But_KenDxcc.Location = New System.Drawing.Point(784, 66)
        Me.But_KenDxcc.Name = "But_KenDxcc"
        Me.But_KenDxcc.Size = New System.Drawing.Size(240, 28)
        Me.But_KenDxcc.TabIndex = 100
        Me.But_KenDxcc.Text = "抽出データでＤＸＣＣマーク"
        Me.But_KenDxcc.UseVisualStyleBackColor = True
        '
        'Numeric_YEAR
        '
        Me.Numeric_YEAR.Location = New System.Drawing.Point(784, 104)
        Me.Numeric_YEAR.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.Numeric_YEAR.Minimum = New Decimal(New Integer() {1945, 0, 0, 0})
        Me.Numeric_YEAR.Name = "Numeric_YEAR"
        Me.Numeric_YEAR.Size = New System.Drawing.Size(70, 19)
        Me.Numeric_YEAR.TabIndex = 101
        Me.Numeric_YEAR.Value = New Decimal(New Integer() {2024, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(858, 107)
        Me.Label95.Name = "Label95"
        Me.Label95.TabIndex = 102
        Me.Label95.Text = "年"
        '
        'But_Year
        '
        Me.But_Year.Location = New System.Drawing.Point(884, 100)
        Me.But_Year.Name = "But_Year"
        Me.But_Year.Size = New System.Drawing.Size(140, 28)
        Me.But_Year.TabIndex = 103
        Me.But_Year.Text = "その年でＤＸＣＣマーク"
        Me.But_Year.UseVisualStyleBackColor = True
        '
        'ChecCalOut
        '
        Me.ChecCalOut.AutoSize = True
        Me.ChecCalOut.Location = New System.Drawing.Point(784, 136)
        Me.ChecCalOut.Name = "ChecCalOut"
        Me.ChecCalOut.TabIndex = 104
        Me.ChecCalOut.Text = "最初の交信のコールを書く"
        Me.ChecCalOut.UseVisualStyleBackColor = True
        '
        'ChecDateOut
        '
        Me.ChecDateOut.AutoSize = True
        Me.ChecDateOut.Location = New System.Drawing.Point(784, 158)
        Me.ChecDateOut.Name = "ChecDateOut"
        Me.ChecDateOut.TabIndex = 105
        Me.ChecDateOut.Text = "最初の交信の日付を書く"
        Me.ChecDateOut.UseVisualStyleBackColor = True
        '
        'ChecDateOutJST
        '
        Me.ChecDateOutJST.AutoSize = True
        Me.ChecDateOutJST.Location = New System.Drawing.Point(784, 180)
        Me.ChecDateOutJST.Name = "ChecDateOutJST"
        Me.ChecDateOutJST.TabIndex = 106
        Me.ChecDateOutJST.Text = "日付はＪＳＴ"
        Me.ChecDateOutJST.UseVisualStyleBackColor = True
        '
        'ChecMixNew
        '
        Me.ChecMixNew.AutoSize = True
        Me.ChecMixNew.Location = New System.Drawing.Point(784, 202)
        Me.ChecMixNew.Name = "ChecMixNew"
        Me.ChecMixNew.TabIndex = 107
        Me.ChecMixNew.Text = "ＭＩＸニューのみ"
        Me.ChecMixNew.UseVisualStyleBackColor = True
        '
        'Chec_PreOut
        '
        Me.Chec_PreOut.AutoSize = True
        Me.Chec_PreOut.Location = New System.Drawing.Point(784, 224)
        Me.Chec_PreOut.Name = "Chec_PreOut"
        Me.Chec_PreOut.TabIndex = 108
        Me.Chec_PreOut.Text = "プリフィックス出力"
        Me.Chec_PreOut.UseVisualStyleBackColor = True
        '
        'CheckDxccNo
        '
        Me.CheckDxccNo.AutoSize = True
        Me.CheckDxccNo.Location = New System.Drawing.Point(784, 246)
        Me.CheckDxccNo.Name = "CheckDxccNo"
        Me.CheckDxccNo.TabIndex = 109
        Me.CheckDxccNo.Text = "ＤＸＣＣ番号出力"
        Me.CheckDxccNo.UseVisualStyleBackColor = True
        '
        'Check_NotBando
        '
        Me.Check_NotBando.AutoSize = True
        Me.Check_NotBando.Location = New System.Drawing.Point(784, 268)
        Me.Check_NotBando.Name = "Check_NotBando"
        Me.Check_NotBando.TabIndex = 110
        Me.Check_NotBando.Text = "バンド外を出力しない"
        Me.Check_NotBando.UseVisualStyleBackColor = True
        '
        'Check_ListPrint
        '
        Me.Check_ListPrint.AutoSize = True
        Me.Check_ListPrint.Location = New System.Drawing.Point(784, 290)
        Me.Check_ListPrint.Name = "Check_ListPrint"
        Me.Check_ListPrint.TabIndex = 111
        Me.Check_ListPrint.Text = "リスト印刷"
        Me.Check_ListPrint.UseVisualStyleBackColor = True
        '
        'Text_DxccMsg
        '
        Me.Text_DxccMsg.Location = New System.Drawing.Point(784, 316)
        Me.Text_DxccMsg.Multiline = True
        Me.Text_DxccMsg.Name = "Text_DxccMsg"
        Me.Text_DxccMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_DxccMsg.Size = New System.Drawing.Size(240, 280)
        Me.Text_DxccMsg.TabIndex = 112
        '
        'But_LotwWW
        '
        Me.But_LotwWW.Location = New System.Drawing.Point(784, 606)
        Me.But_LotwWW.Name = "But_LotwWW"
        Me.But_LotwWW.Size = New System.Drawing.Size(130, 28)
        Me.But_LotwWW.TabIndex = 113
        Me.But_LotwWW.Text = "LoTW ホームページ"
        Me.But_LotwWW.UseVisualStyleBackColor = True
        '
        'But_Digtal
        '
        Me.But_Digtal.Location = New System.Drawing.Point(920, 606)
        Me.But_Digtal.Name = "But_Digtal"
        Me.But_Digtal.Size = New System.Drawing.Size(104, 28)
        Me.But_Digtal.TabIndex = 114
        Me.But_Digtal.Text = "デジタル"
        Me.But_Digtal.UseVisualStyleBackColor = True
        '
        'Radio_R
        '
        Me.Radio_R.AutoSize = True
        Me.Radio_R.Checked = True
        Me.Radio_R.Location = New System.Drawing.Point(10, 10)
        Me.Radio_R.Name = "Radio_R"
        Me.Radio_R.TabIndex = 115
        Me.Radio_R.TabStop = True
        Me.Radio_R.Text = "カード受領（R）"
        Me.Radio_R.UseVisualStyleBackColor = True
        '
        'Radio_T
        '
        Me.Radio_T.AutoSize = True
        Me.Radio_T.Location = New System.Drawing.Point(150, 10)
        Me.Radio_T.Name = "Radio_T"
        Me.Radio_T.TabIndex = 116
        Me.Radio_T.TabStop = True
        Me.Radio_T.Text = "送付（T）"
        Me.Radio_T.UseVisualStyleBackColor = True
        '
        'Radio_SP
        '
        Me.Radio_SP.AutoSize = True
        Me.Radio_SP.Location = New System.Drawing.Point(260, 10)
        Me.Radio_SP.Name = "Radio_SP"
        Me.Radio_SP.TabIndex = 117
        Me.Radio_SP.TabStop = True
        Me.Radio_SP.Text = "未交信（空白）"
        Me.Radio_SP.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(60, 40)
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 118
        Me.Label71.Text = "  MIX     SSB      CW     RTTY    1.9     3.5      7       10      14      18      21      24      28      50      全数   カバー率"
        Me.Label71.Font = New System.Drawing.Font("Courier New", 9.5!)
        '
        'Label61
        '
        Me.Label61.AutoSize = False
        Me.Label61.Location = New System.Drawing.Point(8, 63)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 400)
        Me.Label61.TabIndex = 119
        Me.Label61.Text = "AN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合計"
        Me.Label61.Font = New System.Drawing.Font("Courier New", 9.5!)
        '
        'Text_000
        '
        Me.Text_000.Location = New System.Drawing.Point(60, 60)
        Me.Text_000.Name = "Text_000"
        Me.Text_000.ReadOnly = True
        Me.Text_000.Size = New System.Drawing.Size(48, 19)
        Me.Text_000.TabIndex = 120
        Me.Text_000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_001
        '
        Me.Text_001.Location = New System.Drawing.Point(112, 60)
        Me.Text_001.Name = "Text_001"
        Me.Text_001.ReadOnly = True
        Me.Text_001.Size = New System.Drawing.Size(48, 19)
        Me.Text_001.TabIndex = 121
        Me.Text_001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_002
        '
        Me.Text_002.Location = New System.Drawing.Point(164, 60)
        Me.Text_002.Name = "Text_002"
        Me.Text_002.ReadOnly = True
        Me.Text_002.Size = New System.Drawing.Size(48, 19)
        Me.Text_002.TabIndex = 122
        Me.Text_002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_003
        '
        Me.Text_003.Location = New System.Drawing.Point(216, 60)
        Me.Text_003.Name = "Text_003"
        Me.Text_003.ReadOnly = True
        Me.Text_003.Size = New System.Drawing.Size(48, 19)
        Me.Text_003.TabIndex = 123
        Me.Text_003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_005
        '
        Me.Text_005.Location = New System.Drawing.Point(268, 60)
        Me.Text_005.Name = "Text_005"
        Me.Text_005.ReadOnly = True
        Me.Text_005.Size = New System.Drawing.Size(48, 19)
        Me.Text_005.TabIndex = 124
        Me.Text_005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_006
        '
        Me.Text_006.Location = New System.Drawing.Point(320, 60)
        Me.Text_006.Name = "Text_006"
        Me.Text_006.ReadOnly = True
        Me.Text_006.Size = New System.Drawing.Size(48, 19)
        Me.Text_006.TabIndex = 125
        Me.Text_006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_007
        '
        Me.Text_007.Location = New System.Drawing.Point(372, 60)
        Me.Text_007.Name = "Text_007"
        Me.Text_007.ReadOnly = True
        Me.Text_007.Size = New System.Drawing.Size(48, 19)
        Me.Text_007.TabIndex = 126
        Me.Text_007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_008
        '
        Me.Text_008.Location = New System.Drawing.Point(424, 60)
        Me.Text_008.Name = "Text_008"
        Me.Text_008.ReadOnly = True
        Me.Text_008.Size = New System.Drawing.Size(48, 19)
        Me.Text_008.TabIndex = 127
        Me.Text_008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_009
        '
        Me.Text_009.Location = New System.Drawing.Point(476, 60)
        Me.Text_009.Name = "Text_009"
        Me.Text_009.ReadOnly = True
        Me.Text_009.Size = New System.Drawing.Size(48, 19)
        Me.Text_009.TabIndex = 128
        Me.Text_009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_010
        '
        Me.Text_010.Location = New System.Drawing.Point(528, 60)
        Me.Text_010.Name = "Text_010"
        Me.Text_010.ReadOnly = True
        Me.Text_010.Size = New System.Drawing.Size(48, 19)
        Me.Text_010.TabIndex = 129
        Me.Text_010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_011
        '
        Me.Text_011.Location = New System.Drawing.Point(580, 60)
        Me.Text_011.Name = "Text_011"
        Me.Text_011.ReadOnly = True
        Me.Text_011.Size = New System.Drawing.Size(48, 19)
        Me.Text_011.TabIndex = 130
        Me.Text_011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_012
        '
        Me.Text_012.Location = New System.Drawing.Point(632, 60)
        Me.Text_012.Name = "Text_012"
        Me.Text_012.ReadOnly = True
        Me.Text_012.Size = New System.Drawing.Size(48, 19)
        Me.Text_012.TabIndex = 131
        Me.Text_012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_013
        '
        Me.Text_013.Location = New System.Drawing.Point(684, 60)
        Me.Text_013.Name = "Text_013"
        Me.Text_013.ReadOnly = True
        Me.Text_013.Size = New System.Drawing.Size(48, 19)
        Me.Text_013.TabIndex = 132
        Me.Text_013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_014
        '
        Me.Text_014.Location = New System.Drawing.Point(736, 60)
        Me.Text_014.Name = "Text_014"
        Me.Text_014.ReadOnly = True
        Me.Text_014.Size = New System.Drawing.Size(48, 19)
        Me.Text_014.TabIndex = 133
        Me.Text_014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_015
        '
        Me.Text_015.Location = New System.Drawing.Point(788, 60)
        Me.Text_015.Name = "Text_015"
        Me.Text_015.ReadOnly = True
        Me.Text_015.Size = New System.Drawing.Size(48, 19)
        Me.Text_015.TabIndex = 134
        Me.Text_015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_100
        '
        Me.Text_100.Location = New System.Drawing.Point(60, 85)
        Me.Text_100.Name = "Text_100"
        Me.Text_100.ReadOnly = True
        Me.Text_100.Size = New System.Drawing.Size(48, 19)
        Me.Text_100.TabIndex = 135
        Me.Text_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_101
        '
        Me.Text_101.Location = New System.Drawing.Point(112, 85)
        Me.Text_101.Name = "Text_101"
        Me.Text_101.ReadOnly = True
        Me.Text_101.Size = New System.Drawing.Size(48, 19)
        Me.Text_101.TabIndex = 136
        Me.Text_101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_102
        '
        Me.Text_102.Location = New System.Drawing.Point(164, 85)
        Me.Text_102.Name = "Text_102"
        Me.Text_102.ReadOnly = True
        Me.Text_102.Size = New System.Drawing.Size(48, 19)
        Me.Text_102.TabIndex = 137
        Me.Text_102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_103
        '
        Me.Text_103.Location = New System.Drawing.Point(216, 85)
        Me.Text_103.Name = "Text_103"
        Me.Text_103.ReadOnly = True
        Me.Text_103.Size = New System.Drawing.Size(48, 19)
        Me.Text_103.TabIndex = 138
        Me.Text_103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_105
        '
        Me.Text_105.Location = New System.Drawing.Point(268, 85)
        Me.Text_105.Name = "Text_105"
        Me.Text_105.ReadOnly = True
        Me.Text_105.Size = New System.Drawing.Size(48, 19)
        Me.Text_105.TabIndex = 139
        Me.Text_105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_106
        '
        Me.Text_106.Location = New System.Drawing.Point(320, 85)
        Me.Text_106.Name = "Text_106"
        Me.Text_106.ReadOnly = True
        Me.Text_106.Size = New System.Drawing.Size(48, 19)
        Me.Text_106.TabIndex = 140
        Me.Text_106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_107
        '
        Me.Text_107.Location = New System.Drawing.Point(372, 85)
        Me.Text_107.Name = "Text_107"
        Me.Text_107.ReadOnly = True
        Me.Text_107.Size = New System.Drawing.Size(48, 19)
        Me.Text_107.TabIndex = 141
        Me.Text_107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_108
        '
        Me.Text_108.Location = New System.Drawing.Point(424, 85)
        Me.Text_108.Name = "Text_108"
        Me.Text_108.ReadOnly = True
        Me.Text_108.Size = New System.Drawing.Size(48, 19)
        Me.Text_108.TabIndex = 142
        Me.Text_108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_109
        '
        Me.Text_109.Location = New System.Drawing.Point(476, 85)
        Me.Text_109.Name = "Text_109"
        Me.Text_109.ReadOnly = True
        Me.Text_109.Size = New System.Drawing.Size(48, 19)
        Me.Text_109.TabIndex = 143
        Me.Text_109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_110
        '
        Me.Text_110.Location = New System.Drawing.Point(528, 85)
        Me.Text_110.Name = "Text_110"
        Me.Text_110.ReadOnly = True
        Me.Text_110.Size = New System.Drawing.Size(48, 19)
        Me.Text_110.TabIndex = 144
        Me.Text_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_111
        '
        Me.Text_111.Location = New System.Drawing.Point(580, 85)
        Me.Text_111.Name = "Text_111"
        Me.Text_111.ReadOnly = True
        Me.Text_111.Size = New System.Drawing.Size(48, 19)
        Me.Text_111.TabIndex = 145
        Me.Text_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_112
        '
        Me.Text_112.Location = New System.Drawing.Point(632, 85)
        Me.Text_112.Name = "Text_112"
        Me.Text_112.ReadOnly = True
        Me.Text_112.Size = New System.Drawing.Size(48, 19)
        Me.Text_112.TabIndex = 146
        Me.Text_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_113
        '
        Me.Text_113.Location = New System.Drawing.Point(684, 85)
        Me.Text_113.Name = "Text_113"
        Me.Text_113.ReadOnly = True
        Me.Text_113.Size = New System.Drawing.Size(48, 19)
        Me.Text_113.TabIndex = 147
        Me.Text_113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_114
        '
        Me.Text_114.Location = New System.Drawing.Point(736, 85)
        Me.Text_114.Name = "Text_114"
        Me.Text_114.ReadOnly = True
        Me.Text_114.Size = New System.Drawing.Size(48, 19)
        Me.Text_114.TabIndex = 148
        Me.Text_114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_115
        '
        Me.Text_115.Location = New System.Drawing.Point(788, 85)
        Me.Text_115.Name = "Text_115"
        Me.Text_115.ReadOnly = True
        Me.Text_115.Size = New System.Drawing.Size(48, 19)
        Me.Text_115.TabIndex = 149
        Me.Text_115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_200
        '
        Me.Text_200.Location = New System.Drawing.Point(60, 110)
        Me.Text_200.Name = "Text_200"
        Me.Text_200.ReadOnly = True
        Me.Text_200.Size = New System.Drawing.Size(48, 19)
        Me.Text_200.TabIndex = 150
        Me.Text_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_201
        '
        Me.Text_201.Location = New System.Drawing.Point(112, 110)
        Me.Text_201.Name = "Text_201"
        Me.Text_201.ReadOnly = True
        Me.Text_201.Size = New System.Drawing.Size(48, 19)
        Me.Text_201.TabIndex = 151
        Me.Text_201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_202
        '
        Me.Text_202.Location = New System.Drawing.Point(164, 110)
        Me.Text_202.Name = "Text_202"
        Me.Text_202.ReadOnly = True
        Me.Text_202.Size = New System.Drawing.Size(48, 19)
        Me.Text_202.TabIndex = 152
        Me.Text_202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_203
        '
        Me.Text_203.Location = New System.Drawing.Point(216, 110)
        Me.Text_203.Name = "Text_203"
        Me.Text_203.ReadOnly = True
        Me.Text_203.Size = New System.Drawing.Size(48, 19)
        Me.Text_203.TabIndex = 153
        Me.Text_203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_205
        '
        Me.Text_205.Location = New System.Drawing.Point(268, 110)
        Me.Text_205.Name = "Text_205"
        Me.Text_205.ReadOnly = True
        Me.Text_205.Size = New System.Drawing.Size(48, 19)
        Me.Text_205.TabIndex = 154
        Me.Text_205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_206
        '
        Me.Text_206.Location = New System.Drawing.Point(320, 110)
        Me.Text_206.Name = "Text_206"
        Me.Text_206.ReadOnly = True
        Me.Text_206.Size = New System.Drawing.Size(48, 19)
        Me.Text_206.TabIndex = 155
        Me.Text_206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_207
        '
        Me.Text_207.Location = New System.Drawing.Point(372, 110)
        Me.Text_207.Name = "Text_207"
        Me.Text_207.ReadOnly = True
        Me.Text_207.Size = New System.Drawing.Size(48, 19)
        Me.Text_207.TabIndex = 156
        Me.Text_207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_208
        '
        Me.Text_208.Location = New System.Drawing.Point(424, 110)
        Me.Text_208.Name = "Text_208"
        Me.Text_208.ReadOnly = True
        Me.Text_208.Size = New System.Drawing.Size(48, 19)
        Me.Text_208.TabIndex = 157
        Me.Text_208.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_209
        '
        Me.Text_209.Location = New System.Drawing.Point(476, 110)
        Me.Text_209.Name = "Text_209"
        Me.Text_209.ReadOnly = True
        Me.Text_209.Size = New System.Drawing.Size(48, 19)
        Me.Text_209.TabIndex = 158
        Me.Text_209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_210
        '
        Me.Text_210.Location = New System.Drawing.Point(528, 110)
        Me.Text_210.Name = "Text_210"
        Me.Text_210.ReadOnly = True
        Me.Text_210.Size = New System.Drawing.Size(48, 19)
        Me.Text_210.TabIndex = 159
        Me.Text_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_211
        '
        Me.Text_211.Location = New System.Drawing.Point(580, 110)
        Me.Text_211.Name = "Text_211"
        Me.Text_211.ReadOnly = True
        Me.Text_211.Size = New System.Drawing.Size(48, 19)
        Me.Text_211.TabIndex = 160
        Me.Text_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_212
        '
        Me.Text_212.Location = New System.Drawing.Point(632, 110)
        Me.Text_212.Name = "Text_212"
        Me.Text_212.ReadOnly = True
        Me.Text_212.Size = New System.Drawing.Size(48, 19)
        Me.Text_212.TabIndex = 161
        Me.Text_212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_213
        '
        Me.Text_213.Location = New System.Drawing.Point(684, 110)
        Me.Text_213.Name = "Text_213"
        Me.Text_213.ReadOnly = True
        Me.Text_213.Size = New System.Drawing.Size(48, 19)
        Me.Text_213.TabIndex = 162
        Me.Text_213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_214
        '
        Me.Text_214.Location = New System.Drawing.Point(736, 110)
        Me.Text_214.Name = "Text_214"
        Me.Text_214.ReadOnly = True
        Me.Text_214.Size = New System.Drawing.Size(48, 19)
        Me.Text_214.TabIndex = 163
        Me.Text_214.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_215
        '
        Me.Text_215.Location = New System.Drawing.Point(788, 110)
        Me.Text_215.Name = "Text_215"
        Me.Text_215.ReadOnly = True
        Me.Text_215.Size = New System.Drawing.Size(48, 19)
        Me.Text_215.TabIndex = 164
        Me.Text_215.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_300
        '
        Me.Text_300.Location = New System.Drawing.Point(60, 135)
        Me.Text_300.Name = "Text_300"
        Me.Text_300.ReadOnly = True
        Me.Text_300.Size = New System.Drawing.Size(48, 19)
        Me.Text_300.TabIndex = 165
        Me.Text_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_301
        '
        Me.Text_301.Location = New System.Drawing.Point(112, 135)
        Me.Text_301.Name = "Text_301"
        Me.Text_301.ReadOnly = True
        Me.Text_301.Size = New System.Drawing.Size(48, 19)
        Me.Text_301.TabIndex = 166
        Me.Text_301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_302
        '
        Me.Text_302.Location = New System.Drawing.Point(164, 135)
        Me.Text_302.Name = "Text_302"
        Me.Text_302.ReadOnly = True
        Me.Text_302.Size = New System.Drawing.Size(48, 19)
        Me.Text_302.TabIndex = 167
        Me.Text_302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_303
        '
        Me.Text_303.Location = New System.Drawing.Point(216, 135)
        Me.Text_303.Name = "Text_303"
        Me.Text_303.ReadOnly = True
        Me.Text_303.Size = New System.Drawing.Size(48, 19)
        Me.Text_303.TabIndex = 168
        Me.Text_303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_305
        '
        Me.Text_305.Location = New System.Drawing.Point(268, 135)
        Me.Text_305.Name = "Text_305"
        Me.Text_305.ReadOnly = True
        Me.Text_305.Size = New System.Drawing.Size(48, 19)
        Me.Text_305.TabIndex = 169
        Me.Text_305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_306
        '
        Me.Text_306.Location = New System.Drawing.Point(320, 135)
        Me.Text_306.Name = "Text_306"
        Me.Text_306.ReadOnly = True
        Me.Text_306.Size = New System.Drawing.Size(48, 19)
        Me.Text_306.TabIndex = 170
        Me.Text_306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_307
        '
        Me.Text_307.Location = New System.Drawing.Point(372, 135)
        Me.Text_307.Name = "Text_307"
        Me.Text_307.ReadOnly = True
        Me.Text_307.Size = New System.Drawing.Size(48, 19)
        Me.Text_307.TabIndex = 171
        Me.Text_307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_308
        '
        Me.Text_308.Location = New System.Drawing.Point(424, 135)
        Me.Text_308.Name = "Text_308"
        Me.Text_308.ReadOnly = True
        Me.Text_308.Size = New System.Drawing.Size(48, 19)
        Me.Text_308.TabIndex = 172
        Me.Text_308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_309
        '
        Me.Text_309.Location = New System.Drawing.Point(476, 135)
        Me.Text_309.Name = "Text_309"
        Me.Text_309.ReadOnly = True
        Me.Text_309.Size = New System.Drawing.Size(48, 19)
        Me.Text_309.TabIndex = 173
        Me.Text_309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text310
        '
        Me.Text310.Location = New System.Drawing.Point(528, 135)
        Me.Text310.Name = "Text310"
        Me.Text310.ReadOnly = True
        Me.Text310.Size = New System.Drawing.Size(48, 19)
        Me.Text310.TabIndex = 174
        Me.Text310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_311
        '
        Me.Text_311.Location = New System.Drawing.Point(580, 135)
        Me.Text_311.Name = "Text_311"
        Me.Text_311.ReadOnly = True
        Me.Text_311.Size = New System.Drawing.Size(48, 19)
        Me.Text_311.TabIndex = 175
        Me.Text_311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_312
        '
        Me.Text_312.Location = New System.Drawing.Point(632, 135)
        Me.Text_312.Name = "Text_312"
        Me.Text_312.ReadOnly = True
        Me.Text_312.Size = New System.Drawing.Size(48, 19)
        Me.Text_312.TabIndex = 176
        Me.Text_312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_313
        '
        Me.Text_313.Location = New System.Drawing.Point(684, 135)
        Me.Text_313.Name = "Text_313"
        Me.Text_313.ReadOnly = True
        Me.Text_313.Size = New System.Drawing.Size(48, 19)
        Me.Text_313.TabIndex = 177
        Me.Text_313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text314
        '
        Me.Text314.Location = New System.Drawing.Point(736, 135)
        Me.Text314.Name = "Text314"
        Me.Text314.ReadOnly = True
        Me.Text314.Size = New System.Drawing.Size(48, 19)
        Me.Text314.TabIndex = 178
        Me.Text314.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_315
        '
        Me.Text_315.Location = New System.Drawing.Point(788, 135)
        Me.Text_315.Name = "Text_315"
        Me.Text_315.ReadOnly = True
        Me.Text_315.Size = New System.Drawing.Size(48, 19)
        Me.Text_315.TabIndex = 179
        Me.Text_315.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_400
        '
        Me.Text_400.Location = New System.Drawing.Point(60, 160)
        Me.Text_400.Name = "Text_400"
        Me.Text_400.ReadOnly = True
        Me.Text_400.Size = New System.Drawing.Size(48, 19)
        Me.Text_400.TabIndex = 180
        Me.Text_400.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_401
        '
        Me.Text_401.Location = New System.Drawing.Point(112, 160)
        Me.Text_401.Name = "Text_401"
        Me.Text_401.ReadOnly = True
        Me.Text_401.Size = New System.Drawing.Size(48, 19)
        Me.Text_401.TabIndex = 181
        Me.Text_401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_402
        '
        Me.Text_402.Location = New System.Drawing.Point(164, 160)
        Me.Text_402.Name = "Text_402"
        Me.Text_402.ReadOnly = True
        Me.Text_402.Size = New System.Drawing.Size(48, 19)
        Me.Text_402.TabIndex = 182
        Me.Text_402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_403
        '
        Me.Text_403.Location = New System.Drawing.Point(216, 160)
        Me.Text_403.Name = "Text_403"
        Me.Text_403.ReadOnly = True
        Me.Text_403.Size = New System.Drawing.Size(48, 19)
        Me.Text_403.TabIndex = 183
        Me.Text_403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_405
        '
        Me.Text_405.Location = New System.Drawing.Point(268, 160)
        Me.Text_405.Name = "Text_405"
        Me.Text_405.ReadOnly = True
        Me.Text_405.Size = New System.Drawing.Size(48, 19)
        Me.Text_405.TabIndex = 184
        Me.Text_405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_406
        '
        Me.Text_406.Location = New System.Drawing.Point(320, 160)
        Me.Text_406.Name = "Text_406"
        Me.Text_406.ReadOnly = True
        Me.Text_406.Size = New System.Drawing.Size(48, 19)
        Me.Text_406.TabIndex = 185
        Me.Text_406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_407
        '
        Me.Text_407.Location = New System.Drawing.Point(372, 160)
        Me.Text_407.Name = "Text_407"
        Me.Text_407.ReadOnly = True
        Me.Text_407.Size = New System.Drawing.Size(48, 19)
        Me.Text_407.TabIndex = 186
        Me.Text_407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_408
        '
        Me.Text_408.Location = New System.Drawing.Point(424, 160)
        Me.Text_408.Name = "Text_408"
        Me.Text_408.ReadOnly = True
        Me.Text_408.Size = New System.Drawing.Size(48, 19)
        Me.Text_408.TabIndex = 187
        Me.Text_408.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_409
        '
        Me.Text_409.Location = New System.Drawing.Point(476, 160)
        Me.Text_409.Name = "Text_409"
        Me.Text_409.ReadOnly = True
        Me.Text_409.Size = New System.Drawing.Size(48, 19)
        Me.Text_409.TabIndex = 188
        Me.Text_409.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_410
        '
        Me.Text_410.Location = New System.Drawing.Point(528, 160)
        Me.Text_410.Name = "Text_410"
        Me.Text_410.ReadOnly = True
        Me.Text_410.Size = New System.Drawing.Size(48, 19)
        Me.Text_410.TabIndex = 189
        Me.Text_410.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_411
        '
        Me.Text_411.Location = New System.Drawing.Point(580, 160)
        Me.Text_411.Name = "Text_411"
        Me.Text_411.ReadOnly = True
        Me.Text_411.Size = New System.Drawing.Size(48, 19)
        Me.Text_411.TabIndex = 190
        Me.Text_411.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_412
        '
        Me.Text_412.Location = New System.Drawing.Point(632, 160)
        Me.Text_412.Name = "Text_412"
        Me.Text_412.ReadOnly = True
        Me.Text_412.Size = New System.Drawing.Size(48, 19)
        Me.Text_412.TabIndex = 191
        Me.Text_412.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_413
        '
        Me.Text_413.Location = New System.Drawing.Point(684, 160)
        Me.Text_413.Name = "Text_413"
        Me.Text_413.ReadOnly = True
        Me.Text_413.Size = New System.Drawing.Size(48, 19)
        Me.Text_413.TabIndex = 192
        Me.Text_413.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text414
        '
        Me.Text414.Location = New System.Drawing.Point(736, 160)
        Me.Text414.Name = "Text414"
        Me.Text414.ReadOnly = True
        Me.Text414.Size = New System.Drawing.Size(48, 19)
        Me.Text414.TabIndex = 193
        Me.Text414.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_415
        '
        Me.Text_415.Location = New System.Drawing.Point(788, 160)
        Me.Text_415.Name = "Text_415"
        Me.Text_415.ReadOnly = True
        Me.Text_415.Size = New System.Drawing.Size(48, 19)
        Me.Text_415.TabIndex = 194
        Me.Text_415.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_500
        '
        Me.Text_500.Location = New System.Drawing.Point(60, 185)
        Me.Text_500.Name = "Text_500"
        Me.Text_500.ReadOnly = True
        Me.Text_500.Size = New System.Drawing.Size(48, 19)
        Me.Text_500.TabIndex = 195
        Me.Text_500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_501
        '
        Me.Text_501.Location = New System.Drawing.Point(112, 185)
        Me.Text_501.Name = "Text_501"
        Me.Text_501.ReadOnly = True
        Me.Text_501.Size = New System.Drawing.Size(48, 19)
        Me.Text_501.TabIndex = 196
        Me.Text_501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_502
        '
        Me.Text_502.Location = New System.Drawing.Point(164, 185)
        Me.Text_502.Name = "Text_502"
        Me.Text_502.ReadOnly = True
        Me.Text_502.Size = New System.Drawing.Size(48, 19)
        Me.Text_502.TabIndex = 197
        Me.Text_502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_503
        '
        Me.Text_503.Location = New System.Drawing.Point(216, 185)
        Me.Text_503.Name = "Text_503"
        Me.Text_503.ReadOnly = True
        Me.Text_503.Size = New System.Drawing.Size(48, 19)
        Me.Text_503.TabIndex = 198
        Me.Text_503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_505
        '
        Me.Text_505.Location = New System.Drawing.Point(268, 185)
        Me.Text_505.Name = "Text_505"
        Me.Text_505.ReadOnly = True
        Me.Text_505.Size = New System.Drawing.Size(48, 19)
        Me.Text_505.TabIndex = 199
        Me.Text_505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_506
        '
        Me.Text_506.Location = New System.Drawing.Point(320, 185)
        Me.Text_506.Name = "Text_506"
        Me.Text_506.ReadOnly = True
        Me.Text_506.Size = New System.Drawing.Size(48, 19)
        Me.Text_506.TabIndex = 200
        Me.Text_506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_507
        '
        Me.Text_507.Location = New System.Drawing.Point(372, 185)
        Me.Text_507.Name = "Text_507"
        Me.Text_507.ReadOnly = True
        Me.Text_507.Size = New System.Drawing.Size(48, 19)
        Me.Text_507.TabIndex = 201
        Me.Text_507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_508
        '
        Me.Text_508.Location = New System.Drawing.Point(424, 185)
        Me.Text_508.Name = "Text_508"
        Me.Text_508.ReadOnly = True
        Me.Text_508.Size = New System.Drawing.Size(48, 19)
        Me.Text_508.TabIndex = 202
        Me.Text_508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_509
        '
        Me.Text_509.Location = New System.Drawing.Point(476, 185)
        Me.Text_509.Name = "Text_509"
        Me.Text_509.ReadOnly = True
        Me.Text_509.Size = New System.Drawing.Size(48, 19)
        Me.Text_509.TabIndex = 203
        Me.Text_509.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text510
        '
        Me.Text510.Location = New System.Drawing.Point(528, 185)
        Me.Text510.Name = "Text510"
        Me.Text510.ReadOnly = True
        Me.Text510.Size = New System.Drawing.Size(48, 19)
        Me.Text510.TabIndex = 204
        Me.Text510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_511
        '
        Me.Text_511.Location = New System.Drawing.Point(580, 185)
        Me.Text_511.Name = "Text_511"
        Me.Text_511.ReadOnly = True
        Me.Text_511.Size = New System.Drawing.Size(48, 19)
        Me.Text_511.TabIndex = 205
        Me.Text_511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_512
        '
        Me.Text_512.Location = New System.Drawing.Point(632, 185)
        Me.Text_512.Name = "Text_512"
        Me.Text_512.ReadOnly = True
        Me.Text_512.Size = New System.Drawing.Size(48, 19)
        Me.Text_512.TabIndex = 206
        Me.Text_512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_513
        '
        Me.Text_513.Location = New System.Drawing.Point(684, 185)
        Me.Text_513.Name = "Text_513"
        Me.Text_513.ReadOnly = True
        Me.Text_513.Size = New System.Drawing.Size(48, 19)
        Me.Text_513.TabIndex = 207
        Me.Text_513.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text514
        '
        Me.Text514.Location = New System.Drawing.Point(736, 185)
        Me.Text514.Name = "Text514"
        Me.Text514.ReadOnly = True
        Me.Text514.Size = New System.Drawing.Size(48, 19)
        Me.Text514.TabIndex = 208
        Me.Text514.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_515
        '
        Me.Text_515.Location = New System.Drawing.Point(788, 185)
        Me.Text_515.Name = "Text_515"
        Me.Text_515.ReadOnly = True
        Me.Text_515.Size = New System.Drawing.Size(48, 19)
        Me.Text_515.TabIndex = 209
        Me.Text_515.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_600
        '
        Me.Text_600.Location = New System.Drawing.Point(60, 210)
        Me.Text_600.Name = "Text_600"
        Me.Text_600.ReadOnly = True
        Me.Text_600.Size = New System.Drawing.Size(48, 19)
        Me.Text_600.TabIndex = 210
        Me.Text_600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_601
        '
        Me.Text_601.Location = New System.Drawing.Point(112, 210)
        Me.Text_601.Name = "Text_601"
        Me.Text_601.ReadOnly = True
        Me.Text_601.Size = New System.Drawing.Size(48, 19)
        Me.Text_601.TabIndex = 211
        Me.Text_601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_602
        '
        Me.Text_602.Location = New System.Drawing.Point(164, 210)
        Me.Text_602.Name = "Text_602"
        Me.Text_602.ReadOnly = True
        Me.Text_602.Size = New System.Drawing.Size(48, 19)
        Me.Text_602.TabIndex = 212
        Me.Text_602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_603
        '
        Me.Text_603.Location = New System.Drawing.Point(216, 210)
        Me.Text_603.Name = "Text_603"
        Me.Text_603.ReadOnly = True
        Me.Text_603.Size = New System.Drawing.Size(48, 19)
        Me.Text_603.TabIndex = 213
        Me.Text_603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_605
        '
        Me.Text_605.Location = New System.Drawing.Point(268, 210)
        Me.Text_605.Name = "Text_605"
        Me.Text_605.ReadOnly = True
        Me.Text_605.Size = New System.Drawing.Size(48, 19)
        Me.Text_605.TabIndex = 214
        Me.Text_605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_606
        '
        Me.Text_606.Location = New System.Drawing.Point(320, 210)
        Me.Text_606.Name = "Text_606"
        Me.Text_606.ReadOnly = True
        Me.Text_606.Size = New System.Drawing.Size(48, 19)
        Me.Text_606.TabIndex = 215
        Me.Text_606.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_607
        '
        Me.Text_607.Location = New System.Drawing.Point(372, 210)
        Me.Text_607.Name = "Text_607"
        Me.Text_607.ReadOnly = True
        Me.Text_607.Size = New System.Drawing.Size(48, 19)
        Me.Text_607.TabIndex = 216
        Me.Text_607.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_608
        '
        Me.Text_608.Location = New System.Drawing.Point(424, 210)
        Me.Text_608.Name = "Text_608"
        Me.Text_608.ReadOnly = True
        Me.Text_608.Size = New System.Drawing.Size(48, 19)
        Me.Text_608.TabIndex = 217
        Me.Text_608.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_609
        '
        Me.Text_609.Location = New System.Drawing.Point(476, 210)
        Me.Text_609.Name = "Text_609"
        Me.Text_609.ReadOnly = True
        Me.Text_609.Size = New System.Drawing.Size(48, 19)
        Me.Text_609.TabIndex = 218
        Me.Text_609.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_610
        '
        Me.Text_610.Location = New System.Drawing.Point(528, 210)
        Me.Text_610.Name = "Text_610"
        Me.Text_610.ReadOnly = True
        Me.Text_610.Size = New System.Drawing.Size(48, 19)
        Me.Text_610.TabIndex = 219
        Me.Text_610.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_611
        '
        Me.Text_611.Location = New System.Drawing.Point(580, 210)
        Me.Text_611.Name = "Text_611"
        Me.Text_611.ReadOnly = True
        Me.Text_611.Size = New System.Drawing.Size(48, 19)
        Me.Text_611.TabIndex = 220
        Me.Text_611.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_612
        '
        Me.Text_612.Location = New System.Drawing.Point(632, 210)
        Me.Text_612.Name = "Text_612"
        Me.Text_612.ReadOnly = True
        Me.Text_612.Size = New System.Drawing.Size(48, 19)
        Me.Text_612.TabIndex = 221
        Me.Text_612.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_613
        '
        Me.Text_613.Location = New System.Drawing.Point(684, 210)
        Me.Text_613.Name = "Text_613"
        Me.Text_613.ReadOnly = True
        Me.Text_613.Size = New System.Drawing.Size(48, 19)
        Me.Text_613.TabIndex = 222
        Me.Text_613.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_614
        '
        Me.Text_614.Location = New System.Drawing.Point(736, 210)
        Me.Text_614.Name = "Text_614"
        Me.Text_614.ReadOnly = True
        Me.Text_614.Size = New System.Drawing.Size(48, 19)
        Me.Text_614.TabIndex = 223
        Me.Text_614.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_615
        '
        Me.Text_615.Location = New System.Drawing.Point(788, 210)
        Me.Text_615.Name = "Text_615"
        Me.Text_615.ReadOnly = True
        Me.Text_615.Size = New System.Drawing.Size(48, 19)
        Me.Text_615.TabIndex = 224
        Me.Text_615.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_800
        '
        Me.Text_800.Location = New System.Drawing.Point(60, 235)
        Me.Text_800.Name = "Text_800"
        Me.Text_800.ReadOnly = True
        Me.Text_800.Size = New System.Drawing.Size(48, 19)
        Me.Text_800.TabIndex = 225
        Me.Text_800.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_801
        '
        Me.Text_801.Location = New System.Drawing.Point(112, 235)
        Me.Text_801.Name = "Text_801"
        Me.Text_801.ReadOnly = True
        Me.Text_801.Size = New System.Drawing.Size(48, 19)
        Me.Text_801.TabIndex = 226
        Me.Text_801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_802
        '
        Me.Text_802.Location = New System.Drawing.Point(164, 235)
        Me.Text_802.Name = "Text_802"
        Me.Text_802.ReadOnly = True
        Me.Text_802.Size = New System.Drawing.Size(48, 19)
        Me.Text_802.TabIndex = 227
        Me.Text_802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_803
        '
        Me.Text_803.Location = New System.Drawing.Point(216, 235)
        Me.Text_803.Name = "Text_803"
        Me.Text_803.ReadOnly = True
        Me.Text_803.Size = New System.Drawing.Size(48, 19)
        Me.Text_803.TabIndex = 228
        Me.Text_803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_805
        '
        Me.Text_805.Location = New System.Drawing.Point(268, 235)
        Me.Text_805.Name = "Text_805"
        Me.Text_805.ReadOnly = True
        Me.Text_805.Size = New System.Drawing.Size(48, 19)
        Me.Text_805.TabIndex = 229
        Me.Text_805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_806
        '
        Me.Text_806.Location = New System.Drawing.Point(320, 235)
        Me.Text_806.Name = "Text_806"
        Me.Text_806.ReadOnly = True
        Me.Text_806.Size = New System.Drawing.Size(48, 19)
        Me.Text_806.TabIndex = 230
        Me.Text_806.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_807
        '
        Me.Text_807.Location = New System.Drawing.Point(372, 235)
        Me.Text_807.Name = "Text_807"
        Me.Text_807.ReadOnly = True
        Me.Text_807.Size = New System.Drawing.Size(48, 19)
        Me.Text_807.TabIndex = 231
        Me.Text_807.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_808
        '
        Me.Text_808.Location = New System.Drawing.Point(424, 235)
        Me.Text_808.Name = "Text_808"
        Me.Text_808.ReadOnly = True
        Me.Text_808.Size = New System.Drawing.Size(48, 19)
        Me.Text_808.TabIndex = 232
        Me.Text_808.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_809
        '
        Me.Text_809.Location = New System.Drawing.Point(476, 235)
        Me.Text_809.Name = "Text_809"
        Me.Text_809.ReadOnly = True
        Me.Text_809.Size = New System.Drawing.Size(48, 19)
        Me.Text_809.TabIndex = 233
        Me.Text_809.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_810
        '
        Me.Text_810.Location = New System.Drawing.Point(528, 235)
        Me.Text_810.Name = "Text_810"
        Me.Text_810.ReadOnly = True
        Me.Text_810.Size = New System.Drawing.Size(48, 19)
        Me.Text_810.TabIndex = 234
        Me.Text_810.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_811
        '
        Me.Text_811.Location = New System.Drawing.Point(580, 235)
        Me.Text_811.Name = "Text_811"
        Me.Text_811.ReadOnly = True
        Me.Text_811.Size = New System.Drawing.Size(48, 19)
        Me.Text_811.TabIndex = 235
        Me.Text_811.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_812
        '
        Me.Text_812.Location = New System.Drawing.Point(632, 235)
        Me.Text_812.Name = "Text_812"
        Me.Text_812.ReadOnly = True
        Me.Text_812.Size = New System.Drawing.Size(48, 19)
        Me.Text_812.TabIndex = 236
        Me.Text_812.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_813
        '
        Me.Text_813.Location = New System.Drawing.Point(684, 235)
        Me.Text_813.Name = "Text_813"
        Me.Text_813.ReadOnly = True
        Me.Text_813.Size = New System.Drawing.Size(48, 19)
        Me.Text_813.TabIndex = 237
        Me.Text_813.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_814
        '
        Me.Text_814.Location = New System.Drawing.Point(736, 235)
        Me.Text_814.Name = "Text_814"
        Me.Text_814.ReadOnly = True
        Me.Text_814.Size = New System.Drawing.Size(48, 19)
        Me.Text_814.TabIndex = 238
        Me.Text_814.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_815
        '
        Me.Text_815.Location = New System.Drawing.Point(788, 235)
        Me.Text_815.Name = "Text_815"
        Me.Text_815.ReadOnly = True
        Me.Text_815.Size = New System.Drawing.Size(48, 19)
        Me.Text_815.TabIndex = 239
        Me.Text_815.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_AN
        '
        Me.Label_AN.AutoSize = True
        Me.Label_AN.Location = New System.Drawing.Point(845, 63)
        Me.Label_AN.Name = "Label_AN"
        Me.Label_AN.TabIndex = 240
        Me.Label_AN.Text = ""
        '
        'Label_AF
        '
        Me.Label_AF.AutoSize = True
        Me.Label_AF.Location = New System.Drawing.Point(845, 88)
        Me.Label_AF.Name = "Label_AF"
        Me.Label_AF.TabIndex = 241
        Me.Label_AF.Text = ""
        '
        'Label_AS
        '
        Me.Label_AS.AutoSize = True
        Me.Label_AS.Location = New System.Drawing.Point(845, 113)
        Me.Label_AS.Name = "Label_AS"
        Me.Label_AS.TabIndex = 242
        Me.Label_AS.Text = ""
        '
        'Label_EU
        '
        Me.Label_EU.AutoSize = True
        Me.Label_EU.Location = New System.Drawing.Point(845, 138)
        Me.Label_EU.Name = "Label_EU"
        Me.Label_EU.TabIndex = 243
        Me.Label_EU.Text = ""
        '
        'Label_NA
        '
        Me.Label_NA.AutoSize = True
        Me.Label_NA.Location = New System.Drawing.Point(845, 163)
        Me.Label_NA.Name = "Label_NA"
        Me.Label_NA.TabIndex = 244
        Me.Label_NA.Text = ""
        '
        'Label_OC
        '
        Me.Label_OC.AutoSize = True
        Me.Label_OC.Location = New System.Drawing.Point(845, 188)
        Me.Label_OC.Name = "Label_OC"
        Me.Label_OC.TabIndex = 245
        Me.Label_OC.Text = ""
        '
        'Label_SA
        '
        Me.Label_SA.AutoSize = True
        Me.Label_SA.Location = New System.Drawing.Point(845, 213)
        Me.Label_SA.Name = "Label_SA"
        Me.Label_SA.TabIndex = 246
        Me.Label_SA.Text = ""
        '
        'Label_AL
        '
        Me.Label_AL.AutoSize = True
        Me.Label_AL.Location = New System.Drawing.Point(845, 238)
        Me.Label_AL.Name = "Label_AL"
        Me.Label_AL.TabIndex = 247
        Me.Label_AL.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_1M, "MIX")
        Me.ToolTip1.SetToolTip(Me.Text_1C, "CW")
        Me.ToolTip1.SetToolTip(Me.Text_1S, "SSB")
        Me.ToolTip1.SetToolTip(Me.Text_1R, "デジ（RTTY・PSK・FT 等）")
        Me.ToolTip1.SetToolTip(Me.Text_All, "全件")
        Me.ToolTip1.SetToolTip(Me.Text_On, "有効")
        Me.ToolTip1.SetToolTip(Me.Text_Delete, "削除（消滅）")
        Me.ToolTip1.SetToolTip(Me.Chart1, "マウスの中ボタンでヘルプ")
        '
        'DXCC_Count
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 680)
        Me.Controls.Add(Me.Tab_DXCC)
        Me.Name = "DXCC_Count"
        Me.Text = "ＤＸＣＣ分析"
        Me.Tab_DXCC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Numeric_YEAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
