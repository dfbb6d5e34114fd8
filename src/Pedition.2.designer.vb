Partial Class Pedition
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pedition))
        Me.List_PED = New System.Windows.Forms.ListBox()
        Me.But_CPW = New System.Windows.Forms.Button()
        Me.But_Club = New System.Windows.Forms.Button()
        Me.Label_Csetuzoku = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.List_Pwonted = New System.Windows.Forms.ListBox()
        Me.Check_Font = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label_QSO = New System.Windows.Forms.Label()
        Me.ListClub = New System.Windows.Forms.ListBox()
        Me.Label_Cal = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.T7C = New System.Windows.Forms.TextBox()
        Me.T35C = New System.Windows.Forms.TextBox()
        Me.T19C = New System.Windows.Forms.TextBox()
        Me.T19P = New System.Windows.Forms.TextBox()
        Me.T50P = New System.Windows.Forms.TextBox()
        Me.T28P = New System.Windows.Forms.TextBox()
        Me.T24P = New System.Windows.Forms.TextBox()
        Me.T21P = New System.Windows.Forms.TextBox()
        Me.T18P = New System.Windows.Forms.TextBox()
        Me.T14P = New System.Windows.Forms.TextBox()
        Me.T10P = New System.Windows.Forms.TextBox()
        Me.T7P = New System.Windows.Forms.TextBox()
        Me.T35P = New System.Windows.Forms.TextBox()
        Me.T50R = New System.Windows.Forms.TextBox()
        Me.T50S = New System.Windows.Forms.TextBox()
        Me.T50C = New System.Windows.Forms.TextBox()
        Me.T28R = New System.Windows.Forms.TextBox()
        Me.T28S = New System.Windows.Forms.TextBox()
        Me.T28C = New System.Windows.Forms.TextBox()
        Me.T24R = New System.Windows.Forms.TextBox()
        Me.T24S = New System.Windows.Forms.TextBox()
        Me.T24C = New System.Windows.Forms.TextBox()
        Me.T21R = New System.Windows.Forms.TextBox()
        Me.T21S = New System.Windows.Forms.TextBox()
        Me.T21C = New System.Windows.Forms.TextBox()
        Me.T18R = New System.Windows.Forms.TextBox()
        Me.T18S = New System.Windows.Forms.TextBox()
        Me.T18C = New System.Windows.Forms.TextBox()
        Me.T14R = New System.Windows.Forms.TextBox()
        Me.T14S = New System.Windows.Forms.TextBox()
        Me.T14C = New System.Windows.Forms.TextBox()
        Me.T10R = New System.Windows.Forms.TextBox()
        Me.T10C = New System.Windows.Forms.TextBox()
        Me.T7R = New System.Windows.Forms.TextBox()
        Me.T7S = New System.Windows.Forms.TextBox()
        Me.T35R = New System.Windows.Forms.TextBox()
        Me.T35S = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label_Callsign = New System.Windows.Forms.Label()
        Me.Check_Up = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Count = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'List_PED
        '
        Me.List_PED.AllowDrop = True
        Me.List_PED.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_PED.BackColor = System.Drawing.Color.Linen
        Me.List_PED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List_PED.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_PED.FormattingEnabled = True
        Me.List_PED.ItemHeight = 17
        Me.List_PED.Location = New System.Drawing.Point(54, 264)
        Me.List_PED.Name = "List_PED"
        Me.List_PED.Size = New System.Drawing.Size(114, 225)
        Me.List_PED.TabIndex = 235
        Me.ToolTip1.SetToolTip(Me.List_PED, "ペディション局のデータを表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "局名をクリックで検索が実施されます。")
        Me.List_PED.Visible = False
        '
        'But_CPW
        '
        Me.But_CPW.BackColor = System.Drawing.Color.Linen
        Me.But_CPW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CPW.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_CPW.Location = New System.Drawing.Point(103, 189)
        Me.But_CPW.Name = "But_CPW"
        Me.But_CPW.Size = New System.Drawing.Size(17, 58)
        Me.But_CPW.TabIndex = 234
        Me.But_CPW.Text = "CLUB"
        Me.ToolTip1.SetToolTip(Me.But_CPW, "取込先を選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クラブログ　⇒　ペディション　⇒　ウォンテット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の順に" &
        "切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その他、ＢＧＡＬＯＧの検索により自動変更します。")
        Me.But_CPW.UseVisualStyleBackColor = False
        '
        'But_Club
        '
        Me.But_Club.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.But_Club.BackColor = System.Drawing.Color.Magenta
        Me.But_Club.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Club.Location = New System.Drawing.Point(101, 156)
        Me.But_Club.Name = "But_Club"
        Me.But_Club.Size = New System.Drawing.Size(22, 26)
        Me.But_Club.TabIndex = 233
        Me.But_Club.Text = "C"
        Me.ToolTip1.SetToolTip(Me.But_Club, "クラブログへの接続" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｃ ＝ クラブログ接続（ピンク色の場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　選択局との交信状況を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｐ ＝ ペディション局表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｗ ＝ ウォンテッ" &
        "ト局表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下のボタンで切り替えます。")
        Me.But_Club.UseVisualStyleBackColor = False
        '
        'Label_Csetuzoku
        '
        Me.Label_Csetuzoku.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Csetuzoku.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Csetuzoku.Location = New System.Drawing.Point(105, 117)
        Me.Label_Csetuzoku.Name = "Label_Csetuzoku"
        Me.Label_Csetuzoku.Size = New System.Drawing.Size(18, 41)
        Me.Label_Csetuzoku.TabIndex = 232
        Me.Label_Csetuzoku.Text = "Ｃ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "接" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "続"
        Me.Label_Csetuzoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Csetuzoku, "クラブログへの接続" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｃ ＝ クラブログ接続（ピンク色の場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　選択局との交信状況を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｐ ＝ ペディション局表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｗ ＝ ウォンテッ" &
        "ト局表示")
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(104, 86)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(43, 10)
        Me.Label51.TabIndex = 231
        Me.Label51.Text = "Fon"
        Me.ToolTip1.SetToolTip(Me.Label51, "フォント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝１２ポイント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝" &
        "１４ポイント")
        '
        'List_Pwonted
        '
        Me.List_Pwonted.AllowDrop = True
        Me.List_Pwonted.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_Pwonted.BackColor = System.Drawing.Color.Linen
        Me.List_Pwonted.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List_Pwonted.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Pwonted.FormattingEnabled = True
        Me.List_Pwonted.ItemHeight = 17
        Me.List_Pwonted.Location = New System.Drawing.Point(28, 264)
        Me.List_Pwonted.Name = "List_Pwonted"
        Me.List_Pwonted.Size = New System.Drawing.Size(114, 225)
        Me.List_Pwonted.TabIndex = 228
        Me.ToolTip1.SetToolTip(Me.List_Pwonted, "ウォンテット登録ののデータを表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "局名をクリックで検索が実施されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "登録は環境設定の「Wanted**」に登録しま" &
        "す。")
        Me.List_Pwonted.Visible = False
        '
        'Check_Font
        '
        Me.Check_Font.AutoSize = True
        Me.Check_Font.BackColor = System.Drawing.Color.Blue
        Me.Check_Font.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Font.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Font.Location = New System.Drawing.Point(106, 98)
        Me.Check_Font.Name = "Check_Font"
        Me.Check_Font.Size = New System.Drawing.Size(15, 14)
        Me.Check_Font.TabIndex = 227
        Me.ToolTip1.SetToolTip(Me.Check_Font, "フォント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝１２ポイント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝" &
        "１４ポイント")
        Me.Check_Font.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(2, 249)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 15)
        Me.Label28.TabIndex = 226
        Me.Label28.Text = "ＱＳＯ数計 ＝"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_QSO
        '
        Me.Label_QSO.BackColor = System.Drawing.SystemColors.Control
        Me.Label_QSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_QSO.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_QSO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_QSO.Location = New System.Drawing.Point(84, 248)
        Me.Label_QSO.Name = "Label_QSO"
        Me.Label_QSO.Size = New System.Drawing.Size(29, 15)
        Me.Label_QSO.TabIndex = 225
        Me.Label_QSO.Text = "0"
        Me.Label_QSO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListClub
        '
        Me.ListClub.AllowDrop = True
        Me.ListClub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListClub.BackColor = System.Drawing.Color.Linen
        Me.ListClub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListClub.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListClub.FormattingEnabled = True
        Me.ListClub.ItemHeight = 17
        Me.ListClub.Location = New System.Drawing.Point(5, 264)
        Me.ListClub.Name = "ListClub"
        Me.ListClub.Size = New System.Drawing.Size(114, 225)
        Me.ListClub.TabIndex = 223
        Me.ToolTip1.SetToolTip(Me.ListClub, "クラブログのデータを表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "局名をクリックで検索が実施されます。")
        '
        'Label_Cal
        '
        Me.Label_Cal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Cal.AutoSize = True
        Me.Label_Cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Cal.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Cal.ForeColor = System.Drawing.Color.Magenta
        Me.Label_Cal.Location = New System.Drawing.Point(-595, 7)
        Me.Label_Cal.Name = "Label_Cal"
        Me.Label_Cal.Size = New System.Drawing.Size(76, 21)
        Me.Label_Cal.TabIndex = 221
        Me.Label_Cal.Text = "ｺｰﾙｻｲﾝ"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(2, 108)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 13)
        Me.Label24.TabIndex = 214
        Me.Label24.Text = "10"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(2, 227)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 220
        Me.Label34.Text = "50"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(2, 208)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 13)
        Me.Label39.TabIndex = 219
        Me.Label39.Text = "28"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(2, 188)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 13)
        Me.Label42.TabIndex = 218
        Me.Label42.Text = "24"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(2, 168)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 13)
        Me.Label43.TabIndex = 217
        Me.Label43.Text = "21"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(2, 148)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 13)
        Me.Label44.TabIndex = 216
        Me.Label44.Text = "18"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(2, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 13)
        Me.Label45.TabIndex = 215
        Me.Label45.Text = "14"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(8, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(14, 13)
        Me.Label46.TabIndex = 213
        Me.Label46.Text = "7"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(-1, 68)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 212
        Me.Label47.Text = "3.5"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(-1, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 13)
        Me.Label48.TabIndex = 211
        Me.Label48.Text = "1.9"
        '
        'T7C
        '
        Me.T7C.BackColor = System.Drawing.Color.PaleGreen
        Me.T7C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T7C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T7C.Location = New System.Drawing.Point(25, 86)
        Me.T7C.Name = "T7C"
        Me.T7C.Size = New System.Drawing.Size(18, 19)
        Me.T7C.TabIndex = 177
        Me.T7C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T7C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T35C
        '
        Me.T35C.BackColor = System.Drawing.Color.PaleGreen
        Me.T35C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T35C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T35C.Location = New System.Drawing.Point(25, 66)
        Me.T35C.Name = "T35C"
        Me.T35C.Size = New System.Drawing.Size(18, 19)
        Me.T35C.TabIndex = 174
        Me.T35C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T35C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T19C
        '
        Me.T19C.BackColor = System.Drawing.Color.PaleGreen
        Me.T19C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T19C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T19C.Location = New System.Drawing.Point(25, 46)
        Me.T19C.Name = "T19C"
        Me.T19C.Size = New System.Drawing.Size(18, 19)
        Me.T19C.TabIndex = 173
        Me.T19C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T19C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T19P
        '
        Me.T19P.BackColor = System.Drawing.Color.PaleGreen
        Me.T19P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T19P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T19P.Location = New System.Drawing.Point(82, 47)
        Me.T19P.Name = "T19P"
        Me.T19P.Size = New System.Drawing.Size(18, 19)
        Me.T19P.TabIndex = 210
        Me.T19P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T19P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T50P
        '
        Me.T50P.BackColor = System.Drawing.Color.PaleGreen
        Me.T50P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T50P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T50P.Location = New System.Drawing.Point(82, 226)
        Me.T50P.Name = "T50P"
        Me.T50P.Size = New System.Drawing.Size(18, 19)
        Me.T50P.TabIndex = 209
        Me.T50P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T50P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T28P
        '
        Me.T28P.BackColor = System.Drawing.Color.PaleGreen
        Me.T28P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T28P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T28P.Location = New System.Drawing.Point(82, 206)
        Me.T28P.Name = "T28P"
        Me.T28P.Size = New System.Drawing.Size(18, 19)
        Me.T28P.TabIndex = 208
        Me.T28P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T28P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T24P
        '
        Me.T24P.BackColor = System.Drawing.Color.PaleGreen
        Me.T24P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T24P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T24P.Location = New System.Drawing.Point(82, 186)
        Me.T24P.Name = "T24P"
        Me.T24P.Size = New System.Drawing.Size(18, 19)
        Me.T24P.TabIndex = 207
        Me.T24P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T24P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T21P
        '
        Me.T21P.BackColor = System.Drawing.Color.PaleGreen
        Me.T21P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T21P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T21P.Location = New System.Drawing.Point(82, 166)
        Me.T21P.Name = "T21P"
        Me.T21P.Size = New System.Drawing.Size(18, 19)
        Me.T21P.TabIndex = 206
        Me.T21P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T21P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T18P
        '
        Me.T18P.BackColor = System.Drawing.Color.PaleGreen
        Me.T18P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T18P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T18P.Location = New System.Drawing.Point(82, 146)
        Me.T18P.Name = "T18P"
        Me.T18P.Size = New System.Drawing.Size(18, 19)
        Me.T18P.TabIndex = 205
        Me.T18P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T18P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T14P
        '
        Me.T14P.BackColor = System.Drawing.Color.PaleGreen
        Me.T14P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T14P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T14P.Location = New System.Drawing.Point(82, 126)
        Me.T14P.Name = "T14P"
        Me.T14P.Size = New System.Drawing.Size(18, 19)
        Me.T14P.TabIndex = 204
        Me.T14P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T14P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T10P
        '
        Me.T10P.BackColor = System.Drawing.Color.PaleGreen
        Me.T10P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T10P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T10P.Location = New System.Drawing.Point(82, 106)
        Me.T10P.Name = "T10P"
        Me.T10P.Size = New System.Drawing.Size(18, 19)
        Me.T10P.TabIndex = 203
        Me.T10P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T10P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T7P
        '
        Me.T7P.BackColor = System.Drawing.Color.PaleGreen
        Me.T7P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T7P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T7P.Location = New System.Drawing.Point(82, 86)
        Me.T7P.Name = "T7P"
        Me.T7P.Size = New System.Drawing.Size(18, 19)
        Me.T7P.TabIndex = 202
        Me.T7P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T7P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T35P
        '
        Me.T35P.BackColor = System.Drawing.Color.PaleGreen
        Me.T35P.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T35P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T35P.Location = New System.Drawing.Point(82, 66)
        Me.T35P.Name = "T35P"
        Me.T35P.Size = New System.Drawing.Size(18, 19)
        Me.T35P.TabIndex = 201
        Me.T35P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T35P, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T50R
        '
        Me.T50R.BackColor = System.Drawing.Color.PaleGreen
        Me.T50R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T50R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T50R.Location = New System.Drawing.Point(63, 226)
        Me.T50R.Name = "T50R"
        Me.T50R.Size = New System.Drawing.Size(18, 19)
        Me.T50R.TabIndex = 200
        Me.T50R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T50R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T50S
        '
        Me.T50S.BackColor = System.Drawing.Color.PaleGreen
        Me.T50S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T50S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T50S.Location = New System.Drawing.Point(44, 226)
        Me.T50S.Name = "T50S"
        Me.T50S.Size = New System.Drawing.Size(18, 19)
        Me.T50S.TabIndex = 199
        Me.T50S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T50S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T50C
        '
        Me.T50C.BackColor = System.Drawing.Color.PaleGreen
        Me.T50C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T50C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T50C.Location = New System.Drawing.Point(25, 226)
        Me.T50C.Name = "T50C"
        Me.T50C.Size = New System.Drawing.Size(18, 19)
        Me.T50C.TabIndex = 198
        Me.T50C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T50C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T28R
        '
        Me.T28R.BackColor = System.Drawing.Color.PaleGreen
        Me.T28R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T28R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T28R.Location = New System.Drawing.Point(63, 206)
        Me.T28R.Name = "T28R"
        Me.T28R.Size = New System.Drawing.Size(18, 19)
        Me.T28R.TabIndex = 196
        Me.T28R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T28R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T28S
        '
        Me.T28S.BackColor = System.Drawing.Color.PaleGreen
        Me.T28S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T28S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T28S.Location = New System.Drawing.Point(44, 206)
        Me.T28S.Name = "T28S"
        Me.T28S.Size = New System.Drawing.Size(18, 19)
        Me.T28S.TabIndex = 195
        Me.T28S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T28S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T28C
        '
        Me.T28C.BackColor = System.Drawing.Color.PaleGreen
        Me.T28C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T28C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T28C.Location = New System.Drawing.Point(25, 206)
        Me.T28C.Name = "T28C"
        Me.T28C.Size = New System.Drawing.Size(18, 19)
        Me.T28C.TabIndex = 194
        Me.T28C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T28C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T24R
        '
        Me.T24R.BackColor = System.Drawing.Color.PaleGreen
        Me.T24R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T24R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T24R.Location = New System.Drawing.Point(63, 186)
        Me.T24R.Name = "T24R"
        Me.T24R.Size = New System.Drawing.Size(18, 19)
        Me.T24R.TabIndex = 193
        Me.T24R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T24R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T24S
        '
        Me.T24S.BackColor = System.Drawing.Color.PaleGreen
        Me.T24S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T24S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T24S.Location = New System.Drawing.Point(44, 186)
        Me.T24S.Name = "T24S"
        Me.T24S.Size = New System.Drawing.Size(18, 19)
        Me.T24S.TabIndex = 192
        Me.T24S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T24S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T24C
        '
        Me.T24C.BackColor = System.Drawing.Color.PaleGreen
        Me.T24C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T24C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T24C.Location = New System.Drawing.Point(25, 186)
        Me.T24C.Name = "T24C"
        Me.T24C.Size = New System.Drawing.Size(18, 19)
        Me.T24C.TabIndex = 191
        Me.T24C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T24C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T21R
        '
        Me.T21R.BackColor = System.Drawing.Color.PaleGreen
        Me.T21R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T21R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T21R.Location = New System.Drawing.Point(63, 166)
        Me.T21R.Name = "T21R"
        Me.T21R.Size = New System.Drawing.Size(18, 19)
        Me.T21R.TabIndex = 190
        Me.T21R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T21R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T21S
        '
        Me.T21S.BackColor = System.Drawing.Color.PaleGreen
        Me.T21S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T21S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T21S.Location = New System.Drawing.Point(44, 166)
        Me.T21S.Name = "T21S"
        Me.T21S.Size = New System.Drawing.Size(18, 19)
        Me.T21S.TabIndex = 189
        Me.T21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T21S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T21C
        '
        Me.T21C.BackColor = System.Drawing.Color.PaleGreen
        Me.T21C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T21C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T21C.Location = New System.Drawing.Point(25, 166)
        Me.T21C.Name = "T21C"
        Me.T21C.Size = New System.Drawing.Size(18, 19)
        Me.T21C.TabIndex = 188
        Me.T21C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T21C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T18R
        '
        Me.T18R.BackColor = System.Drawing.Color.PaleGreen
        Me.T18R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T18R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T18R.Location = New System.Drawing.Point(63, 146)
        Me.T18R.Name = "T18R"
        Me.T18R.Size = New System.Drawing.Size(18, 19)
        Me.T18R.TabIndex = 187
        Me.T18R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T18R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T18S
        '
        Me.T18S.BackColor = System.Drawing.Color.PaleGreen
        Me.T18S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T18S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T18S.Location = New System.Drawing.Point(44, 146)
        Me.T18S.Name = "T18S"
        Me.T18S.Size = New System.Drawing.Size(18, 19)
        Me.T18S.TabIndex = 186
        Me.T18S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T18S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T18C
        '
        Me.T18C.BackColor = System.Drawing.Color.PaleGreen
        Me.T18C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T18C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T18C.Location = New System.Drawing.Point(25, 146)
        Me.T18C.Name = "T18C"
        Me.T18C.Size = New System.Drawing.Size(18, 19)
        Me.T18C.TabIndex = 185
        Me.T18C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T18C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T14R
        '
        Me.T14R.BackColor = System.Drawing.Color.PaleGreen
        Me.T14R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T14R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T14R.Location = New System.Drawing.Point(63, 126)
        Me.T14R.Name = "T14R"
        Me.T14R.Size = New System.Drawing.Size(18, 19)
        Me.T14R.TabIndex = 184
        Me.T14R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T14R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T14S
        '
        Me.T14S.BackColor = System.Drawing.Color.PaleGreen
        Me.T14S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T14S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T14S.Location = New System.Drawing.Point(44, 126)
        Me.T14S.Name = "T14S"
        Me.T14S.Size = New System.Drawing.Size(18, 19)
        Me.T14S.TabIndex = 183
        Me.T14S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T14S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T14C
        '
        Me.T14C.BackColor = System.Drawing.Color.PaleGreen
        Me.T14C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T14C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T14C.Location = New System.Drawing.Point(25, 126)
        Me.T14C.Name = "T14C"
        Me.T14C.Size = New System.Drawing.Size(18, 19)
        Me.T14C.TabIndex = 182
        Me.T14C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T14C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T10R
        '
        Me.T10R.BackColor = System.Drawing.Color.PaleGreen
        Me.T10R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T10R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T10R.Location = New System.Drawing.Point(63, 106)
        Me.T10R.Name = "T10R"
        Me.T10R.Size = New System.Drawing.Size(18, 19)
        Me.T10R.TabIndex = 181
        Me.T10R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T10R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T10C
        '
        Me.T10C.BackColor = System.Drawing.Color.PaleGreen
        Me.T10C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T10C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T10C.Location = New System.Drawing.Point(25, 106)
        Me.T10C.Name = "T10C"
        Me.T10C.Size = New System.Drawing.Size(18, 19)
        Me.T10C.TabIndex = 180
        Me.T10C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T10C, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T7R
        '
        Me.T7R.BackColor = System.Drawing.Color.PaleGreen
        Me.T7R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T7R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T7R.Location = New System.Drawing.Point(63, 86)
        Me.T7R.Name = "T7R"
        Me.T7R.Size = New System.Drawing.Size(18, 19)
        Me.T7R.TabIndex = 179
        Me.T7R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T7R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T7S
        '
        Me.T7S.BackColor = System.Drawing.Color.PaleGreen
        Me.T7S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T7S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T7S.Location = New System.Drawing.Point(44, 86)
        Me.T7S.Name = "T7S"
        Me.T7S.Size = New System.Drawing.Size(18, 19)
        Me.T7S.TabIndex = 178
        Me.T7S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T7S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T35R
        '
        Me.T35R.BackColor = System.Drawing.Color.PaleGreen
        Me.T35R.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T35R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T35R.Location = New System.Drawing.Point(63, 66)
        Me.T35R.Name = "T35R"
        Me.T35R.Size = New System.Drawing.Size(18, 19)
        Me.T35R.TabIndex = 176
        Me.T35R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T35R, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'T35S
        '
        Me.T35S.BackColor = System.Drawing.Color.PaleGreen
        Me.T35S.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T35S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T35S.Location = New System.Drawing.Point(44, 66)
        Me.T35S.Name = "T35S"
        Me.T35S.Size = New System.Drawing.Size(18, 19)
        Me.T35S.TabIndex = 175
        Me.T35S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.T35S, "下のカレント局の交信状況を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックの都度［スペース］⇒［Ｔ］［Ｒ］と変化します。（ドグル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット画面の局別星取管理画面と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション局との交信状況を管理するためのものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交信すると［Ｔ］が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認すると好みですが、バンドモードをクリックして［Ｒ］とするとよいでしょう。")
        '
        'Label57
        '
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(23, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 11)
        Me.Label57.TabIndex = 172
        Me.Label57.Text = "CW SS RY 他"
        Me.ToolTip1.SetToolTip(Me.Label57, "１６０ｍのＳＳＢのボックスが無いためにその他となります。")
        '
        'Label_Callsign
        '
        Me.Label_Callsign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Callsign.AutoSize = True
        Me.Label_Callsign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Callsign.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Callsign.ForeColor = System.Drawing.Color.Magenta
        Me.Label_Callsign.Location = New System.Drawing.Point(8, 4)
        Me.Label_Callsign.Name = "Label_Callsign"
        Me.Label_Callsign.Size = New System.Drawing.Size(70, 21)
        Me.Label_Callsign.TabIndex = 236
        Me.Label_Callsign.Text = "ｺｰﾙｻｲﾝ"
        Me.ToolTip1.SetToolTip(Me.Label_Callsign, "ここに表示の局名との交信状況を星取表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックでログ検索ができます。")
        '
        'Check_Up
        '
        Me.Check_Up.AutoSize = True
        Me.Check_Up.Location = New System.Drawing.Point(108, 67)
        Me.Check_Up.Name = "Check_Up"
        Me.Check_Up.Size = New System.Drawing.Size(15, 14)
        Me.Check_Up.TabIndex = 237
        Me.ToolTip1.SetToolTip(Me.Check_Up, "レ＝最前面表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝普通表示")
        Me.Check_Up.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(110, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 22)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "前" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "面"
        Me.ToolTip1.SetToolTip(Me.Label1, "レ＝最前面表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝普通表示")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label_Count
        '
        Me.Label_Count.AutoSize = True
        Me.Label_Count.ForeColor = System.Drawing.Color.Red
        Me.Label_Count.Location = New System.Drawing.Point(1, 27)
        Me.Label_Count.Name = "Label_Count"
        Me.Label_Count.Size = New System.Drawing.Size(23, 12)
        Me.Label_Count.TabIndex = 239
        Me.Label_Count.Text = "001"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(56, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "他"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Pedition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(124, 492)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Check_Up)
        Me.Controls.Add(Me.Label_Callsign)
        Me.Controls.Add(Me.List_PED)
        Me.Controls.Add(Me.But_CPW)
        Me.Controls.Add(Me.T28R)
        Me.Controls.Add(Me.But_Club)
        Me.Controls.Add(Me.Label_Csetuzoku)
        Me.Controls.Add(Me.T35S)
        Me.Controls.Add(Me.T35R)
        Me.Controls.Add(Me.List_Pwonted)
        Me.Controls.Add(Me.T7S)
        Me.Controls.Add(Me.Check_Font)
        Me.Controls.Add(Me.T7R)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.T10C)
        Me.Controls.Add(Me.Label_QSO)
        Me.Controls.Add(Me.T10R)
        Me.Controls.Add(Me.ListClub)
        Me.Controls.Add(Me.T14C)
        Me.Controls.Add(Me.Label_Cal)
        Me.Controls.Add(Me.T14S)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.T14R)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.T18C)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.T18S)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.T18R)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.T21C)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.T21S)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.T21R)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.T24C)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.T24S)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.T24R)
        Me.Controls.Add(Me.T7C)
        Me.Controls.Add(Me.T28C)
        Me.Controls.Add(Me.T35C)
        Me.Controls.Add(Me.T28S)
        Me.Controls.Add(Me.T19C)
        Me.Controls.Add(Me.T50C)
        Me.Controls.Add(Me.T19P)
        Me.Controls.Add(Me.T50S)
        Me.Controls.Add(Me.T50P)
        Me.Controls.Add(Me.T50R)
        Me.Controls.Add(Me.T28P)
        Me.Controls.Add(Me.T35P)
        Me.Controls.Add(Me.T24P)
        Me.Controls.Add(Me.T7P)
        Me.Controls.Add(Me.T21P)
        Me.Controls.Add(Me.T10P)
        Me.Controls.Add(Me.T18P)
        Me.Controls.Add(Me.T14P)
        Me.Controls.Add(Me.Label_Count)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pedition"
        Me.Text = "JALVOLIN  Pedition"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
