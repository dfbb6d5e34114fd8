<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FT8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FT8))
        Me.Text_DispData = New System.Windows.Forms.TextBox()
        Me.Check_Top = New System.Windows.Forms.CheckBox()
        Me.But_Cls = New System.Windows.Forms.Button()
        Me.But_Manial = New System.Windows.Forms.Button()
        Me.Label_Help = New System.Windows.Forms.Label()
        Me.Text_HelpBox = New System.Windows.Forms.TextBox()
        Me.Timer_Msg = New System.Windows.Forms.Timer(Me.components)
        Me.But_CalDel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.But_cal_chk = New System.Windows.Forms.Button()
        Me.Chec_Kensuu = New System.Windows.Forms.CheckBox()
        Me.Check_FtSort = New System.Windows.Forms.CheckBox()
        Me.But_WantedCal = New System.Windows.Forms.Button()
        Me.But_WantedPre = New System.Windows.Forms.Button()
        Me.Combo_font = New System.Windows.Forms.ComboBox()
        Me.But_Kensaku = New System.Windows.Forms.Button()
        Me.Combo_Text = New System.Windows.Forms.ComboBox()
        Me.Check_FrqCLS = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Text_DispData
        '
        Me.Text_DispData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_DispData.BackColor = System.Drawing.Color.FloralWhite
        Me.Text_DispData.CausesValidation = False
        Me.Text_DispData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text_DispData.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_DispData.ForeColor = System.Drawing.Color.Black
        Me.Text_DispData.Location = New System.Drawing.Point(3, 41)
        Me.Text_DispData.MaxLength = 2000
        Me.Text_DispData.Multiline = True
        Me.Text_DispData.Name = "Text_DispData"
        Me.Text_DispData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text_DispData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_DispData.Size = New System.Drawing.Size(710, 289)
        Me.Text_DispData.TabIndex = 0
        Me.Text_DispData.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Text_DispData.WordWrap = False
        '
        'Check_Top
        '
        Me.Check_Top.AutoSize = True
        Me.Check_Top.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_Top.ForeColor = System.Drawing.Color.DarkBlue
        Me.Check_Top.Location = New System.Drawing.Point(437, 1)
        Me.Check_Top.Name = "Check_Top"
        Me.Check_Top.Size = New System.Drawing.Size(60, 16)
        Me.Check_Top.TabIndex = 8
        Me.Check_Top.Text = "最前面"
        Me.Check_Top.UseVisualStyleBackColor = True
        '
        'But_Cls
        '
        Me.But_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Cls.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Cls.Location = New System.Drawing.Point(47, 1)
        Me.But_Cls.Name = "But_Cls"
        Me.But_Cls.Size = New System.Drawing.Size(73, 40)
        Me.But_Cls.TabIndex = 119
        Me.But_Cls.Text = "ＣＬＳ"
        Me.But_Cls.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.But_Cls.UseVisualStyleBackColor = False
        '
        'But_Manial
        '
        Me.But_Manial.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.But_Manial.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Manial.Location = New System.Drawing.Point(436, 19)
        Me.But_Manial.Name = "But_Manial"
        Me.But_Manial.Size = New System.Drawing.Size(56, 19)
        Me.But_Manial.TabIndex = 130
        Me.But_Manial.Text = "ﾏﾆｱﾙ"
        Me.But_Manial.UseVisualStyleBackColor = False
        '
        'Label_Help
        '
        Me.Label_Help.AutoSize = True
        Me.Label_Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Help.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Help.Location = New System.Drawing.Point(5, 7)
        Me.Label_Help.Name = "Label_Help"
        Me.Label_Help.Size = New System.Drawing.Size(44, 24)
        Me.Label_Help.TabIndex = 134
        Me.Label_Help.Text = "ヘルプ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        '
        'Text_HelpBox
        '
        Me.Text_HelpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_HelpBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_HelpBox.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_HelpBox.ForeColor = System.Drawing.Color.White
        Me.Text_HelpBox.Location = New System.Drawing.Point(7, 41)
        Me.Text_HelpBox.Multiline = True
        Me.Text_HelpBox.Name = "Text_HelpBox"
        Me.Text_HelpBox.Size = New System.Drawing.Size(706, 87)
        Me.Text_HelpBox.TabIndex = 137
        '
        'Timer_Msg
        '
        Me.Timer_Msg.Interval = 1000
        '
        'But_CalDel
        '
        Me.But_CalDel.BackColor = System.Drawing.Color.Chartreuse
        Me.But_CalDel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_CalDel.Location = New System.Drawing.Point(233, 15)
        Me.But_CalDel.Name = "But_CalDel"
        Me.But_CalDel.Size = New System.Drawing.Size(74, 25)
        Me.But_CalDel.TabIndex = 139
        Me.But_CalDel.Text = "検索局"
        Me.But_CalDel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(233, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 11)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "検索局非表示"
        '
        'But_cal_chk
        '
        Me.But_cal_chk.BackColor = System.Drawing.Color.Chartreuse
        Me.But_cal_chk.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_cal_chk.Location = New System.Drawing.Point(311, 1)
        Me.But_cal_chk.Name = "But_cal_chk"
        Me.But_cal_chk.Size = New System.Drawing.Size(69, 40)
        Me.But_cal_chk.TabIndex = 150
        Me.But_cal_chk.Text = "RR73 検索"
        Me.But_cal_chk.UseVisualStyleBackColor = False
        '
        'Chec_Kensuu
        '
        Me.Chec_Kensuu.AutoSize = True
        Me.Chec_Kensuu.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chec_Kensuu.Location = New System.Drawing.Point(388, 3)
        Me.Chec_Kensuu.Name = "Chec_Kensuu"
        Me.Chec_Kensuu.Size = New System.Drawing.Size(48, 16)
        Me.Chec_Kensuu.TabIndex = 151
        Me.Chec_Kensuu.Text = "表示"
        Me.Chec_Kensuu.UseVisualStyleBackColor = True
        '
        'Check_FtSort
        '
        Me.Check_FtSort.AutoSize = True
        Me.Check_FtSort.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_FtSort.Location = New System.Drawing.Point(388, 23)
        Me.Check_FtSort.Name = "Check_FtSort"
        Me.Check_FtSort.Size = New System.Drawing.Size(48, 16)
        Me.Check_FtSort.TabIndex = 152
        Me.Check_FtSort.Text = "Sort"
        Me.Check_FtSort.UseVisualStyleBackColor = True
        '
        'But_WantedCal
        '
        Me.But_WantedCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_WantedCal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_WantedCal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_WantedCal.Location = New System.Drawing.Point(114, 1)
        Me.But_WantedCal.Name = "But_WantedCal"
        Me.But_WantedCal.Size = New System.Drawing.Size(58, 40)
        Me.But_WantedCal.TabIndex = 142
        Me.But_WantedCal.Text = "ｳｫﾝﾃｯﾄ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call"
        Me.But_WantedCal.UseVisualStyleBackColor = False
        '
        'But_WantedPre
        '
        Me.But_WantedPre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_WantedPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_WantedPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_WantedPre.Location = New System.Drawing.Point(173, 1)
        Me.But_WantedPre.Name = "But_WantedPre"
        Me.But_WantedPre.Size = New System.Drawing.Size(58, 40)
        Me.But_WantedPre.TabIndex = 143
        Me.But_WantedPre.Text = "ｳｫﾝﾃｯﾄ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pre"
        Me.But_WantedPre.UseVisualStyleBackColor = False
        '
        'Combo_font
        '
        Me.Combo_font.BackColor = System.Drawing.Color.GreenYellow
        Me.Combo_font.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_font.DropDownHeight = 900
        Me.Combo_font.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_font.FormattingEnabled = True
        Me.Combo_font.IntegralHeight = False
        Me.Combo_font.Items.AddRange(New Object() {"10", "11", "12", "14", "16", "18", "20"})
        Me.Combo_font.Location = New System.Drawing.Point(496, 19)
        Me.Combo_font.MaxDropDownItems = 60
        Me.Combo_font.Name = "Combo_font"
        Me.Combo_font.Size = New System.Drawing.Size(47, 20)
        Me.Combo_font.Sorted = True
        Me.Combo_font.TabIndex = 153
        Me.Combo_font.Text = "font"
        '
        'But_Kensaku
        '
        Me.But_Kensaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Kensaku.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Kensaku.Location = New System.Drawing.Point(545, 21)
        Me.But_Kensaku.Name = "But_Kensaku"
        Me.But_Kensaku.Size = New System.Drawing.Size(56, 20)
        Me.But_Kensaku.TabIndex = 155
        Me.But_Kensaku.Text = "自局DT"
        Me.But_Kensaku.UseVisualStyleBackColor = False
        '
        'Combo_Text
        '
        Me.Combo_Text.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_Text.FormattingEnabled = True
        Me.Combo_Text.Items.AddRange(New Object() {"WSJTX.LOG", "年月_ALL.TXT", "CALL3.TXT", "LOTW-USER-ACTIVITY.CSV"})
        Me.Combo_Text.Location = New System.Drawing.Point(546, 1)
        Me.Combo_Text.Name = "Combo_Text"
        Me.Combo_Text.Size = New System.Drawing.Size(56, 20)
        Me.Combo_Text.TabIndex = 156
        Me.Combo_Text.Text = "選択"
        '
        'Check_FrqCLS
        '
        Me.Check_FrqCLS.AutoSize = True
        Me.Check_FrqCLS.Checked = True
        Me.Check_FrqCLS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_FrqCLS.Location = New System.Drawing.Point(96, 14)
        Me.Check_FrqCLS.Name = "Check_FrqCLS"
        Me.Check_FrqCLS.Size = New System.Drawing.Size(15, 14)
        Me.Check_FrqCLS.TabIndex = 157
        Me.Check_FrqCLS.UseVisualStyleBackColor = True
        '
        'FT8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(714, 334)
        Me.Controls.Add(Me.Check_FrqCLS)
        Me.Controls.Add(Me.But_Kensaku)
        Me.Controls.Add(Me.Combo_Text)
        Me.Controls.Add(Me.Combo_font)
        Me.Controls.Add(Me.Check_FtSort)
        Me.Controls.Add(Me.Chec_Kensuu)
        Me.Controls.Add(Me.But_cal_chk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Text_HelpBox)
        Me.Controls.Add(Me.But_WantedPre)
        Me.Controls.Add(Me.But_WantedCal)
        Me.Controls.Add(Me.But_CalDel)
        Me.Controls.Add(Me.But_Manial)
        Me.Controls.Add(Me.But_Cls)
        Me.Controls.Add(Me.Check_Top)
        Me.Controls.Add(Me.Text_DispData)
        Me.Controls.Add(Me.Label_Help)
        Me.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FT8"
        Me.Text = "　ＦＴ画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Text_DispData As TextBox
    Friend WithEvents Check_Top As CheckBox
    Friend WithEvents But_Cls As Button
    Friend WithEvents But_Manial As Button
    Friend WithEvents Label_Help As Label
    Friend WithEvents Text_HelpBox As TextBox
    Friend WithEvents Timer_Msg As Timer
    Friend WithEvents But_CalDel As Button
    Friend WithEvents But_WantedCal As Button
    Friend WithEvents But_WantedPre As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents But_cal_chk As Button
    Friend WithEvents Chec_Kensuu As CheckBox
    Friend WithEvents Check_FtSort As CheckBox
    Friend WithEvents Combo_font As ComboBox
    Friend WithEvents But_Kensaku As Button
    Friend WithEvents Combo_Text As ComboBox
    Friend WithEvents Check_FrqCLS As CheckBox
End Class
