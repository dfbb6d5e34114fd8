Partial Class PRINT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ToolTip1
        '
        Me.ToolTip1.SetToolTip(Me.Text_112K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_111K
        '
        Me.Text_111K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_111K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_111K.Location = New System.Drawing.Point(7, 272)
        Me.Text_111K.Name = "Text_111K"
        Me.Text_111K.Size = New System.Drawing.Size(34, 21)
        Me.Text_111K.TabIndex = 57
        Me.Text_111K.Text = "0"
        Me.Text_111K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_111K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K105
        '
        Me.Text_K105.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K105.Location = New System.Drawing.Point(127, 252)
        Me.Text_K105.Name = "Text_K105"
        Me.Text_K105.Size = New System.Drawing.Size(254, 20)
        Me.Text_K105.TabIndex = 56
        Me.Text_K105.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Text_K105, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K95
        '
        Me.Text_K95.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K95.Location = New System.Drawing.Point(127, 231)
        Me.Text_K95.Name = "Text_K95"
        Me.Text_K95.Size = New System.Drawing.Size(254, 20)
        Me.Text_K95.TabIndex = 55
        Me.Text_K95.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Text_K95, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K85
        '
        Me.Text_K85.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K85.Location = New System.Drawing.Point(127, 210)
        Me.Text_K85.Name = "Text_K85"
        Me.Text_K85.Size = New System.Drawing.Size(254, 20)
        Me.Text_K85.TabIndex = 54
        Me.Text_K85.Text = "yy/mm/dd    UTC       Mhz       2way"
        Me.ToolTip1.SetToolTip(Me.Text_K85, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K75
        '
        Me.Text_K75.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K75.Location = New System.Drawing.Point(127, 189)
        Me.Text_K75.Name = "Text_K75"
        Me.Text_K75.Size = New System.Drawing.Size(254, 20)
        Me.Text_K75.TabIndex = 53
        Me.Text_K75.Text = "DATE      TIME     BAND     MODE   RS(T)"
        Me.ToolTip1.SetToolTip(Me.Text_K75, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K65
        '
        Me.Text_K65.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K65.Location = New System.Drawing.Point(127, 168)
        Me.Text_K65.Name = "Text_K65"
        Me.Text_K65.Size = New System.Drawing.Size(254, 20)
        Me.Text_K65.TabIndex = 52
        Me.Text_K65.Text = "Confirming Our QSO(s)"
        Me.ToolTip1.SetToolTip(Me.Text_K65, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K55
        '
        Me.Text_K55.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K55.Location = New System.Drawing.Point(127, 147)
        Me.Text_K55.Name = "Text_K55"
        Me.Text_K55.Size = New System.Drawing.Size(254, 20)
        Me.Text_K55.TabIndex = 51
        Me.Text_K55.Text = "To Radio"
        Me.ToolTip1.SetToolTip(Me.Text_K55, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K45
        '
        Me.Text_K45.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K45.Location = New System.Drawing.Point(127, 126)
        Me.Text_K45.Name = "Text_K45"
        Me.Text_K45.Size = New System.Drawing.Size(254, 20)
        Me.Text_K45.TabIndex = 50
        Me.Text_K45.Text = "IOTA : AS-000 (Sample Is.)    JCC : 0000"
        Me.ToolTip1.SetToolTip(Me.Text_K45, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K35
        '
        Me.Text_K35.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K35.Location = New System.Drawing.Point(127, 105)
        Me.Text_K35.Name = "Text_K35"
        Me.Text_K35.Size = New System.Drawing.Size(254, 20)
        Me.Text_K35.TabIndex = 49
        Me.Text_K35.Text = "CQ Zone : 25   ITU Zone : 45   GL : PM00aa"
        Me.ToolTip1.SetToolTip(Me.Text_K35, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K25
        '
        Me.Text_K25.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K25.Location = New System.Drawing.Point(127, 84)
        Me.Text_K25.Name = "Text_K25"
        Me.Text_K25.Size = New System.Drawing.Size(254, 20)
        Me.Text_K25.TabIndex = 48
        Me.Text_K25.Text = "Taro Yamada"
        Me.ToolTip1.SetToolTip(Me.Text_K25, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K15
        '
        Me.Text_K15.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K15.Location = New System.Drawing.Point(127, 63)
        Me.Text_K15.Name = "Text_K15"
        Me.Text_K15.Size = New System.Drawing.Size(254, 20)
        Me.Text_K15.TabIndex = 47
        Me.Text_K15.Text = "ＪＡ０ＸＹＺ"
        Me.ToolTip1.SetToolTip(Me.Text_K15, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K5
        '
        Me.Text_K5.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K5.Location = New System.Drawing.Point(127, 42)
        Me.Text_K5.Name = "Text_K5"
        Me.Text_K5.Size = New System.Drawing.Size(254, 20)
        Me.Text_K5.TabIndex = 46
        Me.Text_K5.Text = "SAMPLE JAPAN"
        Me.ToolTip1.SetToolTip(Me.Text_K5, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れて" &
        "おいてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_K103
        '
        Me.Text_K103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K103.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K103.Location = New System.Drawing.Point(87, 252)
        Me.Text_K103.Name = "Text_K103"
        Me.Text_K103.Size = New System.Drawing.Size(34, 21)
        Me.Text_K103.TabIndex = 34
        Me.Text_K103.Text = "10"
        Me.Text_K103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K103, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K93
        '
        Me.Text_K93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K93.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K93.Location = New System.Drawing.Point(87, 231)
        Me.Text_K93.Name = "Text_K93"
        Me.Text_K93.Size = New System.Drawing.Size(34, 21)
        Me.Text_K93.TabIndex = 33
        Me.Text_K93.Text = "9"
        Me.Text_K93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K93, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K83
        '
        Me.Text_K83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K83.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K83.Location = New System.Drawing.Point(87, 210)
        Me.Text_K83.Name = "Text_K83"
        Me.Text_K83.Size = New System.Drawing.Size(34, 21)
        Me.Text_K83.TabIndex = 32
        Me.Text_K83.Text = "10"
        Me.Text_K83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K83, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K73
        '
        Me.Text_K73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K73.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K73.Location = New System.Drawing.Point(87, 189)
        Me.Text_K73.Name = "Text_K73"
        Me.Text_K73.Size = New System.Drawing.Size(34, 21)
        Me.Text_K73.TabIndex = 31
        Me.Text_K73.Text = "10"
        Me.Text_K73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K73, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K63
        '
        Me.Text_K63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K63.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K63.Location = New System.Drawing.Point(87, 168)
        Me.Text_K63.Name = "Text_K63"
        Me.Text_K63.Size = New System.Drawing.Size(34, 21)
        Me.Text_K63.TabIndex = 30
        Me.Text_K63.Text = "10"
        Me.Text_K63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K63, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K53
        '
        Me.Text_K53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K53.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K53.Location = New System.Drawing.Point(87, 147)
        Me.Text_K53.Name = "Text_K53"
        Me.Text_K53.Size = New System.Drawing.Size(34, 21)
        Me.Text_K53.TabIndex = 29
        Me.Text_K53.Text = "10"
        Me.Text_K53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K53, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K43
        '
        Me.Text_K43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K43.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K43.Location = New System.Drawing.Point(87, 126)
        Me.Text_K43.Name = "Text_K43"
        Me.Text_K43.Size = New System.Drawing.Size(34, 21)
        Me.Text_K43.TabIndex = 28
        Me.Text_K43.Text = "10"
        Me.Text_K43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K43, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K33
        '
        Me.Text_K33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K33.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K33.Location = New System.Drawing.Point(87, 105)
        Me.Text_K33.Name = "Text_K33"
        Me.Text_K33.Size = New System.Drawing.Size(34, 21)
        Me.Text_K33.TabIndex = 27
        Me.Text_K33.Text = "10"
        Me.Text_K33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K33, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K23
        '
        Me.Text_K23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K23.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K23.Location = New System.Drawing.Point(87, 84)
        Me.Text_K23.Name = "Text_K23"
        Me.Text_K23.Size = New System.Drawing.Size(34, 21)
        Me.Text_K23.TabIndex = 26
        Me.Text_K23.Text = "18"
        Me.Text_K23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K23, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K13
        '
        Me.Text_K13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K13.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K13.Location = New System.Drawing.Point(87, 63)
        Me.Text_K13.Name = "Text_K13"
        Me.Text_K13.Size = New System.Drawing.Size(34, 21)
        Me.Text_K13.TabIndex = 25
        Me.Text_K13.Text = "36"
        Me.Text_K13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K13, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K3
        '
        Me.Text_K3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K3.Location = New System.Drawing.Point(87, 42)
        Me.Text_K3.Name = "Text_K3"
        Me.Text_K3.Size = New System.Drawing.Size(34, 21)
        Me.Text_K3.TabIndex = 24
        Me.Text_K3.Text = "18"
        Me.Text_K3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_K102
        '
        Me.Text_K102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K102.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K102.Location = New System.Drawing.Point(47, 252)
        Me.Text_K102.Name = "Text_K102"
        Me.Text_K102.Size = New System.Drawing.Size(34, 21)
        Me.Text_K102.TabIndex = 23
        Me.Text_K102.Text = "0"
        Me.Text_K102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K102, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K92
        '
        Me.Text_K92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K92.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K92.Location = New System.Drawing.Point(47, 231)
        Me.Text_K92.Name = "Text_K92"
        Me.Text_K92.Size = New System.Drawing.Size(34, 21)
        Me.Text_K92.TabIndex = 22
        Me.Text_K92.Text = "0"
        Me.Text_K92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K92, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K82
        '
        Me.Text_K82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K82.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K82.Location = New System.Drawing.Point(47, 210)
        Me.Text_K82.Name = "Text_K82"
        Me.Text_K82.Size = New System.Drawing.Size(34, 21)
        Me.Text_K82.TabIndex = 21
        Me.Text_K82.Text = "94"
        Me.Text_K82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K82, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K72
        '
        Me.Text_K72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K72.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K72.Location = New System.Drawing.Point(47, 189)
        Me.Text_K72.Name = "Text_K72"
        Me.Text_K72.Size = New System.Drawing.Size(34, 21)
        Me.Text_K72.TabIndex = 20
        Me.Text_K72.Text = "90"
        Me.Text_K72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K72, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K62
        '
        Me.Text_K62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K62.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K62.Location = New System.Drawing.Point(47, 168)
        Me.Text_K62.Name = "Text_K62"
        Me.Text_K62.Size = New System.Drawing.Size(34, 21)
        Me.Text_K62.TabIndex = 19
        Me.Text_K62.Text = "112"
        Me.Text_K62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K62, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K52
        '
        Me.Text_K52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K52.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K52.Location = New System.Drawing.Point(47, 147)
        Me.Text_K52.Name = "Text_K52"
        Me.Text_K52.Size = New System.Drawing.Size(34, 21)
        Me.Text_K52.TabIndex = 18
        Me.Text_K52.Text = "75"
        Me.Text_K52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K52, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K42
        '
        Me.Text_K42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K42.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K42.Location = New System.Drawing.Point(47, 126)
        Me.Text_K42.Name = "Text_K42"
        Me.Text_K42.Size = New System.Drawing.Size(34, 21)
        Me.Text_K42.TabIndex = 17
        Me.Text_K42.Text = "60"
        Me.Text_K42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K42, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K32
        '
        Me.Text_K32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K32.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K32.Location = New System.Drawing.Point(47, 105)
        Me.Text_K32.Name = "Text_K32"
        Me.Text_K32.Size = New System.Drawing.Size(34, 21)
        Me.Text_K32.TabIndex = 16
        Me.Text_K32.Text = "55"
        Me.Text_K32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K32, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K22
        '
        Me.Text_K22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K22.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K22.Location = New System.Drawing.Point(47, 84)
        Me.Text_K22.Name = "Text_K22"
        Me.Text_K22.Size = New System.Drawing.Size(34, 21)
        Me.Text_K22.TabIndex = 15
        Me.Text_K22.Text = "45"
        Me.Text_K22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K22, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K12
        '
        Me.Text_K12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K12.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K12.Location = New System.Drawing.Point(47, 63)
        Me.Text_K12.Name = "Text_K12"
        Me.Text_K12.Size = New System.Drawing.Size(34, 21)
        Me.Text_K12.TabIndex = 14
        Me.Text_K12.Text = "31"
        Me.Text_K12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K12, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K2
        '
        Me.Text_K2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_K2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K2.Location = New System.Drawing.Point(47, 42)
        Me.Text_K2.Name = "Text_K2"
        Me.Text_K2.Size = New System.Drawing.Size(34, 21)
        Me.Text_K2.TabIndex = 13
        Me.Text_K2.Text = "24"
        Me.Text_K2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K101
        '
        Me.Text_K101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K101.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K101.Location = New System.Drawing.Point(7, 251)
        Me.Text_K101.Name = "Text_K101"
        Me.Text_K101.Size = New System.Drawing.Size(34, 21)
        Me.Text_K101.TabIndex = 12
        Me.Text_K101.Text = "0"
        Me.Text_K101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K101, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K91
        '
        Me.Text_K91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K91.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K91.Location = New System.Drawing.Point(7, 230)
        Me.Text_K91.Name = "Text_K91"
        Me.Text_K91.Size = New System.Drawing.Size(34, 21)
        Me.Text_K91.TabIndex = 11
        Me.Text_K91.Text = "0"
        Me.Text_K91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K91, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K81
        '
        Me.Text_K81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K81.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K81.Location = New System.Drawing.Point(7, 209)
        Me.Text_K81.Name = "Text_K81"
        Me.Text_K81.Size = New System.Drawing.Size(34, 21)
        Me.Text_K81.TabIndex = 10
        Me.Text_K81.Text = "10"
        Me.Text_K81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K81, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K71
        '
        Me.Text_K71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K71.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K71.Location = New System.Drawing.Point(7, 188)
        Me.Text_K71.Name = "Text_K71"
        Me.Text_K71.Size = New System.Drawing.Size(34, 21)
        Me.Text_K71.TabIndex = 9
        Me.Text_K71.Text = "10"
        Me.Text_K71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K71, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K61
        '
        Me.Text_K61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K61.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K61.Location = New System.Drawing.Point(7, 167)
        Me.Text_K61.Name = "Text_K61"
        Me.Text_K61.Size = New System.Drawing.Size(34, 21)
        Me.Text_K61.TabIndex = 8
        Me.Text_K61.Text = "50"
        Me.Text_K61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K61, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K51
        '
        Me.Text_K51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K51.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K51.Location = New System.Drawing.Point(7, 146)
        Me.Text_K51.Name = "Text_K51"
        Me.Text_K51.Size = New System.Drawing.Size(34, 21)
        Me.Text_K51.TabIndex = 7
        Me.Text_K51.Text = "8"
        Me.Text_K51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K51, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K41
        '
        Me.Text_K41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K41.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K41.Location = New System.Drawing.Point(7, 125)
        Me.Text_K41.Name = "Text_K41"
        Me.Text_K41.Size = New System.Drawing.Size(34, 21)
        Me.Text_K41.TabIndex = 6
        Me.Text_K41.Text = "7"
        Me.Text_K41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K41, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K31
        '
        Me.Text_K31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K31.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K31.Location = New System.Drawing.Point(7, 104)
        Me.Text_K31.Name = "Text_K31"
        Me.Text_K31.Size = New System.Drawing.Size(34, 21)
        Me.Text_K31.TabIndex = 5
        Me.Text_K31.Text = "7"
        Me.Text_K31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K31, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K21
        '
        Me.Text_K21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K21.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K21.Location = New System.Drawing.Point(7, 83)
        Me.Text_K21.Name = "Text_K21"
        Me.Text_K21.Size = New System.Drawing.Size(34, 21)
        Me.Text_K21.TabIndex = 3
        Me.Text_K21.Text = "22"
        Me.Text_K21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K21, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_K11
        '
        Me.Text_K11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K11.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_K11.Location = New System.Drawing.Point(7, 62)
        Me.Text_K11.Name = "Text_K11"
        Me.Text_K11.Size = New System.Drawing.Size(34, 21)
        Me.Text_K11.TabIndex = 2
        Me.Text_K11.Text = "6"
        Me.Text_K11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K11, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(385, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "左位置 上位置 ﾌｫﾝﾄ　印刷文字（未使用場所は左位置を「0」に設定）"
        '
        'Text_K1
        '
        Me.Text_K1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_K1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!)
        Me.Text_K1.Location = New System.Drawing.Point(7, 41)
        Me.Text_K1.Name = "Text_K1"
        Me.Text_K1.Size = New System.Drawing.Size(34, 21)
        Me.Text_K1.TabIndex = 0
        Me.Text_K1.Text = "24"
        Me.Text_K1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_K1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Text_V1)
        Me.GroupBox1.Controls.Add(Me.Text_V3)
        Me.GroupBox1.Controls.Add(Me.Text_V2)
        Me.GroupBox1.Controls.Add(Me.Text_P1)
        Me.GroupBox1.Controls.Add(Me.Text_R1)
        Me.GroupBox1.Controls.Add(Me.Text_MM1)
        Me.GroupBox1.Controls.Add(Me.Text_HM1)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Text_P3)
        Me.GroupBox1.Controls.Add(Me.Text_R3)
        Me.GroupBox1.Controls.Add(Me.Text_MM3)
        Me.GroupBox1.Controls.Add(Me.Text_HM3)
        Me.GroupBox1.Controls.Add(Me.Text_RS3)
        Me.GroupBox1.Controls.Add(Me.Text_FR3)
        Me.GroupBox1.Controls.Add(Me.Text_M3)
        Me.GroupBox1.Controls.Add(Me.Text_D3)
        Me.GroupBox1.Controls.Add(Me.Text_C3)
        Me.GroupBox1.Controls.Add(Me.Text_P2)
        Me.GroupBox1.Controls.Add(Me.Text_R2)
        Me.GroupBox1.Controls.Add(Me.Text_MM2)
        Me.GroupBox1.Controls.Add(Me.Text_HM2)
        Me.GroupBox1.Controls.Add(Me.Text_RS2)
        Me.GroupBox1.Controls.Add(Me.Text_FR2)
        Me.GroupBox1.Controls.Add(Me.Text_M2)
        Me.GroupBox1.Controls.Add(Me.Text_D2)
        Me.GroupBox1.Controls.Add(Me.Text_C2)
        Me.GroupBox1.Controls.Add(Me.Text_RS1)
        Me.GroupBox1.Controls.Add(Me.Text_FR1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Text_M1)
        Me.GroupBox1.Controls.Add(Me.Text_D1)
        Me.GroupBox1.Controls.Add(Me.Text_C1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 313)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データベース連動部分"
        '
        'Text_V1
        '
        Me.Text_V1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_V1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_V1.Location = New System.Drawing.Point(77, 251)
        Me.Text_V1.Name = "Text_V1"
        Me.Text_V1.Size = New System.Drawing.Size(34, 21)
        Me.Text_V1.TabIndex = 51
        Me.Text_V1.Text = "0"
        Me.Text_V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_V1, "カードの左から印刷する位置をミリ単位で設定してください。（標準＝２５）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_V3
        '
        Me.Text_V3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_V3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_V3.Location = New System.Drawing.Point(157, 251)
        Me.Text_V3.Name = "Text_V3"
        Me.Text_V3.Size = New System.Drawing.Size(34, 21)
        Me.Text_V3.TabIndex = 53
        Me.Text_V3.Text = "9"
        Me.Text_V3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_V3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_V2
        '
        Me.Text_V2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_V2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_V2.Location = New System.Drawing.Point(117, 251)
        Me.Text_V2.Name = "Text_V2"
        Me.Text_V2.Size = New System.Drawing.Size(34, 21)
        Me.Text_V2.TabIndex = 52
        Me.Text_V2.Text = "5"
        Me.Text_V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_V2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_P1
        '
        Me.Text_P1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_P1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_P1.Location = New System.Drawing.Point(77, 228)
        Me.Text_P1.Name = "Text_P1"
        Me.Text_P1.Size = New System.Drawing.Size(34, 21)
        Me.Text_P1.TabIndex = 12
        Me.Text_P1.Text = "64"
        Me.Text_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_P1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_R1
        '
        Me.Text_R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_R1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_R1.Location = New System.Drawing.Point(77, 205)
        Me.Text_R1.Name = "Text_R1"
        Me.Text_R1.Size = New System.Drawing.Size(34, 21)
        Me.Text_R1.TabIndex = 11
        Me.Text_R1.Text = "18"
        Me.Text_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_R1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_MM1
        '
        Me.Text_MM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_MM1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_MM1.Location = New System.Drawing.Point(77, 182)
        Me.Text_MM1.Name = "Text_MM1"
        Me.Text_MM1.Size = New System.Drawing.Size(34, 21)
        Me.Text_MM1.TabIndex = 10
        Me.Text_MM1.Text = "0"
        Me.Text_MM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_MM1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_HM1
        '
        Me.Text_HM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_HM1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_HM1.Location = New System.Drawing.Point(77, 159)
        Me.Text_HM1.Name = "Text_HM1"
        Me.Text_HM1.Size = New System.Drawing.Size(34, 21)
        Me.Text_HM1.TabIndex = 9
        Me.Text_HM1.Text = "0"
        Me.Text_HM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_HM1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(6, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 84)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "日付・時間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "周波数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相手ＲＳＴ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.Label17, "複数行印刷が「１」を超える場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の位置の下に４ミリずつ下にその回数分印刷されます。")
        '
        'Text_P3
        '
        Me.Text_P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_P3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_P3.Location = New System.Drawing.Point(157, 228)
        Me.Text_P3.Name = "Text_P3"
        Me.Text_P3.Size = New System.Drawing.Size(34, 21)
        Me.Text_P3.TabIndex = 34
        Me.Text_P3.Text = "10"
        Me.Text_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_P3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_R3
        '
        Me.Text_R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_R3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_R3.Location = New System.Drawing.Point(157, 205)
        Me.Text_R3.Name = "Text_R3"
        Me.Text_R3.Size = New System.Drawing.Size(34, 21)
        Me.Text_R3.TabIndex = 33
        Me.Text_R3.Text = "10"
        Me.Text_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_R3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_MM3
        '
        Me.Text_MM3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_MM3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_MM3.Location = New System.Drawing.Point(157, 182)
        Me.Text_MM3.Name = "Text_MM3"
        Me.Text_MM3.Size = New System.Drawing.Size(34, 21)
        Me.Text_MM3.TabIndex = 32
        Me.Text_MM3.Text = "10"
        Me.Text_MM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_MM3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_HM3
        '
        Me.Text_HM3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HM3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_HM3.Location = New System.Drawing.Point(157, 159)
        Me.Text_HM3.Name = "Text_HM3"
        Me.Text_HM3.Size = New System.Drawing.Size(34, 21)
        Me.Text_HM3.TabIndex = 31
        Me.Text_HM3.Text = "10"
        Me.Text_HM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_HM3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_RS3
        '
        Me.Text_RS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_RS3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_RS3.Location = New System.Drawing.Point(157, 136)
        Me.Text_RS3.Name = "Text_RS3"
        Me.Text_RS3.Size = New System.Drawing.Size(34, 21)
        Me.Text_RS3.TabIndex = 28
        Me.Text_RS3.Text = "10"
        Me.Text_RS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RS3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_FR3
        '
        Me.Text_FR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_FR3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FR3.Location = New System.Drawing.Point(157, 113)
        Me.Text_FR3.Name = "Text_FR3"
        Me.Text_FR3.Size = New System.Drawing.Size(34, 21)
        Me.Text_FR3.TabIndex = 27
        Me.Text_FR3.Text = "10"
        Me.Text_FR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_FR3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_M3
        '
        Me.Text_M3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_M3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_M3.Location = New System.Drawing.Point(157, 90)
        Me.Text_M3.Name = "Text_M3"
        Me.Text_M3.Size = New System.Drawing.Size(34, 21)
        Me.Text_M3.TabIndex = 26
        Me.Text_M3.Text = "10"
        Me.Text_M3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_M3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_D3
        '
        Me.Text_D3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_D3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_D3.Location = New System.Drawing.Point(157, 67)
        Me.Text_D3.Name = "Text_D3"
        Me.Text_D3.Size = New System.Drawing.Size(34, 21)
        Me.Text_D3.TabIndex = 25
        Me.Text_D3.Text = "10"
        Me.Text_D3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_D3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_C3
        '
        Me.Text_C3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_C3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_C3.Location = New System.Drawing.Point(157, 44)
        Me.Text_C3.Name = "Text_C3"
        Me.Text_C3.Size = New System.Drawing.Size(34, 21)
        Me.Text_C3.TabIndex = 24
        Me.Text_C3.Text = "16"
        Me.Text_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_C3, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_P2
        '
        Me.Text_P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_P2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_P2.Location = New System.Drawing.Point(117, 228)
        Me.Text_P2.Name = "Text_P2"
        Me.Text_P2.Size = New System.Drawing.Size(34, 21)
        Me.Text_P2.TabIndex = 23
        Me.Text_P2.Text = "120"
        Me.Text_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_P2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_R2
        '
        Me.Text_R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_R2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_R2.Location = New System.Drawing.Point(117, 205)
        Me.Text_R2.Name = "Text_R2"
        Me.Text_R2.Size = New System.Drawing.Size(34, 21)
        Me.Text_R2.TabIndex = 22
        Me.Text_R2.Text = "120"
        Me.Text_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_R2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_MM2
        '
        Me.Text_MM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_MM2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_MM2.Location = New System.Drawing.Point(117, 182)
        Me.Text_MM2.Name = "Text_MM2"
        Me.Text_MM2.Size = New System.Drawing.Size(34, 21)
        Me.Text_MM2.TabIndex = 21
        Me.Text_MM2.Text = "0"
        Me.Text_MM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_MM2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_HM2
        '
        Me.Text_HM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_HM2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_HM2.Location = New System.Drawing.Point(117, 159)
        Me.Text_HM2.Name = "Text_HM2"
        Me.Text_HM2.Size = New System.Drawing.Size(34, 21)
        Me.Text_HM2.TabIndex = 20
        Me.Text_HM2.Text = "0"
        Me.Text_HM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_HM2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_RS2
        '
        Me.Text_RS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_RS2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_RS2.Location = New System.Drawing.Point(117, 136)
        Me.Text_RS2.Name = "Text_RS2"
        Me.Text_RS2.Size = New System.Drawing.Size(34, 21)
        Me.Text_RS2.TabIndex = 17
        Me.Text_RS2.Text = "99"
        Me.Text_RS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RS2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_FR2
        '
        Me.Text_FR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_FR2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FR2.Location = New System.Drawing.Point(117, 113)
        Me.Text_FR2.Name = "Text_FR2"
        Me.Text_FR2.Size = New System.Drawing.Size(34, 21)
        Me.Text_FR2.TabIndex = 16
        Me.Text_FR2.Text = "99"
        Me.Text_FR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_FR2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_M2
        '
        Me.Text_M2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_M2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_M2.Location = New System.Drawing.Point(117, 90)
        Me.Text_M2.Name = "Text_M2"
        Me.Text_M2.Size = New System.Drawing.Size(34, 21)
        Me.Text_M2.TabIndex = 15
        Me.Text_M2.Text = "99"
        Me.Text_M2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_M2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_D2
        '
        Me.Text_D2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_D2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_D2.Location = New System.Drawing.Point(117, 67)
        Me.Text_D2.Name = "Text_D2"
        Me.Text_D2.Size = New System.Drawing.Size(34, 21)
        Me.Text_D2.TabIndex = 14
        Me.Text_D2.Text = "99"
        Me.Text_D2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_D2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_C2
        '
        Me.Text_C2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_C2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_C2.Location = New System.Drawing.Point(117, 44)
        Me.Text_C2.Name = "Text_C2"
        Me.Text_C2.Size = New System.Drawing.Size(34, 21)
        Me.Text_C2.TabIndex = 13
        Me.Text_C2.Text = "80"
        Me.Text_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_C2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_RS1
        '
        Me.Text_RS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_RS1.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_RS1.Location = New System.Drawing.Point(77, 136)
        Me.Text_RS1.Name = "Text_RS1"
        Me.Text_RS1.Size = New System.Drawing.Size(34, 21)
        Me.Text_RS1.TabIndex = 6
        Me.Text_RS1.Text = "76"
        Me.Text_RS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

    End Sub
End Class
