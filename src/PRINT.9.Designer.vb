Partial Class PRINT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    ' Part5：宛名印刷（TabPage1）、ＳＷＬ印刷（Tab_SWLprint）の各コントロール、データベース連動部分の残り、
    ' 画面上部（メッセージ欄、ヘルプ等）を配置し、フォームを仕上げます（InitializeComponent の最後に呼ばれます）。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Text_CAL)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Text_Manager)
        Me.TabPage1.Controls.Add(Me.But_KEN1)
        Me.TabPage1.Controls.Add(Me.But_KEN2)
        Me.TabPage1.Controls.Add(Me.But_InWork)
        Me.TabPage1.Controls.Add(Me.But_ManagerInDb)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Text_DX)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Text_MY)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Text_X1)
        Me.TabPage1.Controls.Add(Me.Text_Y1)
        Me.TabPage1.Controls.Add(Me.Text_Font1)
        Me.TabPage1.Controls.Add(Me.But_Pr1)
        Me.TabPage1.Controls.Add(Me.Text_X2)
        Me.TabPage1.Controls.Add(Me.Text_Y2)
        Me.TabPage1.Controls.Add(Me.Text_Font2)
        Me.TabPage1.Controls.Add(Me.But_Pr2)
        Me.TabPage1.Controls.Add(Me.Check_NoMyQTH)
        Me.TabPage1.Controls.Add(Me.But_LOC_UP)
        Me.TabPage1.Controls.Add(Me.But_LOC_LOD)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Check_Form)
        Me.TabPage1.Controls.Add(Me.Check_TelNo)
        Me.TabPage1.Controls.Add(Me.But_Txt)
        Me.TabPage1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1261, 645)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "宛名印刷"
        '
        'Tab_SWLprint
        '
        Me.Tab_SWLprint.Controls.Add(Me.Label47)
        Me.Tab_SWLprint.Controls.Add(Me.Label_DXcal)
        Me.Tab_SWLprint.Controls.Add(Me.But_Recheck)
        Me.Tab_SWLprint.Controls.Add(Me.Label_format)
        Me.Tab_SWLprint.Controls.Add(Me.Label26)
        Me.Tab_SWLprint.Controls.Add(Me.Text_SWL)
        Me.Tab_SWLprint.Controls.Add(Me.But_SWLprint)
        Me.Tab_SWLprint.Controls.Add(Me.Text_SWLmsg)
        Me.Tab_SWLprint.BackColor = System.Drawing.Color.Lavender
        Me.Tab_SWLprint.Location = New System.Drawing.Point(4, 22)
        Me.Tab_SWLprint.Name = "Tab_SWLprint"
        Me.Tab_SWLprint.Size = New System.Drawing.Size(1261, 645)
        Me.Tab_SWLprint.TabIndex = 5
        Me.Tab_SWLprint.Text = "ＳＷＬ印刷"
        '
        'Text_C1
        '
        Me.Text_C1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_C1.Location = New System.Drawing.Point(77, 44)
        Me.Text_C1.Name = "Text_C1"
        Me.Text_C1.Size = New System.Drawing.Size(34, 21)
        Me.Text_C1.TabIndex = 41
        Me.Text_C1.Text = "10"
        Me.Text_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_C1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「0」にするとこの項目は印刷しません。")
        '
        'Text_D1
        '
        Me.Text_D1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_D1.Location = New System.Drawing.Point(77, 67)
        Me.Text_D1.Name = "Text_D1"
        Me.Text_D1.Size = New System.Drawing.Size(34, 21)
        Me.Text_D1.TabIndex = 42
        Me.Text_D1.Text = "5"
        Me.Text_D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_D1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「0」にするとこの項目は印刷しません。")
        '
        'Text_M1
        '
        Me.Text_M1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_M1.Location = New System.Drawing.Point(77, 90)
        Me.Text_M1.Name = "Text_M1"
        Me.Text_M1.Size = New System.Drawing.Size(34, 21)
        Me.Text_M1.TabIndex = 43
        Me.Text_M1.Text = "60"
        Me.Text_M1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_M1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「0」にするとこの項目は印刷しません。")
        '
        'Text_FR1
        '
        Me.Text_FR1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FR1.Location = New System.Drawing.Point(77, 113)
        Me.Text_FR1.Name = "Text_FR1"
        Me.Text_FR1.Size = New System.Drawing.Size(34, 21)
        Me.Text_FR1.TabIndex = 44
        Me.Text_FR1.Text = "42"
        Me.Text_FR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_FR1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「0」にするとこの項目は印刷しません。")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(73, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 12)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "左位置 上位置 ﾌｫﾝﾄ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(6, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 11)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "コールサイン"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(6, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 84)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "移動地Ｈ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動地Ｍ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無線機" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｐｏｗｅｒ"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(6, 255)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 11)
        Me.Label42.TabIndex = 48
        Me.Label42.Text = "Ｖｉａ"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 328)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(210, 12)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "ﾌｫﾝﾄ：9,10,12,16,18,20,36"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 346)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 12)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "未使用の項目は左位置を「0」に設定"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1002, 110)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(223, 24)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "読込・登録ファイルは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JALVOLINフォルダの QSLFORM*.TXT"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(10, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(600, 16)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "① 宛名検索（ＨａｍＱＴＨ／ＱＲＺ．ＣＯＭ） ⇒ ② 宛名印刷 ⇒ ③ 位置情報登録"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "コールサイン"
        '
        'Text_CAL
        '
        Me.Text_CAL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_CAL.Location = New System.Drawing.Point(100, 36)
        Me.Text_CAL.Name = "Text_CAL"
        Me.Text_CAL.Size = New System.Drawing.Size(120, 19)
        Me.Text_CAL.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "マネージャー"
        '
        'Text_Manager
        '
        Me.Text_Manager.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Manager.Location = New System.Drawing.Point(100, 62)
        Me.Text_Manager.Name = "Text_Manager"
        Me.Text_Manager.Size = New System.Drawing.Size(120, 19)
        Me.Text_Manager.TabIndex = 5
        '
        'But_KEN1
        '
        Me.But_KEN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_KEN1.Location = New System.Drawing.Point(230, 34)
        Me.But_KEN1.Name = "But_KEN1"
        Me.But_KEN1.Size = New System.Drawing.Size(170, 24)
        Me.But_KEN1.TabIndex = 6
        Me.But_KEN1.Text = "①　コールサインで検索"
        Me.ToolTip1.SetToolTip(Me.But_KEN1, "コールサインの住所をＨａｍＱＴＨ（またはＱＲＺ．ＣＯＭ）で検索します。")
        Me.But_KEN1.UseVisualStyleBackColor = False
        '
        'But_KEN2
        '
        Me.But_KEN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_KEN2.Location = New System.Drawing.Point(230, 60)
        Me.But_KEN2.Name = "But_KEN2"
        Me.But_KEN2.Size = New System.Drawing.Size(170, 24)
        Me.But_KEN2.TabIndex = 7
        Me.But_KEN2.Text = "①　マネージャで検索"
        Me.ToolTip1.SetToolTip(Me.But_KEN2, "マネージャの住所をＨａｍＱＴＨ（またはＱＲＺ．ＣＯＭ）で検索します。")
        Me.But_KEN2.UseVisualStyleBackColor = False
        '
        'But_InWork
        '
        Me.But_InWork.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_InWork.Location = New System.Drawing.Point(410, 34)
        Me.But_InWork.Name = "But_InWork"
        Me.But_InWork.Size = New System.Drawing.Size(150, 24)
        Me.But_InWork.TabIndex = 8
        Me.But_InWork.Text = "ワーク欄取込"
        Me.ToolTip1.SetToolTip(Me.But_InWork, "メイン画面のワーク欄のコールサイン、マネージャを取り込みます。")
        Me.But_InWork.UseVisualStyleBackColor = False
        '
        'But_ManagerInDb
        '
        Me.But_ManagerInDb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_ManagerInDb.Location = New System.Drawing.Point(410, 60)
        Me.But_ManagerInDb.Name = "But_ManagerInDb"
        Me.But_ManagerInDb.Size = New System.Drawing.Size(150, 24)
        Me.But_ManagerInDb.TabIndex = 9
        Me.But_ManagerInDb.Text = "マネージャＤＢ取込"
        Me.ToolTip1.SetToolTip(Me.But_ManagerInDb, "メイン画面のカレントレコードのコールサイン、マネージャを取り込みます。")
        Me.But_ManagerInDb.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 12)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "相手局　宛名"
        '
        'Text_DX
        '
        Me.Text_DX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_DX.Location = New System.Drawing.Point(10, 112)
        Me.Text_DX.Multiline = True
        Me.Text_DX.Name = "Text_DX"
        Me.Text_DX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_DX.Size = New System.Drawing.Size(380, 110)
        Me.Text_DX.TabIndex = 11
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(410, 96)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 12)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "自局　住所"
        '
        'Text_MY
        '
        Me.Text_MY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_MY.Location = New System.Drawing.Point(410, 112)
        Me.Text_MY.Multiline = True
        Me.Text_MY.Name = "Text_MY"
        Me.Text_MY.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_MY.Size = New System.Drawing.Size(380, 110)
        Me.Text_MY.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 12)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "左位置　上位置　ﾌｫﾝﾄ（ミリ）"
        '
        'Text_X1
        '
        Me.Text_X1.Location = New System.Drawing.Point(10, 250)
        Me.Text_X1.Name = "Text_X1"
        Me.Text_X1.Size = New System.Drawing.Size(40, 19)
        Me.Text_X1.TabIndex = 15
        Me.Text_X1.Text = "10"
        Me.Text_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Y1
        '
        Me.Text_Y1.Location = New System.Drawing.Point(56, 250)
        Me.Text_Y1.Name = "Text_Y1"
        Me.Text_Y1.Size = New System.Drawing.Size(40, 19)
        Me.Text_Y1.TabIndex = 16
        Me.Text_Y1.Text = "20"
        Me.Text_Y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Font1
        '
        Me.Text_Font1.Location = New System.Drawing.Point(102, 250)
        Me.Text_Font1.Name = "Text_Font1"
        Me.Text_Font1.Size = New System.Drawing.Size(40, 19)
        Me.Text_Font1.TabIndex = 17
        Me.Text_Font1.Text = "12"
        Me.Text_Font1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'But_Pr1
        '
        Me.But_Pr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Pr1.Location = New System.Drawing.Point(150, 247)
        Me.But_Pr1.Name = "But_Pr1"
        Me.But_Pr1.Size = New System.Drawing.Size(240, 24)
        Me.But_Pr1.TabIndex = 18
        Me.But_Pr1.Text = "②　相手局宛名　印刷"
        Me.ToolTip1.SetToolTip(Me.But_Pr1, "上の相手局宛名を左の位置で印刷します。")
        Me.But_Pr1.UseVisualStyleBackColor = False
        '
        'Text_X2
        '
        Me.Text_X2.Location = New System.Drawing.Point(410, 250)
        Me.Text_X2.Name = "Text_X2"
        Me.Text_X2.Size = New System.Drawing.Size(40, 19)
        Me.Text_X2.TabIndex = 19
        Me.Text_X2.Text = "10"
        Me.Text_X2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Y2
        '
        Me.Text_Y2.Location = New System.Drawing.Point(456, 250)
        Me.Text_Y2.Name = "Text_Y2"
        Me.Text_Y2.Size = New System.Drawing.Size(40, 19)
        Me.Text_Y2.TabIndex = 20
        Me.Text_Y2.Text = "80"
        Me.Text_Y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Font2
        '
        Me.Text_Font2.Location = New System.Drawing.Point(502, 250)
        Me.Text_Font2.Name = "Text_Font2"
        Me.Text_Font2.Size = New System.Drawing.Size(40, 19)
        Me.Text_Font2.TabIndex = 21
        Me.Text_Font2.Text = "10"
        Me.Text_Font2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'But_Pr2
        '
        Me.But_Pr2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Pr2.Location = New System.Drawing.Point(550, 247)
        Me.But_Pr2.Name = "But_Pr2"
        Me.But_Pr2.Size = New System.Drawing.Size(240, 24)
        Me.But_Pr2.TabIndex = 22
        Me.But_Pr2.Text = "②　自局住所　印刷"
        Me.ToolTip1.SetToolTip(Me.But_Pr2, "上の自局住所を左の位置で印刷します。")
        Me.But_Pr2.UseVisualStyleBackColor = False
        '
        'Check_NoMyQTH
        '
        Me.Check_NoMyQTH.AutoSize = True
        Me.Check_NoMyQTH.Location = New System.Drawing.Point(410, 278)
        Me.Check_NoMyQTH.Name = "Check_NoMyQTH"
        Me.Check_NoMyQTH.Size = New System.Drawing.Size(200, 16)
        Me.Check_NoMyQTH.TabIndex = 23
        Me.Check_NoMyQTH.Text = "自局住所は印刷しない"
        Me.Check_NoMyQTH.UseVisualStyleBackColor = True
        '
        'But_LOC_UP
        '
        Me.But_LOC_UP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_LOC_UP.Location = New System.Drawing.Point(10, 300)
        Me.But_LOC_UP.Name = "But_LOC_UP"
        Me.But_LOC_UP.Size = New System.Drawing.Size(180, 26)
        Me.But_LOC_UP.TabIndex = 24
        Me.But_LOC_UP.Text = "③　位置情報登録"
        Me.ToolTip1.SetToolTip(Me.But_LOC_UP, "左位置、上位置、フォントを環境設定に登録します。")
        Me.But_LOC_UP.UseVisualStyleBackColor = False
        '
        'But_LOC_LOD
        '
        Me.But_LOC_LOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_LOC_LOD.Location = New System.Drawing.Point(200, 300)
        Me.But_LOC_LOD.Name = "But_LOC_LOD"
        Me.But_LOC_LOD.Size = New System.Drawing.Size(180, 26)
        Me.But_LOC_LOD.TabIndex = 25
        Me.But_LOC_LOD.Text = "位置情報読込"
        Me.ToolTip1.SetToolTip(Me.But_LOC_LOD, "登録した位置情報を読み込みます。")
        Me.But_LOC_LOD.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(10, 342)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(380, 12)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "宛名テキスト（ATENA.TXT）出力"
        '
        'Check_Form
        '
        Me.Check_Form.AutoSize = True
        Me.Check_Form.Location = New System.Drawing.Point(10, 362)
        Me.Check_Form.Name = "Check_Form"
        Me.Check_Form.Size = New System.Drawing.Size(200, 16)
        Me.Check_Form.TabIndex = 27
        Me.Check_Form.Text = "改行をカンマに変換"
        Me.Check_Form.UseVisualStyleBackColor = True
        '
        'Check_TelNo
        '
        Me.Check_TelNo.AutoSize = True
        Me.Check_TelNo.Location = New System.Drawing.Point(10, 382)
        Me.Check_TelNo.Name = "Check_TelNo"
        Me.Check_TelNo.Size = New System.Drawing.Size(200, 16)
        Me.Check_TelNo.TabIndex = 28
        Me.Check_TelNo.Text = "郵便番号を先頭に出力"
        Me.Check_TelNo.UseVisualStyleBackColor = True
        '
        'But_Txt
        '
        Me.But_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Txt.Location = New System.Drawing.Point(220, 362)
        Me.But_Txt.Name = "But_Txt"
        Me.But_Txt.Size = New System.Drawing.Size(170, 36)
        Me.But_Txt.TabIndex = 29
        Me.But_Txt.Text = "宛名ﾃｷｽﾄ作成"
        Me.ToolTip1.SetToolTip(Me.But_Txt, "相手局宛名を ATENA.TXT に追記します。")
        Me.But_Txt.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(10, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(600, 16)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "ＳＷＬ印刷：メイン画面の現レコード（ＤＸ局）に対してＳＷＬカードを印刷します。"
        '
        'Label_DXcal
        '
        Me.Label_DXcal.AutoSize = True
        Me.Label_DXcal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DXcal.Location = New System.Drawing.Point(10, 40)
        Me.Label_DXcal.Name = "Label_DXcal"
        Me.Label_DXcal.Size = New System.Drawing.Size(200, 16)
        Me.Label_DXcal.TabIndex = 31
        Me.Label_DXcal.Text = "DX局"
        '
        'But_Recheck
        '
        Me.But_Recheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Recheck.Location = New System.Drawing.Point(220, 36)
        Me.But_Recheck.Name = "But_Recheck"
        Me.But_Recheck.Size = New System.Drawing.Size(150, 24)
        Me.But_Recheck.TabIndex = 32
        Me.But_Recheck.Text = "ＤＸ局　再取込"
        Me.ToolTip1.SetToolTip(Me.But_Recheck, "メイン画面のカレントレコードのコールサインを取り込みます。")
        Me.But_Recheck.UseVisualStyleBackColor = False
        '
        'Label_format
        '
        Me.Label_format.AutoSize = True
        Me.Label_format.ForeColor = System.Drawing.Color.Red
        Me.Label_format.Location = New System.Drawing.Point(10, 72)
        Me.Label_format.Name = "Label_format"
        Me.Label_format.Size = New System.Drawing.Size(360, 36)
        Me.Label_format.TabIndex = 33
        Me.Label_format.Text = "様式未選択"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 124)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 12)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "ＳＷＬコード"
        '
        'Text_SWL
        '
        Me.Text_SWL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_SWL.Location = New System.Drawing.Point(130, 120)
        Me.Text_SWL.Name = "Text_SWL"
        Me.Text_SWL.Size = New System.Drawing.Size(120, 19)
        Me.Text_SWL.TabIndex = 35
        '
        'But_SWLprint
        '
        Me.But_SWLprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_SWLprint.Location = New System.Drawing.Point(260, 116)
        Me.But_SWLprint.Name = "But_SWLprint"
        Me.But_SWLprint.Size = New System.Drawing.Size(150, 28)
        Me.But_SWLprint.TabIndex = 36
        Me.But_SWLprint.Text = "ＳＷＬ　印刷"
        Me.ToolTip1.SetToolTip(Me.But_SWLprint, "ＳＷＬ様式（裏面白紙・フリー）で印刷します。")
        Me.But_SWLprint.UseVisualStyleBackColor = False
        '
        'Text_SWLmsg
        '
        Me.Text_SWLmsg.Location = New System.Drawing.Point(10, 156)
        Me.Text_SWLmsg.Multiline = True
        Me.Text_SWLmsg.Name = "Text_SWLmsg"
        Me.Text_SWLmsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_SWLmsg.Size = New System.Drawing.Size(600, 120)
        Me.Text_SWLmsg.TabIndex = 37
        Me.Text_SWLmsg.Text = "ＳＷＬ印刷の手順" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　① 印刷メインで様式「ＳＷＬ　裏面白紙」または「ＳＷＬ　フリー」を選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　② メイン画面でＤＸ局のレコードを選択（ＤＸ局　再取込）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　③ ＳＷＬコードを入力して「ＳＷＬ　印刷」"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(6, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "ＱＳＬカード印刷"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 26)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 12)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "抽出データ"
        '
        'Label_DtNumber
        '
        Me.Label_DtNumber.AutoSize = True
        Me.Label_DtNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DtNumber.Location = New System.Drawing.Point(70, 26)
        Me.Label_DtNumber.Name = "Label_DtNumber"
        Me.Label_DtNumber.Size = New System.Drawing.Size(60, 12)
        Me.Label_DtNumber.TabIndex = 40
        Me.Label_DtNumber.Text = "0"
        '
        'Label_QSLmaisu
        '
        Me.Label_QSLmaisu.AutoSize = True
        Me.Label_QSLmaisu.Location = New System.Drawing.Point(140, 26)
        Me.Label_QSLmaisu.Name = "Label_QSLmaisu"
        Me.Label_QSLmaisu.Size = New System.Drawing.Size(200, 12)
        Me.Label_QSLmaisu.TabIndex = 41
        Me.Label_QSLmaisu.Text = "QSLprint.TXT = "
        '
        'But_HELP
        '
        Me.But_HELP.BackColor = System.Drawing.Color.LavenderBlush
        Me.But_HELP.Location = New System.Drawing.Point(360, 4)
        Me.But_HELP.Name = "But_HELP"
        Me.But_HELP.Size = New System.Drawing.Size(80, 40)
        Me.But_HELP.TabIndex = 42
        Me.But_HELP.Text = "ヘルプ"
        Me.ToolTip1.SetToolTip(Me.But_HELP, "印刷画面のマニュアルを表示します。")
        Me.But_HELP.UseVisualStyleBackColor = False
        '
        'Text_MSG
        '
        Me.Text_MSG.Location = New System.Drawing.Point(450, 2)
        Me.Text_MSG.Multiline = True
        Me.Text_MSG.Name = "Text_MSG"
        Me.Text_MSG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_MSG.Size = New System.Drawing.Size(815, 44)
        Me.Text_MSG.TabIndex = 43
        Me.Text_MSG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'PRINT
        '
        Me.ClientSize = New System.Drawing.Size(1269, 719)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label_DtNumber)
        Me.Controls.Add(Me.Label_QSLmaisu)
        Me.Controls.Add(Me.But_HELP)
        Me.Controls.Add(Me.Text_MSG)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "PRINT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ＱＳＬカード印刷"
        Me.TabControl1.ResumeLayout(False)
        Me.Text_EndNo.ResumeLayout(False)
        Me.Text_EndNo.PerformLayout()
        Me.Group_DxJa.ResumeLayout(False)
        Me.Group_DxJa.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Tab_SWLprint.ResumeLayout(False)
        Me.Tab_SWLprint.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
