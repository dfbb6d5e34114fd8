<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QSL_card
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QSL_card))
        Me.But_Manual = New System.Windows.Forms.Button()
        Me.But_Hiyoujun = New System.Windows.Forms.Button()
        Me.List_Kanren = New System.Windows.Forms.ListBox()
        Me.Label_KENSU = New System.Windows.Forms.Label()
        Me.Label_Color = New System.Windows.Forms.Label()
        Me.ComboCallsign = New System.Windows.Forms.ComboBox()
        Me.ComboDxcc = New System.Windows.Forms.ComboBox()
        Me.ComboIota = New System.Windows.Forms.ComboBox()
        Me.But_Cls = New System.Windows.Forms.Button()
        Me.But_R = New System.Windows.Forms.Button()
        Me.But_L = New System.Windows.Forms.Button()
        Me.PictureBox_CARD = New System.Windows.Forms.PictureBox()
        Me.But_XYchange = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Labe_Count = New System.Windows.Forms.Label()
        Me.Butt_KenDT = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboJcc = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox_CARD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'But_Manual
        '
        Me.But_Manual.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Manual.Location = New System.Drawing.Point(648, 32)
        Me.But_Manual.Name = "But_Manual"
        Me.But_Manual.Size = New System.Drawing.Size(44, 23)
        Me.But_Manual.TabIndex = 9
        Me.But_Manual.Text = "ﾏﾆｱﾙ"
        Me.ToolTip1.SetToolTip(Me.But_Manual, "ＮＷ経由でマニアルを表示します。")
        Me.But_Manual.UseVisualStyleBackColor = False
        '
        'But_Hiyoujun
        '
        Me.But_Hiyoujun.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Hiyoujun.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Hiyoujun.Location = New System.Drawing.Point(7, 5)
        Me.But_Hiyoujun.Name = "But_Hiyoujun"
        Me.But_Hiyoujun.Size = New System.Drawing.Size(59, 21)
        Me.But_Hiyoujun.TabIndex = 4
        Me.But_Hiyoujun.Text = "標準画像"
        Me.ToolTip1.SetToolTip(Me.But_Hiyoujun, "画像を標準の大きさにします。")
        Me.But_Hiyoujun.UseVisualStyleBackColor = False
        '
        'List_Kanren
        '
        Me.List_Kanren.BackColor = System.Drawing.Color.LightCyan
        Me.List_Kanren.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Kanren.FormattingEnabled = True
        Me.List_Kanren.ItemHeight = 14
        Me.List_Kanren.Location = New System.Drawing.Point(285, 5)
        Me.List_Kanren.Name = "List_Kanren"
        Me.List_Kanren.Size = New System.Drawing.Size(260, 18)
        Me.List_Kanren.Sorted = True
        Me.List_Kanren.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.List_Kanren, "複数カードの表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで選択したカードの画像が表示されます。")
        '
        'Label_KENSU
        '
        Me.Label_KENSU.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_KENSU.Location = New System.Drawing.Point(254, 7)
        Me.Label_KENSU.Name = "Label_KENSU"
        Me.Label_KENSU.Size = New System.Drawing.Size(23, 14)
        Me.Label_KENSU.TabIndex = 38
        Me.Label_KENSU.Text = "0"
        Me.Label_KENSU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Color
        '
        Me.Label_Color.AutoSize = True
        Me.Label_Color.Location = New System.Drawing.Point(186, 8)
        Me.Label_Color.Name = "Label_Color"
        Me.Label_Color.Size = New System.Drawing.Size(67, 13)
        Me.Label_Color.TabIndex = 39
        Me.Label_Color.Text = "抽出件数 ="
        '
        'ComboCallsign
        '
        Me.ComboCallsign.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboCallsign.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCallsign.FormattingEnabled = True
        Me.ComboCallsign.IntegralHeight = False
        Me.ComboCallsign.ItemHeight = 14
        Me.ComboCallsign.Location = New System.Drawing.Point(6, 30)
        Me.ComboCallsign.MaxDropDownItems = 50
        Me.ComboCallsign.Name = "ComboCallsign"
        Me.ComboCallsign.Size = New System.Drawing.Size(124, 22)
        Me.ComboCallsign.Sorted = True
        Me.ComboCallsign.TabIndex = 40
        Me.ComboCallsign.Text = "Callsign"
        Me.ToolTip1.SetToolTip(Me.ComboCallsign, "ここに表示のコールサインの画像を抽出します。")
        '
        'ComboDxcc
        '
        Me.ComboDxcc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboDxcc.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboDxcc.FormattingEnabled = True
        Me.ComboDxcc.IntegralHeight = False
        Me.ComboDxcc.Location = New System.Drawing.Point(138, 31)
        Me.ComboDxcc.MaxDropDownItems = 50
        Me.ComboDxcc.Name = "ComboDxcc"
        Me.ComboDxcc.Size = New System.Drawing.Size(62, 21)
        Me.ComboDxcc.Sorted = True
        Me.ComboDxcc.TabIndex = 41
        Me.ComboDxcc.Text = "DXCC"
        Me.ToolTip1.SetToolTip(Me.ComboDxcc, "ここに表示のＤＸＣＣ番号の画像を抽出します。")
        '
        'ComboIota
        '
        Me.ComboIota.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboIota.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboIota.FormattingEnabled = True
        Me.ComboIota.IntegralHeight = False
        Me.ComboIota.Location = New System.Drawing.Point(291, 31)
        Me.ComboIota.MaxDropDownItems = 50
        Me.ComboIota.Name = "ComboIota"
        Me.ComboIota.Size = New System.Drawing.Size(87, 22)
        Me.ComboIota.Sorted = True
        Me.ComboIota.TabIndex = 42
        Me.ComboIota.Text = "IOTA"
        Me.ToolTip1.SetToolTip(Me.ComboIota, "ここに表示のＩＯＴＡ番号の画像を抽出します。")
        '
        'But_Cls
        '
        Me.But_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Cls.Location = New System.Drawing.Point(32, 5)
        Me.But_Cls.Margin = New System.Windows.Forms.Padding(0)
        Me.But_Cls.Name = "But_Cls"
        Me.But_Cls.Size = New System.Drawing.Size(31, 22)
        Me.But_Cls.TabIndex = 5
        Me.But_Cls.Text = "Cls"
        Me.But_Cls.UseVisualStyleBackColor = False
        Me.But_Cls.Visible = False
        '
        'But_R
        '
        Me.But_R.BackColor = System.Drawing.Color.Blue
        Me.But_R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_R.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_R.ForeColor = System.Drawing.Color.Yellow
        Me.But_R.Image = My.Resources.Resources.Cut2016_0223_1631_33
        Me.But_R.Location = New System.Drawing.Point(539, 28)
        Me.But_R.Name = "But_R"
        Me.But_R.Size = New System.Drawing.Size(40, 26)
        Me.But_R.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.But_R, "カードを右９０度回転します。")
        Me.But_R.UseVisualStyleBackColor = False
        '
        'But_L
        '
        Me.But_L.BackColor = System.Drawing.Color.Blue
        Me.But_L.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_L.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_L.ForeColor = System.Drawing.Color.Yellow
        Me.But_L.Image = My.Resources.Resources.Cut2016_0223_1631_08
        Me.But_L.Location = New System.Drawing.Point(498, 28)
        Me.But_L.Name = "But_L"
        Me.But_L.Size = New System.Drawing.Size(40, 26)
        Me.But_L.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.But_L, "カードを左９０度回転します。")
        Me.But_L.UseVisualStyleBackColor = False
        '
        'PictureBox_CARD
        '
        Me.PictureBox_CARD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_CARD.BackColor = System.Drawing.Color.White
        Me.PictureBox_CARD.Location = New System.Drawing.Point(7, 60)
        Me.PictureBox_CARD.Name = "PictureBox_CARD"
        Me.PictureBox_CARD.Size = New System.Drawing.Size(691, 451)
        Me.PictureBox_CARD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_CARD.TabIndex = 0
        Me.PictureBox_CARD.TabStop = False
        '
        'But_XYchange
        '
        Me.But_XYchange.BackColor = System.Drawing.Color.Blue
        Me.But_XYchange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_XYchange.Location = New System.Drawing.Point(590, 31)
        Me.But_XYchange.Name = "But_XYchange"
        Me.But_XYchange.Size = New System.Drawing.Size(52, 25)
        Me.But_XYchange.TabIndex = 50
        Me.But_XYchange.Text = "縦⇔横"
        Me.ToolTip1.SetToolTip(Me.But_XYchange, "縦横の比率を変更します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦カード横カードの返還します。")
        Me.But_XYchange.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "画像総数＝"
        '
        'Labe_Count
        '
        Me.Labe_Count.AutoSize = True
        Me.Labe_Count.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labe_Count.Location = New System.Drawing.Point(128, 4)
        Me.Labe_Count.Name = "Labe_Count"
        Me.Labe_Count.Size = New System.Drawing.Size(54, 16)
        Me.Labe_Count.TabIndex = 52
        Me.Labe_Count.Text = "Count"
        Me.ToolTip1.SetToolTip(Me.Labe_Count, "登録画像の総数を表示")
        '
        'Butt_KenDT
        '
        Me.Butt_KenDT.BackColor = System.Drawing.Color.Yellow
        Me.Butt_KenDT.Location = New System.Drawing.Point(400, 29)
        Me.Butt_KenDT.Name = "Butt_KenDT"
        Me.Butt_KenDT.Size = New System.Drawing.Size(92, 24)
        Me.Butt_KenDT.TabIndex = 53
        Me.Butt_KenDT.Text = "Butt_KenDT"
        Me.ToolTip1.SetToolTip(Me.Butt_KenDT, "コールサインが一致の複数カードを抽出します。")
        Me.Butt_KenDT.UseVisualStyleBackColor = False
        '
        'ComboJcc
        '
        Me.ComboJcc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboJcc.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJcc.FormattingEnabled = True
        Me.ComboJcc.IntegralHeight = False
        Me.ComboJcc.Location = New System.Drawing.Point(208, 31)
        Me.ComboJcc.MaxDropDownItems = 50
        Me.ComboJcc.Name = "ComboJcc"
        Me.ComboJcc.Size = New System.Drawing.Size(75, 21)
        Me.ComboJcc.Sorted = True
        Me.ComboJcc.TabIndex = 54
        Me.ComboJcc.Text = "ＪCC"
        Me.ToolTip1.SetToolTip(Me.ComboJcc, "ここに表示のＤＸＣＣ番号の画像を抽出します。")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(553, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "⇐ 選択（画像表示）"
        '
        'QSL_card
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 519)
        Me.Controls.Add(Me.List_Kanren)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboJcc)
        Me.Controls.Add(Me.Butt_KenDT)
        Me.Controls.Add(Me.Labe_Count)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.But_XYchange)
        Me.Controls.Add(Me.But_R)
        Me.Controls.Add(Me.But_L)
        Me.Controls.Add(Me.ComboIota)
        Me.Controls.Add(Me.ComboDxcc)
        Me.Controls.Add(Me.ComboCallsign)
        Me.Controls.Add(Me.But_Hiyoujun)
        Me.Controls.Add(Me.PictureBox_CARD)
        Me.Controls.Add(Me.But_Manual)
        Me.Controls.Add(Me.Label_Color)
        Me.Controls.Add(Me.Label_KENSU)
        Me.Controls.Add(Me.But_Cls)
        Me.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "QSL_CARD"
        Me.Text = "ＱＳＬカード表示画面（ＤＸＣＣ・ＩＯＴＡ）　　マウス[進むボタン]＝ＨＥＬＰ"
        CType(Me.PictureBox_CARD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox_CARD As System.Windows.Forms.PictureBox
    Friend WithEvents But_Manual As System.Windows.Forms.Button
    Friend WithEvents But_Hiyoujun As System.Windows.Forms.Button
    Friend WithEvents List_Kanren As System.Windows.Forms.ListBox
    Friend WithEvents Label_KENSU As System.Windows.Forms.Label
    Friend WithEvents Label_Color As System.Windows.Forms.Label
    Friend WithEvents ComboCallsign As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDxcc As System.Windows.Forms.ComboBox
    Friend WithEvents ComboIota As System.Windows.Forms.ComboBox
    Friend WithEvents But_Cls As System.Windows.Forms.Button
    Friend WithEvents But_L As System.Windows.Forms.Button
    Friend WithEvents But_R As System.Windows.Forms.Button
    Friend WithEvents But_XYchange As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Labe_Count As System.Windows.Forms.Label
    Friend WithEvents Butt_KenDT As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboJcc As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
