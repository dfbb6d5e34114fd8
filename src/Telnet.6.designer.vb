Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Telnet))
        '
        'QSOnoDataGridViewTextBoxColumn1
        '
        Me.QSOnoDataGridViewTextBoxColumn1.DataPropertyName = "QSOno"
        Me.QSOnoDataGridViewTextBoxColumn1.HeaderText = "QSOno"
        Me.QSOnoDataGridViewTextBoxColumn1.Name = "QSOnoDataGridViewTextBoxColumn1"
        Me.QSOnoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QSOnoDataGridViewTextBoxColumn1.Visible = False
        '
        'CallsignDataGridViewTextBoxColumn1
        '
        Me.CallsignDataGridViewTextBoxColumn1.DataPropertyName = "Callsign"
        Me.CallsignDataGridViewTextBoxColumn1.HeaderText = "Callsign"
        Me.CallsignDataGridViewTextBoxColumn1.Name = "CallsignDataGridViewTextBoxColumn1"
        Me.CallsignDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DateTimeDataGridViewTextBoxColumn2
        '
        Me.DateTimeDataGridViewTextBoxColumn2.DataPropertyName = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn2.HeaderText = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn2.Name = "DateTimeDataGridViewTextBoxColumn2"
        Me.DateTimeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DateTimeDataGridViewTextBoxColumn2.Width = 140
        '
        'ModeDataGridViewTextBoxColumn2
        '
        Me.ModeDataGridViewTextBoxColumn2.DataPropertyName = "Mode"
        Me.ModeDataGridViewTextBoxColumn2.HeaderText = "Mode"
        Me.ModeDataGridViewTextBoxColumn2.Name = "ModeDataGridViewTextBoxColumn2"
        Me.ModeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ModeDataGridViewTextBoxColumn2.Width = 60
        '
        'FRQDataGridViewTextBoxColumn1
        '
        Me.FRQDataGridViewTextBoxColumn1.DataPropertyName = "FRQ"
        Me.FRQDataGridViewTextBoxColumn1.HeaderText = "FRQ"
        Me.FRQDataGridViewTextBoxColumn1.Name = "FRQDataGridViewTextBoxColumn1"
        Me.FRQDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FRQDataGridViewTextBoxColumn1.Width = 80
        '
        'HRSDataGridViewTextBoxColumn1
        '
        Me.HRSDataGridViewTextBoxColumn1.DataPropertyName = "HRS"
        Me.HRSDataGridViewTextBoxColumn1.HeaderText = "HRS"
        Me.HRSDataGridViewTextBoxColumn1.Name = "HRSDataGridViewTextBoxColumn1"
        Me.HRSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HRSDataGridViewTextBoxColumn1.Width = 40
        '
        'MRSDataGridViewTextBoxColumn1
        '
        Me.MRSDataGridViewTextBoxColumn1.DataPropertyName = "MRS"
        Me.MRSDataGridViewTextBoxColumn1.HeaderText = "MRS"
        Me.MRSDataGridViewTextBoxColumn1.Name = "MRSDataGridViewTextBoxColumn1"
        Me.MRSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MRSDataGridViewTextBoxColumn1.Width = 40
        '
        'PREDataGridViewTextBoxColumn2
        '
        Me.PREDataGridViewTextBoxColumn2.DataPropertyName = "PRE"
        Me.PREDataGridViewTextBoxColumn2.HeaderText = "PRE"
        Me.PREDataGridViewTextBoxColumn2.Name = "PREDataGridViewTextBoxColumn2"
        Me.PREDataGridViewTextBoxColumn2.ReadOnly = True
        Me.PREDataGridViewTextBoxColumn2.Width = 55
        '
        'DXCCnoDataGridViewTextBoxColumn2
        '
        Me.DXCCnoDataGridViewTextBoxColumn2.DataPropertyName = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn2.HeaderText = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn2.Name = "DXCCnoDataGridViewTextBoxColumn2"
        Me.DXCCnoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DXCCnoDataGridViewTextBoxColumn2.Width = 35
        '
        'HandleDataGridViewTextBoxColumn1
        '
        Me.HandleDataGridViewTextBoxColumn1.DataPropertyName = "Handle"
        Me.HandleDataGridViewTextBoxColumn1.HeaderText = "Handle"
        Me.HandleDataGridViewTextBoxColumn1.Name = "HandleDataGridViewTextBoxColumn1"
        Me.HandleDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QTHDataGridViewTextBoxColumn1
        '
        Me.QTHDataGridViewTextBoxColumn1.DataPropertyName = "QTH"
        Me.QTHDataGridViewTextBoxColumn1.HeaderText = "QTH"
        Me.QTHDataGridViewTextBoxColumn1.Name = "QTHDataGridViewTextBoxColumn1"
        Me.QTHDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ManagerDataGridViewTextBoxColumn2
        '
        Me.ManagerDataGridViewTextBoxColumn2.DataPropertyName = "Manager"
        Me.ManagerDataGridViewTextBoxColumn2.HeaderText = "Manager"
        Me.ManagerDataGridViewTextBoxColumn2.Name = "ManagerDataGridViewTextBoxColumn2"
        Me.ManagerDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ManagerDataGridViewTextBoxColumn2.Width = 80
        '
        'PDataGridViewTextBoxColumn1
        '
        Me.PDataGridViewTextBoxColumn1.DataPropertyName = "P"
        Me.PDataGridViewTextBoxColumn1.HeaderText = "P"
        Me.PDataGridViewTextBoxColumn1.Name = "PDataGridViewTextBoxColumn1"
        Me.PDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PDataGridViewTextBoxColumn1.Width = 20
        '
        'ZONEDataGridViewTextBoxColumn2
        '
        Me.ZONEDataGridViewTextBoxColumn2.DataPropertyName = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn2.HeaderText = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn2.Name = "ZONEDataGridViewTextBoxColumn2"
        Me.ZONEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ZONEDataGridViewTextBoxColumn2.Width = 40
        '
        'QSLTDataGridViewTextBoxColumn1
        '
        Me.QSLTDataGridViewTextBoxColumn1.DataPropertyName = "QSLT"
        Me.QSLTDataGridViewTextBoxColumn1.HeaderText = "QSLT"
        Me.QSLTDataGridViewTextBoxColumn1.Name = "QSLTDataGridViewTextBoxColumn1"
        Me.QSLTDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QSLTDataGridViewTextBoxColumn1.Width = 18
        '
        'QSLRDataGridViewTextBoxColumn1
        '
        Me.QSLRDataGridViewTextBoxColumn1.DataPropertyName = "QSLR"
        Me.QSLRDataGridViewTextBoxColumn1.HeaderText = "QSLR"
        Me.QSLRDataGridViewTextBoxColumn1.Name = "QSLRDataGridViewTextBoxColumn1"
        Me.QSLRDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QSLRDataGridViewTextBoxColumn1.Width = 18
        '
        'LoTWRDataGridViewTextBoxColumn1
        '
        Me.LoTWRDataGridViewTextBoxColumn1.DataPropertyName = "LoTW_R"
        Me.LoTWRDataGridViewTextBoxColumn1.HeaderText = "LoTW_R"
        Me.LoTWRDataGridViewTextBoxColumn1.Name = "LoTWRDataGridViewTextBoxColumn1"
        Me.LoTWRDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LoTWRDataGridViewTextBoxColumn1.Width = 18
        '
        'EQSLDataGridViewTextBoxColumn
        '
        Me.EQSLDataGridViewTextBoxColumn.DataPropertyName = "eQSL"
        Me.EQSLDataGridViewTextBoxColumn.HeaderText = "eQSL"
        Me.EQSLDataGridViewTextBoxColumn.Name = "EQSLDataGridViewTextBoxColumn"
        Me.EQSLDataGridViewTextBoxColumn.ReadOnly = True
        Me.EQSLDataGridViewTextBoxColumn.Width = 18
        '
        'MEMO1DataGridViewTextBoxColumn2
        '
        Me.MEMO1DataGridViewTextBoxColumn2.DataPropertyName = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn2.HeaderText = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn2.Name = "MEMO1DataGridViewTextBoxColumn2"
        Me.MEMO1DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'MEMO2DataGridViewTextBoxColumn1
        '
        Me.MEMO2DataGridViewTextBoxColumn1.DataPropertyName = "MEMO2"
        Me.MEMO2DataGridViewTextBoxColumn1.HeaderText = "MEMO2"
        Me.MEMO2DataGridViewTextBoxColumn1.Name = "MEMO2DataGridViewTextBoxColumn1"
        Me.MEMO2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IOTADataGridViewTextBoxColumn1
        '
        Me.IOTADataGridViewTextBoxColumn1.DataPropertyName = "IOTA"
        Me.IOTADataGridViewTextBoxColumn1.HeaderText = "IOTA"
        Me.IOTADataGridViewTextBoxColumn1.Name = "IOTADataGridViewTextBoxColumn1"
        Me.IOTADataGridViewTextBoxColumn1.ReadOnly = True
        Me.IOTADataGridViewTextBoxColumn1.Width = 50
        '
        'JCCDataGridViewTextBoxColumn1
        '
        Me.JCCDataGridViewTextBoxColumn1.DataPropertyName = "JCC"
        Me.JCCDataGridViewTextBoxColumn1.HeaderText = "JCC"
        Me.JCCDataGridViewTextBoxColumn1.Name = "JCCDataGridViewTextBoxColumn1"
        Me.JCCDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JCCDataGridViewTextBoxColumn1.Width = 60
        '
        'GLDataGridViewTextBoxColumn2
        '
        Me.GLDataGridViewTextBoxColumn2.DataPropertyName = "GL"
        Me.GLDataGridViewTextBoxColumn2.HeaderText = "GL"
        Me.GLDataGridViewTextBoxColumn2.Name = "GLDataGridViewTextBoxColumn2"
        Me.GLDataGridViewTextBoxColumn2.ReadOnly = True
        Me.GLDataGridViewTextBoxColumn2.Width = 50
        '
        'PotoDataGridViewTextBoxColumn1
        '
        Me.PotoDataGridViewTextBoxColumn1.DataPropertyName = "Poto"
        Me.PotoDataGridViewTextBoxColumn1.HeaderText = "Poto"
        Me.PotoDataGridViewTextBoxColumn1.Name = "PotoDataGridViewTextBoxColumn1"
        Me.PotoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PotoDataGridViewTextBoxColumn1.Width = 50
        '
        'HidouDataGridViewTextBoxColumn1
        '
        Me.HidouDataGridViewTextBoxColumn1.DataPropertyName = "Hidou"
        Me.HidouDataGridViewTextBoxColumn1.HeaderText = "Hidou"
        Me.HidouDataGridViewTextBoxColumn1.Name = "HidouDataGridViewTextBoxColumn1"
        Me.HidouDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HidouDataGridViewTextBoxColumn1.Width = 50
        '
        'MidouDataGridViewTextBoxColumn1
        '
        Me.MidouDataGridViewTextBoxColumn1.DataPropertyName = "Midou"
        Me.MidouDataGridViewTextBoxColumn1.HeaderText = "Midou"
        Me.MidouDataGridViewTextBoxColumn1.Name = "MidouDataGridViewTextBoxColumn1"
        Me.MidouDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MidouDataGridViewTextBoxColumn1.Width = 50
        '
        'PREsortDataGridViewTextBoxColumn1
        '
        Me.PREsortDataGridViewTextBoxColumn1.DataPropertyName = "PREsort"
        Me.PREsortDataGridViewTextBoxColumn1.HeaderText = "PREsort"
        Me.PREsortDataGridViewTextBoxColumn1.Name = "PREsortDataGridViewTextBoxColumn1"
        Me.PREsortDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PREsortDataGridViewTextBoxColumn1.Width = 50
        '
        'RIGDataGridViewTextBoxColumn1
        '
        Me.RIGDataGridViewTextBoxColumn1.DataPropertyName = "RIG"
        Me.RIGDataGridViewTextBoxColumn1.HeaderText = "RIG"
        Me.RIGDataGridViewTextBoxColumn1.Name = "RIGDataGridViewTextBoxColumn1"
        Me.RIGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.RIGDataGridViewTextBoxColumn1.Width = 50
        '
        'INPDataGridViewTextBoxColumn1
        '
        Me.INPDataGridViewTextBoxColumn1.DataPropertyName = "INP"
        Me.INPDataGridViewTextBoxColumn1.HeaderText = "INP"
        Me.INPDataGridViewTextBoxColumn1.Name = "INPDataGridViewTextBoxColumn1"
        Me.INPDataGridViewTextBoxColumn1.ReadOnly = True
        Me.INPDataGridViewTextBoxColumn1.Width = 30
        '
        'DXsinseiDataGridViewTextBoxColumn1
        '
        Me.DXsinseiDataGridViewTextBoxColumn1.DataPropertyName = "DXsinsei"
        Me.DXsinseiDataGridViewTextBoxColumn1.HeaderText = "DXsinsei"
        Me.DXsinseiDataGridViewTextBoxColumn1.Name = "DXsinseiDataGridViewTextBoxColumn1"
        Me.DXsinseiDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DXsinseiDataGridViewTextBoxColumn1.Width = 40
        '
        'Yobi1DataGridViewTextBoxColumn
        '
        Me.Yobi1DataGridViewTextBoxColumn.DataPropertyName = "Yobi1"
        Me.Yobi1DataGridViewTextBoxColumn.HeaderText = "Yobi1"
        Me.Yobi1DataGridViewTextBoxColumn.Name = "Yobi1DataGridViewTextBoxColumn"
        Me.Yobi1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Yobi1DataGridViewTextBoxColumn.Width = 50
        '
        'Yobi2DataGridViewTextBoxColumn
        '
        Me.Yobi2DataGridViewTextBoxColumn.DataPropertyName = "Yobi2"
        Me.Yobi2DataGridViewTextBoxColumn.HeaderText = "Yobi2"
        Me.Yobi2DataGridViewTextBoxColumn.Name = "Yobi2DataGridViewTextBoxColumn"
        Me.Yobi2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Yobi2DataGridViewTextBoxColumn.Width = 50
        '
        'HAMLOGBindingSource
        '
        Me.HAMLOGBindingSource.DataMember = "HAMLOG"
        Me.HAMLOGBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.HAMXCDataGridView)
        Me.TabPage9.Location = New System.Drawing.Point(4, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1273, 409)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "　作業用学習リスト（使用不可）　"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'HAMXCDataGridView
        '
        Me.HAMXCDataGridView.AutoGenerateColumns = False
        Me.HAMXCDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMXCDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.HAMXCDataGridView.DataSource = Me.HAMXCBindingSource
        Me.HAMXCDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HAMXCDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HAMXCDataGridView.Name = "HAMXCDataGridView"
        Me.HAMXCDataGridView.RowTemplate.Height = 21
        Me.HAMXCDataGridView.Size = New System.Drawing.Size(1273, 409)
        Me.HAMXCDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OldPRE"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OldPRE"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 200
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "NWPRE"
        Me.DataGridViewTextBoxColumn21.HeaderText = "NWPRE"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 200
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "DXCCno"
        Me.DataGridViewTextBoxColumn22.HeaderText = "DXCCno"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 200
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 200
        '
        'HAMXCBindingSource
        '
        Me.HAMXCBindingSource.DataMember = "HAMXC"
        Me.HAMXCBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'Text_TelMsg
        '
        Me.Text_TelMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_TelMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_TelMsg.ForeColor = System.Drawing.Color.Yellow
        Me.Text_TelMsg.Location = New System.Drawing.Point(556, 0)
        Me.Text_TelMsg.Multiline = True
        Me.Text_TelMsg.Name = "Text_TelMsg"
        Me.Text_TelMsg.Size = New System.Drawing.Size(723, 44)
        Me.Text_TelMsg.TabIndex = 233
        Me.Text_TelMsg.Text = "メッセージ"
        '
        'Timer_Msg
        '
        Me.Timer_Msg.Interval = Interval_PEDck
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DXCCno"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DXCCno"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 60
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "GL"
        Me.DataGridViewTextBoxColumn54.HeaderText = "GL"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 50
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "T_RAG"
        Me.DataGridViewTextBoxColumn53.HeaderText = "時差"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 60
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "KM"
        Me.DataGridViewTextBoxColumn57.HeaderText = "距離"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 60
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Beam"
        Me.DataGridViewTextBoxColumn55.HeaderText = "SP"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 50
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "LP"
        Me.DataGridViewTextBoxColumn56.HeaderText = "LP"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "R_40"
        Me.DataGridViewTextBoxColumn29.HeaderText = "R_40"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 30
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "C_30"
        Me.DataGridViewTextBoxColumn30.HeaderText = "C_30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 30
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "R_30"
        Me.DataGridViewTextBoxColumn31.HeaderText = "R_30"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 30
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "C_20"
        Me.DataGridViewTextBoxColumn32.HeaderText = "C_20"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 30
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "S_20"
        Me.DataGridViewTextBoxColumn33.HeaderText = "S_20"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 30
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "R_20"
        Me.DataGridViewTextBoxColumn34.HeaderText = "R_20"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 30
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "C_17"
        Me.DataGridViewTextBoxColumn35.HeaderText = "C_17"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 30
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "S_17"
        Me.DataGridViewTextBoxColumn36.HeaderText = "S_17"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 30
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "R_17"
        Me.DataGridViewTextBoxColumn37.HeaderText = "R_17"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 30
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "C_15"
        Me.DataGridViewTextBoxColumn38.HeaderText = "C_15"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 30
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "S_15"
        Me.DataGridViewTextBoxColumn39.HeaderText = "S_15"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 30
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "R_15"
        Me.DataGridViewTextBoxColumn40.HeaderText = "R_15"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 30
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "C_12"
        Me.DataGridViewTextBoxColumn41.HeaderText = "C_12"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 30
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "S_12"
        Me.DataGridViewTextBoxColumn42.HeaderText = "S_12"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 30
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "R_12"
        Me.DataGridViewTextBoxColumn43.HeaderText = "R_12"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 30
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "C_10"
        Me.DataGridViewTextBoxColumn44.HeaderText = "C_10"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 30
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "S_10"
        Me.DataGridViewTextBoxColumn45.HeaderText = "S_10"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 30
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "R_10"
        Me.DataGridViewTextBoxColumn46.HeaderText = "R_10"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 30
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "F_10"
        Me.DataGridViewTextBoxColumn47.HeaderText = "F_10"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 30
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "C_06"
        Me.DataGridViewTextBoxColumn48.HeaderText = "C_06"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 30
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "S_06"
        Me.DataGridViewTextBoxColumn49.HeaderText = "S_06"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 30
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "R_06"
        Me.DataGridViewTextBoxColumn50.HeaderText = "R_06"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 30
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "F_06"
        Me.DataGridViewTextBoxColumn51.HeaderText = "F_06"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 30
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "SA_02"
        Me.DataGridViewTextBoxColumn52.HeaderText = "SA_02"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 30
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "YOBI"
        Me.DataGridViewTextBoxColumn59.HeaderText = "YOBI"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 50
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MEMO1"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MEMO1"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 50
        '
        'DATETIMEDataGridViewTextBoxColumn1
        '
        Me.DATETIMEDataGridViewTextBoxColumn1.DataPropertyName = "DATE_TIME"
        Me.DATETIMEDataGridViewTextBoxColumn1.HeaderText = "DATE_TIME"
        Me.DATETIMEDataGridViewTextBoxColumn1.Name = "DATETIMEDataGridViewTextBoxColumn1"
        '
        'DXNAMEDataGridViewTextBoxColumn1
        '
        Me.DXNAMEDataGridViewTextBoxColumn1.DataPropertyName = "DX_NAME"
        Me.DXNAMEDataGridViewTextBoxColumn1.HeaderText = "DX_NAME"
        Me.DXNAMEDataGridViewTextBoxColumn1.Name = "DXNAMEDataGridViewTextBoxColumn1"
        '
        'ManagerDataGridViewTextBoxColumn1
        '
        Me.ManagerDataGridViewTextBoxColumn1.DataPropertyName = "Manager"
        Me.ManagerDataGridViewTextBoxColumn1.HeaderText = "Manager"
        Me.ManagerDataGridViewTextBoxColumn1.Name = "ManagerDataGridViewTextBoxColumn1"
        '
        'UPNAMEDataGridViewTextBoxColumn1
        '
        Me.UPNAMEDataGridViewTextBoxColumn1.DataPropertyName = "UP_NAME"
        Me.UPNAMEDataGridViewTextBoxColumn1.HeaderText = "UP_NAME"
        Me.UPNAMEDataGridViewTextBoxColumn1.Name = "UPNAMEDataGridViewTextBoxColumn1"
        '
        'YOBI1DataGridViewTextBoxColumn1
        '
        Me.YOBI1DataGridViewTextBoxColumn1.DataPropertyName = "YOBI1"
        Me.YOBI1DataGridViewTextBoxColumn1.HeaderText = "YOBI1"
        Me.YOBI1DataGridViewTextBoxColumn1.Name = "YOBI1DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "DATE_TIME"
        Me.DataGridViewTextBoxColumn61.HeaderText = "DATE_TIME"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 120
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "DX_NAME"
        Me.DataGridViewTextBoxColumn62.HeaderText = "DX_NAME"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 120
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Manager"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Manager"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 120
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "UP_NAME"
        Me.DataGridViewTextBoxColumn64.HeaderText = "UP_NAME"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 120
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "YOBI1"
        Me.DataGridViewTextBoxColumn65.HeaderText = "YOBI1"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 120
        '
        'QSOnoDataGridViewTextBoxColumn
        '
        Me.QSOnoDataGridViewTextBoxColumn.DataPropertyName = "QSOno"
        Me.QSOnoDataGridViewTextBoxColumn.HeaderText = "QSOno"
        Me.QSOnoDataGridViewTextBoxColumn.Name = "QSOnoDataGridViewTextBoxColumn"
        '
        'CallsignDataGridViewTextBoxColumn
        '
        Me.CallsignDataGridViewTextBoxColumn.DataPropertyName = "Callsign"
        Me.CallsignDataGridViewTextBoxColumn.HeaderText = "Callsign"
        Me.CallsignDataGridViewTextBoxColumn.Name = "CallsignDataGridViewTextBoxColumn"
        '
        'DateTimeDataGridViewTextBoxColumn
        '
        Me.DateTimeDataGridViewTextBoxColumn.DataPropertyName = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn.HeaderText = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn.Name = "DateTimeDataGridViewTextBoxColumn"
        '
        'HRSDataGridViewTextBoxColumn
        '
        Me.HRSDataGridViewTextBoxColumn.DataPropertyName = "HRS"
        Me.HRSDataGridViewTextBoxColumn.HeaderText = "HRS"
        Me.HRSDataGridViewTextBoxColumn.Name = "HRSDataGridViewTextBoxColumn"
        '
        'MRSDataGridViewTextBoxColumn
        '
        Me.MRSDataGridViewTextBoxColumn.DataPropertyName = "MRS"
        Me.MRSDataGridViewTextBoxColumn.HeaderText = "MRS"
        Me.MRSDataGridViewTextBoxColumn.Name = "MRSDataGridViewTextBoxColumn"
        '
        'ModeDataGridViewTextBoxColumn
        '
        Me.ModeDataGridViewTextBoxColumn.DataPropertyName = "Mode"
        Me.ModeDataGridViewTextBoxColumn.HeaderText = "Mode"
        Me.ModeDataGridViewTextBoxColumn.Name = "ModeDataGridViewTextBoxColumn"
        '
        'FRQDataGridViewTextBoxColumn
        '
        Me.FRQDataGridViewTextBoxColumn.DataPropertyName = "FRQ"
        Me.FRQDataGridViewTextBoxColumn.HeaderText = "FRQ"
        Me.FRQDataGridViewTextBoxColumn.Name = "FRQDataGridViewTextBoxColumn"
        '
        'INPDataGridViewTextBoxColumn
        '
        Me.INPDataGridViewTextBoxColumn.DataPropertyName = "INP"
        Me.INPDataGridViewTextBoxColumn.HeaderText = "INP"
        Me.INPDataGridViewTextBoxColumn.Name = "INPDataGridViewTextBoxColumn"
        '
        'RIGDataGridViewTextBoxColumn
        '
        Me.RIGDataGridViewTextBoxColumn.DataPropertyName = "RIG"
        Me.RIGDataGridViewTextBoxColumn.HeaderText = "RIG"
        Me.RIGDataGridViewTextBoxColumn.Name = "RIGDataGridViewTextBoxColumn"
        '
        'HandleDataGridViewTextBoxColumn
        '
        Me.HandleDataGridViewTextBoxColumn.DataPropertyName = "Handle"
        Me.HandleDataGridViewTextBoxColumn.HeaderText = "Handle"
        Me.HandleDataGridViewTextBoxColumn.Name = "HandleDataGridViewTextBoxColumn"
        '
        'PREDataGridViewTextBoxColumn
        '
        Me.PREDataGridViewTextBoxColumn.DataPropertyName = "PRE"
        Me.PREDataGridViewTextBoxColumn.HeaderText = "PRE"
        Me.PREDataGridViewTextBoxColumn.Name = "PREDataGridViewTextBoxColumn"
        '
        'QSLTDataGridViewTextBoxColumn
        '
        Me.QSLTDataGridViewTextBoxColumn.DataPropertyName = "QSLT"
        Me.QSLTDataGridViewTextBoxColumn.HeaderText = "QSLT"
        Me.QSLTDataGridViewTextBoxColumn.Name = "QSLTDataGridViewTextBoxColumn"
        '
        'QSLRDataGridViewTextBoxColumn
        '
        Me.QSLRDataGridViewTextBoxColumn.DataPropertyName = "QSLR"
        Me.QSLRDataGridViewTextBoxColumn.HeaderText = "QSLR"
        Me.QSLRDataGridViewTextBoxColumn.Name = "QSLRDataGridViewTextBoxColumn"
        '
        'MEMO1DataGridViewTextBoxColumn
        '
        Me.MEMO1DataGridViewTextBoxColumn.DataPropertyName = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn.HeaderText = "MEMO1"
        Me.MEMO1DataGridViewTextBoxColumn.Name = "MEMO1DataGridViewTextBoxColumn"
        '
        'ZONEDataGridViewTextBoxColumn
        '
        Me.ZONEDataGridViewTextBoxColumn.DataPropertyName = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn.HeaderText = "ZONE"
        Me.ZONEDataGridViewTextBoxColumn.Name = "ZONEDataGridViewTextBoxColumn"
        '
        'ManagerDataGridViewTextBoxColumn
        '
        Me.ManagerDataGridViewTextBoxColumn.DataPropertyName = "Manager"
        Me.ManagerDataGridViewTextBoxColumn.HeaderText = "Manager"
        Me.ManagerDataGridViewTextBoxColumn.Name = "ManagerDataGridViewTextBoxColumn"
        '
        'MEMO2DataGridViewTextBoxColumn
        '
        Me.MEMO2DataGridViewTextBoxColumn.DataPropertyName = "MEMO2"
        Me.MEMO2DataGridViewTextBoxColumn.HeaderText = "MEMO2"
        Me.MEMO2DataGridViewTextBoxColumn.Name = "MEMO2DataGridViewTextBoxColumn"
        '
        'JCCDataGridViewTextBoxColumn
        '
        Me.JCCDataGridViewTextBoxColumn.DataPropertyName = "JCC"
        Me.JCCDataGridViewTextBoxColumn.HeaderText = "JCC"
        Me.JCCDataGridViewTextBoxColumn.Name = "JCCDataGridViewTextBoxColumn"
        '
        'QTHDataGridViewTextBoxColumn
        '
        Me.QTHDataGridViewTextBoxColumn.DataPropertyName = "QTH"
        Me.QTHDataGridViewTextBoxColumn.HeaderText = "QTH"
        Me.QTHDataGridViewTextBoxColumn.Name = "QTHDataGridViewTextBoxColumn"
        '
        'PDataGridViewTextBoxColumn
        '
        Me.PDataGridViewTextBoxColumn.DataPropertyName = "P"
        Me.PDataGridViewTextBoxColumn.HeaderText = "P"
        Me.PDataGridViewTextBoxColumn.Name = "PDataGridViewTextBoxColumn"
        '
        'GLDataGridViewTextBoxColumn
        '
        Me.GLDataGridViewTextBoxColumn.DataPropertyName = "GL"
        Me.GLDataGridViewTextBoxColumn.HeaderText = "GL"
        Me.GLDataGridViewTextBoxColumn.Name = "GLDataGridViewTextBoxColumn"
        '
        'IOTADataGridViewTextBoxColumn
        '
        Me.IOTADataGridViewTextBoxColumn.DataPropertyName = "IOTA"
        Me.IOTADataGridViewTextBoxColumn.HeaderText = "IOTA"
        Me.IOTADataGridViewTextBoxColumn.Name = "IOTADataGridViewTextBoxColumn"
        '
        'MidouDataGridViewTextBoxColumn
        '
        Me.MidouDataGridViewTextBoxColumn.DataPropertyName = "Midou"
        Me.MidouDataGridViewTextBoxColumn.HeaderText = "Midou"
        Me.MidouDataGridViewTextBoxColumn.Name = "MidouDataGridViewTextBoxColumn"
        '
        'PREsortDataGridViewTextBoxColumn
        '
        Me.PREsortDataGridViewTextBoxColumn.DataPropertyName = "PREsort"
        Me.PREsortDataGridViewTextBoxColumn.HeaderText = "PREsort"
        Me.PREsortDataGridViewTextBoxColumn.Name = "PREsortDataGridViewTextBoxColumn"
        '
        'LoTWRDataGridViewTextBoxColumn
        '
        Me.LoTWRDataGridViewTextBoxColumn.DataPropertyName = "LoTW_R"
        Me.LoTWRDataGridViewTextBoxColumn.HeaderText = "LoTW_R"
        Me.LoTWRDataGridViewTextBoxColumn.Name = "LoTWRDataGridViewTextBoxColumn"
        '
        'HidouDataGridViewTextBoxColumn
        '
        Me.HidouDataGridViewTextBoxColumn.DataPropertyName = "Hidou"
        Me.HidouDataGridViewTextBoxColumn.HeaderText = "Hidou"
        Me.HidouDataGridViewTextBoxColumn.Name = "HidouDataGridViewTextBoxColumn"
        '
        'DXCCnoDataGridViewTextBoxColumn
        '
        Me.DXCCnoDataGridViewTextBoxColumn.DataPropertyName = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn.HeaderText = "DXCCno"
        Me.DXCCnoDataGridViewTextBoxColumn.Name = "DXCCnoDataGridViewTextBoxColumn"
        '
        'DXsinseiDataGridViewTextBoxColumn
        '
        Me.DXsinseiDataGridViewTextBoxColumn.DataPropertyName = "DXsinsei"
        Me.DXsinseiDataGridViewTextBoxColumn.HeaderText = "DXsinsei"
        Me.DXsinseiDataGridViewTextBoxColumn.Name = "DXsinseiDataGridViewTextBoxColumn"
        '
        'TelnetBindingNavigator
        '
        Me.TelnetBindingNavigator.AddNewItem = Nothing
        Me.TelnetBindingNavigator.BindingSource = Me.TelNetBindingSource
        Me.TelnetBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TelnetBindingNavigator.DeleteItem = Nothing
        Me.TelnetBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TelnetBindingNavigator.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TelnetBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TelnetBindingNavigator.Location = New System.Drawing.Point(1, 0)
        Me.TelnetBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TelnetBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TelnetBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TelnetBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TelnetBindingNavigator.Name = "TelnetBindingNavigator"
        Me.TelnetBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TelnetBindingNavigator.Size = New System.Drawing.Size(200, 25)
        Me.TelnetBindingNavigator.TabIndex = 234
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(26, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'But_MordChange
        '
        Me.But_MordChange.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.But_MordChange.Location = New System.Drawing.Point(318, 1)
        Me.But_MordChange.Name = "But_MordChange"
        Me.But_MordChange.Size = New System.Drawing.Size(65, 23)
        Me.But_MordChange.TabIndex = 289
        Me.But_MordChange.Text = "モード変更"
        Me.But_MordChange.UseVisualStyleBackColor = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HAMCANTableAdapter = Nothing
        Me.TableAdapterManager.HAMJCCTableAdapter = Nothing
        Me.TableAdapterManager.HAMLOGTableAdapter = Nothing
        Me.TableAdapterManager.HAMXCTableAdapter = Nothing
        Me.TableAdapterManager.IOTATableAdapter = Nothing
        Me.TableAdapterManager.KankyouTableAdapter = Nothing
        Me.TableAdapterManager.NenHamCanTableAdapter = Me.NenHamCanTableAdapter
        Me.TableAdapterManager.pedStationTableAdapter = Me.PedStationTableAdapter
        Me.TableAdapterManager.PK_QSLTableAdapter = Nothing
        Me.TableAdapterManager.TelNetTableAdapter = Me.TelNetTableAdapter
        Me.TableAdapterManager.UpdateOrder = JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NenHamCanTableAdapter
        '
        Me.NenHamCanTableAdapter.ClearBeforeFill = True
        '
        'PedStationTableAdapter
        '
        Me.PedStationTableAdapter.ClearBeforeFill = True
        '
        'TelNetTableAdapter
        '
        Me.TelNetTableAdapter.ClearBeforeFill = True
        '
        'HAMCANTableAdapter
        '
        Me.HAMCANTableAdapter.ClearBeforeFill = True
        '
        'HAMLOGTableAdapter
        '
        Me.HAMLOGTableAdapter.ClearBeforeFill = True
        '
        'HAMXCTableAdapter
        '
        Me.HAMXCTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Check_FT_Henkan
        '
        Me.Check_FT_Henkan.AutoSize = True
        Me.Check_FT_Henkan.Location = New System.Drawing.Point(252, 5)
        Me.Check_FT_Henkan.Name = "Check_FT_Henkan"
        Me.Check_FT_Henkan.Size = New System.Drawing.Size(65, 16)
        Me.Check_FT_Henkan.TabIndex = 294
        Me.Check_FT_Henkan.Text = "FT FRQ"
        Me.ToolTip1.SetToolTip(Me.Check_FT_Henkan, "ワーク欄へのFT８取り込み時の周波数変換" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　□＝基本周波数に変換して取込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　レ＝そのまま取り込み" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ワーク欄への取込周波数をキャリア周波数に変換）")
        Me.Check_FT_Henkan.UseVisualStyleBackColor = True
        '
        'Combo_Web
        '
        Me.Combo_Web.BackColor = System.Drawing.Color.Aquamarine
        Me.Combo_Web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo_Web.FormattingEnabled = True
        Me.Combo_Web.Items.AddRange(New Object() {"WW取込先", "WW", "JA"})
        Me.Combo_Web.Location = New System.Drawing.Point(389, 3)
        Me.Combo_Web.Name = "Combo_Web"
        Me.Combo_Web.Size = New System.Drawing.Size(79, 20)
        Me.Combo_Web.TabIndex = 296
        Me.Combo_Web.Text = "WW取込先"
        Me.ToolTip1.SetToolTip(Me.Combo_Web, "ＤＸスケープよりＪＡまたはＷＷＷからの直近５０件を取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取り込み先選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　WW　：　ＷＷＷ（全世界）からのレポート" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　　　　　（http://www.dxscape.com/jahfcw.html）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　JA　　：　ＪＡからのレポートのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　　　　　（http://www.dxscape.com/wwhfcw.html）")
        '
        'Timer_PEDck
        '
        Me.Timer_PEDck.Interval = 60000
        '
        'Telnet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1760, 485)
        Me.ControlBox = False
        Me.Controls.Add(Me.Combo_Web)
        Me.Controls.Add(Me.Check_FT_Henkan)
        Me.Controls.Add(Me.But_MordChange)
        Me.Controls.Add(Me.Group_BandScope)
        Me.Controls.Add(Me.But_CLS)
        Me.Controls.Add(Me.Tab_Telnet)
        Me.Controls.Add(Me.Combo_DEL)
        Me.Controls.Add(Me.TelnetBindingNavigator)
        Me.Controls.Add(Me.But_Tel_Help)
        Me.Controls.Add(Me.Text_TelnetMSG)
        Me.Controls.Add(Me.Text_TelMsg)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Telnet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "　　　　　Ｂ　Ｇ　Ａ　Ｌ　Ｏ　Ｇ　(.NET)　 テ　ル　ネ　ッ　ト　画　面"
        Me.ToolTip1.SetToolTip(Me, "次のような各自のフォルダーに変更して登録してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C:\Users\user01\AppData\Local\JTDX\wsjtx_log.adi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "正しくない場合はエラーとなり登録できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※　登録時にはＦＴ８等は終了させておいてください。")
        Me.Group_BandScope.ResumeLayout(False)
        Me.Group_BandScope.PerformLayout()
        Me.Group_BandSelect.ResumeLayout(False)
        Me.Group_BandSelect.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Tab_Telnet.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Group_Mode.ResumeLayout(False)
        Me.Group_Mode.PerformLayout()
        Me.GroupOption.ResumeLayout(False)
        Me.GroupOption.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TelNetDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TelNetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.pedStationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pedStationBindingNavigator.ResumeLayout(False)
        Me.pedStationBindingNavigator.PerformLayout()
        CType(Me.PedStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedStationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Group_Option.ResumeLayout(False)
        Me.Group_Option.PerformLayout()
        Me.Group_Eny.ResumeLayout(False)
        Me.Group_JCluster.ResumeLayout(False)
        Me.Group_JCluster.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Tab_TelNen.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.NenHamCanBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NenHamCanBindingNavigator.ResumeLayout(False)
        Me.NenHamCanBindingNavigator.PerformLayout()
        CType(Me.NenHamCanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NenHamCanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Nen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.HAMCANDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.HAMLOGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMLOGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.HAMXCDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMXCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TelnetBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TelnetBindingNavigator.ResumeLayout(False)
        Me.TelnetBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
