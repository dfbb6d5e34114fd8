Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Telnet))
        Me.But_FRQ1.BackColor = System.Drawing.Color.GreenYellow
        Me.But_FRQ1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_FRQ1.Location = New System.Drawing.Point(55, 92)
        Me.But_FRQ1.Name = "But_FRQ1"
        Me.But_FRQ1.Size = New System.Drawing.Size(56, 22)
        Me.But_FRQ1.TabIndex = 236
        Me.But_FRQ1.Text = "Fr±１"
        Me.But_FRQ1.UseVisualStyleBackColor = False
        '
        'But_PRE
        '
        Me.But_PRE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_PRE.BackColor = System.Drawing.Color.GreenYellow
        Me.But_PRE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_PRE.Location = New System.Drawing.Point(0, 92)
        Me.But_PRE.Name = "But_PRE"
        Me.But_PRE.Size = New System.Drawing.Size(56, 22)
        Me.But_PRE.TabIndex = 235
        Me.But_PRE.Text = "PRE"
        Me.But_PRE.UseVisualStyleBackColor = False
        '
        'Check_Siborikomi
        '
        Me.Check_Siborikomi.AutoSize = True
        Me.Check_Siborikomi.BackColor = System.Drawing.Color.Cyan
        Me.Check_Siborikomi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Siborikomi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Check_Siborikomi.Location = New System.Drawing.Point(252, 51)
        Me.Check_Siborikomi.Name = "Check_Siborikomi"
        Me.Check_Siborikomi.Size = New System.Drawing.Size(48, 16)
        Me.Check_Siborikomi.TabIndex = 282
        Me.Check_Siborikomi.Text = "絞込"
        Me.ToolTip1.SetToolTip(Me.Check_Siborikomi, "テルネット取込データから絞り込検索を実施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ＝絞り込み検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（現在の検索済の内容より再絞込します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝全" & _
                "項目検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（テルネットに取込れている全データより検索します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　ＯＮ・ＯＦＦにより各ボタンの検索が異なります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　チェックが入っている間絞込みが連続します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　新たに検索する場合は、チェックを外す、もしくは、リフレッシュを行ってから検索を実施してください。")
        Me.Check_Siborikomi.UseVisualStyleBackColor = False
        '
        'Text_KEN
        '
        Me.Text_KEN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Text_KEN.BackColor = System.Drawing.Color.PaleGreen
        Me.Text_KEN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text_KEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_KEN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_KEN.Location = New System.Drawing.Point(107, 49)
        Me.Text_KEN.Name = "Text_KEN"
        Me.Text_KEN.Size = New System.Drawing.Size(136, 22)
        Me.Text_KEN.TabIndex = 242
        Me.Text_KEN.Text = "全項目検索"
        Me.ToolTip1.SetToolTip(Me.Text_KEN, "ここに記載した文字列があるものすべてを抽出表示")
        '
        'But_CalIN
        '
        Me.But_CalIN.BackColor = System.Drawing.Color.Wheat
        Me.But_CalIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CalIN.Location = New System.Drawing.Point(85, 49)
        Me.But_CalIN.Name = "But_CalIN"
        Me.But_CalIN.Size = New System.Drawing.Size(21, 22)
        Me.But_CalIN.TabIndex = 276
        Me.But_CalIN.Text = "/"
        Me.ToolTip1.SetToolTip(Me.But_CalIN, "スラッシュを除き検索")
        Me.But_CalIN.UseVisualStyleBackColor = False
        '
        'But_CAL
        '
        Me.But_CAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_CAL.BackColor = System.Drawing.Color.Gold
        Me.But_CAL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CAL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_CAL.Location = New System.Drawing.Point(0, 49)
        Me.But_CAL.Margin = New System.Windows.Forms.Padding(0)
        Me.But_CAL.Name = "But_CAL"
        Me.But_CAL.Size = New System.Drawing.Size(85, 22)
        Me.But_CAL.TabIndex = 239
        Me.But_CAL.Text = "W欄ｺｰﾙ検索"
        Me.But_CAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_CAL, "ここに表示の局を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "直前に検索した内容がここに自動登録されます。")
        Me.But_CAL.UseVisualStyleBackColor = False
        '
        'But_06
        '
        Me.But_06.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_06.BackColor = System.Drawing.Color.LightCyan
        Me.But_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_06.Location = New System.Drawing.Point(252, 71)
        Me.But_06.Name = "But_06"
        Me.But_06.Size = New System.Drawing.Size(28, 20)
        Me.But_06.TabIndex = 252
        Me.But_06.Text = "50"
        Me.But_06.UseVisualStyleBackColor = False
        '
        'But_10
        '
        Me.But_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_10.BackColor = System.Drawing.Color.LightCyan
        Me.But_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_10.Location = New System.Drawing.Point(224, 71)
        Me.But_10.Name = "But_10"
        Me.But_10.Size = New System.Drawing.Size(28, 20)
        Me.But_10.TabIndex = 251
        Me.But_10.Text = "28"
        Me.But_10.UseVisualStyleBackColor = False
        '
        'But_12
        '
        Me.But_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_12.BackColor = System.Drawing.Color.LightCyan
        Me.But_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_12.Location = New System.Drawing.Point(196, 71)
        Me.But_12.Name = "But_12"
        Me.But_12.Size = New System.Drawing.Size(28, 20)
        Me.But_12.TabIndex = 250
        Me.But_12.Text = "24"
        Me.But_12.UseVisualStyleBackColor = False
        '
        'But_15
        '
        Me.But_15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_15.BackColor = System.Drawing.Color.LightCyan
        Me.But_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_15.Location = New System.Drawing.Point(168, 71)
        Me.But_15.Name = "But_15"
        Me.But_15.Size = New System.Drawing.Size(28, 20)
        Me.But_15.TabIndex = 249
        Me.But_15.Text = "21"
        Me.But_15.UseVisualStyleBackColor = False
        '
        'But_17
        '
        Me.But_17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_17.BackColor = System.Drawing.Color.LightCyan
        Me.But_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_17.Location = New System.Drawing.Point(140, 71)
        Me.But_17.Name = "But_17"
        Me.But_17.Size = New System.Drawing.Size(28, 20)
        Me.But_17.TabIndex = 248
        Me.But_17.Text = "18"
        Me.But_17.UseVisualStyleBackColor = False
        '
        'But_20
        '
        Me.But_20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_20.BackColor = System.Drawing.Color.LightCyan
        Me.But_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_20.Location = New System.Drawing.Point(112, 71)
        Me.But_20.Name = "But_20"
        Me.But_20.Size = New System.Drawing.Size(28, 20)
        Me.But_20.TabIndex = 247
        Me.But_20.Text = "14"
        Me.But_20.UseVisualStyleBackColor = False
        '
        'But_30
        '
        Me.But_30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_30.BackColor = System.Drawing.Color.LightCyan
        Me.But_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_30.Location = New System.Drawing.Point(84, 71)
        Me.But_30.Name = "But_30"
        Me.But_30.Size = New System.Drawing.Size(28, 20)
        Me.But_30.TabIndex = 246
        Me.But_30.Text = "10"
        Me.But_30.UseVisualStyleBackColor = False
        '
        'But_40
        '
        Me.But_40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_40.BackColor = System.Drawing.Color.LightCyan
        Me.But_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_40.Location = New System.Drawing.Point(56, 71)
        Me.But_40.Name = "But_40"
        Me.But_40.Size = New System.Drawing.Size(28, 20)
        Me.But_40.TabIndex = 245
        Me.But_40.Text = "7."
        Me.But_40.UseVisualStyleBackColor = False
        '
        'But_80
        '
        Me.But_80.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_80.BackColor = System.Drawing.Color.LightCyan
        Me.But_80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_80.Location = New System.Drawing.Point(28, 71)
        Me.But_80.Name = "But_80"
        Me.But_80.Size = New System.Drawing.Size(28, 20)
        Me.But_80.TabIndex = 244
        Me.But_80.Text = "3."
        Me.But_80.UseVisualStyleBackColor = False
        '
        'But_160
        '
        Me.But_160.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_160.BackColor = System.Drawing.Color.LightCyan
        Me.But_160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_160.Location = New System.Drawing.Point(0, 71)
        Me.But_160.Name = "But_160"
        Me.But_160.Size = New System.Drawing.Size(28, 20)
        Me.But_160.TabIndex = 243
        Me.But_160.Text = "1."
        Me.But_160.UseVisualStyleBackColor = False
        '
        'But_PSK
        '
        Me.But_PSK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_PSK.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_PSK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_PSK.Location = New System.Drawing.Point(117, 28)
        Me.But_PSK.Name = "But_PSK"
        Me.But_PSK.Size = New System.Drawing.Size(39, 22)
        Me.But_PSK.TabIndex = 264
        Me.But_PSK.Text = "PSK"
        Me.ToolTip1.SetToolTip(Me.But_PSK, "［ＰＳＫ］モードを表示")
        Me.But_PSK.UseVisualStyleBackColor = False
        '
        'But_RTTY
        '
        Me.But_RTTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_RTTY.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_RTTY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_RTTY.Location = New System.Drawing.Point(78, 28)
        Me.But_RTTY.Name = "But_RTTY"
        Me.But_RTTY.Size = New System.Drawing.Size(39, 22)
        Me.But_RTTY.TabIndex = 263
        Me.But_RTTY.Text = "RTY"
        Me.ToolTip1.SetToolTip(Me.But_RTTY, "［ＲＴＴＹ］モードを表示")
        Me.But_RTTY.UseVisualStyleBackColor = False
        '
        'But_SSB
        '
        Me.But_SSB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_SSB.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_SSB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_SSB.Location = New System.Drawing.Point(39, 28)
        Me.But_SSB.Name = "But_SSB"
        Me.But_SSB.Size = New System.Drawing.Size(39, 22)
        Me.But_SSB.TabIndex = 262
        Me.But_SSB.Text = "SSB"
        Me.ToolTip1.SetToolTip(Me.But_SSB, "［ＳＳＢ］モードを表示")
        Me.But_SSB.UseVisualStyleBackColor = False
        '
        'But_CW
        '
        Me.But_CW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_CW.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_CW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CW.Location = New System.Drawing.Point(0, 28)
        Me.But_CW.Name = "But_CW"
        Me.But_CW.Size = New System.Drawing.Size(39, 22)
        Me.But_CW.TabIndex = 261
        Me.But_CW.Text = "CW"
        Me.ToolTip1.SetToolTip(Me.But_CW, "［ＣＷ］モードを表示")
        Me.But_CW.UseVisualStyleBackColor = False
        '
        'But_Tel_Help
        '
        Me.But_Tel_Help.BackColor = System.Drawing.Color.Yellow
        Me.But_Tel_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Tel_Help.Location = New System.Drawing.Point(202, 1)
        Me.But_Tel_Help.Name = "But_Tel_Help"
        Me.But_Tel_Help.Size = New System.Drawing.Size(44, 23)
        Me.But_Tel_Help.TabIndex = 293
        Me.But_Tel_Help.Text = "ﾏﾆｱﾙ"
        Me.ToolTip1.SetToolTip(Me.But_Tel_Help, "ＥＤＸＧホーム経由でオンラインでマニアルが表示されます。")
        Me.But_Tel_Help.UseVisualStyleBackColor = False
        '
        'But_TelRefresh
        '
        Me.But_TelRefresh.BackColor = System.Drawing.Color.PaleGreen
        Me.But_TelRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_TelRefresh.Location = New System.Drawing.Point(-1, 3)
        Me.But_TelRefresh.Name = "But_TelRefresh"
        Me.But_TelRefresh.Size = New System.Drawing.Size(66, 26)
        Me.But_TelRefresh.TabIndex = 7
        Me.But_TelRefresh.Text = "リフレッシュ"
        Me.ToolTip1.SetToolTip(Me.But_TelRefresh, "リフレッシュ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各抽出状態を解除し、メイン画面と同期を実施します。")
        Me.But_TelRefresh.UseVisualStyleBackColor = False
        '
        'But_TX
        '
        Me.But_TX.BackColor = System.Drawing.Color.Bisque
        Me.But_TX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_TX.Location = New System.Drawing.Point(64, 3)
        Me.But_TX.Name = "But_TX"
        Me.But_TX.Size = New System.Drawing.Size(60, 26)
        Me.But_TX.TabIndex = 101
        Me.But_TX.Text = "NET送信"
        Me.ToolTip1.SetToolTip(Me.But_TX, "テルネットへ送信")
        Me.But_TX.UseVisualStyleBackColor = False
        '
        'Text_TelnetMSG
        '
        Me.Text_TelnetMSG.BackColor = System.Drawing.Color.OldLace
        Me.Text_TelnetMSG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text_TelnetMSG.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_TelnetMSG.Location = New System.Drawing.Point(589, -1)
        Me.Text_TelnetMSG.MaxLength = 50000
        Me.Text_TelnetMSG.Multiline = True
        Me.Text_TelnetMSG.Name = "Text_TelnetMSG"
        Me.Text_TelnetMSG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_TelnetMSG.Size = New System.Drawing.Size(726, 48)
        Me.Text_TelnetMSG.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Text_TelnetMSG, resources.GetString("Text_TelnetMSG.ToolTip"))
        '
        'Text_Indication
        '
        Me.Text_Indication.BackColor = System.Drawing.Color.Linen
        Me.Text_Indication.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_Indication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text_Indication.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Indication.HideSelection = False
        Me.Text_Indication.Location = New System.Drawing.Point(0, 0)
        Me.Text_Indication.Multiline = True
        Me.Text_Indication.Name = "Text_Indication"
        Me.Text_Indication.ReadOnly = True
        Me.Text_Indication.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Indication.Size = New System.Drawing.Size(1271, 188)
        Me.Text_Indication.TabIndex = 205
        Me.Text_Indication.WordWrap = False
        '
        'Timer_TELNET
        '
        Me.Timer_TELNET.Interval = Interval_TELNET
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TabPage2.Controls.Add(Me.But_MemoWon)
        Me.TabPage2.Controls.Add(Me.But_MemoCulb)
        Me.TabPage2.Controls.Add(Me.But_MemoPed)
        Me.TabPage2.Controls.Add(Me.List_Club)
        Me.TabPage2.Controls.Add(Me.But_Wonted)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.List_Wonted)
        Me.TabPage2.Controls.Add(Me.But_Cread)
        Me.TabPage2.Controls.Add(Me.But_Pread)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.List_Call)
        Me.TabPage2.Controls.Add(Me.List_Date)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1281, 435)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "　ペディション局表示　　"
        '
        'But_MemoWon
        '
        Me.But_MemoWon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_MemoWon.Location = New System.Drawing.Point(1197, 8)
        Me.But_MemoWon.Name = "But_MemoWon"
        Me.But_MemoWon.Size = New System.Drawing.Size(72, 21)
        Me.But_MemoWon.TabIndex = 20
        Me.But_MemoWon.Text = "MEMO確認"
        Me.ToolTip1.SetToolTip(Me.But_MemoWon, "メモリーの内容をメッセージ欄に表示します。")
        Me.But_MemoWon.UseVisualStyleBackColor = False
        '
        'But_MemoCulb
        '
        Me.But_MemoCulb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_MemoCulb.Location = New System.Drawing.Point(965, 8)
        Me.But_MemoCulb.Name = "But_MemoCulb"
        Me.But_MemoCulb.Size = New System.Drawing.Size(77, 21)
        Me.But_MemoCulb.TabIndex = 19
        Me.But_MemoCulb.Text = "MEMO確認"
        Me.ToolTip1.SetToolTip(Me.But_MemoCulb, "クラブログから取り込んだメモリーの内容をメッセージ欄に表示します。")
        Me.But_MemoCulb.UseVisualStyleBackColor = False
        '
        'But_MemoPed
        '
        Me.But_MemoPed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_MemoPed.Location = New System.Drawing.Point(422, 8)
        Me.But_MemoPed.Name = "But_MemoPed"
        Me.But_MemoPed.Size = New System.Drawing.Size(77, 21)
        Me.But_MemoPed.TabIndex = 18
        Me.But_MemoPed.Text = "MEMO確認"
        Me.ToolTip1.SetToolTip(Me.But_MemoPed, resources.GetString("But_MemoPed.ToolTip"))
        Me.But_MemoPed.UseVisualStyleBackColor = False
        '
        'List_Club
        '
        Me.List_Club.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_Club.BackColor = System.Drawing.Color.LightYellow
        Me.List_Club.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Club.FormattingEnabled = True
        Me.List_Club.ItemHeight = 15
        Me.List_Club.Location = New System.Drawing.Point(772, 34)
        Me.List_Club.Name = "List_Club"
        Me.List_Club.Size = New System.Drawing.Size(319, 379)
        Me.List_Club.TabIndex = 17
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(1082, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 15)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "ｳｫﾝﾃｯﾄ"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(780, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 15)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "クラブログ登録"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(510, 11)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(194, 15)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "ＡＤＸＯ「局別」リスト"
        '
        'Label35
        '
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 11)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(340, 15)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "ＡＤＸＯペディション局「日付別」リスト"
        '
        'Tab_Telnet
        '
        Me.Tab_Telnet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tab_Telnet.Controls.Add(Me.TabPage1)
        Me.Tab_Telnet.Controls.Add(Me.TabPage3)
        Me.Tab_Telnet.Controls.Add(Me.TabPage2)
        Me.Tab_Telnet.Controls.Add(Me.TabPage5)
        Me.Tab_Telnet.Controls.Add(Me.TabPage4)
        Me.Tab_Telnet.HotTrack = True
        Me.Tab_Telnet.ItemSize = New System.Drawing.Size(128, 18)
        Me.Tab_Telnet.Location = New System.Drawing.Point(-3, 28)
        Me.Tab_Telnet.Name = "Tab_Telnet"
        Me.Tab_Telnet.SelectedIndex = 0
        Me.Tab_Telnet.Size = New System.Drawing.Size(1289, 461)
        Me.Tab_Telnet.TabIndex = 102
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Info
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1281, 435)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　　ネットワークメイン　　 "
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Group_Mode)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Text_Indication)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupOption)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TelNetDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(1275, 429)
        Me.SplitContainer1.SplitterDistance = 192
        Me.SplitContainer1.TabIndex = 230
        '
        'Group_Mode
        '
        Me.Group_Mode.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Group_Mode.Controls.Add(Me.But_MordChangeEnd)
        Me.Group_Mode.Controls.Add(Me.But_MordChangeRun)
        Me.Group_Mode.Controls.Add(Me.Text_DelFrq)
        Me.Group_Mode.Controls.Add(Me.Text_DelCall)
        Me.Group_Mode.Controls.Add(Me.Combo_MordChange)
        Me.Group_Mode.Controls.Add(Me.Label7)
        Me.Group_Mode.Location = New System.Drawing.Point(406, 6)
        Me.Group_Mode.Name = "Group_Mode"
        Me.Group_Mode.Size = New System.Drawing.Size(206, 160)
        Me.Group_Mode.TabIndex = 230
        Me.Group_Mode.TabStop = False
        Me.Group_Mode.Text = "モード変更"
        Me.Group_Mode.Visible = False
        '
        'But_MordChangeEnd
        '
        Me.But_MordChangeEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_MordChangeEnd.Location = New System.Drawing.Point(98, 8)
        Me.But_MordChangeEnd.Name = "But_MordChangeEnd"
        Me.But_MordChangeEnd.Size = New System.Drawing.Size(37, 23)
        Me.But_MordChangeEnd.TabIndex = 299
        Me.But_MordChangeEnd.Text = "中止"
        Me.But_MordChangeEnd.UseVisualStyleBackColor = False
        '
        'But_MordChangeRun
        '
        Me.But_MordChangeRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_MordChangeRun.Location = New System.Drawing.Point(137, 8)
        Me.But_MordChangeRun.Name = "But_MordChangeRun"
        Me.But_MordChangeRun.Size = New System.Drawing.Size(54, 23)
        Me.But_MordChangeRun.TabIndex = 298
        Me.But_MordChangeRun.Text = "実行"
        Me.But_MordChangeRun.UseVisualStyleBackColor = False
        '
        'Text_DelFrq
        '
        Me.Text_DelFrq.Location = New System.Drawing.Point(98, 61)
        Me.Text_DelFrq.Name = "Text_DelFrq"
        Me.Text_DelFrq.Size = New System.Drawing.Size(92, 19)
        Me.Text_DelFrq.TabIndex = 2
        '
        'Text_DelCall
        '
        Me.Text_DelCall.Location = New System.Drawing.Point(98, 36)
        Me.Text_DelCall.Name = "Text_DelCall"
        Me.Text_DelCall.Size = New System.Drawing.Size(92, 19)
        Me.Text_DelCall.TabIndex = 0
        '
        'Combo_MordChange
        '
        Me.Combo_MordChange.AutoCompleteCustomSource.AddRange(New String() {"その他の詳細モードを選択できます。"})
        Me.Combo_MordChange.BackColor = System.Drawing.Color.PeachPuff
        Me.Combo_MordChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_MordChange.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_MordChange.FormattingEnabled = True
        Me.Combo_MordChange.Items.AddRange(New Object() {"CW", "SSB", "RTTY", "FT8", "JT65", "PSK", "PSK31", "PSK63", "PSK125", "FM", "SSTV", "ROS", "ROS4", "ROS8", "ROS16", "JT65", "FT8", "JT65", "OLIVIA"})
        Me.Combo_MordChange.Location = New System.Drawing.Point(98, 86)
        Me.Combo_MordChange.MaxDropDownItems = 30
        Me.Combo_MordChange.Name = "Combo_MordChange"
        Me.Combo_MordChange.Size = New System.Drawing.Size(92, 19)
        Me.Combo_MordChange.TabIndex = 297
        Me.Combo_MordChange.Text = "モード選択"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 108)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "コールサイン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "周波数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更後モード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１　事前に変更した" & _
            "い局を選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２　モード変更ボタンクリック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３　モードを選択し実行で変更されます。"
        '
        'GroupOption
        '
        Me.GroupOption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupOption.Controls.Add(Me.Button1)
        Me.GroupOption.Controls.Add(Me.But_Merge)
        Me.GroupOption.Controls.Add(Me.Check_Bold)
        Me.GroupOption.Controls.Add(Me.But_test)
        Me.GroupOption.Controls.Add(Me.Text_HyujiMojisu)
        Me.GroupOption.Controls.Add(Me.Chec_NotDel)
        Me.GroupOption.Controls.Add(Me.Check_Kakunin)
        Me.GroupOption.Controls.Add(Me.Text_Torikomisaki)
        Me.GroupOption.Controls.Add(Me.Chec_DispReverse)
        Me.GroupOption.Controls.Add(Me.Chec_Lotw)
        Me.GroupOption.Controls.Add(Me.Check_Sauce)
        Me.GroupOption.Controls.Add(Me.Check_FtStart)
        Me.GroupOption.Controls.Add(Me.Text_FontPoint)
        Me.GroupOption.Controls.Add(Me.Label15)
        Me.GroupOption.Controls.Add(Me.Combo_KenFile)
        Me.GroupOption.Controls.Add(Me.But_FTaddress)
        Me.GroupOption.Controls.Add(Me.Text_WsjtAddress)
        Me.GroupOption.Controls.Add(Me.Text_JtdxAddress)
        Me.GroupOption.Controls.Add(Me.But_JtFtData)
        Me.GroupOption.Controls.Add(Me.But_DispLocationCLS)
        Me.GroupOption.Controls.Add(Me.Label4)
        Me.GroupOption.Controls.Add(Me.Label2)
        Me.GroupOption.Controls.Add(Me.But_FT8tourokuCHK)
        Me.GroupOption.Controls.Add(Me.Check_Pre_Ft)
        Me.GroupOption.Controls.Add(Me.Label12)
        Me.GroupOption.Controls.Add(Me.Label13)
        Me.GroupOption.Location = New System.Drawing.Point(38, 4)
        Me.GroupOption.Name = "GroupOption"
        Me.GroupOption.Size = New System.Drawing.Size(928, 225)
        Me.GroupOption.TabIndex = 231
        Me.GroupOption.TabStop = False
        Me.GroupOption.Text = "ＦＴ　 オプション画面"
        Me.ToolTip1.SetToolTip(Me.GroupOption, "ＦＴ８(4)専用のOption画面です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その他テルネット関係のオプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　［テルネット全体］のオプションは上のフォルダーより「オプション他」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　［バンドスコープ］のオプションはバンドスコープ内の「Opti」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GroupOption.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(767, 204)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 19)
        Me.Button1.TabIndex = 352
        Me.Button1.Text = "ＢＧＡテスト用"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'But_Merge
        '
        Me.But_Merge.BackColor = System.Drawing.Color.Yellow
        Me.But_Merge.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Merge.ForeColor = System.Drawing.Color.Red
        Me.But_Merge.Location = New System.Drawing.Point(12, 196)
        Me.But_Merge.Name = "But_Merge"
        Me.But_Merge.Size = New System.Drawing.Size(301, 21)
        Me.But_Merge.TabIndex = 351
        Me.But_Merge.Text = "ＪＴＤＸとＷＳＪＴ－Ｘのデータ共有方法マニアル表示"
        Me.ToolTip1.SetToolTip(Me.But_Merge, "ＪＴＤＸとＷＳＪＴ－Ｘのデータ共有方法マニアルの表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★★★　アドレスには要注意　★★★")
        Me.But_Merge.UseVisualStyleBackColor = False
        '
        'Check_Bold
        '
        Me.Check_Bold.AutoSize = True
        Me.Check_Bold.Location = New System.Drawing.Point(437, 68)
        Me.Check_Bold.Name = "Check_Bold"
        Me.Check_Bold.Size = New System.Drawing.Size(144, 16)
        Me.Check_Bold.TabIndex = 350
        Me.Check_Bold.Text = "レ＝ボールド（太字）選択"
        Me.ToolTip1.SetToolTip(Me.Check_Bold, "フォント選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝ボールド（太字）：見やすくなりますが横幅が少し長くなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝標準")
        Me.Check_Bold.UseVisualStyleBackColor = True
        '
        'But_test
        '
        Me.But_test.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_test.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_test.Location = New System.Drawing.Point(854, 157)
        Me.But_test.Name = "But_test"
        Me.But_test.Size = New System.Drawing.Size(66, 18)
        Me.But_test.TabIndex = 349
        Me.But_test.Text = "TORMEDOR test"
        Me.ToolTip1.SetToolTip(Me.But_test, "新しく機能を追加時用のＢＧＡ用のテストボタンです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネット削除テスト用")
        Me.But_test.UseVisualStyleBackColor = False
        '
        'Text_HyujiMojisu
        '
        Me.Text_HyujiMojisu.Location = New System.Drawing.Point(663, 115)
        Me.Text_HyujiMojisu.Name = "Text_HyujiMojisu"
        Me.Text_HyujiMojisu.Size = New System.Drawing.Size(24, 19)
        Me.Text_HyujiMojisu.TabIndex = 348
        Me.Text_HyujiMojisu.Text = "6"
        Me.Text_HyujiMojisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_HyujiMojisu, "カントリーとうの妻帯表示文字数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "指定した文字より長い場合はカットされて表示されます。")
        '
        'Chec_NotDel
        '
        Me.Chec_NotDel.AutoSize = True
        Me.Chec_NotDel.Checked = True
        Me.Chec_NotDel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chec_NotDel.Location = New System.Drawing.Point(324, 153)
        Me.Chec_NotDel.Name = "Chec_NotDel"
        Me.Chec_NotDel.Size = New System.Drawing.Size(88, 28)
        Me.Chec_NotDel.TabIndex = 347
        Me.Chec_NotDel.Text = "✅ＤＴ未削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□ＤＴ削除"
        Me.ToolTip1.SetToolTip(Me.Chec_NotDel, "①で作成したデータを削除しないで残します。")
        Me.Chec_NotDel.UseVisualStyleBackColor = True
        '
        'Check_Kakunin
        '
        Me.Check_Kakunin.AutoSize = True
        Me.Check_Kakunin.Location = New System.Drawing.Point(312, 44)
        Me.Check_Kakunin.Name = "Check_Kakunin"
        Me.Check_Kakunin.Size = New System.Drawing.Size(97, 16)
        Me.Check_Kakunin.TabIndex = 346
        Me.Check_Kakunin.Text = "ﾚ=取込確認無"
        Me.ToolTip1.SetToolTip(Me.Check_Kakunin, "チェックがあればＪＴＤＸ等にデータがありＢＧＡＬＯＧに無い（未登録）のデータの扱いを設定")
        Me.Check_Kakunin.UseVisualStyleBackColor = True
        '
        'Text_Torikomisaki
        '
        Me.Text_Torikomisaki.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Torikomisaki.Location = New System.Drawing.Point(311, 21)
        Me.Text_Torikomisaki.Name = "Text_Torikomisaki"
        Me.Text_Torikomisaki.Size = New System.Drawing.Size(29, 21)
        Me.Text_Torikomisaki.TabIndex = 344
        Me.Text_Torikomisaki.Text = "1"
        Me.Text_Torikomisaki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Torikomisaki, "１～２については下の②ＪＴＤＸ、③ＷＳＪＴフォルダーから取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３については［C:\JALVOLIN\FT8_LOG.adi］より取り込みます。")
        '
        'Chec_DispReverse
        '
        Me.Chec_DispReverse.AutoSize = True
        Me.Chec_DispReverse.Location = New System.Drawing.Point(757, 116)
        Me.Chec_DispReverse.Name = "Chec_DispReverse"
        Me.Chec_DispReverse.Size = New System.Drawing.Size(138, 16)
        Me.Chec_DispReverse.TabIndex = 343
        Me.Chec_DispReverse.Text = "FT8_ディスプレー色反転"
        Me.Chec_DispReverse.UseVisualStyleBackColor = True
        '
        'Chec_Lotw
        '
        Me.Chec_Lotw.AutoSize = True
        Me.Chec_Lotw.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chec_Lotw.Location = New System.Drawing.Point(437, 14)
        Me.Chec_Lotw.Name = "Chec_Lotw"
        Me.Chec_Lotw.Size = New System.Drawing.Size(372, 16)
        Me.Chec_Lotw.TabIndex = 342
        Me.Chec_Lotw.Text = "LOTWチェック　レ＝実施（注意：ＣＰＵへの負荷有）　　□＝未実施"
        Me.ToolTip1.SetToolTip(Me.Chec_Lotw, "ＬＯＴＷへの登録者であるかをチェックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＬＯＴＷ登録局はテルネット画面の先頭記号内に［L］と表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用するには次のファイルが必要です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［lotw-user-activity.csv］をチェックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取込場所：メイン画面「⑦ＬＯＴＷ・・・」の「Lo" & _
                "twUsr_DL」より取込）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＰＣの能力の低い場合はお勧めしません。")
        Me.Chec_Lotw.UseVisualStyleBackColor = True
        '
        'Check_Sauce
        '
        Me.Check_Sauce.AutoSize = True
        Me.Check_Sauce.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Sauce.Location = New System.Drawing.Point(757, 140)
        Me.Check_Sauce.Name = "Check_Sauce"
        Me.Check_Sauce.Size = New System.Drawing.Size(152, 26)
        Me.Check_Sauce.TabIndex = 341
        Me.Check_Sauce.Text = "UDPソースＤＴ取込（分析用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＪＡ１ＺＺＺ専用"
        Me.Check_Sauce.UseVisualStyleBackColor = True
        '
        'Check_FtStart
        '
        Me.Check_FtStart.AutoSize = True
        Me.Check_FtStart.Location = New System.Drawing.Point(757, 80)
        Me.Check_FtStart.Name = "Check_FtStart"
        Me.Check_FtStart.Size = New System.Drawing.Size(137, 28)
        Me.Check_FtStart.TabIndex = 340
        Me.Check_FtStart.Text = "テルネット画面起動時に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＦＴ８画面自動起動"
        Me.Check_FtStart.UseVisualStyleBackColor = True
        '
        'Text_FontPoint
        '
        Me.Text_FontPoint.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FontPoint.Location = New System.Drawing.Point(559, 42)
        Me.Text_FontPoint.Name = "Text_FontPoint"
        Me.Text_FontPoint.Size = New System.Drawing.Size(45, 25)
        Me.Text_FontPoint.TabIndex = 339
        Me.Text_FontPoint.Text = "14"
        Me.Text_FontPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_FontPoint, "14ポイントが標準です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＪＴＤＸ等とフォントを合わせておくと横並びで見やすくなります。")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(435, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(277, 12)
        Me.Label15.TabIndex = 338
        Me.Label15.Text = "ＦＴ画面フォント設定 ＝　　　　　　　　　（標準１４ポイント）"
        '
        'Combo_KenFile
        '
        Me.Combo_KenFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_KenFile.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_KenFile.FormattingEnabled = True
        Me.Combo_KenFile.Items.AddRange(New Object() {"Combo_KenFile.TEXT"})
        Me.Combo_KenFile.Location = New System.Drawing.Point(531, 175)
        Me.Combo_KenFile.Name = "Combo_KenFile"
        Me.Combo_KenFile.Size = New System.Drawing.Size(389, 21)
        Me.Combo_KenFile.TabIndex = 335
        Me.Combo_KenFile.Text = "検索場所"
        '
        'But_FTaddress
        '
        Me.But_FTaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_FTaddress.Location = New System.Drawing.Point(95, 146)
        Me.But_FTaddress.Name = "But_FTaddress"
        Me.But_FTaddress.Size = New System.Drawing.Size(223, 45)
        Me.But_FTaddress.TabIndex = 332
        Me.But_FTaddress.Text = "上記作成ＤＴ ＆ アドレスを登録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　上記アドレス　⇒　環境ファイルへ登録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　作成データ　⇒　ＪＴＤＸ、ＷＳＪＴ"
        Me.But_FTaddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.But_FTaddress, "上記②の各フォルダーへマージした「wsjtx.log」を書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "正しくない場合は書き込みエラーとなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実施後は、ＢＧＡＬＯＧフォルダー内の「wsjtx.log」を削除します。")
        Me.But_FTaddress.UseVisualStyleBackColor = False
        '
        'Text_WsjtAddress
        '
        Me.Text_WsjtAddress.BackColor = System.Drawing.Color.White
        Me.Text_WsjtAddress.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_WsjtAddress.Location = New System.Drawing.Point(92, 122)
        Me.Text_WsjtAddress.Name = "Text_WsjtAddress"
        Me.Text_WsjtAddress.Size = New System.Drawing.Size(324, 20)
        Me.Text_WsjtAddress.TabIndex = 330
        Me.ToolTip1.SetToolTip(Me.Text_WsjtAddress, "次のような各自の［wsjtx_log.adi］が含まれている［ＷＳＪＴ］のフォルダーに変更して登録してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C:\Users\yourname\AppData\Local\WSJT-X\wsjtx_log.adi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "正しくない場合はエラーとなり登録できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　登録時にはＦＴ８等は終了させておいてください。")
        '
        'Text_JtdxAddress
        '
        Me.Text_JtdxAddress.BackColor = System.Drawing.Color.White
        Me.Text_JtdxAddress.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_JtdxAddress.Location = New System.Drawing.Point(92, 100)
        Me.Text_JtdxAddress.Name = "Text_JtdxAddress"
        Me.Text_JtdxAddress.Size = New System.Drawing.Size(324, 20)
        Me.Text_JtdxAddress.TabIndex = 329
        Me.ToolTip1.SetToolTip(Me.Text_JtdxAddress, "次のような各自の［wsjtx_log.adi］が含まれている［ＪＴＤＸ］のフォルダーに変更して登録してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C:\Users\yourname\AppData\Local\JTDX\wsjtx_log.adi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "正しくない場合はエラーとなり登録できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　登録時にはＦＴ８等は終了させておいてください。")
        '
        'But_JtFtData
        '
        Me.But_JtFtData.BackColor = System.Drawing.Color.Blue
        Me.But_JtFtData.ForeColor = System.Drawing.Color.Yellow
        Me.But_JtFtData.Location = New System.Drawing.Point(113, 74)
        Me.But_JtFtData.Name = "But_JtFtData"
        Me.But_JtFtData.Size = New System.Drawing.Size(303, 26)
        Me.But_JtFtData.TabIndex = 328
        Me.But_JtFtData.Text = "ＪＴＤＸ、ＷＳＪＴ  マージ ログデータ 「wsjtx_log.adi」 の作成"
        Me.ToolTip1.SetToolTip(Me.But_JtFtData, resources.GetString("But_JtFtData.ToolTip"))
        Me.But_JtFtData.UseVisualStyleBackColor = False
        '
        'But_DispLocationCLS
        '
        Me.But_DispLocationCLS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_DispLocationCLS.Location = New System.Drawing.Point(758, 43)
        Me.But_DispLocationCLS.Name = "But_DispLocationCLS"
        Me.But_DispLocationCLS.Size = New System.Drawing.Size(163, 29)
        Me.But_DispLocationCLS.TabIndex = 327
        Me.But_DispLocationCLS.Text = "ＦＴ８画面表示位置初期化"
        Me.ToolTip1.SetToolTip(Me.But_DispLocationCLS, "ＦＴ画面の位置をしょきかします。")
        Me.But_DispLocationCLS.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(345, 120)
        Me.Label4.TabIndex = 331
        Me.Label4.Text = "ＦＴ ＬＯＧデータ共有　（ＢＧＡＬＯＧのＦＴデータをＪＴＤＸ、ＷＳＪＴと共有）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①　ＦＴ デー" & _
            "タ作成" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　JTDX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②　WSJT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③　環境登録 ＆" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　作成ＤＴ上書"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(328, 203)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(391, 13)
        Me.Label2.TabIndex = 319
        Me.Label2.Text = "この画面の他、メイン画面に「⑩ ファイル内容確認&取込」が有ります。"
        '
        'But_FT8tourokuCHK
        '
        Me.But_FT8tourokuCHK.BackColor = System.Drawing.Color.Yellow
        Me.But_FT8tourokuCHK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_FT8tourokuCHK.Location = New System.Drawing.Point(5, 21)
        Me.But_FT8tourokuCHK.Name = "But_FT8tourokuCHK"
        Me.But_FT8tourokuCHK.Size = New System.Drawing.Size(301, 27)
        Me.But_FT8tourokuCHK.TabIndex = 316
        Me.But_FT8tourokuCHK.Text = "JTDX、WSJT ＬＯＧ未登録チェック実施 ＆ 自動取込"
        Me.ToolTip1.SetToolTip(Me.But_FT8tourokuCHK, resources.GetString("But_FT8tourokuCHK.ToolTip"))
        Me.But_FT8tourokuCHK.UseVisualStyleBackColor = False
        '
        'Check_Pre_Ft
        '
        Me.Check_Pre_Ft.AutoSize = True
        Me.Check_Pre_Ft.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Pre_Ft.Location = New System.Drawing.Point(435, 93)
        Me.Check_Pre_Ft.Name = "Check_Pre_Ft"
        Me.Check_Pre_Ft.Size = New System.Drawing.Size(300, 40)
        Me.Check_Pre_Ft.TabIndex = 312
        Me.Check_Pre_Ft.Text = "表示内容　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝プリフィックス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝エンティティ　（表示文字数＝　　　" & _
            "文字）"
        Me.ToolTip1.SetToolTip(Me.Check_Pre_Ft, "表示内容を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プりフィックス（JA）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　エンティティ（JAPAN）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ エンティティの場合は最大表示文字数を設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 設定文字を超えた場合はカットされて表示されます。")
        Me.Check_Pre_Ft.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(433, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 12)
        Me.Label12.TabIndex = 323
        Me.Label12.Text = "検索対象場所 ＝" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(267, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(149, 36)
        Me.Label13.TabIndex = 345
        Me.Label13.Text = "取込先フォルダー：1=JTDX、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　：2=WSJT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　：3=JALVOLIN"
        Me.ToolTip1.SetToolTip(Me.Label13, "１～２については下の②ＪＴＤＸ、③ＷＳＪＴフォルダーから取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３については［C:\JALVOLIN\FT8_LOG.adi］より取り込みます。")
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox3.Controls.Add(Me.But_NW_ref)
        Me.GroupBox3.Controls.Add(Me.But_JC)
        Me.GroupBox3.Controls.Add(Me.But_DelDupe)
        Me.GroupBox3.Controls.Add(Me.But_NenNewPic)
        Me.GroupBox3.Controls.Add(Me.But_FT8option)
        Me.GroupBox3.Controls.Add(Me.But_DigtalNew)
        Me.GroupBox3.Controls.Add(Me.Check_Voice)
        Me.GroupBox3.Controls.Add(Me.Butt_FH)
        Me.GroupBox3.Controls.Add(Me.Butt_Ft)
        Me.GroupBox3.Controls.Add(Me.Check_Memo)
        Me.GroupBox3.Controls.Add(Me.Label_Ped)
        Me.GroupBox3.Controls.Add(Me.Check_Band)
        Me.GroupBox3.Controls.Add(Me.But_30)
        Me.GroupBox3.Controls.Add(Me.But_CalIN)
        Me.GroupBox3.Controls.Add(Me.Check_Ped)
        Me.GroupBox3.Controls.Add(Me.But_Del)
        Me.GroupBox3.Controls.Add(Me.But_TX)
        Me.GroupBox3.Controls.Add(Me.But_TelRefresh)
        Me.GroupBox3.Controls.Add(Me.Check_List)
        Me.GroupBox3.Controls.Add(Me.Combo_Band)
        Me.GroupBox3.Controls.Add(Me.Combo_DxJa)
        Me.GroupBox3.Controls.Add(Me.Combo_Count)
        Me.GroupBox3.Controls.Add(Me.Check_Siborikomi)
        Me.GroupBox3.Controls.Add(Me.Check_QSOdel)
        Me.GroupBox3.Controls.Add(Me.But_IoTA)
        Me.GroupBox3.Controls.Add(Me.But_CPJ_New1)
        Me.GroupBox3.Controls.Add(Me.But_CPJ_New)
        Me.GroupBox3.Controls.Add(Me.But_WWken)
        Me.GroupBox3.Controls.Add(Me.But_MordNew)
        Me.GroupBox3.Controls.Add(Me.But_Pall)
        Me.GroupBox3.Controls.Add(Me.But_CAL)
        Me.GroupBox3.Controls.Add(Me.But_JAcNew)
        Me.GroupBox3.Controls.Add(Me.But_FRQ5)
        Me.GroupBox3.Controls.Add(Me.But_FRQ1)
        Me.GroupBox3.Controls.Add(Me.But_P)
        Me.GroupBox3.Controls.Add(Me.But_PRE)
        Me.GroupBox3.Controls.Add(Me.But_C)
        Me.GroupBox3.Controls.Add(Me.But_JAbNew)
        Me.GroupBox3.Controls.Add(Me.But_DxmNew)
        Me.GroupBox3.Controls.Add(Me.But_JAlocal)
        Me.GroupBox3.Controls.Add(Me.But_JA)
        Me.GroupBox3.Controls.Add(Me.But_DxbNew)
        Me.GroupBox3.Controls.Add(Me.Text_KEN)
        Me.GroupBox3.Controls.Add(Me.But_06)
        Me.GroupBox3.Controls.Add(Me.But_10)
        Me.GroupBox3.Controls.Add(Me.But_12)
        Me.GroupBox3.Controls.Add(Me.But_15)
        Me.GroupBox3.Controls.Add(Me.But_17)
        Me.GroupBox3.Controls.Add(Me.But_20)
        Me.GroupBox3.Controls.Add(Me.But_40)
        Me.GroupBox3.Controls.Add(Me.But_80)
        Me.GroupBox3.Controls.Add(Me.But_160)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.But_PSK)
        Me.GroupBox3.Controls.Add(Me.But_RTTY)
        Me.GroupBox3.Controls.Add(Me.But_SSB)
        Me.GroupBox3.Controls.Add(Me.But_CW)
        Me.GroupBox3.Controls.Add(Me.But_CandP)
        Me.GroupBox3.Controls.Add(Me.But_W)
        Me.GroupBox3.Controls.Add(Me.Combo_EnyMODE)
        Me.GroupBox3.Location = New System.Drawing.Point(968, -1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(307, 232)
        Me.GroupBox3.TabIndex = 229
        Me.GroupBox3.TabStop = False
        '
        'But_NW_ref
        '
        Me.But_NW_ref.BackColor = System.Drawing.Color.Aquamarine
        Me.But_NW_ref.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_NW_ref.Location = New System.Drawing.Point(155, 3)
        Me.But_NW_ref.Name = "But_NW_ref"
        Me.But_NW_ref.Size = New System.Drawing.Size(61, 26)
        Me.But_NW_ref.TabIndex = 325
        Me.But_NW_ref.Text = "再読込"
        Me.ToolTip1.SetToolTip(Me.But_NW_ref, "テルネット画面リフレッシュ：ＮＷ再取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1　メイン画面とのデー" & _
                "タ同期を実施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2　既に取り込んでいるデータを全てクリアーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3　ＤＸスケープから５０データを再読み込みします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4　バンドスコープ画面をリフレッシュします。")
        Me.But_NW_ref.UseVisualStyleBackColor = False
        '
        'But_JC
        '
        Me.But_JC.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.But_JC.Location = New System.Drawing.Point(123, 3)
        Me.But_JC.Name = "But_JC"
        Me.But_JC.Size = New System.Drawing.Size(33, 26)
        Me.But_JC.TabIndex = 324
        Me.But_JC.Text = "Jｸﾗ"
        Me.ToolTip1.SetToolTip(Me.But_JC, "Ｊ-クラスターへ接続" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ｊ-クラスターのトップ画面へ接続します。")
        Me.But_JC.UseVisualStyleBackColor = False
        '
        'But_DelDupe
        '
        Me.But_DelDupe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_DelDupe.BackColor = System.Drawing.Color.Cyan
        Me.But_DelDupe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DelDupe.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_DelDupe.ForeColor = System.Drawing.Color.Red
        Me.But_DelDupe.Location = New System.Drawing.Point(259, 94)
        Me.But_DelDupe.Name = "But_DelDupe"
        Me.But_DelDupe.Size = New System.Drawing.Size(41, 21)
        Me.But_DelDupe.TabIndex = 323
        Me.But_DelDupe.Text = "❌"
        Me.ToolTip1.SetToolTip(Me.But_DelDupe, "デュープＱＳＯの削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　検索結果表示画面（このすく上）から交信済のデータを非表示とします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　一時的に非表示とするのみでテルネット等から取込済データに変更はありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　多数交信をしているペディション局などから" & _
                    "デュープを除き表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　交信状況欄に（）記号のあるもののみを非表示とし、現実のＱＳＬとの比較を行いません。")
        Me.But_DelDupe.UseVisualStyleBackColor = False
        '
        'But_NenNewPic
        '
        Me.But_NenNewPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_NenNewPic.BackColor = System.Drawing.Color.Cyan
        Me.But_NenNewPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_NenNewPic.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_NenNewPic.Location = New System.Drawing.Point(210, 94)
        Me.But_NenNewPic.Name = "But_NenNewPic"
        Me.But_NenNewPic.Size = New System.Drawing.Size(46, 21)
        Me.But_NenNewPic.TabIndex = 322
        Me.But_NenNewPic.Text = "●"
        Me.ToolTip1.SetToolTip(Me.But_NenNewPic, "年間ニュー抽出")
        Me.But_NenNewPic.UseVisualStyleBackColor = False
        '
        'But_FT8option
        '
        Me.But_FT8option.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_FT8option.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_FT8option.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_FT8option.ForeColor = System.Drawing.Color.Black
        Me.But_FT8option.Location = New System.Drawing.Point(217, 3)
        Me.But_FT8option.Name = "But_FT8option"
        Me.But_FT8option.Size = New System.Drawing.Size(31, 26)
        Me.But_FT8option.TabIndex = 321
        Me.But_FT8option.Text = "Opt"
        Me.ToolTip1.SetToolTip(Me.But_FT8option, "ＦＴモードのオプション設定を表示")
        Me.But_FT8option.UseVisualStyleBackColor = False
        '
        'But_DigtalNew
        '
        Me.But_DigtalNew.BackColor = System.Drawing.Color.LightSalmon
        Me.But_DigtalNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DigtalNew.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_DigtalNew.Location = New System.Drawing.Point(246, 3)
        Me.But_DigtalNew.Name = "But_DigtalNew"
        Me.But_DigtalNew.Size = New System.Drawing.Size(60, 26)
        Me.But_DigtalNew.TabIndex = 320
        Me.But_DigtalNew.Text = "ＦＴ画面"
        Me.ToolTip1.SetToolTip(Me.But_DigtalNew, "ＦＴ８の画面を表示")
        Me.But_DigtalNew.UseVisualStyleBackColor = False
        '
        'Check_Voice
        '
        Me.Check_Voice.AutoSize = True
        Me.Check_Voice.BackColor = System.Drawing.Color.LavenderBlush
        Me.Check_Voice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Voice.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Check_Voice.Location = New System.Drawing.Point(231, 191)
        Me.Check_Voice.Name = "Check_Voice"
        Me.Check_Voice.Size = New System.Drawing.Size(70, 16)
        Me.Check_Voice.TabIndex = 318
        Me.Check_Voice.Text = "ＰＤボイス"
        Me.ToolTip1.SetToolTip(Me.Check_Voice, "ペディション時の音の発生" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝発生（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　０＝停止：ペディション時の音声停止" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　停止に設定す" & _
                "ると［Pedition New!］のような日本語のアナウンスのみ停止し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　小さな確認音のみ出力します。")
        Me.Check_Voice.UseVisualStyleBackColor = False
        '
        'Butt_FH
        '
        Me.Butt_FH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Butt_FH.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Butt_FH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Butt_FH.Location = New System.Drawing.Point(195, 28)
        Me.Butt_FH.Name = "Butt_FH"
        Me.Butt_FH.Size = New System.Drawing.Size(39, 22)
        Me.Butt_FH.TabIndex = 317
        Me.Butt_FH.Text = "F/H"
        Me.ToolTip1.SetToolTip(Me.Butt_FH, "テルネットのメッセージ欄に次の文字が有るものを抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　［F/H］［MSHV］［F/H］［SUPER］［S/FOX］［SFH］")
        Me.Butt_FH.UseVisualStyleBackColor = False
        '
        'Butt_Ft
        '
        Me.Butt_Ft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Butt_Ft.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Butt_Ft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Butt_Ft.Location = New System.Drawing.Point(156, 28)
        Me.Butt_Ft.Name = "Butt_Ft"
        Me.Butt_Ft.Size = New System.Drawing.Size(39, 22)
        Me.Butt_Ft.TabIndex = 316
        Me.Butt_Ft.Text = "FT"
        Me.ToolTip1.SetToolTip(Me.Butt_Ft, "［ＦＴ］モードを表示")
        Me.Butt_Ft.UseVisualStyleBackColor = False
        '
        'Check_Memo
        '
        Me.Check_Memo.AutoSize = True
        Me.Check_Memo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Memo.Location = New System.Drawing.Point(224, 53)
        Me.Check_Memo.Name = "Check_Memo"
        Me.Check_Memo.Size = New System.Drawing.Size(15, 14)
        Me.Check_Memo.TabIndex = 315
        Me.ToolTip1.SetToolTip(Me.Check_Memo, "抽出元を選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□ ＝ テルネット取込済の全データから抽出表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ ＝ 上の抽出済の表示データから［再絞込］")
        Me.Check_Memo.UseVisualStyleBackColor = True
        '
        'Label_Ped
        '
        Me.Label_Ped.AutoSize = True
        Me.Label_Ped.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Ped.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Ped.Location = New System.Drawing.Point(258, 213)
        Me.Label_Ped.Name = "Label_Ped"
        Me.Label_Ped.Size = New System.Drawing.Size(49, 12)
        Me.Label_Ped.TabIndex = 312
        Me.Label_Ped.Text = "ﾍﾟﾃﾞｨｼｮﾝ"
        Me.ToolTip1.SetToolTip(Me.Label_Ped, "ペディション画面を「ＯＮ・ＯＦＦ」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "位置情報設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＯＦＦボタンをクリック時の位置を環境に書き込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＯＮ時に環境設定の位置で表示します。")
        '
        'Check_Band
        '
        Me.Check_Band.AutoSize = True
    End Sub

End Class
