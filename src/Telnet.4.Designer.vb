Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Telnet))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Check_Band.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Band.Location = New System.Drawing.Point(285, 74)
        Me.Check_Band.Name = "Check_Band"
        Me.Check_Band.Size = New System.Drawing.Size(15, 14)
        Me.Check_Band.TabIndex = 308
        Me.Check_Band.UseVisualStyleBackColor = True
        '
        'Check_Ped
        '
        Me.Check_Ped.AutoSize = True
        Me.Check_Ped.BackColor = System.Drawing.Color.LavenderBlush
        Me.Check_Ped.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Ped.Location = New System.Drawing.Point(243, 212)
        Me.Check_Ped.Name = "Check_Ped"
        Me.Check_Ped.Size = New System.Drawing.Size(15, 14)
        Me.Check_Ped.TabIndex = 293
        Me.ToolTip1.SetToolTip(Me.Check_Ped, "ペディション画面を「ＯＮ・ＯＦＦ」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＯＦＦ時の位置情報設を環境へ記憶します。" & 
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ＯＮ時に環境設定の位置で表示します。")
        Me.Check_Ped.UseVisualStyleBackColor = False
        '
        'But_Del
        '
        Me.But_Del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.But_Del.BackColor = System.Drawing.Color.Lavender
        Me.But_Del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Del.Location = New System.Drawing.Point(165, 92)
        Me.But_Del.Name = "But_Del"
        Me.But_Del.Size = New System.Drawing.Size(42, 22)
        Me.But_Del.TabIndex = 306
        Me.But_Del.Text = "削除"
        Me.But_Del.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(207, 91)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(99, 48)
        Me.Label33.TabIndex = 292
        '
        'TelNetDataGridView
        '
        Me.TelNetDataGridView.AllowUserToAddRows = False
        Me.TelNetDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TelNetDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TelNetDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TelNetDataGridView.AutoGenerateColumns = False
        Me.TelNetDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TelNetDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TelNetDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TelNetDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddTimeDataGridViewTextBoxColumn, Me.PeditionDataGridViewTextBoxColumn, Me.FrequencyDataGridViewTextBoxColumn, Me.ModeDataGridViewTextBoxColumn1, Me.DxCallDataGridViewTextBoxColumn, Me.MessageDataGridViewTextBoxColumn, Me.UpTimeDataGridViewTextBoxColumn, Me.PrefixDataGridViewTextBoxColumn, Me.QSOetcDataGridViewTextBoxColumn, Me.TcallDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn183})
        Me.TelNetDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TelNetDataGridView.DataSource = Me.TelNetBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TelNetDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.TelNetDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.TelNetDataGridView.GridColor = System.Drawing.Color.Blue
        Me.TelNetDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.TelNetDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.TelNetDataGridView.MultiSelect = False
        Me.TelNetDataGridView.Name = "TelNetDataGridView"
        Me.TelNetDataGridView.ReadOnly = True
        Me.TelNetDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TelNetDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.TelNetDataGridView.RowHeadersWidth = 4
        Me.TelNetDataGridView.RowTemplate.Height = 21
        Me.TelNetDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TelNetDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.TelNetDataGridView.ShowCellToolTips = False
        Me.TelNetDataGridView.Size = New System.Drawing.Size(966, 228)
        Me.TelNetDataGridView.StandardTab = True
        Me.TelNetDataGridView.TabIndex = 6
        '
        'AddTimeDataGridViewTextBoxColumn
        '
        Me.AddTimeDataGridViewTextBoxColumn.DataPropertyName = "addTime"
        Me.AddTimeDataGridViewTextBoxColumn.HeaderText = "インデックス"
        Me.AddTimeDataGridViewTextBoxColumn.MaxInputLength = 30
        Me.AddTimeDataGridViewTextBoxColumn.Name = "AddTimeDataGridViewTextBoxColumn"
        Me.AddTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddTimeDataGridViewTextBoxColumn.ToolTipText = "唯一無二とするために日付＋ＮＯをつけています。"
        Me.AddTimeDataGridViewTextBoxColumn.Visible = False
        Me.AddTimeDataGridViewTextBoxColumn.Width = 200
        '
        'PeditionDataGridViewTextBoxColumn
        '
        Me.PeditionDataGridViewTextBoxColumn.DataPropertyName = "Pedition"
        Me.PeditionDataGridViewTextBoxColumn.HeaderText = "P"
        Me.PeditionDataGridViewTextBoxColumn.MaxInputLength = 1
        Me.PeditionDataGridViewTextBoxColumn.Name = "PeditionDataGridViewTextBoxColumn"
        Me.PeditionDataGridViewTextBoxColumn.ReadOnly = True
        Me.PeditionDataGridViewTextBoxColumn.ToolTipText = "クラブログ、ペディション、ウォンテットの局にバンドスコープで管理するため記号を付けています。"
        Me.PeditionDataGridViewTextBoxColumn.Width = 20
        '
        'FrequencyDataGridViewTextBoxColumn
        '
        Me.FrequencyDataGridViewTextBoxColumn.DataPropertyName = "Frequency"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FrequencyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.FrequencyDataGridViewTextBoxColumn.HeaderText = "周波数"
        Me.FrequencyDataGridViewTextBoxColumn.MaxInputLength = 10
        Me.FrequencyDataGridViewTextBoxColumn.Name = "FrequencyDataGridViewTextBoxColumn"
        Me.FrequencyDataGridViewTextBoxColumn.ReadOnly = True
        Me.FrequencyDataGridViewTextBoxColumn.Width = 85
        '
        'ModeDataGridViewTextBoxColumn1
        '
        Me.ModeDataGridViewTextBoxColumn1.DataPropertyName = "Mode"
        Me.ModeDataGridViewTextBoxColumn1.HeaderText = "ﾓｰﾄﾞ"
        Me.ModeDataGridViewTextBoxColumn1.MaxInputLength = 6
        Me.ModeDataGridViewTextBoxColumn1.Name = "ModeDataGridViewTextBoxColumn1"
        Me.ModeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ModeDataGridViewTextBoxColumn1.Width = 55
        '
        'DxCallDataGridViewTextBoxColumn
        '
        Me.DxCallDataGridViewTextBoxColumn.DataPropertyName = "Dx_Call"
        Me.DxCallDataGridViewTextBoxColumn.HeaderText = "コールサイン"
        Me.DxCallDataGridViewTextBoxColumn.MaxInputLength = 15
        Me.DxCallDataGridViewTextBoxColumn.Name = "DxCallDataGridViewTextBoxColumn"
        Me.DxCallDataGridViewTextBoxColumn.ReadOnly = True
        Me.DxCallDataGridViewTextBoxColumn.Width = 110
        '
        'MessageDataGridViewTextBoxColumn
        '
        Me.MessageDataGridViewTextBoxColumn.DataPropertyName = "Message"
        Me.MessageDataGridViewTextBoxColumn.HeaderText = "メッセージ"
        Me.MessageDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.MessageDataGridViewTextBoxColumn.Name = "MessageDataGridViewTextBoxColumn"
        Me.MessageDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessageDataGridViewTextBoxColumn.ToolTipText = "送信者のメッセージを表示しています。"
        Me.MessageDataGridViewTextBoxColumn.Width = 295
        '
        'UpTimeDataGridViewTextBoxColumn
        '
        Me.UpTimeDataGridViewTextBoxColumn.DataPropertyName = "UpTime"
        Me.UpTimeDataGridViewTextBoxColumn.HeaderText = "UTC"
        Me.UpTimeDataGridViewTextBoxColumn.MaxInputLength = 5
        Me.UpTimeDataGridViewTextBoxColumn.Name = "UpTimeDataGridViewTextBoxColumn"
        Me.UpTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UpTimeDataGridViewTextBoxColumn.Width = 55
        '
        'PrefixDataGridViewTextBoxColumn
        '
        Me.PrefixDataGridViewTextBoxColumn.DataPropertyName = "Prefix"
        Me.PrefixDataGridViewTextBoxColumn.HeaderText = "ﾌﾟﾘﾌｨｯｸｽ"
        Me.PrefixDataGridViewTextBoxColumn.MaxInputLength = 10
        Me.PrefixDataGridViewTextBoxColumn.Name = "PrefixDataGridViewTextBoxColumn"
        Me.PrefixDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrefixDataGridViewTextBoxColumn.Width = 57
        '
        'QSOetcDataGridViewTextBoxColumn
        '
        Me.QSOetcDataGridViewTextBoxColumn.DataPropertyName = "QSOetc"
        Me.QSOetcDataGridViewTextBoxColumn.HeaderText = "交信状況"
        Me.QSOetcDataGridViewTextBoxColumn.MaxInputLength = 35
        Me.QSOetcDataGridViewTextBoxColumn.Name = "QSOetcDataGridViewTextBoxColumn"
        Me.QSOetcDataGridViewTextBoxColumn.ReadOnly = True
        Me.QSOetcDataGridViewTextBoxColumn.ToolTipText = "過去のＱＳＯ、ＤＸＣＣ状況などを表示しています。"
        Me.QSOetcDataGridViewTextBoxColumn.Width = 160
        '
        'TcallDataGridViewTextBoxColumn
        '
        Me.TcallDataGridViewTextBoxColumn.DataPropertyName = "T_call"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TcallDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TcallDataGridViewTextBoxColumn.HeaderText = "UP者"
        Me.TcallDataGridViewTextBoxColumn.MaxInputLength = 12
        Me.TcallDataGridViewTextBoxColumn.Name = "TcallDataGridViewTextBoxColumn"
        Me.TcallDataGridViewTextBoxColumn.ReadOnly = True
        Me.TcallDataGridViewTextBoxColumn.Width = 65
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "JA"
        Me.MemoDataGridViewTextBoxColumn.MaxInputLength = 15
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        Me.MemoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemoDataGridViewTextBoxColumn.ToolTipText = "ＵＰ者がＪＡ、おょひローカル局（ＪＡＬ）の登録を表示しています。"
        Me.MemoDataGridViewTextBoxColumn.Width = 39
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "Yobi"
        Me.DataGridViewTextBoxColumn183.HeaderText = "Yobi"
        Me.DataGridViewTextBoxColumn183.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        Me.DataGridViewTextBoxColumn183.ReadOnly = True
        Me.DataGridViewTextBoxColumn183.Visible = False
        '
        'TelNetBindingSource
        '
        Me.TelNetBindingSource.DataMember = "TelNet"
        Me.TelNetBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'JALVOLINDataSet
        '
        Me.JALVOLINDataSet.DataSetName = "JALVOLINDataSet"
        Me.JALVOLINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.PowderBlue
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label_Count)
        Me.TabPage3.Controls.Add(Me.But_ReUpdateAll)
        Me.TabPage3.Controls.Add(Me.pedStationBindingNavigator)
        Me.TabPage3.Controls.Add(Me.Check_ALLorYEAR)
        Me.TabPage3.Controls.Add(Me.But_ReUpdate)
        Me.TabPage3.Controls.Add(Me.PedStationDataGridView)
        Me.TabPage3.Controls.Add(Me.But_App)
        Me.TabPage3.Controls.Add(Me.But_MemoToDel)
        Me.TabPage3.Controls.Add(Me.But_PedEndCheck)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1281, 435)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "　局別星取表管理　"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1127, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 241
        Me.Label14.Text = "ﾍﾟﾃﾞｨｼｮﾝ局" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "データカウント＝"
        '
        'Label_Count
        '
        Me.Label_Count.AutoSize = True
        Me.Label_Count.Location = New System.Drawing.Point(1210, 17)
        Me.Label_Count.Name = "Label_Count"
        Me.Label_Count.Size = New System.Drawing.Size(44, 12)
        Me.Label_Count.TabIndex = 240
        Me.Label_Count.Text = "Label14"
        '
        'But_ReUpdateAll
        '
        Me.But_ReUpdateAll.BackColor = System.Drawing.Color.Lime
        Me.But_ReUpdateAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_ReUpdateAll.Location = New System.Drawing.Point(100, 6)
        Me.But_ReUpdateAll.Name = "But_ReUpdateAll"
        Me.But_ReUpdateAll.Size = New System.Drawing.Size(238, 32)
        Me.But_ReUpdateAll.TabIndex = 236
        Me.But_ReUpdateAll.Text = "ペディション終了局一括削除"
        Me.ToolTip1.SetToolTip(Me.But_ReUpdateAll, "ペディション終了データを自動（一括）削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★　定期的に実施してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　　ペディションが終了した局の無駄な表示をなくします。" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　クラブログ、ＡＤＸＯに登録がなくなると削除対象となります。")
        Me.But_ReUpdateAll.UseVisualStyleBackColor = False
        '
        'pedStationBindingNavigator
        '
        Me.pedStationBindingNavigator.AddNewItem = Nothing
        Me.pedStationBindingNavigator.AutoSize = False
        Me.pedStationBindingNavigator.BindingSource = Me.PedStationBindingSource
        Me.pedStationBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.pedStationBindingNavigator.DeleteItem = Nothing
        Me.pedStationBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.pedStationBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.pedStationBindingNavigator.Location = New System.Drawing.Point(2, -57)
        Me.pedStationBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.pedStationBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.pedStationBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.pedStationBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.pedStationBindingNavigator.Name = "pedStationBindingNavigator"
        Me.pedStationBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.pedStationBindingNavigator.Size = New System.Drawing.Size(220, 25)
        Me.pedStationBindingNavigator.TabIndex = 235
        Me.pedStationBindingNavigator.Text = "BindingNavigator1"
        '
        'PedStationBindingSource
        '
        Me.PedStationBindingSource.DataMember = "pedStation"
        Me.PedStationBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Enabled = False
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "最後に移動"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Check_ALLorYEAR
        '
        Me.Check_ALLorYEAR.AutoSize = True
        Me.Check_ALLorYEAR.BackColor = System.Drawing.Color.PowderBlue
        Me.Check_ALLorYEAR.Location = New System.Drawing.Point(555, 7)
        Me.Check_ALLorYEAR.Name = "Check_ALLorYEAR"
        Me.Check_ALLorYEAR.Size = New System.Drawing.Size(268, 28)
        Me.Check_ALLorYEAR.TabIndex = 233
        Me.Check_ALLorYEAR.Text = "ＤＢグリッド欄クリック時動作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝過去のすべての交信を表示、　レ＝年間のみ"
        Me.ToolTip1.SetToolTip(Me.Check_ALLorYEAR, "ＤＢグリッド欄クリックで該当の局のデータをメイン画面に抽出時の動作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　□　＝　そのカントリーの過去のすべての交信を表示" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ　＝　クラブログ対象分のみを表示（１年以内のＱＳＯのみ抽出）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "テルネットマニアル　（局別星取表管理画面　P-10）　参照")
        Me.Check_ALLorYEAR.UseVisualStyleBackColor = False
        '
        'But_ReUpdate
        '
        Me.But_ReUpdate.BackColor = System.Drawing.Color.Red
        Me.But_ReUpdate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.But_ReUpdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_ReUpdate.Location = New System.Drawing.Point(989, 9)
        Me.But_ReUpdate.Name = "But_ReUpdate"
        Me.But_ReUpdate.Size = New System.Drawing.Size(122, 32)
        Me.But_ReUpdate.TabIndex = 232
        Me.But_ReUpdate.Text = "再構築 （リフレッシュ）"
        Me.ToolTip1.SetToolTip(Me.But_ReUpdate, resources.GetString("But_ReUpdate.ToolTip"))
        Me.But_ReUpdate.UseVisualStyleBackColor = False
        '
        'PedStationDataGridView
        '
        Me.PedStationDataGridView.AllowDrop = True
        Me.PedStationDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PedStationDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.PedStationDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PedStationDataGridView.AutoGenerateColumns = False
        Me.PedStationDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PedStationDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.PedStationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PedStationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.PedDate, Me.Yobi})
        Me.PedStationDataGridView.DataSource = Me.PedStationBindingSource
        Me.PedStationDataGridView.Location = New System.Drawing.Point(1, 40)
        Me.PedStationDataGridView.Name = "PedStationDataGridView"
        Me.PedStationDataGridView.RowHeadersWidth = 20
        Me.PedStationDataGridView.RowTemplate.Height = 21
        Me.PedStationDataGridView.Size = New System.Drawing.Size(1274, 391)
        Me.PedStationDataGridView.StandardTab = True
        Me.PedStationDataGridView.TabIndex = 231
        Me.PedStationDataGridView.VirtualMode = True
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "PDcallL"
        Me.DataGridViewTextBoxColumn131.HeaderText = "ﾍﾟﾃﾞｨｼｮﾝ局"
        Me.DataGridViewTextBoxColumn131.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 90
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "19CW"
        Me.DataGridViewTextBoxColumn132.HeaderText = "19C"
        Me.DataGridViewTextBoxColumn132.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 28
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "19PSK"
        Me.DataGridViewTextBoxColumn133.HeaderText = "19P"
        Me.DataGridViewTextBoxColumn133.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Width = 28
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "35CW"
        Me.DataGridViewTextBoxColumn134.HeaderText = "35C"
        Me.DataGridViewTextBoxColumn134.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Width = 28
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "35SSB"
        Me.DataGridViewTextBoxColumn135.HeaderText = "35S"
        Me.DataGridViewTextBoxColumn135.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 28
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "35RTTY"
        Me.DataGridViewTextBoxColumn136.HeaderText = "35R"
        Me.DataGridViewTextBoxColumn136.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 28
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "35PSK"
        Me.DataGridViewTextBoxColumn137.HeaderText = "35P"
        Me.DataGridViewTextBoxColumn137.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 28
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "7CW"
        Me.DataGridViewTextBoxColumn138.HeaderText = "7C"
        Me.DataGridViewTextBoxColumn138.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 28
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "7SSB"
        Me.DataGridViewTextBoxColumn139.HeaderText = "7S"
        Me.DataGridViewTextBoxColumn139.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 28
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "7RTTY"
        Me.DataGridViewTextBoxColumn140.HeaderText = "7R"
        Me.DataGridViewTextBoxColumn140.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 28
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "7PSK"
        Me.DataGridViewTextBoxColumn141.HeaderText = "7P"
        Me.DataGridViewTextBoxColumn141.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 28
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "10CW"
        Me.DataGridViewTextBoxColumn142.HeaderText = "10C"
        Me.DataGridViewTextBoxColumn142.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 28
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "10RTTY"
        Me.DataGridViewTextBoxColumn143.HeaderText = "10R"
        Me.DataGridViewTextBoxColumn143.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 28
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "10PSK"
        Me.DataGridViewTextBoxColumn144.HeaderText = "10P"
        Me.DataGridViewTextBoxColumn144.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 28
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "14CW"
        Me.DataGridViewTextBoxColumn146.HeaderText = "14C"
        Me.DataGridViewTextBoxColumn146.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.Width = 28
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "14SSB"
        Me.DataGridViewTextBoxColumn147.HeaderText = "14S"
        Me.DataGridViewTextBoxColumn147.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.Width = 28
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "14RTTY"
        Me.DataGridViewTextBoxColumn148.HeaderText = "14R"
        Me.DataGridViewTextBoxColumn148.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.Width = 28
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "14PSK"
        Me.DataGridViewTextBoxColumn150.HeaderText = "14P"
        Me.DataGridViewTextBoxColumn150.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.Width = 28
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "18CW"
        Me.DataGridViewTextBoxColumn152.HeaderText = "18C"
        Me.DataGridViewTextBoxColumn152.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.Width = 28
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "18SSB"
        Me.DataGridViewTextBoxColumn153.HeaderText = "18S"
        Me.DataGridViewTextBoxColumn153.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.Width = 28
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "18RTTY"
        Me.DataGridViewTextBoxColumn154.HeaderText = "18R"
        Me.DataGridViewTextBoxColumn154.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.Width = 28
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "18PSK"
        Me.DataGridViewTextBoxColumn155.HeaderText = "18P"
        Me.DataGridViewTextBoxColumn155.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.Width = 28
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "21CW"
        Me.DataGridViewTextBoxColumn156.HeaderText = "21C"
        Me.DataGridViewTextBoxColumn156.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Width = 28
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "21SSB"
        Me.DataGridViewTextBoxColumn157.HeaderText = "21SS"
        Me.DataGridViewTextBoxColumn157.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.Width = 28
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "21RTTY"
        Me.DataGridViewTextBoxColumn158.HeaderText = "21R"
        Me.DataGridViewTextBoxColumn158.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.Width = 28
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "21PSK"
        Me.DataGridViewTextBoxColumn159.HeaderText = "21P"
        Me.DataGridViewTextBoxColumn159.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.Width = 28
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "24CW"
        Me.DataGridViewTextBoxColumn160.HeaderText = "24C"
        Me.DataGridViewTextBoxColumn160.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Width = 28
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "24SSB"
        Me.DataGridViewTextBoxColumn161.HeaderText = "24S"
        Me.DataGridViewTextBoxColumn161.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.Width = 28
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "24RTTY"
        Me.DataGridViewTextBoxColumn162.HeaderText = "24R"
        Me.DataGridViewTextBoxColumn162.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Width = 28
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "24PSK"
        Me.DataGridViewTextBoxColumn163.HeaderText = "24P"
        Me.DataGridViewTextBoxColumn163.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.Width = 28
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "28CW"
        Me.DataGridViewTextBoxColumn164.HeaderText = "28C"
        Me.DataGridViewTextBoxColumn164.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.Width = 28
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "28SSB"
        Me.DataGridViewTextBoxColumn165.HeaderText = "28S"
        Me.DataGridViewTextBoxColumn165.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Width = 28
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "28RTTY"
        Me.DataGridViewTextBoxColumn166.HeaderText = "28R"
        Me.DataGridViewTextBoxColumn166.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Width = 28
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "28PSK"
        Me.DataGridViewTextBoxColumn167.HeaderText = "28P"
        Me.DataGridViewTextBoxColumn167.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.Width = 28
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "50CW"
        Me.DataGridViewTextBoxColumn168.HeaderText = "50C"
        Me.DataGridViewTextBoxColumn168.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.Width = 28
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "50SSB"
        Me.DataGridViewTextBoxColumn169.HeaderText = "50S"
        Me.DataGridViewTextBoxColumn169.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.Width = 28
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "50RTTY"
        Me.DataGridViewTextBoxColumn170.HeaderText = "50R"
        Me.DataGridViewTextBoxColumn170.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.Width = 28
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "50PSK"
        Me.DataGridViewTextBoxColumn171.HeaderText = "50P"
        Me.DataGridViewTextBoxColumn171.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Width = 28
        '
        'PedDate
        '
        Me.PedDate.DataPropertyName = "PedDate"
        Me.PedDate.HeaderText = "Pdate"
        Me.PedDate.MaxInputLength = 30
        Me.PedDate.Name = "PedDate"
        Me.PedDate.Width = 55
        '
        'Yobi
        '
        Me.Yobi.DataPropertyName = "Yobi"
        Me.Yobi.HeaderText = "Lock"
        Me.Yobi.MaxInputLength = 30
        Me.Yobi.Name = "Yobi"
        Me.Yobi.Width = 50
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Group_Option)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1281, 435)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "　オプション他　"
        '
        'Group_Option
        '
        Me.Group_Option.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Group_Option.Controls.Add(Me.Check_YearNew)
        Me.Group_Option.Controls.Add(Me.Chec_TelInChk)
        Me.Group_Option.Controls.Add(Me.Check_Manager)
        Me.Group_Option.Controls.Add(Me.Check_AllinTelnet)
        Me.Group_Option.Controls.Add(Me.Group_Eny)
        Me.Group_Option.Controls.Add(Me.Check_QsoJoukyou)
        Me.Group_Option.Controls.Add(Me.Group_JCluster)
        Me.Group_Option.Controls.Add(Me.Chec_RP)
        Me.Group_Option.Controls.Add(Me.Check_JaApp)
        Me.Group_Option.Dock = System.Windows.Forms.DockStyle.Left
        Me.Group_Option.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Group_Option.Location = New System.Drawing.Point(0, 0)
        Me.Group_Option.Name = "Group_Option"
        Me.Group_Option.Size = New System.Drawing.Size(1280, 435)
        Me.Group_Option.TabIndex = 281
        Me.Group_Option.TabStop = False
        Me.Group_Option.Text = "テルネット、Ｊ-クラスター、画面オプション"
        Me.ToolTip1.SetToolTip(Me.Group_Option, "ＪＡ近辺データの追加表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フィルター検索後であってもＪＡ近辺からのレポートの場合は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フィルター欄にすぐに" & 
            "追加表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　テルネット画面マニアル　Ｐ－１２（オプション画面表示）")
        '
        'Check_YearNew
        '
        Me.Check_YearNew.AutoSize = True
        Me.Check_YearNew.Location = New System.Drawing.Point(16, 293)
        Me.Check_YearNew.Name = "Check_YearNew"
        Me.Check_YearNew.Size = New System.Drawing.Size(427, 43)
        Me.Check_YearNew.TabIndex = 326
        Me.Check_YearNew.Text = "年間ニューの局をメッセージ欄に表示の有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝非表示：記号表示なし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　□＝表示　：［年間Ｎｅｗ］（メッセージ欄）＆［●］（更新状況欄）表示"
        Me.ToolTip1.SetToolTip(Me.Check_YearNew, "年間ニューとなる局の表示の有無を設定します。")
        Me.Check_YearNew.UseVisualStyleBackColor = True
        '
        'Chec_TelInChk
        '
        Me.Chec_TelInChk.AutoSize = True
        Me.Chec_TelInChk.Location = New System.Drawing.Point(807, 407)
        Me.Chec_TelInChk.Name = "Chec_TelInChk"
        Me.Chec_TelInChk.Size = New System.Drawing.Size(467, 17)
        Me.Chec_TelInChk.TabIndex = 325
        Me.Chec_TelInChk.Text = "BGA用（テルネットのデータをダイレクトに［Telnet_SauceDATA.TXT］に出力）"
        Me.ToolTip1.SetToolTip(Me.Chec_TelInChk, "ＪＡ０ＸＹＺ以外の方は使用できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テルネットから取り込んだソースデータ（未加工）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を確認するためのものです。")
        Me.Chec_TelInChk.UseVisualStyleBackColor = True
        '
        'Check_Manager
        '
        Me.Check_Manager.AutoSize = True
        Me.Check_Manager.BackColor = System.Drawing.Color.Aquamarine
        Me.Check_Manager.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Manager.Location = New System.Drawing.Point(16, 229)
        Me.Check_Manager.Name = "Check_Manager"
        Me.Check_Manager.Size = New System.Drawing.Size(258, 43)
        Me.Check_Manager.TabIndex = 324
        Me.Check_Manager.Text = "テルネット情報からのマネージャ取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝取り込まない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　レ＝ＶＩＡ、ＱＳＬ等の情報があれば取込"
        Me.ToolTip1.SetToolTip(Me.Check_Manager, "テルネットのデータ内に「ＶＩＡ、ＱＳＬ」等の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「マネージャと思われるレポート」があった場合の処理を設定します。")
        Me.Check_Manager.UseVisualStyleBackColor = False
        '
        'Check_AllinTelnet
        '
        Me.Check_AllinTelnet.AutoSize = True
        Me.Check_AllinTelnet.Location = New System.Drawing.Point(16, 168)
        Me.Check_AllinTelnet.Name = "Check_AllinTelnet"
        Me.Check_AllinTelnet.Size = New System.Drawing.Size(349, 43)
        Me.Check_AllinTelnet.TabIndex = 323
        Me.Check_AllinTelnet.Text = "テルネット不要データの扱い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□ ＝ オフバンド、デューブ、ＶＵ周波数はメッセージ欄へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　レ ＝ ６０Ｍｈｚ未満は、全てそのまま全て取り込む"
        Me.ToolTip1.SetToolTip(Me.Check_AllinTelnet, "テルネットから取り込んだデータの内ＪＡの許可となっていないオフバンド部分や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＶＵ帯の取り込みの扱いを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝取り込みません（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "レ＝取り込みます。")
        Me.Check_AllinTelnet.UseVisualStyleBackColor = True
        '
        'Group_Eny
        '
        Me.Group_Eny.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_Eny.Controls.Add(Me.But_PedDel)
        Me.Group_Eny.Controls.Add(Me.But_ONOFF)
        Me.Group_Eny.Location = New System.Drawing.Point(388, 35)
        Me.Group_Eny.Name = "Group_Eny"
        Me.Group_Eny.Size = New System.Drawing.Size(381, 99)
        Me.Group_Eny.TabIndex = 282
        Me.Group_Eny.TabStop = False
        Me.Group_Eny.Text = "その他のオプション"
        '
        'But_PedDel
        '
        Me.But_PedDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_PedDel.Location = New System.Drawing.Point(22, 53)
        Me.But_PedDel.Name = "But_PedDel"
        Me.But_PedDel.Size = New System.Drawing.Size(283, 28)
        Me.But_PedDel.TabIndex = 285
        Me.But_PedDel.Text = "ペディション交信データ初期化"
        Me.ToolTip1.SetToolTip(Me.But_PedDel, "ペディションファイル内の交信データを初期化します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１　画面を管理画面に変更します。" & 
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "　２　ペディションデータの交信状況「Ｔ・Ｒ」を全て削除して「スペース」に変更します。" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　３　ペディション終了データ削除（確認有り）を行います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "マニアル　Ｐ－１２（オプション画面表示）")
        Me.But_PedDel.UseVisualStyleBackColor = False
        '
        'Check_QsoJoukyou
        '
        Me.Check_QsoJoukyou.AutoSize = True
        Me.Check_QsoJoukyou.BackColor = System.Drawing.Color.Aquamarine
        Me.Check_QsoJoukyou.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_QsoJoukyou.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Check_QsoJoukyou.Location = New System.Drawing.Point(16, 132)
        Me.Check_QsoJoukyou.Name = "Check_QsoJoukyou"
        Me.Check_QsoJoukyou.Size = New System.Drawing.Size(267, 17)
        Me.Check_QsoJoukyou.TabIndex = 293
        Me.Check_QsoJoukyou.Text = "レ＝備考２へのＱＳＯ情報を取り込まない。"
        Me.ToolTip1.SetToolTip(Me.Check_QsoJoukyou, resources.GetString("Check_QsoJoukyou.ToolTip"))
        Me.Check_QsoJoukyou.UseVisualStyleBackColor = False
        '
        'Group_JCluster
        '
        Me.Group_JCluster.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_JCluster.Controls.Add(Me.But_Sound_chk)
        Me.Group_JCluster.Controls.Add(Me.Check_Dxcc_VoiceOFF)
        Me.Group_JCluster.Controls.Add(Me.Label_Sawnd)
        Me.Group_JCluster.Controls.Add(Me.Chec_NenkanOtoJA)
        Me.Group_JCluster.Controls.Add(Me.But_VoiceHELP)
        Me.Group_JCluster.Controls.Add(Me.Chec_NenkanOto)
        Me.Group_JCluster.Controls.Add(Me.Check_V9)
        Me.Group_JCluster.Controls.Add(Me.Check_V8)
        Me.Group_JCluster.Controls.Add(Me.Check_V7)
        Me.Group_JCluster.Controls.Add(Me.Check_V6)
        Me.Group_JCluster.Controls.Add(Me.Check_V5)
        Me.Group_JCluster.Controls.Add(Me.Check_V4)
        Me.Group_JCluster.Controls.Add(Me.Check_V3)
        Me.Group_JCluster.Controls.Add(Me.Check_V2)
        Me.Group_JCluster.Controls.Add(Me.Check_V1)
        Me.Group_JCluster.Controls.Add(Me.Label54)
        Me.Group_JCluster.Location = New System.Drawing.Point(794, 26)
        Me.Group_JCluster.Name = "Group_JCluster"
        Me.Group_JCluster.Size = New System.Drawing.Size(412, 353)
        Me.Group_JCluster.TabIndex = 286
        Me.Group_JCluster.TabStop = False
        Me.Group_JCluster.Text = "ＤＸＣＣニュー時のボイスメッセージ音"
        Me.ToolTip1.SetToolTip(Me.Group_JCluster, "クラブログ ニュー時の音声についてはペディション画面内にあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１０ＭｈｚのＳＳＢのポジションのチェックボタンのヘルプを見てください。")
        '
        'But_Sound_chk
        '
        Me.But_Sound_chk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Sound_chk.Location = New System.Drawing.Point(254, 259)
        Me.But_Sound_chk.Name = "But_Sound_chk"
        Me.But_Sound_chk.Size = New System.Drawing.Size(136, 72)
        Me.But_Sound_chk.TabIndex = 330
        Me.But_Sound_chk.Text = "サウンド　設定状況" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チェック"
        Me.ToolTip1.SetToolTip(Me.But_Sound_chk, "上の①～⑨までのサウンドをチェックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これは音のＯＮ・ＯＦＦ設定にかかわらずすべて" & 
            "の設定内容をチェックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サウンドエラーが発生した場合にも自動でチェックされます。")
        Me.But_Sound_chk.UseVisualStyleBackColor = False
        '
        'Check_Dxcc_VoiceOFF
        '
        Me.Check_Dxcc_VoiceOFF.AutoSize = True
        Me.Check_Dxcc_VoiceOFF.Location = New System.Drawing.Point(375, 84)
        Me.Check_Dxcc_VoiceOFF.Name = "Check_Dxcc_VoiceOFF"
        Me.Check_Dxcc_VoiceOFF.Size = New System.Drawing.Size(15, 14)
        Me.Check_Dxcc_VoiceOFF.TabIndex = 329
        Me.ToolTip1.SetToolTip(Me.Check_Dxcc_VoiceOFF, "ＤＸＣＣリストとテルネット入力チェックの設定、全停止チェック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝出力（左の設定により各設定によ" & 
            "る音を出力します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝全停止（左の各設定にかかわらずすべてのサウントを停止）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "環境設定の書き込み場所 ： 10000130   DxccSoundOnOff")
        Me.Check_Dxcc_VoiceOFF.UseVisualStyleBackColor = True
        '
        'Label_Sawnd
        '
        Me.Label_Sawnd.AutoSize = True
        Me.Label_Sawnd.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Sawnd.ForeColor = System.Drawing.Color.Red
        Me.Label_Sawnd.Location = New System.Drawing.Point(13, 236)
        Me.Label_Sawnd.Name = "Label_Sawnd"
        Me.Label_Sawnd.Size = New System.Drawing.Size(237, 104)
        Me.Label_Sawnd.TabIndex = 328
        Me.Label_Sawnd.Text = "上記①～⑨のサウンド名設定状況" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右のボタンをクリックしてチ" & 
            "ェック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "結果はメイン画面の左上に表示　⇒⇒⇒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サウンドフォルダーの場所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "［C:\Windows\Media］フォルダー内に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定ファイル［WEV］が必要"
        '
        'Chec_NenkanOtoJA
        '
        Me.Chec_NenkanOtoJA.AutoSize = True
        Me.Chec_NenkanOtoJA.BackColor = System.Drawing.Color.Aquamarine
        Me.Chec_NenkanOtoJA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chec_NenkanOtoJA.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Chec_NenkanOtoJA.Location = New System.Drawing.Point(53, 171)
        Me.Chec_NenkanOtoJA.Name = "Chec_NenkanOtoJA"
        Me.Chec_NenkanOtoJA.Size = New System.Drawing.Size(263, 30)
        Me.Chec_NenkanOtoJA.TabIndex = 293
        Me.Chec_NenkanOtoJA.Text = "レ＝ＪＡ近辺からのレポートのみ音を出す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□＝レポート者に関係なく全て音を出す"
        Me.ToolTip1.SetToolTip(Me.Chec_NenkanOtoJA, "上記の設定が［レ＝出力の］場合のレポート先の選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝ＪＡ近辺からのレポートのみ音を出します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　□＝ニューであればレポート者に関係なく音を出力します。")
        Me.Chec_NenkanOtoJA.UseVisualStyleBackColor = False
        '
        'Chec_NenkanOto
        '
        Me.Chec_NenkanOto.AutoSize = True
        Me.Chec_NenkanOto.BackColor = System.Drawing.Color.Aquamarine
        Me.Chec_NenkanOto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chec_NenkanOto.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Chec_NenkanOto.Location = New System.Drawing.Point(22, 127)
        Me.Chec_NenkanOto.Name = "Chec_NenkanOto"
        Me.Chec_NenkanOto.Size = New System.Drawing.Size(267, 43)
        Me.Chec_NenkanOto.TabIndex = 292
        Me.Chec_NenkanOto.Text = "□＝年間ＤＸＣＣは全て無音とする。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レ＝年間ＤＸＣＣニューの場合は音を出す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "　　下のオプションを選択"
        Me.ToolTip1.SetToolTip(Me.Chec_NenkanOto, resources.GetString("Chec_NenkanOto.ToolTip"))
        Me.Chec_NenkanOto.UseVisualStyleBackColor = False
        '
        'Check_V9
        '
        Me.Check_V9.AutoSize = True
        Me.Check_V9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V9.Location = New System.Drawing.Point(334, 84)
        Me.Check_V9.Name = "Check_V9"
        Me.Check_V9.Size = New System.Drawing.Size(15, 14)
        Me.Check_V9.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Check_V9, "ペディション局（Ｐ）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション登録局ＮＥＷ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "ＪＡローカル以外からのレポート" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_V9.UseVisualStyleBackColor = True
        '
        'Check_V8
        '
        Me.Check_V8.AutoSize = True
        Me.Check_V8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V8.Location = New System.Drawing.Point(299, 84)
        Me.Check_V8.Name = "Check_V8"
        Me.Check_V8.Size = New System.Drawing.Size(15, 14)
        Me.Check_V8.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Check_V8, "ペディション局（Ｐ）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペディション登録局ＮＥＷ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＪＡローカル" &
            "からのレポート")
        Me.Check_V8.UseVisualStyleBackColor = True
        '
        'Check_V7
        '
        Me.Check_V7.AutoSize = True
        Me.Check_V7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V7.Location = New System.Drawing.Point(260, 84)
        Me.Check_V7.Name = "Check_V7"
        Me.Check_V7.Size = New System.Drawing.Size(15, 14)
        Me.Check_V7.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Check_V7, "ペディション局（Ｃ）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クラブログ登録局ＮＥＷ、ＪＡローカル以外からのレポート")
        Me.Check_V7.UseVisualStyleBackColor = True
        '
        'Check_V6
        '
        Me.Check_V6.AutoSize = True
        Me.Check_V6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V6.Location = New System.Drawing.Point(221, 84)
        Me.Check_V6.Name = "Check_V6"
        Me.Check_V6.Size = New System.Drawing.Size(15, 14)
        Me.Check_V6.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Check_V6, "ペディション局（Ｃ）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クラブログ登録局ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
            "ＪＡローカルからのレポート" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Check_V6.UseVisualStyleBackColor = True
        '
        'Check_V5
        '
        Me.Check_V5.AutoSize = True
        Me.Check_V5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V5.Location = New System.Drawing.Point(182, 84)
        Me.Check_V5.Name = "Check_V5"
        Me.Check_V5.Size = New System.Drawing.Size(15, 14)
        Me.Check_V5.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Check_V5, "ＤＸＣＣ（ＭＩＸ～穴埋）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "バンド or モード、ＮＥＷ、ＪＡ以外のＤＸレポート")
        Me.Check_V5.UseVisualStyleBackColor = True
        '
        'Check_V4
        '
        Me.Check_V4.AutoSize = True
        Me.Check_V4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V4.Location = New System.Drawing.Point(143, 84)
        Me.Check_V4.Name = "Check_V4"
        Me.Check_V4.Size = New System.Drawing.Size(15, 14)
        Me.Check_V4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Check_V4, "ＤＸＣＣ（ＭＩＸ～穴埋）ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＭＩＸ、ＮＥＷ、ＪＡ以外のＤＸレポート")
        Me.Check_V4.UseVisualStyleBackColor = True
        '
        'Check_V3
        '
        Me.Check_V3.AutoSize = True
        Me.Check_V3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V3.Location = New System.Drawing.Point(104, 84)
        Me.Check_V3.Name = "Check_V3"
        Me.Check_V3.Size = New System.Drawing.Size(15, 14)
        Me.Check_V3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Check_V3, "ＤＸＣＣＮＥＷ（ＭＩＸ～穴埋）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ 穴埋ＮＥＷ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ ＪＡ、ローカル局か" &
            "らのレポート")
        Me.Check_V3.UseVisualStyleBackColor = True
        '
        'Check_V2
        '
        Me.Check_V2.AutoSize = True
        Me.Check_V2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V2.Location = New System.Drawing.Point(65, 84)
        Me.Check_V2.Name = "Check_V2"
        Me.Check_V2.Size = New System.Drawing.Size(15, 14)
        Me.Check_V2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Check_V2, "ＤＸＣＣＮＥＷ（ＭＩＸ～穴埋）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ バンド 　or　 モード、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ ＪＡ、ロー" &
            "カル局からのレポート")
        Me.Check_V2.UseVisualStyleBackColor = True
        '
        'Check_V1
        '
        Me.Check_V1.AutoSize = True
        Me.Check_V1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_V1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_V1.Location = New System.Drawing.Point(26, 84)
        Me.Check_V1.Name = "Check_V1"
        Me.Check_V1.Size = New System.Drawing.Size(15, 14)
        Me.Check_V1.TabIndex = 0
        Me.Check_V1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Check_V1, "ＤＸＣＣＮＥＷ（ＭＩＸ～穴埋）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ ＭＩＸ、ＮＥＷ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・ ＪＡ、ローカル" &
            "局からのレポート")
        Me.Check_V1.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(13, 22)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(395, 91)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "ボイス発生場所にチェックを入れてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（番号は設定マニアルにリンクしています。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "　①　　 ②　　 ③　　 ④　　 ⑤　　 ⑥　　 ⑦　　 ⑧　　 ⑨　全停止" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＝ＪＡ、近辺 局＝　- JA外DX-  JALo 　DX　 JALo　DX　　×"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Linen
        Me.TabPage4.Controls.Add(Me.Tab_TelNen)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1281, 435)
        Me.TabPage4.TabIndex = 8
        Me.TabPage4.Text = "　 年間DXCC　 "
        '
        'Tab_TelNen
        '
        Me.Tab_TelNen.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.Tab_TelNen.Controls.Add(Me.TabPage6)
        Me.Tab_TelNen.Controls.Add(Me.TabPage7)
    End Sub

End Class
