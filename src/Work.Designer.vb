<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Work
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tab_Work = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.But_Dt_RIGHT = New System.Windows.Forms.Button()
        Me.Radio_FtInput = New System.Windows.Forms.RadioButton()
        Me.Radio_LOTW = New System.Windows.Forms.RadioButton()
        Me.Radio_WAS = New System.Windows.Forms.RadioButton()
        Me.Text_FtInput = New System.Windows.Forms.TextBox()
        Me.But_COUNT = New System.Windows.Forms.Button()
        Me.Text_LOTW = New System.Windows.Forms.TextBox()
        Me.Text_WAS_Label = New System.Windows.Forms.TextBox()
        Me.Check_FT_WAS = New System.Windows.Forms.CheckBox()
        Me.But_WAS_CLEAR = New System.Windows.Forms.Button()
        Me.Text_WAS = New System.Windows.Forms.TextBox()
        Me.But_WAS_USA = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label_WorkKensu = New System.Windows.Forms.Label()
        Me.Label_Gqsl = New System.Windows.Forms.Label()
        Me.Label_Eqsl = New System.Windows.Forms.Label()
        Me.Label_Lotw = New System.Windows.Forms.Label()
        Me.Labbel_Kankyou = New System.Windows.Forms.Label()
        Me.But_KanDateUP = New System.Windows.Forms.Button()
        Me.But_ClubTX = New System.Windows.Forms.Button()
        Me.But_Ken = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label_KENSU = New System.Windows.Forms.Label()
        Me.Check_OllList = New System.Windows.Forms.CheckBox()
        Me.Check_Del_Chk = New System.Windows.Forms.CheckBox()
        Me.But_Dupe_CHK = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Check_Toricomi = New System.Windows.Forms.CheckBox()
        Me.But_NewChk = New System.Windows.Forms.Button()
        Me.But_CSVtoTXT = New System.Windows.Forms.Button()
        Me.But_NewXLSX = New System.Windows.Forms.Button()
        Me.Date_End = New System.Windows.Forms.DateTimePicker()
        Me.Date_Start = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text_Stime = New System.Windows.Forms.TextBox()
        Me.Text_Etime = New System.Windows.Forms.TextBox()
        Me.But_Cls = New System.Windows.Forms.Button()
        Me.But_Sin = New System.Windows.Forms.Button()
        Me.But_Ein = New System.Windows.Forms.Button()
        Me.But_HELP = New System.Windows.Forms.Button()
        Me.Check_Top = New System.Windows.Forms.CheckBox()
        Me.Text_MSG = New System.Windows.Forms.TextBox()
        Me.Tab_Work.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_Work
        '
        Me.Tab_Work.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tab_Work.Controls.Add(Me.TabPage3)
        Me.Tab_Work.Controls.Add(Me.TabPage1)
        Me.Tab_Work.Controls.Add(Me.TabPage2)
        Me.Tab_Work.Controls.Add(Me.TabPage4)
        Me.Tab_Work.Location = New System.Drawing.Point(5, 69)
        Me.Tab_Work.Name = "Tab_Work"
        Me.Tab_Work.SelectedIndex = 0
        Me.Tab_Work.Size = New System.Drawing.Size(815, 265)
        Me.Tab_Work.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Tab_Work, "期間指定でデュープチェックを実施します。")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.But_Dt_RIGHT)
        Me.TabPage3.Controls.Add(Me.Radio_FtInput)
        Me.TabPage3.Controls.Add(Me.Radio_LOTW)
        Me.TabPage3.Controls.Add(Me.Radio_WAS)
        Me.TabPage3.Controls.Add(Me.Text_FtInput)
        Me.TabPage3.Controls.Add(Me.But_COUNT)
        Me.TabPage3.Controls.Add(Me.Text_LOTW)
        Me.TabPage3.Controls.Add(Me.Text_WAS_Label)
        Me.TabPage3.Controls.Add(Me.Check_FT_WAS)
        Me.TabPage3.Controls.Add(Me.But_WAS_CLEAR)
        Me.TabPage3.Controls.Add(Me.Text_WAS)
        Me.TabPage3.Controls.Add(Me.But_WAS_USA)
        Me.TabPage3.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(807, 238)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "　ＷＡＳ管理　"
        '
        'But_Dt_RIGHT
        '
        Me.But_Dt_RIGHT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Dt_RIGHT.Location = New System.Drawing.Point(3, 199)
        Me.But_Dt_RIGHT.Name = "But_Dt_RIGHT"
        Me.But_Dt_RIGHT.Size = New System.Drawing.Size(133, 27)
        Me.But_Dt_RIGHT.TabIndex = 265
        Me.But_Dt_RIGHT.Text = "［MSG.TXT］保存"
        Me.ToolTip1.SetToolTip(Me.But_Dt_RIGHT, "各検索済（ＷＡＳ、ＬＯＴＷ、ＦＴ画面取込）の内容を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［MSG.TXT］に書換保存します。")
        Me.But_Dt_RIGHT.UseVisualStyleBackColor = False
        '
        'Radio_FtInput
        '
        Me.Radio_FtInput.AutoSize = True
        Me.Radio_FtInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radio_FtInput.Location = New System.Drawing.Point(4, 82)
        Me.Radio_FtInput.Name = "Radio_FtInput"
        Me.Radio_FtInput.Size = New System.Drawing.Size(97, 17)
        Me.Radio_FtInput.TabIndex = 264
        Me.Radio_FtInput.Text = "ＦＴ画面取込"
        Me.ToolTip1.SetToolTip(Me.Radio_FtInput, "ＦＴ画面取込データの内ＵＳＡ分を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（下の「FT 取込」のチェックが必要）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＦＴ画面からの取り込みはＷＡＳ部分がありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　そのためコールサイン部分をクリックすることでＮＷ経由でＷＡＳ記号を取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その内容を検索してメイン画面、ＷＡＳ履歴へ表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Radio_FtInput.UseVisualStyleBackColor = False
        '
        'Radio_LOTW
        '
        Me.Radio_LOTW.AutoSize = True
        Me.Radio_LOTW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_LOTW.Location = New System.Drawing.Point(4, 59)
        Me.Radio_LOTW.Name = "Radio_LOTW"
        Me.Radio_LOTW.Size = New System.Drawing.Size(97, 17)
        Me.Radio_LOTW.TabIndex = 263
        Me.Radio_LOTW.Text = "ＬＯＴＷ取込"
        Me.ToolTip1.SetToolTip(Me.Radio_LOTW, "ＬＯＴＷ取込データの内ＵＳＡ分を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＬＯＴＷからの取り込みはＷＡＳ部分がありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　そのためコールサイン部分をクリックすることでＮＷ経由でＷＡＳ記号を取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その内容" &
        "を検索してメイン画面、ＷＡＳ履歴へ表示します。")
        Me.Radio_LOTW.UseVisualStyleBackColor = False
        '
        'Radio_WAS
        '
        Me.Radio_WAS.AutoSize = True
        Me.Radio_WAS.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Radio_WAS.Checked = True
        Me.Radio_WAS.Location = New System.Drawing.Point(4, 36)
        Me.Radio_WAS.Name = "Radio_WAS"
        Me.Radio_WAS.Size = New System.Drawing.Size(97, 17)
        Me.Radio_WAS.TabIndex = 262
        Me.Radio_WAS.TabStop = True
        Me.Radio_WAS.Text = "ＷＡＳ 履歴 "
        Me.ToolTip1.SetToolTip(Me.Radio_WAS, "検索を行った都度ここに履歴を表示します。")
        Me.Radio_WAS.UseVisualStyleBackColor = False
        '
        'Text_FtInput
        '
        Me.Text_FtInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_FtInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_FtInput.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_FtInput.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FtInput.Location = New System.Drawing.Point(214, 28)
        Me.Text_FtInput.Multiline = True
        Me.Text_FtInput.Name = "Text_FtInput"
        Me.Text_FtInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_FtInput.Size = New System.Drawing.Size(587, 204)
        Me.Text_FtInput.TabIndex = 261
        '
        'But_COUNT
        '
        Me.But_COUNT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_COUNT.Location = New System.Drawing.Point(4, 166)
        Me.But_COUNT.Name = "But_COUNT"
        Me.But_COUNT.Size = New System.Drawing.Size(132, 27)
        Me.But_COUNT.TabIndex = 260
        Me.But_COUNT.Text = "バンド別カウント"
        Me.ToolTip1.SetToolTip(Me.But_COUNT, "バンド・モード・周波数別カウントを「ＦＴ画面取込」に表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＬＯＴＷの総数と比較して数値が異なる場合はその内容をチェックして" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "正し" &
        "く［was.xlsx］を修正後、［was.csv］を出力してください。")
        Me.But_COUNT.UseVisualStyleBackColor = False
        '
        'Text_LOTW
        '
        Me.Text_LOTW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_LOTW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Text_LOTW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_LOTW.Font = New System.Drawing.Font("Takaoゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_LOTW.Location = New System.Drawing.Point(179, 28)
        Me.Text_LOTW.Multiline = True
        Me.Text_LOTW.Name = "Text_LOTW"
        Me.Text_LOTW.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_LOTW.Size = New System.Drawing.Size(625, 204)
        Me.Text_LOTW.TabIndex = 259
        '
        'Text_WAS_Label
        '
        Me.Text_WAS_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_WAS_Label.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_WAS_Label.Location = New System.Drawing.Point(143, 5)
        Me.Text_WAS_Label.Name = "Text_WAS_Label"
        Me.Text_WAS_Label.Size = New System.Drawing.Size(660, 21)
        Me.Text_WAS_Label.TabIndex = 257
        Me.Text_WAS_Label.Text = "WAS  ｺｰﾙｻｲﾝ    周波数 ﾓｰﾄﾞ M S C D     19  35   7  10  14  18  21  24  28  50   "
        '
        'Check_FT_WAS
        '
        Me.Check_FT_WAS.AutoSize = True
        Me.Check_FT_WAS.BackColor = System.Drawing.Color.Aqua
        Me.Check_FT_WAS.Location = New System.Drawing.Point(27, 105)
        Me.Check_FT_WAS.Name = "Check_FT_WAS"
        Me.Check_FT_WAS.Size = New System.Drawing.Size(68, 17)
        Me.Check_FT_WAS.TabIndex = 255
        Me.Check_FT_WAS.Text = "FT 取込"
        Me.ToolTip1.SetToolTip(Me.Check_FT_WAS, "・　ＦＴ８画面から［ＵＳＡ］カントリーのコールサインのみ取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　取り込んだコールサイン部分をクリックでメイン画面にＷＡＳの交信状況を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　" &
        "［メインＷＡＳ］［ＷＡＳ履歴］で確認できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　ＦＴ画面が未起動の場合は自動起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この欄にはコール周波数のみ表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ゾーン番号をＮＷから取込み［メインＷＡＳ］［ＷＡＳ履歴］で確認")
        Me.Check_FT_WAS.UseVisualStyleBackColor = False
        '
        'But_WAS_CLEAR
        '
        Me.But_WAS_CLEAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_WAS_CLEAR.Location = New System.Drawing.Point(4, 3)
        Me.But_WAS_CLEAR.Name = "But_WAS_CLEAR"
        Me.But_WAS_CLEAR.Size = New System.Drawing.Size(132, 27)
        Me.But_WAS_CLEAR.TabIndex = 253
        Me.But_WAS_CLEAR.Text = "表示画面クリア"
        Me.ToolTip1.SetToolTip(Me.But_WAS_CLEAR, "テキスト画面をクリアー")
        Me.But_WAS_CLEAR.UseVisualStyleBackColor = False
        '
        'Text_WAS
        '
        Me.Text_WAS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_WAS.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Text_WAS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_WAS.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_WAS.Location = New System.Drawing.Point(142, 28)
        Me.Text_WAS.Multiline = True
        Me.Text_WAS.Name = "Text_WAS"
        Me.Text_WAS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_WAS.Size = New System.Drawing.Size(662, 204)
        Me.Text_WAS.TabIndex = 250
        '
        'But_WAS_USA
        '
        Me.But_WAS_USA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_WAS_USA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_WAS_USA.Location = New System.Drawing.Point(4, 136)
        Me.But_WAS_USA.Name = "But_WAS_USA"
        Me.But_WAS_USA.Size = New System.Drawing.Size(132, 27)
        Me.But_WAS_USA.TabIndex = 249
        Me.But_WAS_USA.Text = "設定期間抽出"
        Me.ToolTip1.SetToolTip(Me.But_WAS_USA, "次の条件に合うデータをメイン画面に抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　上の日付指定範囲のＵＳＡ局との交信データ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "・　備考２に  ［STATE=］の文字があるもの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　（ＷＡＳ対象の局）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・　ＵＳＡでＬＯＴＷ受領済の局" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以上の局をチェックした場合ニューがあれば［was.xlsx］を交信済に修正して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "［was.csv］を出力するとＷＡＳ関連ファイルが現行化されます。")
        Me.But_WAS_USA.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label_WorkKensu)
        Me.TabPage1.Controls.Add(Me.Label_Gqsl)
        Me.TabPage1.Controls.Add(Me.Label_Eqsl)
        Me.TabPage1.Controls.Add(Me.Label_Lotw)
        Me.TabPage1.Controls.Add(Me.Labbel_Kankyou)
        Me.TabPage1.Controls.Add(Me.But_KanDateUP)
        Me.TabPage1.Controls.Add(Me.But_ClubTX)
        Me.TabPage1.Controls.Add(Me.But_Ken)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(807, 238)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　期間指定検索　"
        '
        'Label_WorkKensu
        '
        Me.Label_WorkKensu.AutoSize = True
        Me.Label_WorkKensu.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_WorkKensu.ForeColor = System.Drawing.Color.Blue
        Me.Label_WorkKensu.Location = New System.Drawing.Point(121, 24)
        Me.Label_WorkKensu.Name = "Label_WorkKensu"
        Me.Label_WorkKensu.Size = New System.Drawing.Size(21, 21)
        Me.Label_WorkKensu.TabIndex = 15
        Me.Label_WorkKensu.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Label_WorkKensu, "対象期間内の抽出件数")
        '
        'Label_Gqsl
        '
        Me.Label_Gqsl.AutoSize = True
        Me.Label_Gqsl.ForeColor = System.Drawing.Color.Blue
        Me.Label_Gqsl.Location = New System.Drawing.Point(162, 104)
        Me.Label_Gqsl.Name = "Label_Gqsl"
        Me.Label_Gqsl.Size = New System.Drawing.Size(77, 14)
        Me.Label_Gqsl.TabIndex = 14
        Me.Label_Gqsl.Text = "Label_Gqsl"
        Me.ToolTip1.SetToolTip(Me.Label_Gqsl, "グローバルＱＳＯへの最終登録時間です。")
        '
        'Label_Eqsl
        '
        Me.Label_Eqsl.AutoSize = True
        Me.Label_Eqsl.ForeColor = System.Drawing.Color.Blue
        Me.Label_Eqsl.Location = New System.Drawing.Point(162, 90)
        Me.Label_Eqsl.Name = "Label_Eqsl"
        Me.Label_Eqsl.Size = New System.Drawing.Size(77, 14)
        Me.Label_Eqsl.TabIndex = 13
        Me.Label_Eqsl.Text = "Label_Eqsl"
        Me.ToolTip1.SetToolTip(Me.Label_Eqsl, "ＥＱＳＬへの最終登録時間です。")
        '
        'Label_Lotw
        '
        Me.Label_Lotw.AutoSize = True
        Me.Label_Lotw.ForeColor = System.Drawing.Color.Blue
        Me.Label_Lotw.Location = New System.Drawing.Point(162, 76)
        Me.Label_Lotw.Name = "Label_Lotw"
        Me.Label_Lotw.Size = New System.Drawing.Size(77, 14)
        Me.Label_Lotw.TabIndex = 12
        Me.Label_Lotw.Text = "Label_Lotw"
        Me.ToolTip1.SetToolTip(Me.Label_Lotw, "ＬＯＴＷへの最終登録時間です。")
        '
        'Labbel_Kankyou
        '
        Me.Labbel_Kankyou.AutoSize = True
        Me.Labbel_Kankyou.ForeColor = System.Drawing.Color.Blue
        Me.Labbel_Kankyou.Location = New System.Drawing.Point(162, 55)
        Me.Labbel_Kankyou.Name = "Labbel_Kankyou"
        Me.Labbel_Kankyou.Size = New System.Drawing.Size(105, 14)
        Me.Labbel_Kankyou.TabIndex = 10
        Me.Labbel_Kankyou.Text = "Labbel_Kankyou"
        Me.ToolTip1.SetToolTip(Me.Labbel_Kankyou, "クラブログへの最終登録時間です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右のボタンで再登録時の時間を表示します。")
        '
        'But_KanDateUP
        '
        Me.But_KanDateUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_KanDateUP.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_KanDateUP.Location = New System.Drawing.Point(292, 90)
        Me.But_KanDateUP.Name = "But_KanDateUP"
        Me.But_KanDateUP.Size = New System.Drawing.Size(143, 25)
        Me.But_KanDateUP.TabIndex = 9
        Me.But_KanDateUP.Text = "環境ｸﾗﾌﾞﾛｸﾞへ日付登録"
        Me.ToolTip1.SetToolTip(Me.But_KanDateUP, "環境へ日付登録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「いつまで」の日付を環境へ登録します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この" &
        "日付は次回のクラブログへのいつからの日付として利用されます。")
        Me.But_KanDateUP.UseVisualStyleBackColor = False
        '
        'But_ClubTX
        '
        Me.But_ClubTX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_ClubTX.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_ClubTX.Location = New System.Drawing.Point(241, 14)
        Me.But_ClubTX.Name = "But_ClubTX"
        Me.But_ClubTX.Size = New System.Drawing.Size(194, 29)
        Me.But_ClubTX.TabIndex = 8
        Me.But_ClubTX.Text = "ｸﾗﾌﾞﾛｸﾞADI作成＆送信"
        Me.ToolTip1.SetToolTip(Me.But_ClubTX, "クラブログへの提出用のＡＤＩＦファイルを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既に前回登録の日付で抽出されていますが、期間を修正して再作成を行います。")
        Me.But_ClubTX.UseVisualStyleBackColor = False
        '
        'But_Ken
        '
        Me.But_Ken.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Ken.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Ken.Location = New System.Drawing.Point(8, 11)
        Me.But_Ken.Name = "But_Ken"
        Me.But_Ken.Size = New System.Drawing.Size(107, 35)
        Me.But_Ken.TabIndex = 4
        Me.But_Ken.Text = "検索開始"
        Me.ToolTip1.SetToolTip(Me.But_Ken, "上の「いつから」～「いつまで」によりメイン画面に抽出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
         "★　数値の修正方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　修正場所クリック後、次のいずれかの方法で変更可" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　例：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                  "　　・　修正項目をクリック選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　上下カーソル「↑↓」　＝　数値をアップダウン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　「←→」　＝　項目間移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　・　マウスのスクロールボタン（年月日）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　・　直接書込（時間）")
        Me.But_Ken.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 60)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "クラブログ環境登録日＝" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その他のアップ日（参考）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＬＯＴＷ　" &
    "＝" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ｅＱＳＬ　" & "＝" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＧＱＳＬ　" & "＝" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(126, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "抽出件数"
        Me.ToolTip1.SetToolTip(Me.Label3, "対象期間内の抽出件数")
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label_KENSU)
        Me.TabPage2.Controls.Add(Me.Check_OllList)
        Me.TabPage2.Controls.Add(Me.Check_Del_Chk)
        Me.TabPage2.Controls.Add(Me.But_Dupe_CHK)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(807, 238)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "　期間指定デュープ処理　"
        '
        'Label_KENSU
        '
        Me.Label_KENSU.AutoSize = True
        Me.Label_KENSU.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_KENSU.ForeColor = System.Drawing.Color.Red
        Me.Label_KENSU.Location = New System.Drawing.Point(8, 79)
        Me.Label_KENSU.Name = "Label_KENSU"
        Me.Label_KENSU.Size = New System.Drawing.Size(168, 34)
        Me.Label_KENSU.TabIndex = 15
        Me.Label_KENSU.Text = "事前にバックアップを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実施してください。"
        Me.ToolTip1.SetToolTip(Me.Label_KENSU, "対象データがあるとここにその件数が表示されます。")
        '
        'Check_OllList
        '
        Me.Check_OllList.AutoSize = True
        Me.Check_OllList.Location = New System.Drawing.Point(220, 58)
        Me.Check_OllList.Name = "Check_OllList"
        Me.Check_OllList.Size = New System.Drawing.Size(187, 46)
        Me.Check_OllList.TabIndex = 14
        Me.Check_OllList.Text = "「MSG.TXT」への結果登録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□ ＝ デュープのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ ＝ 全て表示"
        Me.ToolTip1.SetToolTip(Me.Check_OllList, "「MSG.TXT」への保存内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□ ＝ デュープとなったデータのみ記録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ ＝ 期間内の全てのデータを記録")
        Me.Check_OllList.UseVisualStyleBackColor = True
        '
        'Check_Del_Chk
        '
        Me.Check_Del_Chk.AutoSize = True
        Me.Check_Del_Chk.Location = New System.Drawing.Point(220, 7)
        Me.Check_Del_Chk.Name = "Check_Del_Chk"
        Me.Check_Del_Chk.Size = New System.Drawing.Size(138, 46)
        Me.Check_Del_Chk.TabIndex = 10
        Me.Check_Del_Chk.Text = "検索・削除処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□ ＝ 検索のみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ ＝ 自動" &
    "削除"
        Me.ToolTip1.SetToolTip(Me.Check_Del_Chk, "ｺｰﾙｻｲﾝ、日時、モード、周波数、が全て重複したデータを処理します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　その他の項目はノーチェック（結" &
        "果は［MSG.TXT］に保存）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　最初に［□］でチェックしてから［レ］で削除をお勧めします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝単にチェックをするのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝重複したデータは自動的に削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　データ量により時間がかかります。")
        Me.Check_Del_Chk.UseVisualStyleBackColor = True
        '
        'But_Dupe_CHK
        '
        Me.But_Dupe_CHK.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_Dupe_CHK.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Dupe_CHK.Location = New System.Drawing.Point(8, 16)
        Me.But_Dupe_CHK.Name = "But_Dupe_CHK"
        Me.But_Dupe_CHK.Size = New System.Drawing.Size(179, 51)
        Me.But_Dupe_CHK.TabIndex = 9
        Me.But_Dupe_CHK.Text = "デュープチェック実施"
        Me.ToolTip1.SetToolTip(Me.But_Dupe_CHK, "期間指定のデュープチェック、コールサイン、日時、モード、周波数、が全て重複したデータを処理します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　その他の項目はノーチェック（結果は［" &
        "MSG.TXT］に保存）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　最初に［□］でチェックしてから［レ］で削除をお勧めします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝単にチェックをするのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" &
        "レ＝重複したデータは自動的に削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　データ量により時間がかかります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_Dupe_CHK.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Check_Toricomi)
        Me.TabPage4.Controls.Add(Me.But_NewChk)
        Me.TabPage4.Controls.Add(Me.But_CSVtoTXT)
        Me.TabPage4.Controls.Add(Me.But_NewXLSX)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(807, 238)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "　ＴＯＯＬ　"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Check_Toricomi
        '
        Me.Check_Toricomi.AutoSize = True
        Me.Check_Toricomi.Location = New System.Drawing.Point(40, 183)
        Me.Check_Toricomi.Name = "Check_Toricomi"
        Me.Check_Toricomi.Size = New System.Drawing.Size(110, 32)
        Me.Check_Toricomi.TabIndex = 268
        Me.Check_Toricomi.Text = "□＝LOTW取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ＝期間指定"
        Me.ToolTip1.SetToolTip(Me.Check_Toricomi, "ＷＡＳのニューチェック確認の取り込み先を指定します。")
        Me.Check_Toricomi.UseVisualStyleBackColor = True
        '
        'But_NewChk
        '
        Me.But_NewChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_NewChk.Location = New System.Drawing.Point(18, 150)
        Me.But_NewChk.Name = "But_NewChk"
        Me.But_NewChk.Size = New System.Drawing.Size(296, 27)
        Me.But_NewChk.TabIndex = 267
        Me.But_NewChk.Text = "ＷＡＳ管理用（試作中）"
        Me.ToolTip1.SetToolTip(Me.But_NewChk, "Ｎｅｗをチェックするための地スト中です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　現在使用できません" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_NewChk.UseVisualStyleBackColor = False
        '
        'But_CSVtoTXT
        '
        Me.But_CSVtoTXT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_CSVtoTXT.Location = New System.Drawing.Point(18, 52)
        Me.But_CSVtoTXT.Name = "But_CSVtoTXT"
        Me.But_CSVtoTXT.Size = New System.Drawing.Size(296, 27)
        Me.But_CSVtoTXT.TabIndex = 265
        Me.But_CSVtoTXT.Text = "ＣＳＶ　To　ＸＬＳＸ"
        Me.ToolTip1.SetToolTip(Me.But_CSVtoTXT, "デスクトップに［ＣＳＶ］ファイルから［ＸＬＳＸ］ファイルを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "将来の管理の準備用のコマンドです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.But_CSVtoTXT.UseVisualStyleBackColor = False
        '
        'But_NewXLSX
        '
        Me.But_NewXLSX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_NewXLSX.Location = New System.Drawing.Point(18, 19)
        Me.But_NewXLSX.Name = "But_NewXLSX"
        Me.But_NewXLSX.Size = New System.Drawing.Size(296, 27)
        Me.But_NewXLSX.TabIndex = 266
        Me.But_NewXLSX.Text = "空のＷＡＳのエクセルファイル作成"
        Me.ToolTip1.SetToolTip(Me.But_NewXLSX, "デスクトップにＷＡＳの項目入りの空（局名データ）の［ＴＥＳＴ．ＸＬＳＸ］ファイルを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "将来の管理の準備用のコマンドです。")
        Me.But_NewXLSX.UseVisualStyleBackColor = False
        '
        'Date_End
        '
        Me.Date_End.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Date_End.CustomFormat = "yyyy/MM/dd"
        Me.Date_End.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Date_End.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Date_End.Location = New System.Drawing.Point(141, 35)
        Me.Date_End.Name = "Date_End"
        Me.Date_End.ShowUpDown = True
        Me.Date_End.Size = New System.Drawing.Size(135, 28)
        Me.Date_End.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Date_End, "開始の日付を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　「年、月、日」の各場所をクリックして上下ボタンで選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　直接の記入もＯＫです。" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★　左の［取込］ボタンでカレント行の日時を取り込みます。")
        '
        'Date_Start
        '
        Me.Date_Start.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Date_Start.CustomFormat = "yyyy/MM/dd"
        Me.Date_Start.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Date_Start.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Date_Start.Location = New System.Drawing.Point(141, 1)
        Me.Date_Start.Name = "Date_Start"
        Me.Date_Start.ShowUpDown = True
        Me.Date_Start.Size = New System.Drawing.Size(135, 28)
        Me.Date_Start.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Date_Start, "開始の日付を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　「年、月、日」の各場所をクリックして上下ボタンで選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　直接の記入もＯＫです。" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★　左の［取込］ボタンでカレント行の日時を取り込みます。")
        Me.Date_Start.Value = New Date(2022, 9, 12, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(107, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "開始" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "終了"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Text_Stime
        '
        Me.Text_Stime.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Stime.Location = New System.Drawing.Point(285, 1)
        Me.Text_Stime.Name = "Text_Stime"
        Me.Text_Stime.Size = New System.Drawing.Size(72, 28)
        Me.Text_Stime.TabIndex = 5
        Me.Text_Stime.Text = "00:00"
        Me.Text_Stime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Stime, "開始の時間を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　初期値は［00:00］ですが必要に応じて修正します。")
        '
        'Text_Etime
        '
        Me.Text_Etime.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Etime.Location = New System.Drawing.Point(285, 35)
        Me.Text_Etime.Name = "Text_Etime"
        Me.Text_Etime.Size = New System.Drawing.Size(72, 28)
        Me.Text_Etime.TabIndex = 6
        Me.Text_Etime.Text = "00:00"
        Me.Text_Etime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Etime, "終了の時間を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　初期値は［00:00］ですが必要に応じて修正します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'But_Cls
        '
        Me.But_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Cls.Location = New System.Drawing.Point(364, 4)
        Me.But_Cls.Name = "But_Cls"
        Me.But_Cls.Size = New System.Drawing.Size(23, 58)
        Me.But_Cls.TabIndex = 7
        Me.But_Cls.Text = "CLS"
        Me.ToolTip1.SetToolTip(Me.But_Cls, "開始・終了 の時分をクリアーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［00:00］に変更")
        Me.But_Cls.UseVisualStyleBackColor = False
        '
        'But_Sin
        '
        Me.But_Sin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Sin.Location = New System.Drawing.Point(63, 5)
        Me.But_Sin.Name = "But_Sin"
        Me.But_Sin.Size = New System.Drawing.Size(43, 25)
        Me.But_Sin.TabIndex = 8
        Me.But_Sin.Text = "取込"
        Me.ToolTip1.SetToolTip(Me.But_Sin, "カレント行の［日時］を取込")
        Me.But_Sin.UseVisualStyleBackColor = False
        '
        'But_Ein
        '
        Me.But_Ein.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Ein.Location = New System.Drawing.Point(63, 37)
        Me.But_Ein.Name = "But_Ein"
        Me.But_Ein.Size = New System.Drawing.Size(44, 25)
        Me.But_Ein.TabIndex = 9
        Me.But_Ein.Text = "取込"
        Me.ToolTip1.SetToolTip(Me.But_Ein, "カレント行の［日時］を取込")
        Me.But_Ein.UseVisualStyleBackColor = False
        '
        'But_HELP
        '
        Me.But_HELP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_HELP.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_HELP.Location = New System.Drawing.Point(3, 3)
        Me.But_HELP.Name = "But_HELP"
        Me.But_HELP.Size = New System.Drawing.Size(17, 63)
        Me.But_HELP.TabIndex = 10
        Me.But_HELP.Text = "HELP"
        Me.ToolTip1.SetToolTip(Me.But_HELP, "日時マニアル.pdf を表示します。")
        Me.But_HELP.UseVisualStyleBackColor = False
        '
        'Check_Top
        '
        Me.Check_Top.AutoSize = True
        Me.Check_Top.ForeColor = System.Drawing.Color.Yellow
        Me.Check_Top.Location = New System.Drawing.Point(22, 5)
        Me.Check_Top.Name = "Check_Top"
        Me.Check_Top.Size = New System.Drawing.Size(40, 32)
        Me.Check_Top.TabIndex = 269
        Me.Check_Top.Text = "前" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "面"
        Me.ToolTip1.SetToolTip(Me.Check_Top, "レ＝最前面表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝通常表示")
        Me.Check_Top.UseVisualStyleBackColor = True
        '
        'Text_MSG
        '
        Me.Text_MSG.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text_MSG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_MSG.Location = New System.Drawing.Point(394, 2)
        Me.Text_MSG.Multiline = True
        Me.Text_MSG.Name = "Text_MSG"
        Me.Text_MSG.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Text_MSG.Size = New System.Drawing.Size(419, 68)
        Me.Text_MSG.TabIndex = 11
        Me.Text_MSG.Text = "ＷＡＳ対象検索履歴：（メイン画面にも検索結果表示）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コールサイン部分クリックでメイン画面にて検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[*]ニュー、" &
    "[R]交信済、[ ]未更新、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最新の検索が最上位に表示され、重複データは削除されます。"
        '
        'Work
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(814, 334)
        Me.Controls.Add(Me.Check_Top)
        Me.Controls.Add(Me.Text_MSG)
        Me.Controls.Add(Me.But_HELP)
        Me.Controls.Add(Me.But_Ein)
        Me.Controls.Add(Me.But_Sin)
        Me.Controls.Add(Me.But_Cls)
        Me.Controls.Add(Me.Text_Etime)
        Me.Controls.Add(Me.Text_Stime)
        Me.Controls.Add(Me.Date_End)
        Me.Controls.Add(Me.Tab_Work)
        Me.Controls.Add(Me.Date_Start)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Work"
        Me.Text = "ＢＧＡＬＯＧ 日付関係作業画面"
        Me.TopMost = True
        Me.Tab_Work.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tab_Work As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents But_Ken As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Date_Start As DateTimePicker
    Friend WithEvents Date_End As DateTimePicker
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Check_OllList As CheckBox
    Friend WithEvents Check_Del_Chk As CheckBox
    Friend WithEvents But_Dupe_CHK As Button
    Friend WithEvents Label_KENSU As Label
    Friend WithEvents Text_Stime As TextBox
    Friend WithEvents Text_Etime As TextBox
    Friend WithEvents But_Cls As Button
    Friend WithEvents But_Sin As Button
    Friend WithEvents But_Ein As Button
    Friend WithEvents But_HELP As Button
    Friend WithEvents But_ClubTX As Button
    Friend WithEvents But_KanDateUP As Button
    Friend WithEvents Labbel_Kankyou As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label_Gqsl As Label
    Friend WithEvents Label_Eqsl As Label
    Friend WithEvents Label_Lotw As Label
    Friend WithEvents Label_WorkKensu As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents But_WAS_USA As Button
    Friend WithEvents Text_WAS As TextBox
    Friend WithEvents But_WAS_CLEAR As Button
    Friend WithEvents Check_FT_WAS As CheckBox
    Friend WithEvents Text_WAS_Label As TextBox
    Friend WithEvents Text_LOTW As TextBox
    Friend WithEvents Text_MSG As TextBox
    Friend WithEvents But_COUNT As Button
    Friend WithEvents Radio_FtInput As RadioButton
    Friend WithEvents Radio_LOTW As RadioButton
    Friend WithEvents Radio_WAS As RadioButton
    Friend WithEvents Text_FtInput As TextBox
    Friend WithEvents But_CSVtoTXT As Button
    Friend WithEvents But_NewXLSX As Button
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents But_NewChk As Button
    Friend WithEvents Check_Toricomi As CheckBox
    Friend WithEvents But_Dt_RIGHT As Button
    Friend WithEvents Check_Top As CheckBox
End Class
