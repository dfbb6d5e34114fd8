Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Telnet))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_TelNen.Controls.Add(Me.TabPage8)
        Me.Tab_TelNen.Controls.Add(Me.TabPage9)
        Me.Tab_TelNen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_TelNen.Location = New System.Drawing.Point(0, 0)
        Me.Tab_TelNen.Name = "Tab_TelNen"
        Me.Tab_TelNen.SelectedIndex = 0
        Me.Tab_TelNen.Size = New System.Drawing.Size(1281, 435)
        Me.Tab_TelNen.TabIndex = 298
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.But_NenListBuild)
        Me.TabPage6.Controls.Add(Me.Label_Challenge)
        Me.TabPage6.Controls.Add(Me.Label_06)
        Me.TabPage6.Controls.Add(Me.Label_10)
        Me.TabPage6.Controls.Add(Me.Label_12)
        Me.TabPage6.Controls.Add(Me.Label_15)
        Me.TabPage6.Controls.Add(Me.Label_17)
        Me.TabPage6.Controls.Add(Me.Label_20)
        Me.TabPage6.Controls.Add(Me.Label_30)
        Me.TabPage6.Controls.Add(Me.Label_40)
        Me.TabPage6.Controls.Add(Me.Label_80)
        Me.TabPage6.Controls.Add(Me.Label_16)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label_Digital)
        Me.TabPage6.Controls.Add(Me.Label_SSB)
        Me.TabPage6.Controls.Add(Me.Label_CW)
        Me.TabPage6.Controls.Add(Me.Label_MIX)
        Me.TabPage6.Controls.Add(Me.But_Bunseki)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.NenHamCanBindingNavigator)
        Me.TabPage6.Controls.Add(Me.NenHamCanDataGridView)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_Nen)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.But_Nen_New)
        Me.TabPage6.Controls.Add(Me.Check_EntFt8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1273, 409)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "　　　　　★　　年間ＤＸＣＣ　　★　　　　　"
        '
        'But_NenListBuild
        '
        Me.But_NenListBuild.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_NenListBuild.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_NenListBuild.Location = New System.Drawing.Point(998, 87)
        Me.But_NenListBuild.Name = "But_NenListBuild"
        Me.But_NenListBuild.Size = New System.Drawing.Size(79, 62)
        Me.But_NenListBuild.TabIndex = 307
        Me.But_NenListBuild.Text = "過去" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リスト作成"
        Me.ToolTip1.SetToolTip(Me.But_NenListBuild, "左の「リスト年」の年間ＤＸＣＣリストを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "結果は、［選択した年］＋［DXCC.TXT］をご覧く" &
                "ださい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　過去の年度を実施終了後は再度当該年のリストを検索してください。")
        Me.But_NenListBuild.UseVisualStyleBackColor = False
        '
        'Label_Challenge
        '
        Me.Label_Challenge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Challenge.Location = New System.Drawing.Point(1225, 319)
        Me.Label_Challenge.Name = "Label_Challenge"
        Me.Label_Challenge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_Challenge.Size = New System.Drawing.Size(35, 12)
        Me.Label_Challenge.TabIndex = 248
        Me.Label_Challenge.Text = "0"
        '
        'Label_06
        '
        Me.Label_06.Location = New System.Drawing.Point(1225, 293)
        Me.Label_06.Name = "Label_06"
        Me.Label_06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_06.Size = New System.Drawing.Size(34, 12)
        Me.Label_06.TabIndex = 245
        Me.Label_06.Text = "0"
        '
        'Label_10
        '
        Me.Label_10.Location = New System.Drawing.Point(1225, 270)
        Me.Label_10.Name = "Label_10"
        Me.Label_10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_10.Size = New System.Drawing.Size(34, 12)
        Me.Label_10.TabIndex = 244
        Me.Label_10.Text = "0"
        '
        'Label_12
        '
        Me.Label_12.Location = New System.Drawing.Point(1225, 246)
        Me.Label_12.Name = "Label_12"
        Me.Label_12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_12.Size = New System.Drawing.Size(34, 12)
        Me.Label_12.TabIndex = 243
        Me.Label_12.Text = "0"
        '
        'Label_15
        '
        Me.Label_15.Location = New System.Drawing.Point(1225, 221)
        Me.Label_15.Name = "Label_15"
        Me.Label_15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_15.Size = New System.Drawing.Size(34, 12)
        Me.Label_15.TabIndex = 242
        Me.Label_15.Text = "0"
        '
        'Label_17
        '
        Me.Label_17.Location = New System.Drawing.Point(1225, 196)
        Me.Label_17.Name = "Label_17"
        Me.Label_17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_17.Size = New System.Drawing.Size(34, 12)
        Me.Label_17.TabIndex = 241
        Me.Label_17.Text = "0"
        '
        'Label_20
        '
        Me.Label_20.Location = New System.Drawing.Point(1225, 173)
        Me.Label_20.Name = "Label_20"
        Me.Label_20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_20.Size = New System.Drawing.Size(34, 12)
        Me.Label_20.TabIndex = 240
        Me.Label_20.Text = "0"
        '
        'Label_30
        '
        Me.Label_30.Location = New System.Drawing.Point(1225, 148)
        Me.Label_30.Name = "Label_30"
        Me.Label_30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_30.Size = New System.Drawing.Size(34, 12)
        Me.Label_30.TabIndex = 239
        Me.Label_30.Text = "0"
        '
        'Label_40
        '
        Me.Label_40.Location = New System.Drawing.Point(1225, 123)
        Me.Label_40.Name = "Label_40"
        Me.Label_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_40.Size = New System.Drawing.Size(34, 12)
        Me.Label_40.TabIndex = 238
        Me.Label_40.Text = "0"
        '
        'Label_80
        '
        Me.Label_80.Location = New System.Drawing.Point(1225, 98)
        Me.Label_80.Name = "Label_80"
        Me.Label_80.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_80.Size = New System.Drawing.Size(34, 12)
        Me.Label_80.TabIndex = 237
        Me.Label_80.Text = "0"
        '
        'Label_16
        '
        Me.Label_16.Location = New System.Drawing.Point(1225, 75)
        Me.Label_16.Name = "Label_16"
        Me.Label_16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_16.Size = New System.Drawing.Size(34, 12)
        Me.Label_16.TabIndex = 236
        Me.Label_16.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1204, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 228)
        Me.Label11.TabIndex = 235
        Me.Label11.Text = "160m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 80m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 40m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 30m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 20m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 17m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 15m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 12m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 10m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "   6m"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1120, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 84)
        Me.Label10.TabIndex = 234
        Me.Label10.Text = "MIX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SSB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Di" &
    "gital"
        '
        'Label_Digital
        '
        Me.Label_Digital.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Digital.Location = New System.Drawing.Point(1151, 149)
        Me.Label_Digital.Name = "Label_Digital"
        Me.Label_Digital.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_Digital.Size = New System.Drawing.Size(34, 12)
        Me.Label_Digital.TabIndex = 233
        Me.Label_Digital.Text = "0"
        '
        'Label_SSB
        '
        Me.Label_SSB.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_SSB.Location = New System.Drawing.Point(1151, 124)
        Me.Label_SSB.Name = "Label_SSB"
        Me.Label_SSB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_SSB.Size = New System.Drawing.Size(34, 12)
        Me.Label_SSB.TabIndex = 232
        Me.Label_SSB.Text = "0"
        '
        'Label_CW
        '
        Me.Label_CW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CW.Location = New System.Drawing.Point(1151, 100)
        Me.Label_CW.Name = "Label_CW"
        Me.Label_CW.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_CW.Size = New System.Drawing.Size(34, 12)
        Me.Label_CW.TabIndex = 231
        Me.Label_CW.Text = "0"
        '
        'Label_MIX
        '
        Me.Label_MIX.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_MIX.Location = New System.Drawing.Point(1151, 76)
        Me.Label_MIX.Name = "Label_MIX"
        Me.Label_MIX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_MIX.Size = New System.Drawing.Size(34, 12)
        Me.Label_MIX.TabIndex = 230
        Me.Label_MIX.Text = "0"
        '
        'But_Bunseki
        '
        Me.But_Bunseki.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Bunseki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Bunseki.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Bunseki.Location = New System.Drawing.Point(1166, 355)
        Me.But_Bunseki.Name = "But_Bunseki"
        Me.But_Bunseki.Size = New System.Drawing.Size(101, 40)
        Me.But_Bunseki.TabIndex = 229
        Me.But_Bunseki.Text = "DXCCグラフ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（分析詳細）"
        Me.ToolTip1.SetToolTip(Me.But_Bunseki, "ＤＸＣＣ分析グラフの画面を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その中で各年毎や詳細の分析を実施してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン" &
    "画面の「DXCC分析」ボタンと同一のボタンです。")
        Me.But_Bunseki.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1178, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 24)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "チャレンジ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　合計"
        '
        'NenHamCanBindingNavigator
        '
        Me.NenHamCanBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.NenHamCanBindingNavigator.BindingSource = Me.NenHamCanBindingSource
        Me.NenHamCanBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.NenHamCanBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.NenHamCanBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.NenHamCanBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton1})
        Me.NenHamCanBindingNavigator.Location = New System.Drawing.Point(902, -22)
        Me.NenHamCanBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.NenHamCanBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.NenHamCanBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.NenHamCanBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.NenHamCanBindingNavigator.Name = "NenHamCanBindingNavigator"
        Me.NenHamCanBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.NenHamCanBindingNavigator.Size = New System.Drawing.Size(203, 25)
        Me.NenHamCanBindingNavigator.TabIndex = 43
        Me.NenHamCanBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'NenHamCanBindingSource
        '
        Me.NenHamCanBindingSource.DataMember = "NenHamCan"
        Me.NenHamCanBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem2.Text = "/ {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem2.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem2.Text = "前に戻る"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem2.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem2.Text = "最後に移動"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.Visible = False
        '
        'NenHamCanDataGridView
        '
        Me.NenHamCanDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NenHamCanDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.NenHamCanDataGridView.AutoGenerateColumns = False
        Me.NenHamCanDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NenHamCanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NenHamCanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.NenHamCanDataGridView.DataSource = Me.NenHamCanBindingSource
        Me.NenHamCanDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.NenHamCanDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.NenHamCanDataGridView.Name = "NenHamCanDataGridView"
        Me.NenHamCanDataGridView.ReadOnly = True
        Me.NenHamCanDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.NenHamCanDataGridView.RowHeadersWidth = 30
        Me.NenHamCanDataGridView.RowTemplate.Height = 21
        Me.NenHamCanDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NenHamCanDataGridView.Size = New System.Drawing.Size(896, 403)
        Me.NenHamCanDataGridView.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.NenHamCanDataGridView, "表示したい粘土を設定してください。")
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DXCCno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DXCCno"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PRE"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "PRE"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MIX"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "MIX"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CW"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "CW"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SSB"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn4.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RTTY"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "Digital"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "F160"
        Me.DataGridViewTextBoxColumn7.HeaderText = "1."
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 35
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "F80"
        Me.DataGridViewTextBoxColumn8.HeaderText = "3."
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 35
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "F40"
        Me.DataGridViewTextBoxColumn9.HeaderText = "7."
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 35
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "F30"
        Me.DataGridViewTextBoxColumn10.HeaderText = "10"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 35
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "F20"
        Me.DataGridViewTextBoxColumn11.HeaderText = "14."
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 35
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "F17"
        Me.DataGridViewTextBoxColumn12.HeaderText = "18."
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "F15"
        Me.DataGridViewTextBoxColumn13.HeaderText = "21."
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 35
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "F12"
        Me.DataGridViewTextBoxColumn14.HeaderText = "24."
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 35
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "F10"
        Me.DataGridViewTextBoxColumn15.HeaderText = "28."
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 35
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "F06"
        Me.DataGridViewTextBoxColumn16.HeaderText = "50."
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 35
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Yobi1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Yobi1"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 35
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Yobi2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "FT8(10Byte) 1.9Mhz ⇒ 50Mhz"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 195
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MEMO1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Entity"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 25
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 195
        '
        'NumericUpDown_Nen
        '
        Me.NumericUpDown_Nen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown_Nen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown_Nen.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Nen.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown_Nen.Location = New System.Drawing.Point(914, 118)
        Me.NumericUpDown_Nen.Maximum = New Decimal(New Integer() {2059, 0, 0, 0})
        Me.NumericUpDown_Nen.Minimum = New Decimal(New Integer() {1960, 0, 0, 0})
        Me.NumericUpDown_Nen.Name = "NumericUpDown_Nen"
        Me.NumericUpDown_Nen.Size = New System.Drawing.Size(73, 26)
        Me.NumericUpDown_Nen.TabIndex = 39
        Me.NumericUpDown_Nen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Nen, "右の過去の年間ＤＸＣＣリストを作成の場合に念を指定してください。")
        Me.NumericUpDown_Nen.Value = New Decimal(New Integer() {2022, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(909, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "リスト作成年"
        Me.ToolTip1.SetToolTip(Me.Label8, "右の過去の年間ＤＸＣＣリストを作成の場合に念を指定してください。")
        '
        'But_Nen_New
        '
        Me.But_Nen_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_Nen_New.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Nen_New.ForeColor = System.Drawing.Color.Black
        Me.But_Nen_New.Location = New System.Drawing.Point(914, 176)
        Me.But_Nen_New.Name = "But_Nen_New"
        Me.But_Nen_New.Size = New System.Drawing.Size(246, 219)
        Me.But_Nen_New.TabIndex = 1
        Me.But_Nen_New.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　年間ＤＸＣＣ（再構築）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "次の一連の作業を実施します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "① 全データ完全削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "② BGADXCCLIST.TXT で更新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③ ＦＴ リフレッシュ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④ " &
    "年間ＤＸＣＣ（再構築）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常はバンドスコープ内の［年間］ボタンで［①②］を除いた方法で構築" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＤＸＣＣリストが追加・消滅、o" &
    "r、ＤＢが壊れた場合に使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.But_Nen_New.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.But_Nen_New, "年間用ＤＸＣＣリストが「追加・消滅、or、ＤＢが壊れた」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "場合の再構築用です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　左のＤＢグリットのリストが壊れていない場合は使用の必要はあり" &
    "ません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　業務日誌を手動で修正などを行った場合などデータが正しくない場合に使用")
        Me.But_Nen_New.UseVisualStyleBackColor = False
        '
        'Check_EntFt8
        '
        Me.Check_EntFt8.AutoSize = True
        Me.Check_EntFt8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check_EntFt8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Check_EntFt8.Location = New System.Drawing.Point(911, 7)
        Me.Check_EntFt8.Name = "Check_EntFt8"
        Me.Check_EntFt8.Size = New System.Drawing.Size(358, 64)
        Me.Check_EntFt8.TabIndex = 305
        Me.Check_EntFt8.Text = "　エンティティ 名と ＦＴ８のみでのＱＳＯ表示切替" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左側ＤＢグリッドはバンド別、右備考欄を切替表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□ = Entity名表示（初期）  " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ = FT8年間QSO状況"
        Me.ToolTip1.SetToolTip(Me.Check_EntFt8, "左のグリッドの５０Ｍｈｚの右にある［Entity］の部分表示内容を切り替えます。")
        Me.Check_EntFt8.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.HAMCANDataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1273, 409)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "　作業用カントリーリスト（ 使用不可 ）　"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'HAMCANDataGridView
        '
        Me.HAMCANDataGridView.AllowUserToAddRows = False
        Me.HAMCANDataGridView.AutoGenerateColumns = False
        Me.HAMCANDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HAMCANDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMCANDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PREDataGridViewTextBoxColumn1, Me.DXCCnoDataGridViewTextBoxColumn1, Me.ZONEDataGridViewTextBoxColumn1, Me.CANDataGridViewTextBoxColumn, Me.GLDataGridViewTextBoxColumn1, Me.TRAGDataGridViewTextBoxColumn, Me.KMDataGridViewTextBoxColumn, Me.BeamDataGridViewTextBoxColumn, Me.LPDataGridViewTextBoxColumn, Me.MIXDataGridViewTextBoxColumn, Me.SSBDataGridViewTextBoxColumn, Me.CWDataGridViewTextBoxColumn, Me.RTTYDataGridViewTextBoxColumn, Me.SATEDataGridViewTextBoxColumn, Me.F160DataGridViewTextBoxColumn, Me.F80DataGridViewTextBoxColumn, Me.F40DataGridViewTextBoxColumn, Me.F30DataGridViewTextBoxColumn, Me.F20DataGridViewTextBoxColumn, Me.F17DataGridViewTextBoxColumn, Me.F15DataGridViewTextBoxColumn, Me.F12DataGridViewTextBoxColumn, Me.F10DataGridViewTextBoxColumn, Me.F06DataGridViewTextBoxColumn, Me.F02DataGridViewTextBoxColumn, Me.C19DataGridViewTextBoxColumn, Me.R19DataGridViewTextBoxColumn, Me.C80DataGridViewTextBoxColumn, Me.S80DataGridViewTextBoxColumn, Me.R80DataGridViewTextBoxColumn, Me.C40DataGridViewTextBoxColumn, Me.S40DataGridViewTextBoxColumn, Me.R40DataGridViewTextBoxColumn, Me.C30DataGridViewTextBoxColumn, Me.R30DataGridViewTextBoxColumn, Me.C20DataGridViewTextBoxColumn, Me.S20DataGridViewTextBoxColumn, Me.R20DataGridViewTextBoxColumn, Me.C17DataGridViewTextBoxColumn, Me.S17DataGridViewTextBoxColumn, Me.R17DataGridViewTextBoxColumn, Me.C15DataGridViewTextBoxColumn, Me.S15DataGridViewTextBoxColumn, Me.R15DataGridViewTextBoxColumn, Me.C12DataGridViewTextBoxColumn, Me.S12DataGridViewTextBoxColumn, Me.R12DataGridViewTextBoxColumn, Me.C10DataGridViewTextBoxColumn, Me.S10DataGridViewTextBoxColumn, Me.R10DataGridViewTextBoxColumn, Me.F10DataGridViewTextBoxColumn1, Me.C06DataGridViewTextBoxColumn, Me.S06DataGridViewTextBoxColumn, Me.R06DataGridViewTextBoxColumn, Me.F06DataGridViewTextBoxColumn1, Me.SA02DataGridViewTextBoxColumn, Me.PotoDataGridViewTextBoxColumn, Me.YOBIDataGridViewTextBoxColumn, Me.MEMO1DataGridViewTextBoxColumn1})
        Me.HAMCANDataGridView.DataSource = Me.HAMCANBindingSource
        Me.HAMCANDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HAMCANDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.HAMCANDataGridView.Name = "HAMCANDataGridView"
        Me.HAMCANDataGridView.ReadOnly = True
        Me.HAMCANDataGridView.RowTemplate.Height = 21
        Me.HAMCANDataGridView.Size = New System.Drawing.Size(1267, 403)
        Me.HAMCANDataGridView.TabIndex = 0
        '
        'PREDataGridViewTextBoxColumn1
        '
        Me.PREDataGridViewTextBoxColumn1.DataPropertyName = "PRE"
        Me.PREDataGridViewTextBoxColumn1.HeaderText = "PRE"
        Me.PREDataGridViewTextBoxColumn1.Name = "PREDataGridViewTextBoxColumn1"
        Me.PREDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PREDataGridViewTextBoxColumn1.Width = 85
        '
        'DXCCnoDataGridViewTextBoxColumn1
        '
        Me.DXCCnoDataGridViewTextBoxColumn1.DataPropertyName = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn1.HeaderText = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn1.Name = "DXCCnoDataGridViewTextBoxColumn1"
        Me.DXCCnoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DXCCnoDataGridViewTextBoxColumn1.Width = 40
        '
        'ZONEDataGridViewTextBoxColumn1
        '
        Me.ZONEDataGridViewTextBoxColumn1.DataPropertyName = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn1.HeaderText = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn1.Name = "ZONEDataGridViewTextBoxColumn1"
        Me.ZONEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ZONEDataGridViewTextBoxColumn1.Width = 55
        '
        'CANDataGridViewTextBoxColumn
        '
        Me.CANDataGridViewTextBoxColumn.DataPropertyName = "CAN"
        Me.CANDataGridViewTextBoxColumn.HeaderText = "CAN"
        Me.CANDataGridViewTextBoxColumn.Name = "CANDataGridViewTextBoxColumn"
        Me.CANDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GLDataGridViewTextBoxColumn1
        '
        Me.GLDataGridViewTextBoxColumn1.DataPropertyName = "GL"
        Me.GLDataGridViewTextBoxColumn1.HeaderText = "GL"
        Me.GLDataGridViewTextBoxColumn1.Name = "GLDataGridViewTextBoxColumn1"
        Me.GLDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GLDataGridViewTextBoxColumn1.Width = 55
        '
        'TRAGDataGridViewTextBoxColumn
        '
        Me.TRAGDataGridViewTextBoxColumn.DataPropertyName = "T_RAG"
        Me.TRAGDataGridViewTextBoxColumn.HeaderText = "T_RAG"
        Me.TRAGDataGridViewTextBoxColumn.Name = "TRAGDataGridViewTextBoxColumn"
        Me.TRAGDataGridViewTextBoxColumn.ReadOnly = True
        Me.TRAGDataGridViewTextBoxColumn.Width = 40
        '
        'KMDataGridViewTextBoxColumn
        '
        Me.KMDataGridViewTextBoxColumn.DataPropertyName = "KM"
        Me.KMDataGridViewTextBoxColumn.HeaderText = "KM"
        Me.KMDataGridViewTextBoxColumn.Name = "KMDataGridViewTextBoxColumn"
        Me.KMDataGridViewTextBoxColumn.ReadOnly = True
        Me.KMDataGridViewTextBoxColumn.Width = 40
        '
        'BeamDataGridViewTextBoxColumn
        '
        Me.BeamDataGridViewTextBoxColumn.DataPropertyName = "Beam"
        Me.BeamDataGridViewTextBoxColumn.HeaderText = "Beam"
        Me.BeamDataGridViewTextBoxColumn.Name = "BeamDataGridViewTextBoxColumn"
        Me.BeamDataGridViewTextBoxColumn.ReadOnly = True
        Me.BeamDataGridViewTextBoxColumn.Width = 35
        '
        'LPDataGridViewTextBoxColumn
        '
        Me.LPDataGridViewTextBoxColumn.DataPropertyName = "LP"
        Me.LPDataGridViewTextBoxColumn.HeaderText = "LP"
        Me.LPDataGridViewTextBoxColumn.Name = "LPDataGridViewTextBoxColumn"
        Me.LPDataGridViewTextBoxColumn.ReadOnly = True
        Me.LPDataGridViewTextBoxColumn.Width = 35
        '
        'MIXDataGridViewTextBoxColumn
        '
        Me.MIXDataGridViewTextBoxColumn.DataPropertyName = "MIX"
        Me.MIXDataGridViewTextBoxColumn.HeaderText = "MIX"
        Me.MIXDataGridViewTextBoxColumn.Name = "MIXDataGridViewTextBoxColumn"
        Me.MIXDataGridViewTextBoxColumn.ReadOnly = True
        Me.MIXDataGridViewTextBoxColumn.Width = 30
        '
        'SSBDataGridViewTextBoxColumn
        '
        Me.SSBDataGridViewTextBoxColumn.DataPropertyName = "SSB"
        Me.SSBDataGridViewTextBoxColumn.HeaderText = "SSB"
        Me.SSBDataGridViewTextBoxColumn.Name = "SSBDataGridViewTextBoxColumn"
        Me.SSBDataGridViewTextBoxColumn.ReadOnly = True
        Me.SSBDataGridViewTextBoxColumn.Width = 30
        '
        'CWDataGridViewTextBoxColumn
        '
        Me.CWDataGridViewTextBoxColumn.DataPropertyName = "CW"
        Me.CWDataGridViewTextBoxColumn.HeaderText = "CW"
        Me.CWDataGridViewTextBoxColumn.Name = "CWDataGridViewTextBoxColumn"
        Me.CWDataGridViewTextBoxColumn.ReadOnly = True
        Me.CWDataGridViewTextBoxColumn.Width = 30
        '
        'RTTYDataGridViewTextBoxColumn
        '
        Me.RTTYDataGridViewTextBoxColumn.DataPropertyName = "RTTY"
        Me.RTTYDataGridViewTextBoxColumn.HeaderText = "RTTY"
        Me.RTTYDataGridViewTextBoxColumn.Name = "RTTYDataGridViewTextBoxColumn"
        Me.RTTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.RTTYDataGridViewTextBoxColumn.Width = 30
        '
        'SATEDataGridViewTextBoxColumn
        '
        Me.SATEDataGridViewTextBoxColumn.DataPropertyName = "SATE"
        Me.SATEDataGridViewTextBoxColumn.HeaderText = "SATE"
        Me.SATEDataGridViewTextBoxColumn.Name = "SATEDataGridViewTextBoxColumn"
        Me.SATEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SATEDataGridViewTextBoxColumn.Width = 30
        '
        'F160DataGridViewTextBoxColumn
        '
        Me.F160DataGridViewTextBoxColumn.DataPropertyName = "F160"
        Me.F160DataGridViewTextBoxColumn.HeaderText = "F160"
        Me.F160DataGridViewTextBoxColumn.Name = "F160DataGridViewTextBoxColumn"
        Me.F160DataGridViewTextBoxColumn.ReadOnly = True
        Me.F160DataGridViewTextBoxColumn.Width = 30
        '
        'F80DataGridViewTextBoxColumn
        '
        Me.F80DataGridViewTextBoxColumn.DataPropertyName = "F80"
        Me.F80DataGridViewTextBoxColumn.HeaderText = "F80"
        Me.F80DataGridViewTextBoxColumn.Name = "F80DataGridViewTextBoxColumn"
        Me.F80DataGridViewTextBoxColumn.ReadOnly = True
        Me.F80DataGridViewTextBoxColumn.Width = 30
        '
        'F40DataGridViewTextBoxColumn
        '
        Me.F40DataGridViewTextBoxColumn.DataPropertyName = "F40"
        Me.F40DataGridViewTextBoxColumn.HeaderText = "F40"
        Me.F40DataGridViewTextBoxColumn.Name = "F40DataGridViewTextBoxColumn"
        Me.F40DataGridViewTextBoxColumn.ReadOnly = True
        Me.F40DataGridViewTextBoxColumn.Width = 30
        '
        'F30DataGridViewTextBoxColumn
        '
        Me.F30DataGridViewTextBoxColumn.DataPropertyName = "F30"
        Me.F30DataGridViewTextBoxColumn.HeaderText = "F30"
        Me.F30DataGridViewTextBoxColumn.Name = "F30DataGridViewTextBoxColumn"
        Me.F30DataGridViewTextBoxColumn.ReadOnly = True
        Me.F30DataGridViewTextBoxColumn.Width = 30
        '
        'F20DataGridViewTextBoxColumn
        '
        Me.F20DataGridViewTextBoxColumn.DataPropertyName = "F20"
        Me.F20DataGridViewTextBoxColumn.HeaderText = "F20"
        Me.F20DataGridViewTextBoxColumn.Name = "F20DataGridViewTextBoxColumn"
        Me.F20DataGridViewTextBoxColumn.ReadOnly = True
        Me.F20DataGridViewTextBoxColumn.Width = 30
        '
        'F17DataGridViewTextBoxColumn
        '
        Me.F17DataGridViewTextBoxColumn.DataPropertyName = "F17"
        Me.F17DataGridViewTextBoxColumn.HeaderText = "F17"
        Me.F17DataGridViewTextBoxColumn.Name = "F17DataGridViewTextBoxColumn"
        Me.F17DataGridViewTextBoxColumn.ReadOnly = True
        Me.F17DataGridViewTextBoxColumn.Width = 30
        '
        'F15DataGridViewTextBoxColumn
        '
        Me.F15DataGridViewTextBoxColumn.DataPropertyName = "F15"
        Me.F15DataGridViewTextBoxColumn.HeaderText = "F15"
        Me.F15DataGridViewTextBoxColumn.Name = "F15DataGridViewTextBoxColumn"
        Me.F15DataGridViewTextBoxColumn.ReadOnly = True
        Me.F15DataGridViewTextBoxColumn.Width = 30
        '
        'F12DataGridViewTextBoxColumn
        '
        Me.F12DataGridViewTextBoxColumn.DataPropertyName = "F12"
        Me.F12DataGridViewTextBoxColumn.HeaderText = "F12"
        Me.F12DataGridViewTextBoxColumn.Name = "F12DataGridViewTextBoxColumn"
        Me.F12DataGridViewTextBoxColumn.ReadOnly = True
        Me.F12DataGridViewTextBoxColumn.Width = 30
        '
        'F10DataGridViewTextBoxColumn
        '
        Me.F10DataGridViewTextBoxColumn.DataPropertyName = "F10"
        Me.F10DataGridViewTextBoxColumn.HeaderText = "F10"
        Me.F10DataGridViewTextBoxColumn.Name = "F10DataGridViewTextBoxColumn"
        Me.F10DataGridViewTextBoxColumn.ReadOnly = True
        Me.F10DataGridViewTextBoxColumn.Width = 30
        '
        'F06DataGridViewTextBoxColumn
        '
        Me.F06DataGridViewTextBoxColumn.DataPropertyName = "F06"
        Me.F06DataGridViewTextBoxColumn.HeaderText = "F06"
        Me.F06DataGridViewTextBoxColumn.Name = "F06DataGridViewTextBoxColumn"
        Me.F06DataGridViewTextBoxColumn.ReadOnly = True
        Me.F06DataGridViewTextBoxColumn.Width = 30
        '
        'F02DataGridViewTextBoxColumn
        '
        Me.F02DataGridViewTextBoxColumn.DataPropertyName = "F02"
        Me.F02DataGridViewTextBoxColumn.HeaderText = "F02"
        Me.F02DataGridViewTextBoxColumn.Name = "F02DataGridViewTextBoxColumn"
        Me.F02DataGridViewTextBoxColumn.ReadOnly = True
        Me.F02DataGridViewTextBoxColumn.Width = 30
        '
        'C19DataGridViewTextBoxColumn
        '
        Me.C19DataGridViewTextBoxColumn.DataPropertyName = "C_19"
        Me.C19DataGridViewTextBoxColumn.HeaderText = "C_19"
        Me.C19DataGridViewTextBoxColumn.Name = "C19DataGridViewTextBoxColumn"
        Me.C19DataGridViewTextBoxColumn.ReadOnly = True
        Me.C19DataGridViewTextBoxColumn.Width = 30
        '
        'R19DataGridViewTextBoxColumn
        '
        Me.R19DataGridViewTextBoxColumn.DataPropertyName = "R_19"
        Me.R19DataGridViewTextBoxColumn.HeaderText = "R_19"
        Me.R19DataGridViewTextBoxColumn.Name = "R19DataGridViewTextBoxColumn"
        Me.R19DataGridViewTextBoxColumn.ReadOnly = True
        Me.R19DataGridViewTextBoxColumn.Width = 30
        '
        'C80DataGridViewTextBoxColumn
        '
        Me.C80DataGridViewTextBoxColumn.DataPropertyName = "C_80"
        Me.C80DataGridViewTextBoxColumn.HeaderText = "C_80"
        Me.C80DataGridViewTextBoxColumn.Name = "C80DataGridViewTextBoxColumn"
        Me.C80DataGridViewTextBoxColumn.ReadOnly = True
        Me.C80DataGridViewTextBoxColumn.Width = 30
        '
        'S80DataGridViewTextBoxColumn
        '
        Me.S80DataGridViewTextBoxColumn.DataPropertyName = "S_80"
        Me.S80DataGridViewTextBoxColumn.HeaderText = "S_80"
        Me.S80DataGridViewTextBoxColumn.Name = "S80DataGridViewTextBoxColumn"
        Me.S80DataGridViewTextBoxColumn.ReadOnly = True
        Me.S80DataGridViewTextBoxColumn.Width = 30
        '
        'R80DataGridViewTextBoxColumn
        '
        Me.R80DataGridViewTextBoxColumn.DataPropertyName = "R_80"
        Me.R80DataGridViewTextBoxColumn.HeaderText = "R_80"
        Me.R80DataGridViewTextBoxColumn.Name = "R80DataGridViewTextBoxColumn"
        Me.R80DataGridViewTextBoxColumn.ReadOnly = True
        Me.R80DataGridViewTextBoxColumn.Width = 30
        '
        'C40DataGridViewTextBoxColumn
        '
        Me.C40DataGridViewTextBoxColumn.DataPropertyName = "C_40"
        Me.C40DataGridViewTextBoxColumn.HeaderText = "C_40"
        Me.C40DataGridViewTextBoxColumn.Name = "C40DataGridViewTextBoxColumn"
        Me.C40DataGridViewTextBoxColumn.ReadOnly = True
        Me.C40DataGridViewTextBoxColumn.Width = 30
        '
        'S40DataGridViewTextBoxColumn
        '
        Me.S40DataGridViewTextBoxColumn.DataPropertyName = "S_40"
        Me.S40DataGridViewTextBoxColumn.HeaderText = "S_40"
        Me.S40DataGridViewTextBoxColumn.Name = "S40DataGridViewTextBoxColumn"
        Me.S40DataGridViewTextBoxColumn.ReadOnly = True
        Me.S40DataGridViewTextBoxColumn.Width = 30
        '
        'R40DataGridViewTextBoxColumn
        '
        Me.R40DataGridViewTextBoxColumn.DataPropertyName = "R_40"
        Me.R40DataGridViewTextBoxColumn.HeaderText = "R_40"
        Me.R40DataGridViewTextBoxColumn.Name = "R40DataGridViewTextBoxColumn"
        Me.R40DataGridViewTextBoxColumn.ReadOnly = True
        Me.R40DataGridViewTextBoxColumn.Width = 30
        '
        'C30DataGridViewTextBoxColumn
        '
        Me.C30DataGridViewTextBoxColumn.DataPropertyName = "C_30"
        Me.C30DataGridViewTextBoxColumn.HeaderText = "C_30"
        Me.C30DataGridViewTextBoxColumn.Name = "C30DataGridViewTextBoxColumn"
        Me.C30DataGridViewTextBoxColumn.ReadOnly = True
        Me.C30DataGridViewTextBoxColumn.Width = 30
        '
        'R30DataGridViewTextBoxColumn
        '
        Me.R30DataGridViewTextBoxColumn.DataPropertyName = "R_30"
        Me.R30DataGridViewTextBoxColumn.HeaderText = "R_30"
        Me.R30DataGridViewTextBoxColumn.Name = "R30DataGridViewTextBoxColumn"
        Me.R30DataGridViewTextBoxColumn.ReadOnly = True
        Me.R30DataGridViewTextBoxColumn.Width = 30
        '
        'C20DataGridViewTextBoxColumn
        '
        Me.C20DataGridViewTextBoxColumn.DataPropertyName = "C_20"
        Me.C20DataGridViewTextBoxColumn.HeaderText = "C_20"
        Me.C20DataGridViewTextBoxColumn.Name = "C20DataGridViewTextBoxColumn"
        Me.C20DataGridViewTextBoxColumn.ReadOnly = True
        Me.C20DataGridViewTextBoxColumn.Width = 30
        '
        'S20DataGridViewTextBoxColumn
        '
        Me.S20DataGridViewTextBoxColumn.DataPropertyName = "S_20"
        Me.S20DataGridViewTextBoxColumn.HeaderText = "S_20"
        Me.S20DataGridViewTextBoxColumn.Name = "S20DataGridViewTextBoxColumn"
        Me.S20DataGridViewTextBoxColumn.ReadOnly = True
        Me.S20DataGridViewTextBoxColumn.Width = 30
        '
        'R20DataGridViewTextBoxColumn
        '
        Me.R20DataGridViewTextBoxColumn.DataPropertyName = "R_20"
        Me.R20DataGridViewTextBoxColumn.HeaderText = "R_20"
        Me.R20DataGridViewTextBoxColumn.Name = "R20DataGridViewTextBoxColumn"
        Me.R20DataGridViewTextBoxColumn.ReadOnly = True
        Me.R20DataGridViewTextBoxColumn.Width = 30
        '
        'C17DataGridViewTextBoxColumn
        '
        Me.C17DataGridViewTextBoxColumn.DataPropertyName = "C_17"
        Me.C17DataGridViewTextBoxColumn.HeaderText = "C_17"
        Me.C17DataGridViewTextBoxColumn.Name = "C17DataGridViewTextBoxColumn"
        Me.C17DataGridViewTextBoxColumn.ReadOnly = True
        Me.C17DataGridViewTextBoxColumn.Width = 30
        '
        'S17DataGridViewTextBoxColumn
        '
        Me.S17DataGridViewTextBoxColumn.DataPropertyName = "S_17"
        Me.S17DataGridViewTextBoxColumn.HeaderText = "S_17"
        Me.S17DataGridViewTextBoxColumn.Name = "S17DataGridViewTextBoxColumn"
        Me.S17DataGridViewTextBoxColumn.ReadOnly = True
        Me.S17DataGridViewTextBoxColumn.Width = 30
        '
        'R17DataGridViewTextBoxColumn
        '
        Me.R17DataGridViewTextBoxColumn.DataPropertyName = "R_17"
        Me.R17DataGridViewTextBoxColumn.HeaderText = "R_17"
        Me.R17DataGridViewTextBoxColumn.Name = "R17DataGridViewTextBoxColumn"
        Me.R17DataGridViewTextBoxColumn.ReadOnly = True
        Me.R17DataGridViewTextBoxColumn.Width = 30
        '
        'C15DataGridViewTextBoxColumn
        '
        Me.C15DataGridViewTextBoxColumn.DataPropertyName = "C_15"
        Me.C15DataGridViewTextBoxColumn.HeaderText = "C_15"
        Me.C15DataGridViewTextBoxColumn.Name = "C15DataGridViewTextBoxColumn"
        Me.C15DataGridViewTextBoxColumn.ReadOnly = True
        Me.C15DataGridViewTextBoxColumn.Width = 30
        '
        'S15DataGridViewTextBoxColumn
        '
        Me.S15DataGridViewTextBoxColumn.DataPropertyName = "S_15"
        Me.S15DataGridViewTextBoxColumn.HeaderText = "S_15"
        Me.S15DataGridViewTextBoxColumn.Name = "S15DataGridViewTextBoxColumn"
        Me.S15DataGridViewTextBoxColumn.ReadOnly = True
        Me.S15DataGridViewTextBoxColumn.Width = 30
        '
        'R15DataGridViewTextBoxColumn
        '
        Me.R15DataGridViewTextBoxColumn.DataPropertyName = "R_15"
        Me.R15DataGridViewTextBoxColumn.HeaderText = "R_15"
        Me.R15DataGridViewTextBoxColumn.Name = "R15DataGridViewTextBoxColumn"
        Me.R15DataGridViewTextBoxColumn.ReadOnly = True
        Me.R15DataGridViewTextBoxColumn.Width = 30
        '
        'C12DataGridViewTextBoxColumn
        '
        Me.C12DataGridViewTextBoxColumn.DataPropertyName = "C_12"
        Me.C12DataGridViewTextBoxColumn.HeaderText = "C_12"
        Me.C12DataGridViewTextBoxColumn.Name = "C12DataGridViewTextBoxColumn"
        Me.C12DataGridViewTextBoxColumn.ReadOnly = True
        Me.C12DataGridViewTextBoxColumn.Width = 30
        '
        'S12DataGridViewTextBoxColumn
        '
        Me.S12DataGridViewTextBoxColumn.DataPropertyName = "S_12"
        Me.S12DataGridViewTextBoxColumn.HeaderText = "S_12"
        Me.S12DataGridViewTextBoxColumn.Name = "S12DataGridViewTextBoxColumn"
        Me.S12DataGridViewTextBoxColumn.ReadOnly = True
        Me.S12DataGridViewTextBoxColumn.Width = 30
        '
        'R12DataGridViewTextBoxColumn
        '
        Me.R12DataGridViewTextBoxColumn.DataPropertyName = "R_12"
        Me.R12DataGridViewTextBoxColumn.HeaderText = "R_12"
        Me.R12DataGridViewTextBoxColumn.Name = "R12DataGridViewTextBoxColumn"
        Me.R12DataGridViewTextBoxColumn.ReadOnly = True
        Me.R12DataGridViewTextBoxColumn.Width = 30
        '
        'C10DataGridViewTextBoxColumn
        '
        Me.C10DataGridViewTextBoxColumn.DataPropertyName = "C_10"
        Me.C10DataGridViewTextBoxColumn.HeaderText = "C_10"
        Me.C10DataGridViewTextBoxColumn.Name = "C10DataGridViewTextBoxColumn"
        Me.C10DataGridViewTextBoxColumn.ReadOnly = True
        Me.C10DataGridViewTextBoxColumn.Width = 30
        '
        'S10DataGridViewTextBoxColumn
        '
        Me.S10DataGridViewTextBoxColumn.DataPropertyName = "S_10"
        Me.S10DataGridViewTextBoxColumn.HeaderText = "S_10"
        Me.S10DataGridViewTextBoxColumn.Name = "S10DataGridViewTextBoxColumn"
        Me.S10DataGridViewTextBoxColumn.ReadOnly = True
        Me.S10DataGridViewTextBoxColumn.Width = 30
        '
        'R10DataGridViewTextBoxColumn
        '
        Me.R10DataGridViewTextBoxColumn.DataPropertyName = "R_10"
        Me.R10DataGridViewTextBoxColumn.HeaderText = "R_10"
        Me.R10DataGridViewTextBoxColumn.Name = "R10DataGridViewTextBoxColumn"
        Me.R10DataGridViewTextBoxColumn.ReadOnly = True
        Me.R10DataGridViewTextBoxColumn.Width = 30
        '
        'F10DataGridViewTextBoxColumn1
        '
        Me.F10DataGridViewTextBoxColumn1.DataPropertyName = "F_10"
        Me.F10DataGridViewTextBoxColumn1.HeaderText = "Cal"
        Me.F10DataGridViewTextBoxColumn1.Name = "F10DataGridViewTextBoxColumn1"
        Me.F10DataGridViewTextBoxColumn1.ReadOnly = True
        Me.F10DataGridViewTextBoxColumn1.Visible = False
        Me.F10DataGridViewTextBoxColumn1.Width = 30
        '
        'C06DataGridViewTextBoxColumn
        '
        Me.C06DataGridViewTextBoxColumn.DataPropertyName = "C_06"
        Me.C06DataGridViewTextBoxColumn.HeaderText = "C_06"
        Me.C06DataGridViewTextBoxColumn.Name = "C06DataGridViewTextBoxColumn"
        Me.C06DataGridViewTextBoxColumn.ReadOnly = True
        Me.C06DataGridViewTextBoxColumn.Width = 30
        '
        'S06DataGridViewTextBoxColumn
        '
        Me.S06DataGridViewTextBoxColumn.DataPropertyName = "S_06"
        Me.S06DataGridViewTextBoxColumn.HeaderText = "S_06"
        Me.S06DataGridViewTextBoxColumn.Name = "S06DataGridViewTextBoxColumn"
        Me.S06DataGridViewTextBoxColumn.ReadOnly = True
        Me.S06DataGridViewTextBoxColumn.Width = 30
        '
        'R06DataGridViewTextBoxColumn
        '
        Me.R06DataGridViewTextBoxColumn.DataPropertyName = "R_06"
        Me.R06DataGridViewTextBoxColumn.HeaderText = "R_06"
        Me.R06DataGridViewTextBoxColumn.Name = "R06DataGridViewTextBoxColumn"
        Me.R06DataGridViewTextBoxColumn.ReadOnly = True
        Me.R06DataGridViewTextBoxColumn.Width = 30
        '
        'F06DataGridViewTextBoxColumn1
        '
        Me.F06DataGridViewTextBoxColumn1.DataPropertyName = "F_06"
        Me.F06DataGridViewTextBoxColumn1.HeaderText = "Frq"
        Me.F06DataGridViewTextBoxColumn1.Name = "F06DataGridViewTextBoxColumn1"
        Me.F06DataGridViewTextBoxColumn1.ReadOnly = True
        Me.F06DataGridViewTextBoxColumn1.Visible = False
        Me.F06DataGridViewTextBoxColumn1.Width = 30
        '
        'SA02DataGridViewTextBoxColumn
        '
        Me.SA02DataGridViewTextBoxColumn.DataPropertyName = "SA_02"
        Me.SA02DataGridViewTextBoxColumn.HeaderText = "Mod"
        Me.SA02DataGridViewTextBoxColumn.Name = "SA02DataGridViewTextBoxColumn"
        Me.SA02DataGridViewTextBoxColumn.ReadOnly = True
        Me.SA02DataGridViewTextBoxColumn.Visible = False
        Me.SA02DataGridViewTextBoxColumn.Width = 30
        '
        'PotoDataGridViewTextBoxColumn
        '
        Me.PotoDataGridViewTextBoxColumn.DataPropertyName = "Poto"
        Me.PotoDataGridViewTextBoxColumn.HeaderText = "Poto"
        Me.PotoDataGridViewTextBoxColumn.Name = "PotoDataGridViewTextBoxColumn"
        Me.PotoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PotoDataGridViewTextBoxColumn.Width = 30
        '
        'YOBIDataGridViewTextBoxColumn
        '
        Me.YOBIDataGridViewTextBoxColumn.DataPropertyName = "YOBI"
        Me.YOBIDataGridViewTextBoxColumn.HeaderText = "YOBI"
        Me.YOBIDataGridViewTextBoxColumn.Name = "YOBIDataGridViewTextBoxColumn"
        Me.YOBIDataGridViewTextBoxColumn.ReadOnly = True
        Me.YOBIDataGridViewTextBoxColumn.Width = 30
        '
        'MEMO1DataGridViewTextBoxColumn1
        '
        Me.MEMO1DataGridViewTextBoxColumn1.DataPropertyName = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn1.HeaderText = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn1.Name = "MEMO1DataGridViewTextBoxColumn1"
        Me.MEMO1DataGridViewTextBoxColumn1.ReadOnly = True
        Me.MEMO1DataGridViewTextBoxColumn1.Width = 30
        '
        'HAMCANBindingSource
        '
        Me.HAMCANBindingSource.DataMember = "HAMCAN"
        Me.HAMCANBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label1)
        Me.TabPage8.Controls.Add(Me.HAMLOGDataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1273, 409)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "　作業用業務日誌（ 使用不可 ）　"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1032, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(239, 374)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'HAMLOGDataGridView
        '
        Me.HAMLOGDataGridView.AllowUserToAddRows = False
        Me.HAMLOGDataGridView.AutoGenerateColumns = False
        Me.HAMLOGDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HAMLOGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMLOGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QSOnoDataGridViewTextBoxColumn1, Me.CallsignDataGridViewTextBoxColumn1, Me.DateTimeDataGridViewTextBoxColumn2, Me.ModeDataGridViewTextBoxColumn2, Me.FRQDataGridViewTextBoxColumn1, Me.HRSDataGridViewTextBoxColumn1, Me.MRSDataGridViewTextBoxColumn1, Me.PREDataGridViewTextBoxColumn2, Me.DXCCnoDataGridViewTextBoxColumn2, Me.HandleDataGridViewTextBoxColumn1, Me.QTHDataGridViewTextBoxColumn1, Me.ManagerDataGridViewTextBoxColumn2, Me.PDataGridViewTextBoxColumn1, Me.ZONEDataGridViewTextBoxColumn2, Me.QSLTDataGridViewTextBoxColumn1, Me.QSLRDataGridViewTextBoxColumn1, Me.LoTWRDataGridViewTextBoxColumn1, Me.EQSLDataGridViewTextBoxColumn, Me.MEMO1DataGridViewTextBoxColumn2, Me.MEMO2DataGridViewTextBoxColumn1, Me.IOTADataGridViewTextBoxColumn1, Me.JCCDataGridViewTextBoxColumn1, Me.GLDataGridViewTextBoxColumn2, Me.PotoDataGridViewTextBoxColumn1, Me.HidouDataGridViewTextBoxColumn1, Me.MidouDataGridViewTextBoxColumn1, Me.PREsortDataGridViewTextBoxColumn1, Me.RIGDataGridViewTextBoxColumn1, Me.INPDataGridViewTextBoxColumn1, Me.DXsinseiDataGridViewTextBoxColumn1, Me.Yobi1DataGridViewTextBoxColumn, Me.Yobi2DataGridViewTextBoxColumn})
        Me.HAMLOGDataGridView.DataSource = Me.HAMLOGBindingSource
        Me.HAMLOGDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.HAMLOGDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HAMLOGDataGridView.Name = "HAMLOGDataGridView"
        Me.HAMLOGDataGridView.ReadOnly = True
        Me.HAMLOGDataGridView.RowTemplate.Height = 21
        Me.HAMLOGDataGridView.Size = New System.Drawing.Size(1021, 409)
        Me.HAMLOGDataGridView.TabIndex = 0
    End Sub


End Class
