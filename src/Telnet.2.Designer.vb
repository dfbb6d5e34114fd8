Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Telnet))
        Me.Combo_FONT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_FONT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_FONT.FormattingEnabled = True
        Me.Combo_FONT.Items.AddRange(New Object() {"10", "11", "12", "14"})
        Me.Combo_FONT.Location = New System.Drawing.Point(5, 19)
        Me.Combo_FONT.MaxDropDownItems = 10
        Me.Combo_FONT.Name = "Combo_FONT"
        Me.Combo_FONT.Size = New System.Drawing.Size(52, 21)
        Me.Combo_FONT.TabIndex = 153
        Me.ToolTip1.SetToolTip(Me.Combo_FONT, "１０～１４ポイントを選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大きくすると表示数が少なくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォントは12が標準で" & _
                "す。")
        '
        'Chec_RP
        '
        Me.Chec_RP.AutoSize = True
        Me.Chec_RP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Chec_RP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chec_RP.Location = New System.Drawing.Point(16, 71)
        Me.Chec_RP.Name = "Chec_RP"
        Me.Chec_RP.Size = New System.Drawing.Size(285, 43)
        Me.Chec_RP.TabIndex = 279
        Me.Chec_RP.Text = "　DBGのメッセージ欄クリック位置のデータ取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　レ　＝　ワーク欄の備考２に取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　□　＝　未処理"
        Me.ToolTip1.SetToolTip(Me.Chec_RP, resources.GetString("Chec_RP.ToolTip"))
        Me.Chec_RP.UseVisualStyleBackColor = False
        '
        'Check_JaApp
        '
        Me.Check_JaApp.AutoSize = True
        Me.Check_JaApp.BackColor = System.Drawing.Color.Aquamarine
        Me.Check_JaApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_JaApp.Location = New System.Drawing.Point(16, 34)
        Me.Check_JaApp.Name = "Check_JaApp"
        Me.Check_JaApp.Size = New System.Drawing.Size(284, 17)
        Me.Check_JaApp.TabIndex = 271
        Me.Check_JaApp.Text = "　レ＝テルネットJAｱｯﾌﾟ時に即追加表示実施"
        Me.ToolTip1.SetToolTip(Me.Check_JaApp, "テルネットに「ＪＡ近辺局」からテルネットへアップした場合に検索画面に即追加するかどうかを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ＝即メッセージ検索欄へ追記表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝次回の検索時やリフレッシュ時まで検索画面の表示内容を変更しません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　検索画面とは、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　テルネットの上側にある検索等を実行したときに表示される画面です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　マウス（🖱）の進むボタンで詳細メッセージを表示します。")
        Me.Check_JaApp.UseVisualStyleBackColor = False
        '
        'But_Cread
        '
        Me.But_Cread.BackColor = System.Drawing.Color.Blue
        Me.But_Cread.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Cread.Location = New System.Drawing.Point(908, 4)
        Me.But_Cread.Name = "But_Cread"
        Me.But_Cread.Size = New System.Drawing.Size(54, 27)
        Me.But_Cread.TabIndex = 13
        Me.But_Cread.Text = "再読込"
        Me.ToolTip1.SetToolTip(Me.But_Cread, "クラブログへの登録局を再取込（通常は不要）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＢＧＡＬＯＧ起動の都度に自動的にＮＷより取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　日付 ＝ 開始日～終了日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　　事後検索のためクラブログに登録されていれば終了分も表示")
        Me.But_Cread.UseVisualStyleBackColor = False
        '
        'But_Wonted
        '
        Me.But_Wonted.BackColor = System.Drawing.Color.Blue
        Me.But_Wonted.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Wonted.Location = New System.Drawing.Point(1141, 4)
        Me.But_Wonted.Name = "But_Wonted"
        Me.But_Wonted.Size = New System.Drawing.Size(52, 27)
        Me.But_Wonted.TabIndex = 16
        Me.But_Wonted.Text = "再読込"
        Me.ToolTip1.SetToolTip(Me.But_Wonted, "環境設定のウォンテット欄に書かれている局を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ウォンテット欄は「局名を直接指定」または「カントリーを指定」の２種類があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "最新のものに再読み込みをします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上側 ＝ 登録局名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下側 ＝ 登録カントリー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　これらの局等がテルネ" & _
                "ットに表示されれば［W］付きでバンドスコープに表示されます。")
        Me.But_Wonted.UseVisualStyleBackColor = False
        '
        'List_Wonted
        '
        Me.List_Wonted.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_Wonted.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.List_Wonted.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Wonted.FormattingEnabled = True
        Me.List_Wonted.ItemHeight = 15
        Me.List_Wonted.Location = New System.Drawing.Point(1095, 34)
        Me.List_Wonted.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.List_Wonted.Name = "List_Wonted"
        Me.List_Wonted.Size = New System.Drawing.Size(179, 379)
        Me.List_Wonted.TabIndex = 14
        '
        'List_Date
        '
        Me.List_Date.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_Date.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.List_Date.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Date.FormattingEnabled = True
        Me.List_Date.ItemHeight = 15
        Me.List_Date.Location = New System.Drawing.Point(12, 34)
        Me.List_Date.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.List_Date.Name = "List_Date"
        Me.List_Date.Size = New System.Drawing.Size(354, 379)
        Me.List_Date.Sorted = True
        Me.List_Date.TabIndex = 6
        '
        'But_App
        '
        Me.But_App.BackColor = System.Drawing.Color.Yellow
        Me.But_App.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_App.Location = New System.Drawing.Point(864, 11)
        Me.But_App.Name = "But_App"
        Me.But_App.Size = New System.Drawing.Size(121, 25)
        Me.But_App.TabIndex = 228
        Me.But_App.Text = "ｳｫﾝﾃｯﾄ登録局追加"
        Me.ToolTip1.SetToolTip(Me.But_App, "メイン画面ワーク欄の検索欄のコールサインを左のＩＯＴＡリストの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択されている行の「ＱＳＯ" & _
                "Callsign」欄へ登録します。"")" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_App.UseVisualStyleBackColor = False
        '
        'But_PedEndCheck
        '
        Me.But_PedEndCheck.BackColor = System.Drawing.Color.Blue
        Me.But_PedEndCheck.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.But_PedEndCheck.ForeColor = System.Drawing.Color.Yellow
        Me.But_PedEndCheck.Location = New System.Drawing.Point(354, 6)
        Me.But_PedEndCheck.Name = "But_PedEndCheck"
        Me.But_PedEndCheck.Size = New System.Drawing.Size(158, 32)
        Me.But_PedEndCheck.TabIndex = 170
        Me.But_PedEndCheck.Text = "ペディション終了局選択削除"
        Me.ToolTip1.SetToolTip(Me.But_PedEndCheck, "ペディション終了局 & 未交信データを自動検索：削除は個別に削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＮＷのペディション終了局を自動的に検索します" & _
                "が、「削除・未削除」は都度選択できます。")
        Me.But_PedEndCheck.UseVisualStyleBackColor = False
        '
        'But_MemoToDel
        '
        Me.But_MemoToDel.BackColor = System.Drawing.Color.BlueViolet
        Me.But_MemoToDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_MemoToDel.ForeColor = System.Drawing.Color.Yellow
        Me.But_MemoToDel.Location = New System.Drawing.Point(16, 6)
        Me.But_MemoToDel.Name = "But_MemoToDel"
        Me.But_MemoToDel.Size = New System.Drawing.Size(56, 32)
        Me.But_MemoToDel.TabIndex = 168
        Me.But_MemoToDel.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.But_MemoToDel, "ペディション欄のカレント行データを削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ペディション登録リストから選択している行を削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　テルネットマニアル　（局別星取表管理画面　P-10）　参照")
        Me.But_MemoToDel.UseVisualStyleBackColor = False
        '
        'Combot_Hyoujisu
        '
        Me.Combot_Hyoujisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Combot_Hyoujisu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combot_Hyoujisu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combot_Hyoujisu.FormattingEnabled = True
        Me.Combot_Hyoujisu.Items.AddRange(New Object() {"5", "6", "7", "8", "9", "10", "11", "13", "15", "17", "20", "25", "30", "35", "40", "45", "50", "60", "70"})
        Me.Combot_Hyoujisu.Location = New System.Drawing.Point(211, 72)
        Me.Combot_Hyoujisu.MaxDropDownItems = 20
        Me.Combot_Hyoujisu.Name = "Combot_Hyoujisu"
        Me.Combot_Hyoujisu.Size = New System.Drawing.Size(52, 21)
        Me.Combot_Hyoujisu.TabIndex = 120
        Me.Combot_Hyoujisu.Text = "20"
        Me.ToolTip1.SetToolTip(Me.Combot_Hyoujisu, "左のチェックがオフの場合は、ここに設定した時間（分）がここに表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その日のコンディションに合わせて設定してください。")
        '
        'Check_16
        '
        Me.Check_16.AutoSize = True
        Me.Check_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_16.Location = New System.Drawing.Point(84, 35)
        Me.Check_16.Name = "Check_16"
        Me.Check_16.Size = New System.Drawing.Size(15, 14)
        Me.Check_16.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.Check_16, "［レ］チェックした周波数は非表示となります。")
        Me.Check_16.UseVisualStyleBackColor = False
        '
        'Check_80
        '
        Me.Check_80.AutoSize = True
        Me.Check_80.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_80.Location = New System.Drawing.Point(99, 35)
        Me.Check_80.Name = "Check_80"
        Me.Check_80.Size = New System.Drawing.Size(15, 14)
        Me.Check_80.TabIndex = 157
        Me.ToolTip1.SetToolTip(Me.Check_80, "［レ］チェックした周波数は非表示となります。")
        Me.Check_80.UseVisualStyleBackColor = False
        '
        'Check_40
        '
        Me.Check_40.AutoSize = True
        Me.Check_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_40.Location = New System.Drawing.Point(114, 35)
        Me.Check_40.Name = "Check_40"
        Me.Check_40.Size = New System.Drawing.Size(15, 14)
        Me.Check_40.TabIndex = 158
        Me.ToolTip1.SetToolTip(Me.Check_40, "［レ］チェックした周波数は非表示となります。")
        Me.Check_40.UseVisualStyleBackColor = False
        '
        'Check_30
        '
        Me.Check_30.AutoSize = True
        Me.Check_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_30.Location = New System.Drawing.Point(129, 35)
        Me.Check_30.Name = "Check_30"
        Me.Check_30.Size = New System.Drawing.Size(15, 14)
        Me.Check_30.TabIndex = 159
        Me.ToolTip1.SetToolTip(Me.Check_30, "［レ］チェックした周波数は非表示となります。")
        Me.Check_30.UseVisualStyleBackColor = True
        '
        'Check_20
        '
        Me.Check_20.AutoSize = True
        Me.Check_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_20.Location = New System.Drawing.Point(144, 35)
        Me.Check_20.Name = "Check_20"
        Me.Check_20.Size = New System.Drawing.Size(15, 14)
        Me.Check_20.TabIndex = 160
        Me.ToolTip1.SetToolTip(Me.Check_20, "［レ］チェックした周波数は非表示となります。")
        Me.Check_20.UseVisualStyleBackColor = False
        '
        'Check_17
        '
        Me.Check_17.AutoSize = True
        Me.Check_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_17.Location = New System.Drawing.Point(159, 35)
        Me.Check_17.Name = "Check_17"
        Me.Check_17.Size = New System.Drawing.Size(15, 14)
        Me.Check_17.TabIndex = 161
        Me.ToolTip1.SetToolTip(Me.Check_17, "［レ］チェックした周波数は非表示となります。")
        Me.Check_17.UseVisualStyleBackColor = True
        '
        'Check_15
        '
        Me.Check_15.AutoSize = True
        Me.Check_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_15.Location = New System.Drawing.Point(174, 35)
        Me.Check_15.Name = "Check_15"
        Me.Check_15.Size = New System.Drawing.Size(15, 14)
        Me.Check_15.TabIndex = 162
        Me.Check_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Check_15, "［レ］チェックした周波数は非表示となります。")
        Me.Check_15.UseVisualStyleBackColor = False
        '
        'Check_12
        '
        Me.Check_12.AutoSize = True
        Me.Check_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_12.Location = New System.Drawing.Point(189, 35)
        Me.Check_12.Name = "Check_12"
        Me.Check_12.Size = New System.Drawing.Size(15, 14)
        Me.Check_12.TabIndex = 163
        Me.ToolTip1.SetToolTip(Me.Check_12, "［レ］チェックした周波数は非表示となります。")
        Me.Check_12.UseVisualStyleBackColor = True
        '
        'Check_10
        '
        Me.Check_10.AutoSize = True
        Me.Check_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_10.Location = New System.Drawing.Point(204, 35)
        Me.Check_10.Name = "Check_10"
        Me.Check_10.Size = New System.Drawing.Size(15, 14)
        Me.Check_10.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.Check_10, "［レ］チェックした周波数は非表示となります。")
        Me.Check_10.UseVisualStyleBackColor = False
        '
        'Check_06
        '
        Me.Check_06.AutoSize = True
        Me.Check_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_06.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_06.Location = New System.Drawing.Point(219, 35)
        Me.Check_06.Name = "Check_06"
        Me.Check_06.Size = New System.Drawing.Size(15, 14)
        Me.Check_06.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.Check_06, "［レ］チェックした周波数は非表示となります。")
        Me.Check_06.UseVisualStyleBackColor = False
        '
        'Check_Cursor
        '
        Me.Check_Cursor.AutoSize = True
        Me.Check_Cursor.BackColor = System.Drawing.Color.Lime
        Me.Check_Cursor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Cursor.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Cursor.Location = New System.Drawing.Point(40, 22)
        Me.Check_Cursor.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Check_Cursor.Name = "Check_Cursor"
        Me.Check_Cursor.Size = New System.Drawing.Size(45, 15)
        Me.Check_Cursor.TabIndex = 167
        Me.Check_Cursor.Text = "Sort"
        Me.ToolTip1.SetToolTip(Me.Check_Cursor, "バンドスコープのソート「昇順・降順」を設定します。")
        Me.Check_Cursor.UseVisualStyleBackColor = False
        '
        'Check_Picup
        '
        Me.Check_Picup.AutoSize = True
        Me.Check_Picup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Picup.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Picup.Location = New System.Drawing.Point(40, 36)
        Me.Check_Picup.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Check_Picup.Name = "Check_Picup"
        Me.Check_Picup.Size = New System.Drawing.Size(48, 15)
        Me.Check_Picup.TabIndex = 239
        Me.Check_Picup.Text = "picup"
        Me.ToolTip1.SetToolTip(Me.Check_Picup, "抽出のオプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "□＝通常表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "レ＝ＤＸＣＣのニュー等必要なもののみを表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "（ON・OFF）切り替え後に「リフレッシュ」ボタンを押してください。")
        Me.Check_Picup.UseVisualStyleBackColor = True
        '
        'Radio_All
        '
        Me.Radio_All.AutoSize = True
        Me.Radio_All.Checked = True
        Me.Radio_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Radio_All.Location = New System.Drawing.Point(235, 22)
        Me.Radio_All.Name = "Radio_All"
        Me.Radio_All.Size = New System.Drawing.Size(14, 13)
        Me.Radio_All.TabIndex = 107
        Me.Radio_All.TabStop = True
        Me.Radio_All.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Radio_All, "選択状態をリフレッシュして［全てのバンド］のデータを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（下のバンド個別非表示のチェックをリフレッシュし" & _
                "ます。）")
        Me.Radio_All.UseVisualStyleBackColor = True
        '
        'Check_Scope
        '
        Me.Check_Scope.AutoSize = True
        Me.Check_Scope.BackColor = System.Drawing.Color.Gold
        Me.Check_Scope.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Scope.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Scope.Location = New System.Drawing.Point(8, 360)
        Me.Check_Scope.Name = "Check_Scope"
        Me.Check_Scope.Size = New System.Drawing.Size(206, 17)
        Me.Check_Scope.TabIndex = 121
        Me.Check_Scope.Text = "□＝ＷＷ全表示、レ＝ＪＡ表示"
        Me.ToolTip1.SetToolTip(Me.Check_Scope, "ＪＡからのレポートのみを絞り込み表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "レ ＝ ＪＡ近辺からのレポート以外は非表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "□ ＝ すべてを表示")
        Me.Check_Scope.UseVisualStyleBackColor = False
        '
        'Combo_EnyMODE
        '
        Me.Combo_EnyMODE.AutoCompleteCustomSource.AddRange(New String() {"その他の詳細モードを選択できます。"})
        Me.Combo_EnyMODE.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_EnyMODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_EnyMODE.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_EnyMODE.FormattingEnabled = True
        Me.Combo_EnyMODE.Items.AddRange(New Object() {"CW", "DIG", "FM", "FT4", "FT8", "JT65", "JT65", "OLIVIA", "PSK", "PSK125", "PSK31", "PSK63", "ROS", "ROS16", "ROS4", "ROS8", "RTTY", "SFH", "SSB", "SSTV", "SUPER"})
        Me.Combo_EnyMODE.Location = New System.Drawing.Point(236, 29)
        Me.Combo_EnyMODE.MaxDropDownItems = 30
        Me.Combo_EnyMODE.Name = "Combo_EnyMODE"
        Me.Combo_EnyMODE.Size = New System.Drawing.Size(66, 19)
        Me.Combo_EnyMODE.Sorted = True
        Me.Combo_EnyMODE.TabIndex = 296
        Me.Combo_EnyMODE.Text = "モード"
        Me.ToolTip1.SetToolTip(Me.Combo_EnyMODE, "左記のボタン以外のものを選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここに記載のないものは［全項目検索］で検索できます。")
        '
        'Combo_DEL
        '
        Me.Combo_DEL.BackColor = System.Drawing.Color.Moccasin
        Me.Combo_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_DEL.DropDownHeight = 200
        Me.Combo_DEL.FormattingEnabled = True
        Me.Combo_DEL.IntegralHeight = False
        Me.Combo_DEL.Items.AddRange(New Object() {"0 全削除", "50 件", "75 件", "100 件", "200 件", "300 件", "400 件", "500 件", "700 件", "1000 件", "2000 件"})
        Me.Combo_DEL.Location = New System.Drawing.Point(470, 3)
        Me.Combo_DEL.MaxDropDownItems = 10
        Me.Combo_DEL.Name = "Combo_DEL"
        Me.Combo_DEL.Size = New System.Drawing.Size(67, 20)
        Me.Combo_DEL.TabIndex = 230
        Me.ToolTip1.SetToolTip(Me.Combo_DEL, "★　テルネットからの取り込み最大保存データ数設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　　10分ごとにチェックして次のデータを削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　　・　「設定件数を超えた場合古いデータ」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　　・　「３時間を超えたは古いデータ」")
        '
        'But_CLS
        '
        Me.But_CLS.BackColor = System.Drawing.Color.LightBlue
        Me.But_CLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CLS.Location = New System.Drawing.Point(538, 0)
        Me.But_CLS.Name = "But_CLS"
        Me.But_CLS.Size = New System.Drawing.Size(20, 44)
        Me.But_CLS.TabIndex = 104
        Me.But_CLS.Text = "ｸﾘｱ"
        Me.But_CLS.UseVisualStyleBackColor = False
        '
        'Group_BandScope
        '
        Me.Group_BandScope.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_BandScope.BackColor = System.Drawing.Color.Lime
        Me.Group_BandScope.Controls.Add(Me.Combo_OverTime)
        Me.Group_BandScope.Controls.Add(Me.Label_Tani)
        Me.Group_BandScope.Controls.Add(Me.Chec_Stop)
        Me.Group_BandScope.Controls.Add(Me.Label_StokTIme)
        Me.Group_BandScope.Controls.Add(Me.But_Option)
        Me.Group_BandScope.Controls.Add(Me.Group_BandSelect)
        Me.Group_BandScope.Controls.Add(Me.Label_NowTime)
        Me.Group_BandScope.Controls.Add(Me.Label55)
        Me.Group_BandScope.Controls.Add(Me.Radio_All)
        Me.Group_BandScope.Controls.Add(Me.Check_06)
        Me.Group_BandScope.Controls.Add(Me.Check_10)
        Me.Group_BandScope.Controls.Add(Me.Check_12)
        Me.Group_BandScope.Controls.Add(Me.Check_15)
        Me.Group_BandScope.Controls.Add(Me.Check_17)
        Me.Group_BandScope.Controls.Add(Me.Check_20)
        Me.Group_BandScope.Controls.Add(Me.Check_30)
        Me.Group_BandScope.Controls.Add(Me.Check_40)
        Me.Group_BandScope.Controls.Add(Me.But_Year)
        Me.Group_BandScope.Controls.Add(Me.Check_80)
        Me.Group_BandScope.Controls.Add(Me.Check_16)
        Me.Group_BandScope.Controls.Add(Me.Check_Picup)
        Me.Group_BandScope.Controls.Add(Me.Label52)
        Me.Group_BandScope.Controls.Add(Me.Radio_16)
        Me.Group_BandScope.Controls.Add(Me.Radio_80)
        Me.Group_BandScope.Controls.Add(Me.Radio_40)
        Me.Group_BandScope.Controls.Add(Me.Radio_30)
        Me.Group_BandScope.Controls.Add(Me.Radio_20)
        Me.Group_BandScope.Controls.Add(Me.Radio_17)
        Me.Group_BandScope.Controls.Add(Me.Radio_15)
        Me.Group_BandScope.Controls.Add(Me.Radio_12)
        Me.Group_BandScope.Controls.Add(Me.Radio_10)
        Me.Group_BandScope.Controls.Add(Me.Radio_06)
        Me.Group_BandScope.Controls.Add(Me.List_Scope)
        Me.Group_BandScope.Controls.Add(Me.Check_Cursor)
        Me.Group_BandScope.ForeColor = System.Drawing.Color.Black
        Me.Group_BandScope.Location = New System.Drawing.Point(1282, -1)
        Me.Group_BandScope.Name = "Group_BandScope"
        Me.Group_BandScope.Size = New System.Drawing.Size(478, 488)
        Me.Group_BandScope.TabIndex = 108
        Me.Group_BandScope.TabStop = False
        Me.Group_BandScope.Text = "TELNET バンドスコープ"
        Me.ToolTip1.SetToolTip(Me.Group_BandScope, resources.GetString("Group_BandScope.ToolTip"))
        '
        'Combo_OverTime
        '
        Me.Combo_OverTime.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_OverTime.FormattingEnabled = True
        Me.Combo_OverTime.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60"})
        Me.Combo_OverTime.Location = New System.Drawing.Point(432, 30)
        Me.Combo_OverTime.Name = "Combo_OverTime"
        Me.Combo_OverTime.Size = New System.Drawing.Size(36, 19)
        Me.Combo_OverTime.TabIndex = 305
        Me.Combo_OverTime.Text = "30"
        '
        'Label_Tani
        '
        Me.Label_Tani.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Tani.AutoSize = True
        Me.Label_Tani.Location = New System.Drawing.Point(59, 10)
        Me.Label_Tani.Name = "Label_Tani"
        Me.Label_Tani.Size = New System.Drawing.Size(17, 12)
        Me.Label_Tani.TabIndex = 304
        Me.Label_Tani.Text = "件"
        '
        'Chec_Stop
        '
        Me.Chec_Stop.AutoSize = True
        Me.Chec_Stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chec_Stop.Location = New System.Drawing.Point(361, 33)
        Me.Chec_Stop.Name = "Chec_Stop"
        Me.Chec_Stop.Size = New System.Drawing.Size(47, 16)
        Me.Chec_Stop.TabIndex = 251
        Me.Chec_Stop.Text = "Stop"
        Me.ToolTip1.SetToolTip(Me.Chec_Stop, resources.GetString("Chec_Stop.ToolTip"))
        Me.Chec_Stop.UseVisualStyleBackColor = True
        '
        'Label_StokTIme
        '
        Me.Label_StokTIme.AutoSize = True
        Me.Label_StokTIme.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_StokTIme.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_StokTIme.Location = New System.Drawing.Point(39, 11)
        Me.Label_StokTIme.Name = "Label_StokTIme"
        Me.Label_StokTIme.Size = New System.Drawing.Size(19, 12)
        Me.Label_StokTIme.TabIndex = 253
        Me.Label_StokTIme.Text = "15"
        Me.Label_StokTIme.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'But_Option
        '
        Me.But_Option.BackColor = System.Drawing.Color.LightSalmon
        Me.But_Option.Location = New System.Drawing.Point(3, 29)
        Me.But_Option.Name = "But_Option"
        Me.But_Option.Size = New System.Drawing.Size(35, 20)
        Me.But_Option.TabIndex = 252
        Me.But_Option.Text = "Option"
        Me.But_Option.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.But_Option, "バントスコープ専用のオプションを「表示・設定」します。")
        Me.But_Option.UseVisualStyleBackColor = False
        '
        'Group_BandSelect
        '
        Me.Group_BandSelect.BackColor = System.Drawing.Color.Gold
        Me.Group_BandSelect.Controls.Add(Me.Label6)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispFT4)
        Me.Group_BandSelect.Controls.Add(Me.Text_Hyoujisu)
        Me.Group_BandSelect.Controls.Add(Me.Check_Disp4to6)
        Me.Group_BandSelect.Controls.Add(Me.Radio_AllMode)
        Me.Group_BandSelect.Controls.Add(Me.Radio_FT8)
        Me.Group_BandSelect.Controls.Add(Me.Radio_JT)
        Me.Group_BandSelect.Controls.Add(Me.Radio_PSK)
        Me.Group_BandSelect.Controls.Add(Me.Radio_RTTY)
        Me.Group_BandSelect.Controls.Add(Me.Radio_CW)
        Me.Group_BandSelect.Controls.Add(Me.Radio_SSB)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispFT8)
        Me.Group_BandSelect.Controls.Add(Me.Check_Beacon)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispJT65)
        Me.Group_BandSelect.Controls.Add(Me.Combo_Filter)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispPSK)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispROS)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispRTTY)
        Me.Group_BandSelect.Controls.Add(Me.Label32)
        Me.Group_BandSelect.Controls.Add(Me.Combo_Scope)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispCW)
        Me.Group_BandSelect.Controls.Add(Me.Combo_FONT)
        Me.Group_BandSelect.Controls.Add(Me.Check_DispSSB)
        Me.Group_BandSelect.Controls.Add(Me.Label3)
        Me.Group_BandSelect.Controls.Add(Me.Combot_Hyoujisu)
        Me.Group_BandSelect.Controls.Add(Me.Check_Scope)
        Me.Group_BandSelect.Controls.Add(Me.Label5)
        Me.Group_BandSelect.Controls.Add(Me.Check_TimOnOff)
        Me.Group_BandSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Group_BandSelect.Location = New System.Drawing.Point(5, 58)
        Me.Group_BandSelect.Name = "Group_BandSelect"
        Me.Group_BandSelect.Size = New System.Drawing.Size(297, 420)
        Me.Group_BandSelect.TabIndex = 203
        Me.Group_BandSelect.TabStop = False
        Me.Group_BandSelect.Text = "バンドスコープオプション"
        Me.Group_BandSelect.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(4, 387)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(282, 26)
        Me.Label6.TabIndex = 338
        Me.Label6.Text = "※ スコープ　左クリック＝周波数取込、検索実施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 　　　　右クリック＝検索のみ、周波数未取込"
        '
        'Check_DispFT4
        '
        Me.Check_DispFT4.AutoSize = True
        Me.Check_DispFT4.Location = New System.Drawing.Point(157, 316)
        Me.Check_DispFT4.Name = "Check_DispFT4"
        Me.Check_DispFT4.Size = New System.Drawing.Size(51, 17)
        Me.Check_DispFT4.TabIndex = 337
        Me.Check_DispFT4.Text = "FT4"
        Me.ToolTip1.SetToolTip(Me.Check_DispFT4, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispFT4.UseVisualStyleBackColor = True
        '
        'Text_Hyoujisu
        '
        Me.Text_Hyoujisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Text_Hyoujisu.Location = New System.Drawing.Point(210, 49)
        Me.Text_Hyoujisu.Name = "Text_Hyoujisu"
        Me.Text_Hyoujisu.Size = New System.Drawing.Size(40, 20)
        Me.Text_Hyoujisu.TabIndex = 336
        Me.Text_Hyoujisu.Text = "50"
        Me.Text_Hyoujisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Hyoujisu, "左のＡ％ｚＨＯＮでここに設定した数値分がスコープに表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "複数行表示の場合は［５０］件位がベストです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "フォントは12が標準です。")
        '
        'Check_Disp4to6
        '
        Me.Check_Disp4to6.AutoSize = True
        Me.Check_Disp4to6.Location = New System.Drawing.Point(157, 229)
        Me.Check_Disp4to6.Name = "Check_Disp4to6"
        Me.Check_Disp4to6.Size = New System.Drawing.Size(60, 17)
        Me.Check_Disp4to6.TabIndex = 335
        Me.Check_Disp4to6.Text = "5Mhz"
        Me.ToolTip1.SetToolTip(Me.Check_Disp4to6, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_Disp4to6.UseVisualStyleBackColor = True
        '
        'Radio_AllMode
        '
        Me.Radio_AllMode.AutoSize = True
        Me.Radio_AllMode.Location = New System.Drawing.Point(9, 331)
        Me.Radio_AllMode.Name = "Radio_AllMode"
        Me.Radio_AllMode.Size = New System.Drawing.Size(50, 17)
        Me.Radio_AllMode.TabIndex = 333
        Me.Radio_AllMode.TabStop = True
        Me.Radio_AllMode.Text = "全て"
        Me.ToolTip1.SetToolTip(Me.Radio_AllMode, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_AllMode.UseVisualStyleBackColor = True
        '
        'Radio_FT8
        '
        Me.Radio_FT8.AutoSize = True
        Me.Radio_FT8.Location = New System.Drawing.Point(9, 315)
        Me.Radio_FT8.Name = "Radio_FT8"
        Me.Radio_FT8.Size = New System.Drawing.Size(62, 17)
        Me.Radio_FT8.TabIndex = 331
        Me.Radio_FT8.TabStop = True
        Me.Radio_FT8.Text = "FT8,4"
        Me.ToolTip1.SetToolTip(Me.Radio_FT8, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_FT8.UseVisualStyleBackColor = True
        '
        'Radio_JT
        '
        Me.Radio_JT.AutoSize = True
        Me.Radio_JT.Location = New System.Drawing.Point(9, 298)
        Me.Radio_JT.Name = "Radio_JT"
        Me.Radio_JT.Size = New System.Drawing.Size(58, 17)
        Me.Radio_JT.TabIndex = 330
        Me.Radio_JT.TabStop = True
        Me.Radio_JT.Text = "JT65"
        Me.ToolTip1.SetToolTip(Me.Radio_JT, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_JT.UseVisualStyleBackColor = True
        '
        'Radio_PSK
        '
        Me.Radio_PSK.AutoSize = True
        Me.Radio_PSK.Location = New System.Drawing.Point(9, 281)
        Me.Radio_PSK.Name = "Radio_PSK"
        Me.Radio_PSK.Size = New System.Drawing.Size(52, 17)
        Me.Radio_PSK.TabIndex = 329
        Me.Radio_PSK.TabStop = True
        Me.Radio_PSK.Text = "PSK"
        Me.ToolTip1.SetToolTip(Me.Radio_PSK, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_PSK.UseVisualStyleBackColor = True
        '
        'Radio_RTTY
        '
        Me.Radio_RTTY.AutoSize = True
        Me.Radio_RTTY.Location = New System.Drawing.Point(9, 264)
        Me.Radio_RTTY.Name = "Radio_RTTY"
        Me.Radio_RTTY.Size = New System.Drawing.Size(61, 17)
        Me.Radio_RTTY.TabIndex = 328
        Me.Radio_RTTY.TabStop = True
        Me.Radio_RTTY.Text = "RTTY"
        Me.ToolTip1.SetToolTip(Me.Radio_RTTY, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_RTTY.UseVisualStyleBackColor = True
        '
        'Radio_CW
        '
        Me.Radio_CW.AutoSize = True
        Me.Radio_CW.Location = New System.Drawing.Point(9, 247)
        Me.Radio_CW.Name = "Radio_CW"
        Me.Radio_CW.Size = New System.Drawing.Size(46, 17)
        Me.Radio_CW.TabIndex = 327
        Me.Radio_CW.TabStop = True
        Me.Radio_CW.Text = "CW"
        Me.ToolTip1.SetToolTip(Me.Radio_CW, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_CW.UseVisualStyleBackColor = True
        '
        'Radio_SSB
        '
        Me.Radio_SSB.AutoSize = True
        Me.Radio_SSB.Location = New System.Drawing.Point(9, 230)
        Me.Radio_SSB.Name = "Radio_SSB"
        Me.Radio_SSB.Size = New System.Drawing.Size(52, 17)
        Me.Radio_SSB.TabIndex = 326
        Me.Radio_SSB.TabStop = True
        Me.Radio_SSB.Text = "SSB"
        Me.ToolTip1.SetToolTip(Me.Radio_SSB, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_SSB.UseVisualStyleBackColor = True
        '
        'Check_DispFT8
        '
        Me.Check_DispFT8.AutoSize = True
        Me.Check_DispFT8.Location = New System.Drawing.Point(92, 315)
        Me.Check_DispFT8.Name = "Check_DispFT8"
        Me.Check_DispFT8.Size = New System.Drawing.Size(51, 17)
        Me.Check_DispFT8.TabIndex = 323
        Me.Check_DispFT8.Text = "FT8"
        Me.ToolTip1.SetToolTip(Me.Check_DispFT8, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispFT8.UseVisualStyleBackColor = True
        '
        'Check_Beacon
        '
        Me.Check_Beacon.AutoSize = True
        Me.Check_Beacon.BackColor = System.Drawing.Color.Gold
        Me.Check_Beacon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Beacon.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Beacon.Location = New System.Drawing.Point(157, 248)
        Me.Check_Beacon.Name = "Check_Beacon"
        Me.Check_Beacon.Size = New System.Drawing.Size(69, 17)
        Me.Check_Beacon.TabIndex = 252
        Me.Check_Beacon.Text = "ビーコン"
        Me.ToolTip1.SetToolTip(Me.Check_Beacon, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_Beacon.UseVisualStyleBackColor = False
        '
        'Check_DispJT65
        '
        Me.Check_DispJT65.AutoSize = True
        Me.Check_DispJT65.Location = New System.Drawing.Point(92, 298)
        Me.Check_DispJT65.Name = "Check_DispJT65"
        Me.Check_DispJT65.Size = New System.Drawing.Size(59, 17)
        Me.Check_DispJT65.TabIndex = 322
        Me.Check_DispJT65.Text = "JT65"
        Me.ToolTip1.SetToolTip(Me.Check_DispJT65, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispJT65.UseVisualStyleBackColor = True
        '
        'Check_DispPSK
        '
        Me.Check_DispPSK.AutoSize = True
        Me.Check_DispPSK.Location = New System.Drawing.Point(92, 281)
        Me.Check_DispPSK.Name = "Check_DispPSK"
        Me.Check_DispPSK.Size = New System.Drawing.Size(53, 17)
        Me.Check_DispPSK.TabIndex = 321
        Me.Check_DispPSK.Text = "PSK"
        Me.ToolTip1.SetToolTip(Me.Check_DispPSK, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispPSK.UseVisualStyleBackColor = True
        '
        'Check_DispROS
        '
        Me.Check_DispROS.AutoSize = True
        Me.Check_DispROS.Location = New System.Drawing.Point(92, 332)
        Me.Check_DispROS.Name = "Check_DispROS"
        Me.Check_DispROS.Size = New System.Drawing.Size(143, 17)
        Me.Check_DispROS.TabIndex = 293
        Me.Check_DispROS.Text = "ＲＯＳ、ＯＬＩＶＩＡ、等"
        Me.ToolTip1.SetToolTip(Me.Check_DispROS, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispROS.UseVisualStyleBackColor = True
        '
        'Check_DispRTTY
        '
        Me.Check_DispRTTY.AutoSize = True
        Me.Check_DispRTTY.Location = New System.Drawing.Point(92, 264)
        Me.Check_DispRTTY.Name = "Check_DispRTTY"
        Me.Check_DispRTTY.Size = New System.Drawing.Size(62, 17)
        Me.Check_DispRTTY.TabIndex = 320
        Me.Check_DispRTTY.Text = "RTTY"
        Me.ToolTip1.SetToolTip(Me.Check_DispRTTY, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispRTTY.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(62, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 167
        Me.Label32.Text = "表示フォント"
        '
        'Combo_Scope
        '
        Me.Combo_Scope.AutoCompleteCustomSource.AddRange(New String() {"その他の詳細モードを選択できます。"})
        Me.Combo_Scope.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_Scope.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Scope.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_Scope.FormattingEnabled = True
        Me.Combo_Scope.Items.AddRange(New Object() {"Multi", "Single"})
        Me.Combo_Scope.Location = New System.Drawing.Point(2, 144)
        Me.Combo_Scope.MaxDropDownItems = 30
        Me.Combo_Scope.Name = "Combo_Scope"
        Me.Combo_Scope.Size = New System.Drawing.Size(57, 21)
        Me.Combo_Scope.TabIndex = 307
        Me.Combo_Scope.Text = "Multi"
        Me.ToolTip1.SetToolTip(Me.Combo_Scope, resources.GetString("Combo_Scope.ToolTip"))
        '
        'Check_DispCW
        '
        Me.Check_DispCW.AutoSize = True
        Me.Check_DispCW.Location = New System.Drawing.Point(92, 247)
        Me.Check_DispCW.Name = "Check_DispCW"
        Me.Check_DispCW.Size = New System.Drawing.Size(47, 17)
        Me.Check_DispCW.TabIndex = 319
        Me.Check_DispCW.Text = "CW"
        Me.ToolTip1.SetToolTip(Me.Check_DispCW, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispCW.UseVisualStyleBackColor = True
        '
        'Check_DispSSB
        '
        Me.Check_DispSSB.AutoSize = True
        Me.Check_DispSSB.Location = New System.Drawing.Point(92, 230)
        Me.Check_DispSSB.Name = "Check_DispSSB"
        Me.Check_DispSSB.Size = New System.Drawing.Size(53, 17)
        Me.Check_DispSSB.TabIndex = 318
        Me.Check_DispSSB.Text = "SSB"
        Me.ToolTip1.SetToolTip(Me.Check_DispSSB, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "表示の〇にチェック ＝ 選択モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_DispSSB.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 13)
        Me.Label3.TabIndex = 317
        Me.Label3.Text = "表示　　　　　　　 非表示"
        Me.ToolTip1.SetToolTip(Me.Label3, "表示内容のフィルターを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示の〇にチェック ＝ 選択" &
                "モードのみを抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "非表示の□にチェック ＝ チェックしたモードを非表示（複数選択可能）")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(70, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 39)
        Me.Label5.TabIndex = 325
        Me.Label5.Text = "           クリック時処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Multi、Single 画面切替"
        '
        'Check_TimOnOff
        '
        Me.Check_TimOnOff.AutoSize = True
        Me.Check_TimOnOff.BackColor = System.Drawing.Color.Gold
        Me.Check_TimOnOff.Checked = True
        Me.Check_TimOnOff.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_TimOnOff.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_TimOnOff.Location = New System.Drawing.Point(4, 53)
        Me.Check_TimOnOff.Name = "Check_TimOnOff"
        Me.Check_TimOnOff.Size = New System.Drawing.Size(283, 40)
        Me.Check_TimOnOff.TabIndex = 334
        Me.Check_TimOnOff.Text = "　レ＝表示件数固定　　表示数＝　　　　　　件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝表示時" & _
    "間固定　　設定時間　　　　　　　分"
        Me.ToolTip1.SetToolTip(Me.Check_TimOnOff, "バンドスコープへの表示件数を選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "レ　＝　常に指定した件数となるように表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "□　＝　常に指定した時間内のデータを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "※　件数指定とすると経過時間にかかわらず直近の一定件数が表示されます。")
        Me.Check_TimOnOff.UseVisualStyleBackColor = False
        '
        'Label_NowTime
        '
        Me.Label_NowTime.AutoSize = True
        Me.Label_NowTime.Location = New System.Drawing.Point(266, 11)
        Me.Label_NowTime.Name = "Label_NowTime"
        Me.Label_NowTime.Size = New System.Drawing.Size(83, 12)
        Me.Label_NowTime.TabIndex = 250
        Me.Label_NowTime.Text = "Label_NowTime"
        Me.ToolTip1.SetToolTip(Me.Label_NowTime, "「表示件数・表示時間」による管理の設定は「Option」内にあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "「この」ラベルの文字をクリックするとテルネット画面に取り込んだ３０分以上のデータを削除します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "最初から５０データを取得したい場合は。「再取込」ボタンをクリックしてください。")
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(234, 36)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 11)
        Me.Label55.TabIndex = 248
        Me.Label55.Text = "消"
        '
        'But_Year
        '
        Me.But_Year.BackColor = System.Drawing.Color.SkyBlue
        Me.But_Year.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Year.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Year.Location = New System.Drawing.Point(3, 11)
        Me.But_Year.Name = "But_Year"
        Me.But_Year.Size = New System.Drawing.Size(35, 19)
        Me.But_Year.TabIndex = 303
        Me.But_Year.Text = "年間"
        Me.ToolTip1.SetToolTip(Me.But_Year, "年間ＤＸＣＣ管理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　マウス通過 ： 年間ＤＸＣＣ状況表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　左クリック　 ： ＱＳＯデータによる年間ＤＸＣＣ再構築" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　　　　　　　（業務日誌とリストとの差異が出てきた場合に実施）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　右クリック　：カントリー別年間ＤＸＣＣ詳細表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　ｽｸﾛｰﾙボタン：ヘルプメッセージ")
        Me.But_Year.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(82, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(168, 13)
        Me.Label52.TabIndex = 247
        Me.Label52.Text = "1.  3.  7. 10  14 18 21 24 28 50  全"
        '
        'List_Scope
        '
        Me.List_Scope.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Scope.BackColor = System.Drawing.Color.Cornsilk
        Me.List_Scope.Cursor = System.Windows.Forms.Cursors.Hand
        Me.List_Scope.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Scope.FormattingEnabled = True
        Me.List_Scope.ItemHeight = 16
        Me.List_Scope.Location = New System.Drawing.Point(3, 51)
        Me.List_Scope.Name = "List_Scope"
        Me.List_Scope.Size = New System.Drawing.Size(472, 436)
        Me.List_Scope.Sorted = True
        Me.List_Scope.TabIndex = 106
        Me.List_Scope.TabStop = False
        Me.List_Scope.UseTabStops = False
        '
        'But_WWken
        '
        Me.But_WWken.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_WWken.BackColor = System.Drawing.Color.PeachPuff
        Me.But_WWken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_WWken.ForeColor = System.Drawing.Color.Blue
        Me.But_WWken.Location = New System.Drawing.Point(0, 209)
        Me.But_WWken.Name = "But_WWken"
        Me.But_WWken.Size = New System.Drawing.Size(93, 22)
        Me.But_WWken.TabIndex = 273
        Me.But_WWken.Text = "DXスケープ検索"
        Me.ToolTip1.SetToolTip(Me.But_WWken, "テサスケープのサーバーからＷＷＷ経由でデータを取込ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その取" &
                "り込み数等を右のチェックボタンで選択してください。")
        Me.But_WWken.UseVisualStyleBackColor = False
        '
        'Check_List
        '
        Me.Check_List.AutoSize = True
        Me.Check_List.BackColor = System.Drawing.Color.Cyan
        Me.Check_List.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_List.Location = New System.Drawing.Point(158, 191)
        Me.Check_List.Name = "Check_List"
        Me.Check_List.Size = New System.Drawing.Size(65, 16)
        Me.Check_List.TabIndex = 291
        Me.Check_List.Text = "IotaNew"
        Me.Check_List.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check_List.UseVisualStyleBackColor = False
        '
        'Check_QSOdel
        '
        Me.Check_QSOdel.AutoSize = True
        Me.Check_QSOdel.BackColor = System.Drawing.Color.Cyan
        Me.Check_QSOdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_QSOdel.Location = New System.Drawing.Point(86, 191)
        Me.Check_QSOdel.Name = "Check_QSOdel"
        Me.Check_QSOdel.Size = New System.Drawing.Size(65, 16)
        Me.Check_QSOdel.TabIndex = 280
        Me.Check_QSOdel.Text = "QSO除く"
        Me.ToolTip1.SetToolTip(Me.Check_QSOdel, "テルネット取込からＩＯＴＡ記号の記載されている局を抽出したものからＱＳＯ済を除きます。")
        Me.Check_QSOdel.UseVisualStyleBackColor = False
        '
        'But_IoTA
        '
        Me.But_IoTA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_IoTA.BackColor = System.Drawing.Color.Cyan
        Me.But_IoTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_IoTA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_IoTA.Location = New System.Drawing.Point(0, 187)
        Me.But_IoTA.Name = "But_IoTA"
        Me.But_IoTA.Size = New System.Drawing.Size(84, 24)
        Me.But_IoTA.TabIndex = 278
        Me.But_IoTA.Text = "IOTA検索"
        Me.ToolTip1.SetToolTip(Me.But_IoTA, "テルネット取込からＩＯＴＡ記号の記載されている局を抽出します。")
        Me.But_IoTA.UseVisualStyleBackColor = False
        '
        'But_JAcNew
        '
        Me.But_JAcNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_JAcNew.BackColor = System.Drawing.Color.Yellow
        Me.But_JAcNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_JAcNew.Location = New System.Drawing.Point(249, 162)
        Me.But_JAcNew.Name = "But_JAcNew"
        Me.But_JAcNew.Size = New System.Drawing.Size(52, 24)
        Me.But_JAcNew.TabIndex = 257
        Me.But_JAcNew.Text = "B new"
        Me.ToolTip1.SetToolTip(Me.But_JAcNew, "ＪＡからのレポートでバンドニューを表示します。")
        Me.But_JAcNew.UseVisualStyleBackColor = False
        '
        'But_MordNew
        '
        Me.But_MordNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_MordNew.BackColor = System.Drawing.Color.Yellow
        Me.But_MordNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_MordNew.Location = New System.Drawing.Point(197, 162)
        Me.But_MordNew.Name = "But_MordNew"
        Me.But_MordNew.Size = New System.Drawing.Size(53, 24)
        Me.But_MordNew.TabIndex = 269
        Me.But_MordNew.Text = "M New"
        Me.ToolTip1.SetToolTip(Me.But_MordNew, "ＪＡからのレポートでモードニューを表示します。")
        Me.But_MordNew.UseVisualStyleBackColor = False
        '
        'But_JAbNew
        '
        Me.But_JAbNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_JAbNew.BackColor = System.Drawing.Color.Yellow
        Me.But_JAbNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_JAbNew.Location = New System.Drawing.Point(131, 162)
        Me.But_JAbNew.Name = "But_JAbNew"
        Me.But_JAbNew.Size = New System.Drawing.Size(67, 24)
        Me.But_JAbNew.TabIndex = 255
        Me.But_JAbNew.Text = "穴埋 new"
        Me.ToolTip1.SetToolTip(Me.But_JAbNew, "ＪＡからのレポートで穴埋ニューを表示します。")
        Me.But_JAbNew.UseVisualStyleBackColor = False
        '
        'But_JA
        '
        Me.But_JA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_JA.BackColor = System.Drawing.Color.Yellow
        Me.But_JA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_JA.Location = New System.Drawing.Point(0, 162)
        Me.But_JA.Name = "But_JA"
        Me.But_JA.Size = New System.Drawing.Size(51, 24)
        Me.But_JA.TabIndex = 253
        Me.But_JA.Text = "JA"
        Me.ToolTip1.SetToolTip(Me.But_JA, "ＪＡからのレポートのみを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "近辺を含む場合は［ ＪＡ ＋ Ｌｏｃａｌ］をクリックしてください。")
        Me.But_JA.UseVisualStyleBackColor = False
        '
        'But_CPJ_New1
        '
        Me.But_CPJ_New1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_CPJ_New1.BackColor = System.Drawing.Color.SpringGreen
        Me.But_CPJ_New1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CPJ_New1.Location = New System.Drawing.Point(210, 117)
        Me.But_CPJ_New1.Name = "But_CPJ_New1"
        Me.But_CPJ_New1.Size = New System.Drawing.Size(90, 19)
        Me.But_CPJ_New1.TabIndex = 275
        Me.But_CPJ_New1.Text = "CPW 星取New"
        Me.But_CPJ_New1.UseVisualStyleBackColor = False
        '
        'But_DxmNew
        '
        Me.But_DxmNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_DxmNew.BackColor = System.Drawing.Color.LavenderBlush
        Me.But_DxmNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DxmNew.Location = New System.Drawing.Point(156, 139)
        Me.But_DxmNew.Name = "But_DxmNew"
        Me.But_DxmNew.Size = New System.Drawing.Size(145, 23)
        Me.But_DxmNew.TabIndex = 259
        Me.But_DxmNew.Text = "DXCC バンド・モード ｎｅｗ"
        Me.But_DxmNew.UseVisualStyleBackColor = False
        '
        'But_DxbNew
        '
        Me.But_DxbNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_DxbNew.BackColor = System.Drawing.Color.LavenderBlush
        Me.But_DxbNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DxbNew.Location = New System.Drawing.Point(0, 139)
        Me.But_DxbNew.Name = "But_DxbNew"
        Me.But_DxbNew.Size = New System.Drawing.Size(154, 23)
        Me.But_DxbNew.TabIndex = 258
        Me.But_DxbNew.Text = "DXCC（穴埋含む） ｎｅｗ"
        Me.But_DxbNew.UseVisualStyleBackColor = False
        '
        'But_CPJ_New
        '
        Me.But_CPJ_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_CPJ_New.BackColor = System.Drawing.Color.Turquoise
        Me.But_CPJ_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CPJ_New.Location = New System.Drawing.Point(176, 116)
        Me.But_CPJ_New.Name = "But_CPJ_New"
        Me.But_CPJ_New.Size = New System.Drawing.Size(30, 22)
        Me.But_CPJ_New.TabIndex = 274
        Me.But_CPJ_New.Text = "JA"
        Me.But_CPJ_New.UseVisualStyleBackColor = False
        '
        'But_Pall
        '
        Me.But_Pall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_Pall.BackColor = System.Drawing.Color.Turquoise
        Me.But_Pall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Pall.Location = New System.Drawing.Point(136, 116)
        Me.But_Pall.Name = "But_Pall"
        Me.But_Pall.Size = New System.Drawing.Size(40, 22)
        Me.But_Pall.TabIndex = 256
        Me.But_Pall.Text = "CPW"
        Me.But_Pall.UseVisualStyleBackColor = False
        '
        'But_CandP
        '
        Me.But_CandP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_CandP.BackColor = System.Drawing.Color.Turquoise
        Me.But_CandP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CandP.Location = New System.Drawing.Point(101, 116)
        Me.But_CandP.Name = "But_CandP"
        Me.But_CandP.Size = New System.Drawing.Size(35, 22)
        Me.But_CandP.TabIndex = 295
        Me.But_CandP.Text = "C･W"
        Me.But_CandP.UseVisualStyleBackColor = False
        '
        'But_W
        '
        Me.But_W.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_W.BackColor = System.Drawing.Color.Aquamarine
        Me.But_W.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_W.Location = New System.Drawing.Point(69, 116)
        Me.But_W.Name = "But_W"
        Me.But_W.Size = New System.Drawing.Size(32, 22)
        Me.But_W.TabIndex = 294
        Me.But_W.Text = "WQ"
        Me.But_W.UseVisualStyleBackColor = False
        '
        'But_P
        '
        Me.But_P.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_P.BackColor = System.Drawing.Color.Aquamarine
        Me.But_P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_P.Location = New System.Drawing.Point(37, 116)
        Me.But_P.Name = "But_P"
        Me.But_P.Size = New System.Drawing.Size(32, 22)
        Me.But_P.TabIndex = 241
        Me.But_P.Text = "Ped"
        Me.But_P.UseVisualStyleBackColor = False
        '
        'But_FRQ5
        '
        Me.But_FRQ5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_FRQ5.BackColor = System.Drawing.Color.GreenYellow
        Me.But_FRQ5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_FRQ5.Location = New System.Drawing.Point(110, 92)
        Me.But_FRQ5.Name = "But_FRQ5"
        Me.But_FRQ5.Size = New System.Drawing.Size(56, 22)
        Me.But_FRQ5.TabIndex = 238
        Me.But_FRQ5.Text = "Fr±5"
        Me.But_FRQ5.UseVisualStyleBackColor = False
        '
        'But_C
        '
        Me.But_C.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_C.BackColor = System.Drawing.Color.Aquamarine
        Me.But_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_C.Location = New System.Drawing.Point(0, 116)
        Me.But_C.Name = "But_C"
        Me.But_C.Size = New System.Drawing.Size(37, 22)
        Me.But_C.TabIndex = 240
        Me.But_C.Text = "ｸﾗﾌﾞ"
        Me.But_C.UseVisualStyleBackColor = False
        '
        'But_FRQ1
        '
        Me.But_FRQ1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)

    End Sub
End Class
