Partial Class PRINT
  Inherits System.Windows.Forms.Form

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart2()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PRINT))
    Me.Label36.AutoSize = True
    Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label36.Location = New System.Drawing.Point(-6, 0)
    Me.Label36.Name = "Label36"
    Me.Label36.Size = New System.Drawing.Size(27, 27)
    Me.Label36.TabIndex = 3
    Me.Label36.Text = "⇕"
    Me.ToolTip1.SetToolTip(Me.Label36, "右の選択は、上下に関係します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
    '
    'Label27
    '
    Me.Label27.AutoSize = True
    Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label27.Location = New System.Drawing.Point(173, 159)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(59, 64)
    Me.Label27.TabIndex = 40
    Me.Label27.Text = "{"
    '
    'Label28
    '
    Me.Label28.AutoSize = True
    Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label28.Location = New System.Drawing.Point(201, 82)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(44, 48)
    Me.Label28.TabIndex = 41
    Me.Label28.Text = "}"
    '
    'TextEndNo
    '
    Me.TextEndNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextEndNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextEndNo.Location = New System.Drawing.Point(611, 74)
    Me.TextEndNo.Name = "TextEndNo"
    Me.TextEndNo.Size = New System.Drawing.Size(49, 23)
    Me.TextEndNo.TabIndex = 60
    Me.TextEndNo.Text = "9999"
    Me.TextEndNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.TextEndNo, "終了位置を記載" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10 _
            ) & "指定しない場合（9999）は最後の位置まで印刷")
    '
    'Text_StartNo
    '
    Me.Text_StartNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_StartNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_StartNo.Location = New System.Drawing.Point(611, 30)
    Me.Text_StartNo.Name = "Text_StartNo"
    Me.Text_StartNo.Size = New System.Drawing.Size(49, 23)
    Me.Text_StartNo.TabIndex = 59
    Me.Text_StartNo.Text = "1"
    Me.Text_StartNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_StartNo, "開始位置を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　数値は「QSLprint.TXT」の「Cardno」番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　同じ番号が複数ある場合は複数データ印刷を実施")
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(5, 87)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(227, 55)
    Me.Label5.TabIndex = 64
    Me.Label5.Text = "開始" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "終了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ｍ] " &
    "ボタン＝カレントレコード日時取込"
    '
    'Label48
    '
    Me.Label48.AutoSize = True
    Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label48.Location = New System.Drawing.Point(601, 33)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(122, 60)
    Me.Label48.TabIndex = 58
    Me.Label48.Text = "　　　　　開始位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ｶｰﾄﾞNO指定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　終" &
    "了位置"
    Me.ToolTip1.SetToolTip(Me.Label48, "※　数値は「QSLprint.TXT」の「Cardno」番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　同じ番号が複数ある場合は複数データ印刷を実施")
    '
    'TabPage3
    '
    Me.TabPage3.BackColor = System.Drawing.Color.LightBlue
    Me.TabPage3.Controls.Add(Me.Label16)
    Me.TabPage3.Controls.Add(Me.GroupBox2)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Size = New System.Drawing.Size(1261, 645)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "裏面白紙印刷オプション"
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label16.Location = New System.Drawing.Point(421, 9)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(670, 255)
    Me.Label16.TabIndex = 2
    Me.Label16.Text = resources.GetString("Label16.Text")
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.But_Sample_White)
    Me.GroupBox2.Controls.Add(Me.TextBox16)
    Me.GroupBox2.Controls.Add(Me.TextBox15)
    Me.GroupBox2.Controls.Add(Me.But_TOUROKU)
    Me.GroupBox2.Controls.Add(Me.TextBox14)
    Me.GroupBox2.Controls.Add(Me.TextBox13)
    Me.GroupBox2.Controls.Add(Me.TextBox12)
    Me.GroupBox2.Controls.Add(Me.TextBox11)
    Me.GroupBox2.Controls.Add(Me.TextBox10)
    Me.GroupBox2.Controls.Add(Me.TextBox9)
    Me.GroupBox2.Controls.Add(Me.TextBox8)
    Me.GroupBox2.Controls.Add(Me.TextBox7)
    Me.GroupBox2.Controls.Add(Me.TextBox6)
    Me.GroupBox2.Controls.Add(Me.TextBox5)
    Me.GroupBox2.Controls.Add(Me.TextBox4)
    Me.GroupBox2.Controls.Add(Me.Label6)
    Me.GroupBox2.Controls.Add(Me.TextBox3)
    Me.GroupBox2.Controls.Add(Me.TextBox2)
    Me.GroupBox2.Location = New System.Drawing.Point(9, 9)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(398, 265)
    Me.GroupBox2.TabIndex = 1
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "位置関係（単位＝ミリ）"
    '
    'But_Sample_White
    '
    Me.But_Sample_White.BackColor = System.Drawing.Color.LavenderBlush
    Me.But_Sample_White.Location = New System.Drawing.Point(238, 212)
    Me.But_Sample_White.Name = "But_Sample_White"
    Me.But_Sample_White.Size = New System.Drawing.Size(153, 23)
    Me.But_Sample_White.TabIndex = 17
    Me.But_Sample_White.Text = "裏面白紙印刷サンプル表示"
    Me.ToolTip1.SetToolTip(Me.But_Sample_White, "サンプルカードを表示します。")
    Me.But_Sample_White.UseVisualStyleBackColor = False
    '
    'TextBox16
    '
    Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox16.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox16.Location = New System.Drawing.Point(195, 187)
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.Size = New System.Drawing.Size(37, 21)
    Me.TextBox16.TabIndex = 16
    Me.TextBox16.Text = "0"
    Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox16, "Ｐｏｗｅｒのの設定")
    '
    'TextBox15
    '
    Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox15.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox15.Location = New System.Drawing.Point(195, 132)
    Me.TextBox15.Name = "TextBox15"
    Me.TextBox15.Size = New System.Drawing.Size(37, 21)
    Me.TextBox15.TabIndex = 15
    Me.TextBox15.Text = "0"
    Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox15, resources.GetString("TextBox15.ToolTip"))
    '
    'But_TOUROKU
    '
    Me.But_TOUROKU.BackColor = System.Drawing.Color.Aquamarine
    Me.But_TOUROKU.Location = New System.Drawing.Point(321, 16)
    Me.But_TOUROKU.Name = "But_TOUROKU"
    Me.But_TOUROKU.Size = New System.Drawing.Size(71, 25)
    Me.But_TOUROKU.TabIndex = 14
    Me.But_TOUROKU.Text = "登録"
    Me.ToolTip1.SetToolTip(Me.But_TOUROKU, "設定内容を環境設定ファイルに登録します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　登録した内容は印刷画面開始時に自動的に読み込ま" &
        "れます。")
    Me.But_TOUROKU.UseVisualStyleBackColor = False
    '
    'TextBox14
    '
    Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox14.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox14.Location = New System.Drawing.Point(195, 96)
    Me.TextBox14.Name = "TextBox14"
    Me.TextBox14.Size = New System.Drawing.Size(37, 21)
    Me.TextBox14.TabIndex = 13
    Me.TextBox14.Text = "0"
    Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox14, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox13
    '
    Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox13.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox13.Location = New System.Drawing.Point(195, 71)
    Me.TextBox13.Name = "TextBox13"
    Me.TextBox13.Size = New System.Drawing.Size(37, 21)
    Me.TextBox13.TabIndex = 12
    Me.TextBox13.Text = "0"
    Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox13, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox12
    '
    Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox12.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox12.Location = New System.Drawing.Point(195, 22)
    Me.TextBox12.Name = "TextBox12"
    Me.TextBox12.Size = New System.Drawing.Size(37, 21)
    Me.TextBox12.TabIndex = 11
    Me.TextBox12.Text = "0"
    Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox12, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox11
    '
    Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox11.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox11.Location = New System.Drawing.Point(6, 238)
    Me.TextBox11.Name = "TextBox11"
    Me.TextBox11.Size = New System.Drawing.Size(37, 21)
    Me.TextBox11.TabIndex = 10
    Me.TextBox11.Text = "0"
    Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox11, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox10
    '
    Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox10.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox10.Location = New System.Drawing.Point(6, 214)
    Me.TextBox10.Name = "TextBox10"
    Me.TextBox10.Size = New System.Drawing.Size(37, 21)
    Me.TextBox10.TabIndex = 9
    Me.TextBox10.Text = "0"
    Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox10, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox9
    '
    Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox9.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox9.Location = New System.Drawing.Point(6, 190)
    Me.TextBox9.Name = "TextBox9"
    Me.TextBox9.Size = New System.Drawing.Size(37, 21)
    Me.TextBox9.TabIndex = 8
    Me.TextBox9.Text = "0"
    Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox9, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox8
    '
    Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox8.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox8.Location = New System.Drawing.Point(6, 166)
    Me.TextBox8.Name = "TextBox8"
    Me.TextBox8.Size = New System.Drawing.Size(37, 21)
    Me.TextBox8.TabIndex = 7
    Me.TextBox8.Text = "0"
    Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox8, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox7
    '
    Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox7.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox7.Location = New System.Drawing.Point(6, 142)
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.Size = New System.Drawing.Size(37, 21)
    Me.TextBox7.TabIndex = 6
    Me.TextBox7.Text = "0"
    Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox7, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox6
    '
    Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox6.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox6.Location = New System.Drawing.Point(6, 118)
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.Size = New System.Drawing.Size(37, 21)
    Me.TextBox6.TabIndex = 5
    Me.TextBox6.Text = "0"
    Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox6, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox5
    '
    Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox5.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox5.Location = New System.Drawing.Point(6, 94)
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Size = New System.Drawing.Size(37, 21)
    Me.TextBox5.TabIndex = 4
    Me.TextBox5.Text = "0"
    Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox5, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox4
    '
    Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox4.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox4.Location = New System.Drawing.Point(6, 70)
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Size = New System.Drawing.Size(37, 21)
    Me.TextBox4.TabIndex = 3
    Me.TextBox4.Text = "0"
    Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox4, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label6.Location = New System.Drawing.Point(51, 23)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(353, 228)
    Me.Label6.TabIndex = 2
    Me.Label6.Text = resources.GetString("Label6.Text")
    '
    'TextBox3
    '
    Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox3.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox3.Location = New System.Drawing.Point(6, 46)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New System.Drawing.Size(37, 21)
    Me.TextBox3.TabIndex = 1
    Me.TextBox3.Text = "0"
    Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox3, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TextBox2
    '
    Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TextBox2.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox2.Location = New System.Drawing.Point(6, 22)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(37, 21)
    Me.TextBox2.TabIndex = 0
    Me.TextBox2.Text = "0"
    Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.TextBox2, "半角の整数(ミリ単位)で記入してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体を上下左右に変化させる場合は全体マージを調整してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　全体位置を調整後に個別の調整を行ってください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　個別の項目を左右に移動させるにはそれぞれの項目にデータを入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※　「-」は記入可ですが、「.」小数点は記入不可")
    '
    'TabPage4
    '
    Me.TabPage4.BackColor = System.Drawing.Color.AntiqueWhite
    Me.TabPage4.Controls.Add(Me.Label45)
    Me.TabPage4.Controls.Add(Me.Label41)
    Me.TabPage4.Controls.Add(Me.But_Sample_Free)
    Me.TabPage4.Controls.Add(Me.GroupBox5)
    Me.TabPage4.Controls.Add(Me.Label34)
    Me.TabPage4.Controls.Add(Me.Text_DataEnd)
    Me.TabPage4.Controls.Add(Me.Label32)
    Me.TabPage4.Controls.Add(Me.Label33)
    Me.TabPage4.Controls.Add(Me.Text_MergeY)
    Me.TabPage4.Controls.Add(Me.Text_MergeX)
    Me.TabPage4.Controls.Add(Me.Label22)
    Me.TabPage4.Controls.Add(Me.Label21)
    Me.TabPage4.Controls.Add(Me.Text_K143)
    Me.TabPage4.Controls.Add(Me.Text_K133)
    Me.TabPage4.Controls.Add(Me.Text_K123)
    Me.TabPage4.Controls.Add(Me.Text_K113)
    Me.TabPage4.Controls.Add(Me.Text_K142)
    Me.TabPage4.Controls.Add(Me.Text_K132)
    Me.TabPage4.Controls.Add(Me.Text_K122)
    Me.TabPage4.Controls.Add(Me.Text_K112)
    Me.TabPage4.Controls.Add(Me.Text_K141)
    Me.TabPage4.Controls.Add(Me.Text_K131)
    Me.TabPage4.Controls.Add(Me.Text_K121)
    Me.TabPage4.Controls.Add(Me.Text_K111)
    Me.TabPage4.Controls.Add(Me.Text_Maisuu)
    Me.TabPage4.Controls.Add(Me.Label15)
    Me.TabPage4.Controls.Add(Me.ComboBox1)
    Me.TabPage4.Controls.Add(Me.Text_JARLprint)
    Me.TabPage4.Controls.Add(Me.But_Read)
    Me.TabPage4.Controls.Add(Me.But_Right)
    Me.TabPage4.Controls.Add(Me.TextBox180)
    Me.TabPage4.Controls.Add(Me.GroupBox4)
    Me.TabPage4.Controls.Add(Me.GroupBox3)
    Me.TabPage4.Controls.Add(Me.GroupBox1)
    Me.TabPage4.Controls.Add(Me.Label35)
    Me.TabPage4.Controls.Add(Me.Label20)
    Me.TabPage4.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TabPage4.Location = New System.Drawing.Point(4, 22)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Size = New System.Drawing.Size(1261, 645)
    Me.TabPage4.TabIndex = 3
    Me.TabPage4.Text = "フリースタイル"
    Me.ToolTip1.SetToolTip(Me.TabPage4, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れておいてくだ" &
        "さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
    '
    'Label41
    '
    Me.Label41.AutoSize = True
    Me.Label41.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label41.Location = New System.Drawing.Point(632, 325)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(203, 56)
    Me.Label41.TabIndex = 75
    Me.Label41.Text = "⇐　注意：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データ内に「:①～:⑥」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　コロンと丸数字の組み" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　合わせは使用不可"
    '
    'But_Sample_Free
    '
    Me.But_Sample_Free.BackColor = System.Drawing.Color.LavenderBlush
    Me.But_Sample_Free.Location = New System.Drawing.Point(1035, 153)
    Me.But_Sample_Free.Name = "But_Sample_Free"
    Me.But_Sample_Free.Size = New System.Drawing.Size(190, 23)
    Me.But_Sample_Free.TabIndex = 74
    Me.But_Sample_Free.Text = "フリー印刷サンプル表示"
    Me.ToolTip1.SetToolTip(Me.But_Sample_Free, "サンプルカードを表示します。")
    Me.But_Sample_Free.UseVisualStyleBackColor = False
    '
    'GroupBox5
    '
    Me.GroupBox5.Controls.Add(Me.Label39)
    Me.GroupBox5.Controls.Add(Me.Text_Pname)
    Me.GroupBox5.Controls.Add(Me.Label38)
    Me.GroupBox5.Controls.Add(Me.Label37)
    Me.GroupBox5.Controls.Add(Me.Text_G4)
    Me.GroupBox5.Controls.Add(Me.Text_G3)
    Me.GroupBox5.Controls.Add(Me.Text_G2)
    Me.GroupBox5.Controls.Add(Me.Text_G1)
    Me.GroupBox5.Location = New System.Drawing.Point(13, 416)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(826, 80)
    Me.GroupBox5.TabIndex = 73
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "画像印刷"
    '
    'Label39
    '
    Me.Label39.AutoSize = True
    Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label39.Location = New System.Drawing.Point(411, 15)
    Me.Label39.Name = "Label39"
    Me.Label39.Size = New System.Drawing.Size(389, 65)
    Me.Label39.TabIndex = 86
    Me.Label39.Text = "左のボタンで指定範囲内に画像を印刷します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は設定範囲内に自動的にズームされます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取込ファイルの書類は、「.BMP」「.GI" &
        "F」「.JPG」「.PNG」「.ICO」等です。　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★：整数以外は使用不可" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "黄色（左位置）の部分が1以上で印刷します。"
    '
    'Text_Pname
    '
    Me.Text_Pname.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_Pname.Location = New System.Drawing.Point(186, 34)
    Me.Text_Pname.Name = "Text_Pname"
    Me.Text_Pname.Size = New System.Drawing.Size(217, 22)
    Me.Text_Pname.TabIndex = 85
    Me.Text_Pname.Text = "\Picture.jpg"
    Me.ToolTip1.SetToolTip(Me.Text_Pname, "ここに入力したファイル名の画像が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" &
        "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れておいてください。")
    '
    'Label38
    '
    Me.Label38.AutoSize = True
    Me.Label38.Location = New System.Drawing.Point(8, 63)
    Me.Label38.Name = "Label38"
    Me.Label38.Size = New System.Drawing.Size(357, 14)
    Me.Label38.TabIndex = 84
    Me.Label38.Text = "画像の左上位置（黄色、水色）、右下の位置設定（緑）"
    '
    'Label37
    '
    Me.Label37.AutoSize = True
    Me.Label37.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label37.Location = New System.Drawing.Point(11, 19)
    Me.Label37.Name = "Label37"
    Me.Label37.Size = New System.Drawing.Size(271, 13)
    Me.Label37.TabIndex = 83
    Me.Label37.Text = "左位置 上位置　横幅　 縦幅　　　　印刷画像名"
    '
    'Text_G4
    '
    Me.Text_G4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_G4.Location = New System.Drawing.Point(141, 34)
    Me.Text_G4.Name = "Text_G4"
    Me.Text_G4.Size = New System.Drawing.Size(34, 21)
    Me.Text_G4.TabIndex = 76
    Me.Text_G4.Text = "20"
    Me.Text_G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_G4, "画像の「縦」幅を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像が自動でこの幅に調整されます" &
        "。")
    '
    'Text_G3
    '
    Me.Text_G3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_G3.Location = New System.Drawing.Point(99, 34)
    Me.Text_G3.Name = "Text_G3"
    Me.Text_G3.Size = New System.Drawing.Size(34, 21)
    Me.Text_G3.TabIndex = 75
    Me.Text_G3.Text = "20"
    Me.Text_G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_G3, "画像の「横」幅を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像が自動でこの幅に調" &
        "整されます。")
    '
    'Text_G2
    '
    Me.Text_G2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_G2.Location = New System.Drawing.Point(57, 34)
    Me.Text_G2.Name = "Text_G2"
    Me.Text_G2.Size = New System.Drawing.Size(34, 21)
    Me.Text_G2.TabIndex = 74
    Me.Text_G2.Text = "1"
    Me.Text_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_G2, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_G1
    '
    Me.Text_G1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_G1.Location = New System.Drawing.Point(15, 34)
    Me.Text_G1.Name = "Text_G1"
    Me.Text_G1.Size = New System.Drawing.Size(34, 21)
    Me.Text_G1.TabIndex = 73
    Me.Text_G1.Text = "0"
    Me.Text_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_G1, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますのですべての項目で小数点以下は記入しないでください。")
    '
    'Label34
    '
    Me.Label34.AutoSize = True
    Me.Label34.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label34.Location = New System.Drawing.Point(738, 147)
    Me.Label34.Name = "Label34"
    Me.Label34.Size = New System.Drawing.Size(140, 14)
    Me.Label34.TabIndex = 71
    Me.Label34.Text = "DataEnd印刷時に設定"
    '
    'Text_DataEnd
    '
    Me.Text_DataEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_DataEnd.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_DataEnd.Location = New System.Drawing.Point(694, 143)
    Me.Text_DataEnd.Name = "Text_DataEnd"
    Me.Text_DataEnd.Size = New System.Drawing.Size(34, 21)
    Me.Text_DataEnd.TabIndex = 70
    Me.Text_DataEnd.Text = "11"
    Me.Text_DataEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_DataEnd, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここが「0」以外の場合はこの数値が優先されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Label32
    '
    Me.Label32.AutoSize = True
    Me.Label32.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label32.Location = New System.Drawing.Point(721, 167)
    Me.Label32.Name = "Label32"
    Me.Label32.Size = New System.Drawing.Size(287, 36)
    Me.Label32.TabIndex = 69
    Me.Label32.Text = "↑　この変換印刷を行う場合は左位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　の値を設定し、データベース連動部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　の「日付・時間」を「0」に設定してください。"
    '
    'Label33
    '
    Me.Label33.AutoSize = True
    Me.Label33.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label33.Location = New System.Drawing.Point(781, 229)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(197, 24)
    Me.Label33.TabIndex = 68
    Me.Label33.Text = "マージ（JARL枠、Call、位置調整）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-左+右　上+下"
    Me.ToolTip1.SetToolTip(Me.Label33, "ＪＡＲＬ枠やその文字の位置を調整します。")
    '
    'Text_MergeY
    '
    Me.Text_MergeY.Location = New System.Drawing.Point(827, 257)
    Me.Text_MergeY.Name = "Text_MergeY"
    Me.Text_MergeY.Size = New System.Drawing.Size(34, 21)
    Me.Text_MergeY.TabIndex = 67
    Me.Text_MergeY.Text = "0"
    Me.Text_MergeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_MergeY, "上下の位置調整値を記入します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　０より上へ移動させ" &
        "る場合は半角の「－」マイナス記号を付けます。")
    '
    'Text_MergeX
    '
    Me.Text_MergeX.Location = New System.Drawing.Point(787, 257)
    Me.Text_MergeX.Name = "Text_MergeX"
    Me.Text_MergeX.Size = New System.Drawing.Size(34, 21)
    Me.Text_MergeX.TabIndex = 65
    Me.Text_MergeX.Text = "0"
    Me.Text_MergeX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_MergeX, "左右の位置調整値を記入します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　０より左へ移動さ" &
        "せる場合は半角の「－」マイナス記号を付けます。")
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label22.Location = New System.Drawing.Point(645, 11)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(83, 12)
    Me.Label22.TabIndex = 64
    Me.Label22.Text = "日付分割印刷"
    '
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label21.Location = New System.Drawing.Point(690, 29)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(149, 12)
    Me.Label21.TabIndex = 63
    Me.Label21.Text = "左位置　上位置　フォント"
    Me.ToolTip1.SetToolTip(Me.Label21, "分割日付の設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　こちらを使用する場合は「日付・時間」欄" &
        "を使用しない（左位置を0）に設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　")
    '
    'Text_K143
    '
    Me.Text_K143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K143.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K143.Location = New System.Drawing.Point(774, 119)
    Me.Text_K143.Name = "Text_K143"
    Me.Text_K143.Size = New System.Drawing.Size(34, 21)
    Me.Text_K143.TabIndex = 61
    Me.Text_K143.Text = "10"
    Me.Text_K143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K143, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
    '
    'Text_K133
    '
    Me.Text_K133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K133.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K133.Location = New System.Drawing.Point(774, 96)
    Me.Text_K133.Name = "Text_K133"
    Me.Text_K133.Size = New System.Drawing.Size(34, 21)
    Me.Text_K133.TabIndex = 60
    Me.Text_K133.Text = "10"
    Me.Text_K133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K133, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
    '
    'Text_K123
    '
    Me.Text_K123.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K123.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K123.Location = New System.Drawing.Point(774, 73)
    Me.Text_K123.Name = "Text_K123"
    Me.Text_K123.Size = New System.Drawing.Size(34, 21)
    Me.Text_K123.TabIndex = 59
    Me.Text_K123.Text = "10"
    Me.Text_K123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K123, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
    '
    'Text_K113
    '
    Me.Text_K113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K113.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K113.Location = New System.Drawing.Point(774, 50)
    Me.Text_K113.Name = "Text_K113"
    Me.Text_K113.Size = New System.Drawing.Size(34, 21)
    Me.Text_K113.TabIndex = 58
    Me.Text_K113.Text = "10"
    Me.Text_K113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K113, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
    '
    'Text_K142
    '
    Me.Text_K142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K142.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K142.Location = New System.Drawing.Point(734, 119)
    Me.Text_K142.Name = "Text_K142"
    Me.Text_K142.Size = New System.Drawing.Size(34, 21)
    Me.Text_K142.TabIndex = 57
    Me.Text_K142.Text = "70"
    Me.Text_K142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K142, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K132
    '
    Me.Text_K132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K132.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K132.Location = New System.Drawing.Point(734, 96)
    Me.Text_K132.Name = "Text_K132"
    Me.Text_K132.Size = New System.Drawing.Size(34, 21)
    Me.Text_K132.TabIndex = 56
    Me.Text_K132.Text = "70"
    Me.Text_K132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K132, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K122
    '
    Me.Text_K122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K122.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K122.Location = New System.Drawing.Point(734, 73)
    Me.Text_K122.Name = "Text_K122"
    Me.Text_K122.Size = New System.Drawing.Size(34, 21)
    Me.Text_K122.TabIndex = 55
    Me.Text_K122.Text = "70"
    Me.Text_K122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K122, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K112
    '
    Me.Text_K112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Text_K112.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K112.Location = New System.Drawing.Point(734, 50)
    Me.Text_K112.Name = "Text_K112"
    Me.Text_K112.Size = New System.Drawing.Size(34, 21)
    Me.Text_K112.TabIndex = 54
    Me.Text_K112.Text = "70"
    Me.Text_K112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K112, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K141
    '
    Me.Text_K141.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_K141.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K141.Location = New System.Drawing.Point(694, 119)
    Me.Text_K141.Name = "Text_K141"
    Me.Text_K141.Size = New System.Drawing.Size(34, 21)
    Me.Text_K141.TabIndex = 53
    Me.Text_K141.Text = "0"
    Me.Text_K141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K141, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K131
    '
    Me.Text_K131.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_K131.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K131.Location = New System.Drawing.Point(694, 96)
    Me.Text_K131.Name = "Text_K131"
    Me.Text_K131.Size = New System.Drawing.Size(34, 21)
    Me.Text_K131.TabIndex = 52
    Me.Text_K131.Text = "0"
    Me.Text_K131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K131, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K121
    '
    Me.Text_K121.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_K121.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K121.Location = New System.Drawing.Point(694, 73)
    Me.Text_K121.Name = "Text_K121"
    Me.Text_K121.Size = New System.Drawing.Size(34, 21)
    Me.Text_K121.TabIndex = 51
    Me.Text_K121.Text = "0"
    Me.Text_K121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K121, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_K111
    '
    Me.Text_K111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_K111.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Text_K111.Location = New System.Drawing.Point(694, 50)
    Me.Text_K111.Name = "Text_K111"
    Me.Text_K111.Size = New System.Drawing.Size(34, 21)
    Me.Text_K111.TabIndex = 50
    Me.Text_K111.Text = "0"
    Me.Text_K111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_K111, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
    '
    'Text_Maisuu
    '
    Me.Text_Maisuu.Location = New System.Drawing.Point(745, 282)
    Me.Text_Maisuu.Name = "Text_Maisuu"
    Me.Text_Maisuu.Size = New System.Drawing.Size(34, 21)
    Me.Text_Maisuu.TabIndex = 46
    Me.Text_Maisuu.Text = "4"
    Me.Text_Maisuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_Maisuu, "複数行設定を行う場合はその下の位置にデータ領域を確保してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最大１６行まで設定できます。")
    Me.Text_Maisuu.WordWrap = False
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label15.Location = New System.Drawing.Point(645, 260)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(91, 39)
    Me.Label15.TabIndex = 48
    Me.Label15.Text = "JARL宛枠等印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数行印刷"
    Me.ToolTip1.SetToolTip(Me.Label15, "ＪＡＲＬ枠に入らない場合はマージを調整してください。")
    '
    'ComboBox1
    '
    Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.Items.AddRange(New Object() {"QSLFORM1.TXT", "QSLFORM2.TXT", "QSLFORM3.TXT", "QSLFORM4.TXT", "QSLFORM5.TXT", "QSLFORM6.TXT", "QSLFORM7.TXT", "QSLFORM8.TXT", "QSLFORM9.TXT", "QSLFORM10.TXT", "QSLFORM11.TXT", "QSLFORM12.TXT", "QSLFORM13.TXT", "QSLFORM14.TXT", "QSLFORM15.TXT", "QSLFORM16.TXT", "QSL_SANPLE.TXT", "QSLFORM_VALMELOR_5.TXT"})
    Me.ComboBox1.Location = New System.Drawing.Point(1002, 8)
    Me.ComboBox1.MaxDropDownItems = 25
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(223, 24)
    Me.ComboBox1.TabIndex = 6
    Me.ComboBox1.Text = "保存ファイル名選択"
    Me.ToolTip1.SetToolTip(Me.ComboBox1, "使用するファイル名を選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "未選択の場合は、パターン１（QSLFORM1）" &
        "が選択されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★　作成データを基に変更して別ネームと" &
        "して保存する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルや他の型のデータを「登録内容読込」で取込み修正したものを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　別の「QSLFORM#」として保存すると" &
        "内容を拡張することができます。")
    '
    'Text_JARLprint
    '
    Me.Text_JARLprint.Location = New System.Drawing.Point(745, 257)
    Me.Text_JARLprint.MaxLength = 1
    Me.Text_JARLprint.Name = "Text_JARLprint"
    Me.Text_JARLprint.Size = New System.Drawing.Size(34, 21)
    Me.Text_JARLprint.TabIndex = 47
    Me.Text_JARLprint.Text = "1"
    Me.Text_JARLprint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_JARLprint, resources.GetString("Text_JARLprint.ToolTip"))
    '
    'But_Read
    '
    Me.But_Read.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.But_Read.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.But_Read.Location = New System.Drawing.Point(1064, 73)
    Me.But_Read.Name = "But_Read"
    Me.But_Read.Size = New System.Drawing.Size(161, 28)
    Me.But_Read.TabIndex = 5
    Me.But_Read.Text = "登録内容　  　読込"
    Me.ToolTip1.SetToolTip(Me.But_Read, "コンボボックスの名前のファイルを読み込みます。")
    Me.But_Read.UseVisualStyleBackColor = False
    '
    'But_Right
    '
    Me.But_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.But_Right.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.But_Right.Location = New System.Drawing.Point(1064, 38)
    Me.But_Right.Name = "But_Right"
    Me.But_Right.Size = New System.Drawing.Size(161, 29)
    Me.But_Right.TabIndex = 4
    Me.But_Right.Text = "設定内容　　　登録"
    Me.ToolTip1.SetToolTip(Me.But_Right, "コンボボックスの名前で保存します。")
    Me.But_Right.UseVisualStyleBackColor = False
    '
    'TextBox180
    '
    Me.TextBox180.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.TextBox180.BackColor = System.Drawing.Color.SeaShell
    Me.TextBox180.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.TextBox180.Location = New System.Drawing.Point(-4, 502)
    Me.TextBox180.Multiline = True
    Me.TextBox180.Name = "TextBox180"
    Me.TextBox180.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.TextBox180.Size = New System.Drawing.Size(843, 140)
    Me.TextBox180.TabIndex = 3
    Me.TextBox180.Text = resources.GetString("TextBox180.Text")
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.Label11)
    Me.GroupBox4.Controls.Add(Me.Text_L96)
    Me.GroupBox4.Controls.Add(Me.Text_L86)
    Me.GroupBox4.Controls.Add(Me.Text_L76)
    Me.GroupBox4.Controls.Add(Me.Text_L66)
    Me.GroupBox4.Controls.Add(Me.Text_L56)
    Me.GroupBox4.Controls.Add(Me.Text_L46)
    Me.GroupBox4.Controls.Add(Me.Text_L36)
    Me.GroupBox4.Controls.Add(Me.Text_L26)
    Me.GroupBox4.Controls.Add(Me.Text_L16)
    Me.GroupBox4.Controls.Add(Me.Text_L6)
    Me.GroupBox4.Controls.Add(Me.Text_RE6)
    Me.GroupBox4.Controls.Add(Me.Text_L95)
    Me.GroupBox4.Controls.Add(Me.Text_L85)
    Me.GroupBox4.Controls.Add(Me.Text_L75)
    Me.GroupBox4.Controls.Add(Me.Text_L65)
    Me.GroupBox4.Controls.Add(Me.Text_L55)
    Me.GroupBox4.Controls.Add(Me.Text_L45)
    Me.GroupBox4.Controls.Add(Me.Text_L35)
    Me.GroupBox4.Controls.Add(Me.Text_L25)
    Me.GroupBox4.Controls.Add(Me.Text_L15)
    Me.GroupBox4.Controls.Add(Me.Text_L5)
    Me.GroupBox4.Controls.Add(Me.Text_RE5)
    Me.GroupBox4.Controls.Add(Me.Label13)
    Me.GroupBox4.Controls.Add(Me.Text_L94)
    Me.GroupBox4.Controls.Add(Me.Text_L84)
    Me.GroupBox4.Controls.Add(Me.Text_L74)
    Me.GroupBox4.Controls.Add(Me.Text_L64)
    Me.GroupBox4.Controls.Add(Me.Text_L54)
    Me.GroupBox4.Controls.Add(Me.Text_L44)
    Me.GroupBox4.Controls.Add(Me.Text_L34)
    Me.GroupBox4.Controls.Add(Me.Text_L24)
    Me.GroupBox4.Controls.Add(Me.Text_L14)
    Me.GroupBox4.Controls.Add(Me.Text_L4)
    Me.GroupBox4.Controls.Add(Me.Text_RE4)
    Me.GroupBox4.Controls.Add(Me.Text_L93)
    Me.GroupBox4.Controls.Add(Me.Text_L83)
    Me.GroupBox4.Controls.Add(Me.Text_L73)
    Me.GroupBox4.Controls.Add(Me.Text_L63)
    Me.GroupBox4.Controls.Add(Me.Text_L53)
    Me.GroupBox4.Controls.Add(Me.Text_L43)
    Me.GroupBox4.Controls.Add(Me.Text_L33)
    Me.GroupBox4.Controls.Add(Me.Text_L23)
    Me.GroupBox4.Controls.Add(Me.Text_L13)
    Me.GroupBox4.Controls.Add(Me.Text_L3)
    Me.GroupBox4.Controls.Add(Me.Text_RE3)
    Me.GroupBox4.Controls.Add(Me.Text_L92)
    Me.GroupBox4.Controls.Add(Me.Text_L82)
    Me.GroupBox4.Controls.Add(Me.Text_L72)
    Me.GroupBox4.Controls.Add(Me.Text_L62)
    Me.GroupBox4.Controls.Add(Me.Text_L52)
    Me.GroupBox4.Controls.Add(Me.Text_L42)
    Me.GroupBox4.Controls.Add(Me.Text_L32)
    Me.GroupBox4.Controls.Add(Me.Text_L22)
    Me.GroupBox4.Controls.Add(Me.Text_L12)
    Me.GroupBox4.Controls.Add(Me.Text_L2)
    Me.GroupBox4.Controls.Add(Me.Text_RE2)
    Me.GroupBox4.Controls.Add(Me.Text_L91)
    Me.GroupBox4.Controls.Add(Me.Text_L81)
    Me.GroupBox4.Controls.Add(Me.Text_L71)
    Me.GroupBox4.Controls.Add(Me.Text_L61)
    Me.GroupBox4.Controls.Add(Me.Text_L51)
    Me.GroupBox4.Controls.Add(Me.Text_L41)
    Me.GroupBox4.Controls.Add(Me.Text_L31)
    Me.GroupBox4.Controls.Add(Me.Text_L21)
    Me.GroupBox4.Controls.Add(Me.Text_L11)
    Me.GroupBox4.Controls.Add(Me.Text_L1)
    Me.GroupBox4.Controls.Add(Me.Text_RE1)
    Me.GroupBox4.Controls.Add(Me.Label12)
    Me.GroupBox4.Location = New System.Drawing.Point(897, 280)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(308, 344)
    Me.GroupBox4.TabIndex = 2
    Me.GroupBox4.TabStop = False
    Me.GroupBox4.Text = "罫線部分"
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label11.Location = New System.Drawing.Point(67, 19)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(227, 12)
    Me.Label11.TabIndex = 83
    Me.Label11.Text = "色　　太さ　左位置 上位置　幅　  高さ"
    '
    'Text_L96
    '
    Me.Text_L96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_L96.Location = New System.Drawing.Point(263, 297)
    Me.Text_L96.Name = "Text_L96"
    Me.Text_L96.Size = New System.Drawing.Size(34, 21)
    Me.Text_L96.TabIndex = 81
    Me.Text_L96.Text = "0"
    Me.Text_L96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_L96, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる" &
        "数値とすると水平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
    '
    'Text_L86
    '
    Me.Text_L86.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_L86.Location = New System.Drawing.Point(263, 274)
    Me.Text_L86.Name = "Text_L86"
    Me.Text_L86.Size = New System.Drawing.Size(34, 21)
    Me.Text_L86.TabIndex = 80
    Me.Text_L86.Text = "0"
    Me.Text_L86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_L86, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる" &
        "数値とすると水平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
    '
    'Text_L76
    '
    Me.Text_L76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text_L76.Location = New System.Drawing.Point(263, 251)
    Me.Text_L76.Name = "Text_L76"
    Me.Text_L76.Size = New System.Drawing.Size(34, 21)
    Me.Text_L76.TabIndex = 79
    Me.Text_L76.Text = "0"
    Me.Text_L76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.Text_L76, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる" &
        "数値とすると水平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
    '
  End Sub

End Class
