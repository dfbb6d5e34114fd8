<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLMAP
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLMAP))
        Me.GLpictureBox = New System.Windows.Forms.PictureBox()
        Me.But_GlClear = New System.Windows.Forms.Button()
        Me.But_DxccList = New System.Windows.Forms.Button()
        Me.But_H_IchiKen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text_KanList = New System.Windows.Forms.TextBox()
        Me.Text_His_IchiKen = New System.Windows.Forms.TextBox()
        Me.Text_NoQSO = New System.Windows.Forms.TextBox()
        Me.Text_MSG = New System.Windows.Forms.TextBox()
        Me.Combo_Band = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer_StartMap = New System.Windows.Forms.Timer(Me.components)
        Me.But_Manual = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.But_PicDT_Hyouji = New System.Windows.Forms.Button()
        Me.Label_COUNTRY = New System.Windows.Forms.Label()
        CType(Me.GLpictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GLpictureBox
        '
        Me.GLpictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GLpictureBox.ErrorImage = My.Resources.Resources.DXCCmap
        Me.GLpictureBox.Image = My.Resources.Resources.DXCCmap
        Me.GLpictureBox.InitialImage = My.Resources.Resources.DXCCmap
        Me.GLpictureBox.Location = New System.Drawing.Point(0, 53)
        Me.GLpictureBox.Name = "GLpictureBox"
        Me.GLpictureBox.Size = New System.Drawing.Size(1250, 723)
        Me.GLpictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GLpictureBox.TabIndex = 0
        Me.GLpictureBox.TabStop = False
        '
        'But_GlClear
        '
        Me.But_GlClear.BackColor = System.Drawing.Color.Cyan
        Me.But_GlClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_GlClear.Location = New System.Drawing.Point(0, 4)
        Me.But_GlClear.Name = "But_GlClear"
        Me.But_GlClear.Size = New System.Drawing.Size(85, 24)
        Me.But_GlClear.TabIndex = 3
        Me.But_GlClear.Text = "表示クリアー"
        Me.ToolTip1.SetToolTip(Me.But_GlClear, "表示されている交信局位置状況表示をクリアします。")
        Me.But_GlClear.UseVisualStyleBackColor = False
        '
        'But_DxccList
        '
        Me.But_DxccList.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_DxccList.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_DxccList.Location = New System.Drawing.Point(234, 3)
        Me.But_DxccList.Name = "But_DxccList"
        Me.But_DxccList.Size = New System.Drawing.Size(131, 24)
        Me.But_DxccList.TabIndex = 4
        Me.But_DxccList.Text = "全交信済局位置表示"
        Me.ToolTip1.SetToolTip(Me.But_DxccList, "全ての交信局のＧＬ番号によりその位置を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（ＧＬ未記入局は非表示）")
        Me.But_DxccList.UseVisualStyleBackColor = False
        '
        'But_H_IchiKen
        '
        Me.But_H_IchiKen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_H_IchiKen.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_H_IchiKen.Location = New System.Drawing.Point(579, 27)
        Me.But_H_IchiKen.Name = "But_H_IchiKen"
        Me.But_H_IchiKen.Size = New System.Drawing.Size(153, 25)
        Me.But_H_IchiKen.TabIndex = 7
        Me.But_H_IchiKen.Text = "相手局等、位置検索"
        Me.ToolTip1.SetToolTip(Me.But_H_IchiKen, "メイン画面のワークランの相手局の位置情報です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　黄色：相手局カントリー" & _
        "の中心位置（ＤＸＣＣリスト登録位置）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　赤色：相手局のＧＬ番号の位置")
        Me.But_H_IchiKen.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Wheat
        Me.Label1.Location = New System.Drawing.Point(56, 741)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(497, 24)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "ＧＬ位置は目安として利用してください。（移動局の場合はホームＱＴＨで表示されている場合が" & _
    "あります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ボタン（ツール）にマウスを充てると説明が表示されます。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(88, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "DXCCリスト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "未交信　⇒"
        '
        'Text_KanList
        '
        Me.Text_KanList.BackColor = System.Drawing.Color.Yellow
        Me.Text_KanList.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text_KanList.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_KanList.Location = New System.Drawing.Point(1053, 29)
        Me.Text_KanList.Name = "Text_KanList"
        Me.Text_KanList.Size = New System.Drawing.Size(70, 24)
        Me.Text_KanList.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Text_KanList, "ワーク欄のカントリーリストに登録されているＧＬ番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（首都等の位置）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックでテキストの内" & _
        "容をクリップボードに貼り付けます。")
        '
        'Text_His_IchiKen
        '
        Me.Text_His_IchiKen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_His_IchiKen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text_His_IchiKen.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_His_IchiKen.Location = New System.Drawing.Point(841, 29)
        Me.Text_His_IchiKen.Name = "Text_His_IchiKen"
        Me.Text_His_IchiKen.Size = New System.Drawing.Size(70, 24)
        Me.Text_His_IchiKen.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Text_His_IchiKen, "メイン画面のワーク欄のＧＬ情報がコピーされその位置を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　メイン画面のホ" & _
        "ーク欄のテキストに入力した文字がここに表示され" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　その位置が赤い丸で表示されます。")
        '
        'Text_NoQSO
        '
        Me.Text_NoQSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_NoQSO.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NoQSO.Location = New System.Drawing.Point(3, 31)
        Me.Text_NoQSO.Multiline = True
        Me.Text_NoQSO.Name = "Text_NoQSO"
        Me.Text_NoQSO.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_NoQSO.Size = New System.Drawing.Size(434, 20)
        Me.Text_NoQSO.TabIndex = 16
        Me.Text_NoQSO.Text = "ＤＸＣＣリスト交信状況：未交信カントリー（表示：ドグル）"
        Me.ToolTip1.SetToolTip(Me.Text_NoQSO, "未交信カントリー表示・非表示（ドグルスイッチ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックで上" & _
        "のボタンで選択した未交信カントリーを一覧表示")
        Me.Text_NoQSO.WordWrap = False
        '
        'Text_MSG
        '
        Me.Text_MSG.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_MSG.Location = New System.Drawing.Point(368, 6)
        Me.Text_MSG.Name = "Text_MSG"
        Me.Text_MSG.Size = New System.Drawing.Size(882, 21)
        Me.Text_MSG.TabIndex = 14
        Me.Text_MSG.Text = "　グリッとロケーターに基づく位置を表示します。"
        Me.ToolTip1.SetToolTip(Me.Text_MSG, "ヘルプメッセージです。各種情報を表示します。")
        '
        'Combo_Band
        '
        Me.Combo_Band.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Band.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_Band.FormattingEnabled = True
        Me.Combo_Band.Items.AddRange(New Object() {" 1  MIX", " 2  SSB", " 3  CW", " 4  DIGTAL", " 5  SATE", " 6  160m", " 7  80m", " 8  40m", " 9  30m", "10  20m", "11  17m", "12  15m", "13  12m", "14  10m", "15   6m"})
        Me.Combo_Band.Location = New System.Drawing.Point(155, 6)
        Me.Combo_Band.MaxDropDownItems = 20
        Me.Combo_Band.Name = "Combo_Band"
        Me.Combo_Band.Size = New System.Drawing.Size(76, 21)
        Me.Combo_Band.TabIndex = 17
        Me.Combo_Band.Text = " 1  MIX"
        Me.ToolTip1.SetToolTip(Me.Combo_Band, "ＤＸＣＣカントリーリスト毎のの交信状況を地図画面に表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　未交信（ＱＳＬ未回収含）カン" & _
        "トリーリストを下のリストに表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＭＩＸ、モード別、周波数別、を選択できま" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画面上のカラーの内訳" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　赤色：交信済カントリー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　黄色：交信済ＱＳ" & _
        "Ｌ等未回収カントリー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　青色：未更新カントリー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 下にあるリスト" & _
        "（ドグルスイッチ）クリックで［黄色・青色］部分のカントリーが確認できます。")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(746, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 11)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "相手局位置（赤円）"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(936, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 11)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "ＤＸＣＣリスト位置（黄円）"
        '
        'Timer_StartMap
        '
        Me.Timer_StartMap.Enabled = True
        Me.Timer_StartMap.Interval = 2000
        '
        'But_Manual
        '
        Me.But_Manual.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Manual.Location = New System.Drawing.Point(1166, 30)
        Me.But_Manual.Name = "But_Manual"
        Me.But_Manual.Size = New System.Drawing.Size(62, 20)
        Me.But_Manual.TabIndex = 21
        Me.But_Manual.Text = "マニアル"
        Me.ToolTip1.SetToolTip(Me.But_Manual, "マニアルを表示します。")
        Me.But_Manual.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'But_PicDT_Hyouji
        '
        Me.But_PicDT_Hyouji.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_PicDT_Hyouji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_PicDT_Hyouji.Location = New System.Drawing.Point(473, 29)
        Me.But_PicDT_Hyouji.Name = "But_PicDT_Hyouji"
        Me.But_PicDT_Hyouji.Size = New System.Drawing.Size(105, 24)
        Me.But_PicDT_Hyouji.TabIndex = 22
        Me.But_PicDT_Hyouji.Text = "抽出局位置表示"
        Me.ToolTip1.SetToolTip(Me.But_PicDT_Hyouji, "メイン画面に抽出している局のＧＬ番号によりその位置を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（ＧＬ未記入局は非表示）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "未抽出（未検" & _
        "索）の場合は同色の［交信済局位置表示］と同じ結果となります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "少し円を大きくして目立たせています。")
        Me.But_PicDT_Hyouji.UseVisualStyleBackColor = False
        '
        'Label_COUNTRY
        '
        Me.Label_COUNTRY.AutoSize = True
        Me.Label_COUNTRY.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_COUNTRY.Location = New System.Drawing.Point(1126, 33)
        Me.Label_COUNTRY.Name = "Label_COUNTRY"
        Me.Label_COUNTRY.Size = New System.Drawing.Size(28, 15)
        Me.Label_COUNTRY.TabIndex = 23
        Me.Label_COUNTRY.Text = "ＧＬ"
        Me.ToolTip1.SetToolTip(Me.Label_COUNTRY, "このプリフィックスの中心地（ＤＸＣＣに登録位置）を表示")
        '
        'GLMAP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1253, 774)
        Me.Controls.Add(Me.Label_COUNTRY)
        Me.Controls.Add(Me.But_PicDT_Hyouji)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.But_Manual)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Combo_Band)
        Me.Controls.Add(Me.Text_NoQSO)
        Me.Controls.Add(Me.Text_MSG)
        Me.Controls.Add(Me.Text_His_IchiKen)
        Me.Controls.Add(Me.Text_KanList)
        Me.Controls.Add(Me.But_H_IchiKen)
        Me.Controls.Add(Me.But_DxccList)
        Me.Controls.Add(Me.But_GlClear)
        Me.Controls.Add(Me.GLpictureBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLMAP"
        Me.Text = "JALVOLIN　(.NET)　  GLMAP画面"
        CType(Me.GLpictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GLpictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents But_GlClear As System.Windows.Forms.Button
    Friend WithEvents But_DxccList As System.Windows.Forms.Button
    Friend WithEvents But_H_IchiKen As System.Windows.Forms.Button
    Friend WithEvents Text_KanList As System.Windows.Forms.TextBox
    Friend WithEvents Text_His_IchiKen As System.Windows.Forms.TextBox
    Friend WithEvents Text_MSG As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text_NoQSO As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Band As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer_StartMap As System.Windows.Forms.Timer
    Friend WithEvents But_Manual As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents But_PicDT_Hyouji As System.Windows.Forms.Button
    Friend WithEvents Label_COUNTRY As System.Windows.Forms.Label
End Class
