<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main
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
        Me.JALVOLINDataSet = New JALVOLIN.JALVOLINDataSet()
        Me.HAMLOGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HAMCANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HAMXCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IOTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HAMLOGTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMLOGTableAdapter()
        Me.HAMCANTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMCANTableAdapter()
        Me.HAMXCTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.HAMXCTableAdapter()
        Me.IOTATableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.IOTATableAdapter()
        Me.TableAdapterManager = New JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager()
        Me.HAMLOGDataGridView = New System.Windows.Forms.DataGridView()
        Me.Log_QSOnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_CallsignColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_DateTimeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_ModeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_FRQColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_HRSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_MRSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_PREColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_DXCCnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_HandleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_QTHColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_ManagerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_PColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_ZONEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_QSLTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_QSLRColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_LoTW_RColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_eQSLColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_MEMO1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_MEMO2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_IOTAColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_JCCColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_GLColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_PotoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_HidouColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_MidouColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_PREsortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_RIGColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_INPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_DXsinseiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_Yobi1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Log_Yobi2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HAMCANDataGridView = New System.Windows.Forms.DataGridView()
        Me.Can_PREColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_DXCCnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_ZONEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_CANColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_GLColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_T_RAGColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_KMColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_BeamColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_LPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_MIXColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_SSBColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_CWColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_RTTYColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_SATEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F160Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F80Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F40Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F30Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F20Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F17Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F15Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F12Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F06Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F02Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_19Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_19Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_80Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_80Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_80Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_40Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_40Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_40Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_30Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_30Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_20Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_20Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_20Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_17Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_17Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_17Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_15Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_15Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_15Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_12Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_12Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_12Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F_10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_C_06Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_S_06Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_R_06Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_F_06Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_SA_02Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_PotoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_YOBIColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_MEMO1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HAMXCDataGridView = New System.Windows.Forms.DataGridView()
        Me.Xc_OldPREColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xc_NWPREColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xc_DXCCnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xc_DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IOTADataGridView = New System.Windows.Forms.DataGridView()
        Me.Iota_IOTAnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_CANColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_CALColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_DXCCnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_PREColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_PotoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_Memo1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_Memo2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iota_Memo3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_CAL = New System.Windows.Forms.TextBox()
        Me.LabelWCAL = New System.Windows.Forms.Label()
        Me.Text_Mode = New System.Windows.Forms.TextBox()
        Me.LabelWMode = New System.Windows.Forms.Label()
        Me.Text_FRQ = New System.Windows.Forms.TextBox()
        Me.LabelWFRQ = New System.Windows.Forms.Label()
        Me.Text_PRE = New System.Windows.Forms.TextBox()
        Me.LabelWPRE = New System.Windows.Forms.Label()
        Me.Text_DXno = New System.Windows.Forms.TextBox()
        Me.LabelWDXno = New System.Windows.Forms.Label()
        Me.Text_QTH = New System.Windows.Forms.TextBox()
        Me.LabelWQTH = New System.Windows.Forms.Label()
        Me.Text_ZONE = New System.Windows.Forms.TextBox()
        Me.LabelWZONE = New System.Windows.Forms.Label()
        Me.Text_GL = New System.Windows.Forms.TextBox()
        Me.LabelWGL = New System.Windows.Forms.Label()
        Me.Text_Manager = New System.Windows.Forms.TextBox()
        Me.LabelWManager = New System.Windows.Forms.Label()
        Me.Text_P = New System.Windows.Forms.TextBox()
        Me.LabelWP = New System.Windows.Forms.Label()
        Me.Text_IOTA = New System.Windows.Forms.TextBox()
        Me.LabelWIOTA = New System.Windows.Forms.Label()
        Me.Text_MEMO1 = New System.Windows.Forms.TextBox()
        Me.LabelWMEMO1 = New System.Windows.Forms.Label()
        Me.Text_MEMO2 = New System.Windows.Forms.TextBox()
        Me.LabelWMEMO2 = New System.Windows.Forms.Label()
        Me.Label_GL = New System.Windows.Forms.Label()
        Me.Text_mainMSG = New System.Windows.Forms.TextBox()
        Me.Group_Gakusyu = New System.Windows.Forms.GroupBox()
        Me.Text_OldPRE_Gakusyu = New System.Windows.Forms.TextBox()
        Me.Label_NewPre = New System.Windows.Forms.Label()
        Me.Label_NewDxccNo = New System.Windows.Forms.Label()
        Me.Combo_telnet = New System.Windows.Forms.ComboBox()
        Me.Label_telnet = New System.Windows.Forms.Label()
        Me.Timer_TelCheck = New System.Windows.Forms.Timer(Me.components)
        Me.Group_WAS = New System.Windows.Forms.GroupBox()
        Me.Radio_WAS = New System.Windows.Forms.RadioButton()
        Me.Radio_DX = New System.Windows.Forms.RadioButton()
        Me.Radio_ADIF5 = New System.Windows.Forms.RadioButton()
        Me.Radio_ADIF = New System.Windows.Forms.RadioButton()
        Me.Check_Siborikomi = New System.Windows.Forms.CheckBox()
        Me.But_Kensaku = New System.Windows.Forms.Button()
        Me.But_Touroku = New System.Windows.Forms.Button()
        Me.But_Overwrite = New System.Windows.Forms.Button()
        Me.But_CLS = New System.Windows.Forms.Button()
        Me.But_junbi2 = New System.Windows.Forms.Button()
        Me.But_RESD = New System.Windows.Forms.Button()
        Me.But_CALcopy = New System.Windows.Forms.Button()
        Me.But_Qsl_R = New System.Windows.Forms.Button()
        Me.But_MainESC = New System.Windows.Forms.Button()
        Me.But_Telnet = New System.Windows.Forms.Button()
        Me.But_Option = New System.Windows.Forms.Button()
        Me.But_DXCC = New System.Windows.Forms.Button()
        Me.But_PRINT = New System.Windows.Forms.Button()
        Me.But_Pedition = New System.Windows.Forms.Button()
        Me.But_QSLcard = New System.Windows.Forms.Button()
        Me.But_Work = New System.Windows.Forms.Button()
        Me.But_MAP1 = New System.Windows.Forms.Button()
        Me.But_Kankyou = New System.Windows.Forms.Button()
        Me.But_ADIF = New System.Windows.Forms.Button()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMLOGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMLOGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMCANDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMXCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAMXCDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOTADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Gakusyu.SuspendLayout()
        Me.Group_WAS.SuspendLayout()
        Me.SuspendLayout()
        '
        'JALVOLINDataSet
        '
        Me.JALVOLINDataSet.DataSetName = "JALVOLINDataSet"
        Me.JALVOLINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HAMLOGBindingSource
        '
        Me.HAMLOGBindingSource.DataMember = "HAMLOG"
        Me.HAMLOGBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'HAMCANBindingSource
        '
        Me.HAMCANBindingSource.DataMember = "HAMCAN"
        Me.HAMCANBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'HAMXCBindingSource
        '
        Me.HAMXCBindingSource.DataMember = "HAMXC"
        Me.HAMXCBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'IOTABindingSource
        '
        Me.IOTABindingSource.DataMember = "IOTA"
        Me.IOTABindingSource.DataSource = Me.JALVOLINDataSet
        '
        'HAMLOGTableAdapter
        '
        Me.HAMLOGTableAdapter.ClearBeforeFill = True
        '
        'HAMCANTableAdapter
        '
        Me.HAMCANTableAdapter.ClearBeforeFill = True
        '
        'HAMXCTableAdapter
        '
        Me.HAMXCTableAdapter.ClearBeforeFill = True
        '
        'IOTATableAdapter
        '
        Me.IOTATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HAMCANTableAdapter = Me.HAMCANTableAdapter
        Me.TableAdapterManager.HAMJCCTableAdapter = Nothing
        Me.TableAdapterManager.HAMLOGTableAdapter = Me.HAMLOGTableAdapter
        Me.TableAdapterManager.HAMXCTableAdapter = Me.HAMXCTableAdapter
        Me.TableAdapterManager.IOTATableAdapter = Me.IOTATableAdapter
        Me.TableAdapterManager.KankyouTableAdapter = Nothing
        Me.TableAdapterManager.NenHamCanTableAdapter = Nothing
        Me.TableAdapterManager.pedStationTableAdapter = Nothing
        Me.TableAdapterManager.PK_QSLTableAdapter = Nothing
        Me.TableAdapterManager.TelNetTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LabelWCAL
        '
        Me.LabelWCAL.AutoSize = True
        Me.LabelWCAL.Location = New System.Drawing.Point(10, 8)
        Me.LabelWCAL.Name = "LabelWCAL"
        Me.LabelWCAL.Size = New System.Drawing.Size(110, 12)
        Me.LabelWCAL.Text = "コール"
        '
        'Text_CAL
        '
        Me.Text_CAL.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_CAL.Location = New System.Drawing.Point(10, 24)
        Me.Text_CAL.Name = "Text_CAL"
        Me.Text_CAL.Size = New System.Drawing.Size(110, 20)
        Me.Text_CAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_CAL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text_CAL.TabIndex = 0
        '
        'LabelWMode
        '
        Me.LabelWMode.AutoSize = True
        Me.LabelWMode.Location = New System.Drawing.Point(125, 8)
        Me.LabelWMode.Name = "LabelWMode"
        Me.LabelWMode.Size = New System.Drawing.Size(60, 12)
        Me.LabelWMode.Text = "モード"
        '
        'Text_Mode
        '
        Me.Text_Mode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Mode.Location = New System.Drawing.Point(125, 24)
        Me.Text_Mode.Name = "Text_Mode"
        Me.Text_Mode.Size = New System.Drawing.Size(60, 20)
        Me.Text_Mode.TabIndex = 1
        '
        'LabelWFRQ
        '
        Me.LabelWFRQ.AutoSize = True
        Me.LabelWFRQ.Location = New System.Drawing.Point(190, 8)
        Me.LabelWFRQ.Name = "LabelWFRQ"
        Me.LabelWFRQ.Size = New System.Drawing.Size(80, 12)
        Me.LabelWFRQ.Text = "周波数"
        '
        'Text_FRQ
        '
        Me.Text_FRQ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_FRQ.Location = New System.Drawing.Point(190, 24)
        Me.Text_FRQ.Name = "Text_FRQ"
        Me.Text_FRQ.Size = New System.Drawing.Size(80, 20)
        Me.Text_FRQ.TabIndex = 2
        '
        'LabelWPRE
        '
        Me.LabelWPRE.AutoSize = True
        Me.LabelWPRE.Location = New System.Drawing.Point(275, 8)
        Me.LabelWPRE.Name = "LabelWPRE"
        Me.LabelWPRE.Size = New System.Drawing.Size(60, 12)
        Me.LabelWPRE.Text = "PRE"
        '
        'Text_PRE
        '
        Me.Text_PRE.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_PRE.Location = New System.Drawing.Point(275, 24)
        Me.Text_PRE.Name = "Text_PRE"
        Me.Text_PRE.Size = New System.Drawing.Size(60, 20)
        Me.Text_PRE.TabIndex = 3
        '
        'LabelWDXno
        '
        Me.LabelWDXno.AutoSize = True
        Me.LabelWDXno.Location = New System.Drawing.Point(340, 8)
        Me.LabelWDXno.Name = "LabelWDXno"
        Me.LabelWDXno.Size = New System.Drawing.Size(45, 12)
        Me.LabelWDXno.Text = "DXCC"
        '
        'Text_DXno
        '
        Me.Text_DXno.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_DXno.Location = New System.Drawing.Point(340, 24)
        Me.Text_DXno.Name = "Text_DXno"
        Me.Text_DXno.Size = New System.Drawing.Size(45, 20)
        Me.Text_DXno.TabIndex = 4
        '
        'LabelWQTH
        '
        Me.LabelWQTH.AutoSize = True
        Me.LabelWQTH.Location = New System.Drawing.Point(390, 8)
        Me.LabelWQTH.Name = "LabelWQTH"
        Me.LabelWQTH.Size = New System.Drawing.Size(170, 12)
        Me.LabelWQTH.Text = "国名・QTH"
        '
        'Text_QTH
        '
        Me.Text_QTH.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_QTH.Location = New System.Drawing.Point(390, 24)
        Me.Text_QTH.Name = "Text_QTH"
        Me.Text_QTH.Size = New System.Drawing.Size(170, 20)
        Me.Text_QTH.TabIndex = 5
        '
        'LabelWZONE
        '
        Me.LabelWZONE.AutoSize = True
        Me.LabelWZONE.Location = New System.Drawing.Point(565, 8)
        Me.LabelWZONE.Name = "LabelWZONE"
        Me.LabelWZONE.Size = New System.Drawing.Size(45, 12)
        Me.LabelWZONE.Text = "ZONE"
        '
        'Text_ZONE
        '
        Me.Text_ZONE.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ZONE.Location = New System.Drawing.Point(565, 24)
        Me.Text_ZONE.Name = "Text_ZONE"
        Me.Text_ZONE.Size = New System.Drawing.Size(45, 20)
        Me.Text_ZONE.TabIndex = 6
        '
        'LabelWGL
        '
        Me.LabelWGL.AutoSize = True
        Me.LabelWGL.Location = New System.Drawing.Point(615, 8)
        Me.LabelWGL.Name = "LabelWGL"
        Me.LabelWGL.Size = New System.Drawing.Size(60, 12)
        Me.LabelWGL.Text = "GL"
        '
        'Text_GL
        '
        Me.Text_GL.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_GL.Location = New System.Drawing.Point(615, 24)
        Me.Text_GL.Name = "Text_GL"
        Me.Text_GL.Size = New System.Drawing.Size(60, 20)
        Me.Text_GL.TabIndex = 7
        '
        'LabelWManager
        '
        Me.LabelWManager.AutoSize = True
        Me.LabelWManager.Location = New System.Drawing.Point(680, 8)
        Me.LabelWManager.Name = "LabelWManager"
        Me.LabelWManager.Size = New System.Drawing.Size(90, 12)
        Me.LabelWManager.Text = "Manager"
        '
        'Text_Manager
        '
        Me.Text_Manager.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Manager.Location = New System.Drawing.Point(680, 24)
        Me.Text_Manager.Name = "Text_Manager"
        Me.Text_Manager.Size = New System.Drawing.Size(90, 20)
        Me.Text_Manager.TabIndex = 8
        '
        'LabelWP
        '
        Me.LabelWP.AutoSize = True
        Me.LabelWP.Location = New System.Drawing.Point(775, 8)
        Me.LabelWP.Name = "LabelWP"
        Me.LabelWP.Size = New System.Drawing.Size(25, 12)
        Me.LabelWP.Text = "P"
        '
        'Text_P
        '
        Me.Text_P.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_P.Location = New System.Drawing.Point(775, 24)
        Me.Text_P.Name = "Text_P"
        Me.Text_P.Size = New System.Drawing.Size(25, 20)
        Me.Text_P.TabIndex = 9
        '
        'LabelWIOTA
        '
        Me.LabelWIOTA.AutoSize = True
        Me.LabelWIOTA.Location = New System.Drawing.Point(805, 8)
        Me.LabelWIOTA.Name = "LabelWIOTA"
        Me.LabelWIOTA.Size = New System.Drawing.Size(60, 12)
        Me.LabelWIOTA.Text = "IOTA"
        '
        'Text_IOTA
        '
        Me.Text_IOTA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_IOTA.Location = New System.Drawing.Point(805, 24)
        Me.Text_IOTA.Name = "Text_IOTA"
        Me.Text_IOTA.Size = New System.Drawing.Size(60, 20)
        Me.Text_IOTA.TabIndex = 10
        '
        'LabelWMEMO1
        '
        Me.LabelWMEMO1.AutoSize = True
        Me.LabelWMEMO1.Location = New System.Drawing.Point(10, 52)
        Me.LabelWMEMO1.Name = "LabelWMEMO1"
        Me.LabelWMEMO1.Size = New System.Drawing.Size(40, 12)
        Me.LabelWMEMO1.Text = "MEMO1"
        '
        'Text_MEMO1
        '
        Me.Text_MEMO1.Location = New System.Drawing.Point(10, 68)
        Me.Text_MEMO1.MaxLength = 240
        Me.Text_MEMO1.Name = "Text_MEMO1"
        Me.Text_MEMO1.Size = New System.Drawing.Size(425, 19)
        Me.Text_MEMO1.TabIndex = 11
        '
        'LabelWMEMO2
        '
        Me.LabelWMEMO2.AutoSize = True
        Me.LabelWMEMO2.Location = New System.Drawing.Point(440, 52)
        Me.LabelWMEMO2.Name = "LabelWMEMO2"
        Me.LabelWMEMO2.Size = New System.Drawing.Size(40, 12)
        Me.LabelWMEMO2.Text = "MEMO2"
        '
        'Text_MEMO2
        '
        Me.Text_MEMO2.Location = New System.Drawing.Point(440, 68)
        Me.Text_MEMO2.MaxLength = 240
        Me.Text_MEMO2.Name = "Text_MEMO2"
        Me.Text_MEMO2.Size = New System.Drawing.Size(425, 19)
        Me.Text_MEMO2.TabIndex = 12
        '
        'Label_GL
        '
        Me.Label_GL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GL.Location = New System.Drawing.Point(870, 24)
        Me.Label_GL.Name = "Label_GL"
        Me.Label_GL.Size = New System.Drawing.Size(120, 20)
        Me.Label_GL.Text = ""
        '
        'Text_mainMSG
        '
        Me.Text_mainMSG.BackColor = System.Drawing.Color.Honeydew
        Me.Text_mainMSG.Location = New System.Drawing.Point(1000, 8)
        Me.Text_mainMSG.Multiline = True
        Me.Text_mainMSG.Name = "Text_mainMSG"
        Me.Text_mainMSG.ReadOnly = True
        Me.Text_mainMSG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_mainMSG.Size = New System.Drawing.Size(270, 178)
        Me.Text_mainMSG.TabStop = False
        '
        'Group_Gakusyu
        '
        Me.Group_Gakusyu.Controls.Add(Me.Text_OldPRE_Gakusyu)
        Me.Group_Gakusyu.Controls.Add(Me.Label_NewPre)
        Me.Group_Gakusyu.Controls.Add(Me.Label_NewDxccNo)
        Me.Group_Gakusyu.Location = New System.Drawing.Point(870, 48)
        Me.Group_Gakusyu.Name = "Group_Gakusyu"
        Me.Group_Gakusyu.Size = New System.Drawing.Size(125, 70)
        Me.Group_Gakusyu.Text = "学習"
        '
        'Text_OldPRE_Gakusyu
        '
        Me.Text_OldPRE_Gakusyu.Location = New System.Drawing.Point(6, 16)
        Me.Text_OldPRE_Gakusyu.Name = "Text_OldPRE_Gakusyu"
        Me.Text_OldPRE_Gakusyu.Size = New System.Drawing.Size(110, 19)
        '
        'Label_NewPre
        '
        Me.Label_NewPre.Location = New System.Drawing.Point(6, 42)
        Me.Label_NewPre.Name = "Label_NewPre"
        Me.Label_NewPre.Size = New System.Drawing.Size(60, 20)
        Me.Label_NewPre.Text = ""
        '
        'Label_NewDxccNo
        '
        Me.Label_NewDxccNo.Location = New System.Drawing.Point(70, 42)
        Me.Label_NewDxccNo.Name = "Label_NewDxccNo"
        Me.Label_NewDxccNo.Size = New System.Drawing.Size(45, 20)
        Me.Label_NewDxccNo.Text = ""
        '
        'Label_telnet
        '
        Me.Label_telnet.AutoSize = True
        Me.Label_telnet.Location = New System.Drawing.Point(10, 100)
        Me.Label_telnet.Name = "Label_telnet"
        Me.Label_telnet.Size = New System.Drawing.Size(60, 12)
        Me.Label_telnet.Text = "テルネット接続先"
        '
        'Combo_telnet
        '
        Me.Combo_telnet.FormattingEnabled = True
        Me.Combo_telnet.Location = New System.Drawing.Point(110, 96)
        Me.Combo_telnet.Name = "Combo_telnet"
        Me.Combo_telnet.Size = New System.Drawing.Size(220, 20)
        Me.Combo_telnet.TabStop = False
        '
        'Timer_TelCheck
        '
        Me.Timer_TelCheck.Interval = 5000
        '
        'Group_WAS
        '
        Me.Group_WAS.Controls.Add(Me.Radio_WAS)
        Me.Group_WAS.Controls.Add(Me.Radio_DX)
        Me.Group_WAS.Location = New System.Drawing.Point(340, 90)
        Me.Group_WAS.Name = "Group_WAS"
        Me.Group_WAS.Size = New System.Drawing.Size(130, 34)
        Me.Group_WAS.Text = "WAS/DX"
        '
        'Radio_WAS
        '
        Me.Radio_WAS.AutoSize = True
        Me.Radio_WAS.Location = New System.Drawing.Point(6, 13)
        Me.Radio_WAS.Name = "Radio_WAS"
        Me.Radio_WAS.Size = New System.Drawing.Size(50, 16)
        Me.Radio_WAS.TabStop = True
        Me.Radio_WAS.Text = "WAS"
        Me.Radio_WAS.UseVisualStyleBackColor = True
        '
        'Radio_DX
        '
        Me.Radio_DX.AutoSize = True
        Me.Radio_DX.Checked = True
        Me.Radio_DX.Location = New System.Drawing.Point(66, 13)
        Me.Radio_DX.Name = "Radio_DX"
        Me.Radio_DX.Size = New System.Drawing.Size(50, 16)
        Me.Radio_DX.TabStop = True
        Me.Radio_DX.Text = "DX"
        Me.Radio_DX.UseVisualStyleBackColor = True
        '
        'Radio_ADIF
        '
        Me.Radio_ADIF.AutoSize = True
        Me.Radio_ADIF.Checked = True
        Me.Radio_ADIF.Location = New System.Drawing.Point(480, 100)
        Me.Radio_ADIF.Name = "Radio_ADIF"
        Me.Radio_ADIF.Size = New System.Drawing.Size(95, 16)
        Me.Radio_ADIF.TabStop = True
        Me.Radio_ADIF.Text = "ADIF(全項目)"
        Me.Radio_ADIF.UseVisualStyleBackColor = True
        '
        'Radio_ADIF5
        '
        Me.Radio_ADIF5.AutoSize = True
        Me.Radio_ADIF5.Location = New System.Drawing.Point(580, 100)
        Me.Radio_ADIF5.Name = "Radio_ADIF5"
        Me.Radio_ADIF5.Size = New System.Drawing.Size(95, 16)
        Me.Radio_ADIF5.TabStop = True
        Me.Radio_ADIF5.Text = "ADIF(５項目)"
        Me.Radio_ADIF5.UseVisualStyleBackColor = True
        '
        'Check_Siborikomi
        '
        Me.Check_Siborikomi.AutoSize = True
        Me.Check_Siborikomi.Location = New System.Drawing.Point(690, 100)
        Me.Check_Siborikomi.Name = "Check_Siborikomi"
        Me.Check_Siborikomi.Size = New System.Drawing.Size(90, 16)
        Me.Check_Siborikomi.Text = "期間で絞込み"
        Me.Check_Siborikomi.UseVisualStyleBackColor = True
        '
        'But_Kensaku
        '
        Me.But_Kensaku.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Kensaku.Location = New System.Drawing.Point(10, 130)
        Me.But_Kensaku.Name = "But_Kensaku"
        Me.But_Kensaku.Size = New System.Drawing.Size(82, 28)
        Me.But_Kensaku.TabStop = False
        Me.But_Kensaku.Text = "検索(F3)"
        Me.But_Kensaku.UseVisualStyleBackColor = True
        '
        'But_Touroku
        '
        Me.But_Touroku.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Touroku.Location = New System.Drawing.Point(95, 130)
        Me.But_Touroku.Name = "But_Touroku"
        Me.But_Touroku.Size = New System.Drawing.Size(82, 28)
        Me.But_Touroku.TabStop = False
        Me.But_Touroku.Text = "登録(F8)"
        Me.But_Touroku.UseVisualStyleBackColor = True
        '
        'But_Overwrite
        '
        Me.But_Overwrite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Overwrite.Location = New System.Drawing.Point(180, 130)
        Me.But_Overwrite.Name = "But_Overwrite"
        Me.But_Overwrite.Size = New System.Drawing.Size(82, 28)
        Me.But_Overwrite.TabStop = False
        Me.But_Overwrite.Text = "上書(F9)"
        Me.But_Overwrite.UseVisualStyleBackColor = True
        '
        'But_CLS
        '
        Me.But_CLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CLS.Location = New System.Drawing.Point(265, 130)
        Me.But_CLS.Name = "But_CLS"
        Me.But_CLS.Size = New System.Drawing.Size(82, 28)
        Me.But_CLS.TabStop = False
        Me.But_CLS.Text = "クリア(F7)"
        Me.But_CLS.UseVisualStyleBackColor = True
        '
        'But_junbi2
        '
        Me.But_junbi2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_junbi2.Location = New System.Drawing.Point(350, 130)
        Me.But_junbi2.Name = "But_junbi2"
        Me.But_junbi2.Size = New System.Drawing.Size(82, 28)
        Me.But_junbi2.TabStop = False
        Me.But_junbi2.Text = "準備２(F2)"
        Me.But_junbi2.UseVisualStyleBackColor = True
        '
        'But_RESD
        '
        Me.But_RESD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_RESD.Location = New System.Drawing.Point(435, 130)
        Me.But_RESD.Name = "But_RESD"
        Me.But_RESD.Size = New System.Drawing.Size(82, 28)
        Me.But_RESD.TabStop = False
        Me.But_RESD.Text = "再読込(F5)"
        Me.But_RESD.UseVisualStyleBackColor = True
        '
        'But_CALcopy
        '
        Me.But_CALcopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_CALcopy.Location = New System.Drawing.Point(520, 130)
        Me.But_CALcopy.Name = "But_CALcopy"
        Me.But_CALcopy.Size = New System.Drawing.Size(82, 28)
        Me.But_CALcopy.TabStop = False
        Me.But_CALcopy.Text = "CALコピー(F6)"
        Me.But_CALcopy.UseVisualStyleBackColor = True
        '
        'But_Qsl_R
        '
        Me.But_Qsl_R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Qsl_R.Location = New System.Drawing.Point(605, 130)
        Me.But_Qsl_R.Name = "But_Qsl_R"
        Me.But_Qsl_R.Size = New System.Drawing.Size(82, 28)
        Me.But_Qsl_R.TabStop = False
        Me.But_Qsl_R.Text = "QSL受領(F10)"
        Me.But_Qsl_R.UseVisualStyleBackColor = True
        '
        'But_MainESC
        '
        Me.But_MainESC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_MainESC.Location = New System.Drawing.Point(690, 130)
        Me.But_MainESC.Name = "But_MainESC"
        Me.But_MainESC.Size = New System.Drawing.Size(82, 28)
        Me.But_MainESC.TabStop = False
        Me.But_MainESC.Text = "全表示(Esc)"
        Me.But_MainESC.UseVisualStyleBackColor = True
        '
        'But_Telnet
        '
        Me.But_Telnet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Telnet.Location = New System.Drawing.Point(10, 162)
        Me.But_Telnet.Name = "But_Telnet"
        Me.But_Telnet.Size = New System.Drawing.Size(82, 28)
        Me.But_Telnet.TabStop = False
        Me.But_Telnet.Text = "テルネット"
        Me.But_Telnet.UseVisualStyleBackColor = True
        '
        'But_Option
        '
        Me.But_Option.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Option.Location = New System.Drawing.Point(95, 162)
        Me.But_Option.Name = "But_Option"
        Me.But_Option.Size = New System.Drawing.Size(82, 28)
        Me.But_Option.TabStop = False
        Me.But_Option.Text = "オプション"
        Me.But_Option.UseVisualStyleBackColor = True
        '
        'But_DXCC
        '
        Me.But_DXCC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DXCC.Location = New System.Drawing.Point(180, 162)
        Me.But_DXCC.Name = "But_DXCC"
        Me.But_DXCC.Size = New System.Drawing.Size(82, 28)
        Me.But_DXCC.TabStop = False
        Me.But_DXCC.Text = "DXCC分析"
        Me.But_DXCC.UseVisualStyleBackColor = True
        '
        'But_PRINT
        '
        Me.But_PRINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_PRINT.Location = New System.Drawing.Point(265, 162)
        Me.But_PRINT.Name = "But_PRINT"
        Me.But_PRINT.Size = New System.Drawing.Size(82, 28)
        Me.But_PRINT.TabStop = False
        Me.But_PRINT.Text = "印刷"
        Me.But_PRINT.UseVisualStyleBackColor = True
        '
        'But_Pedition
        '
        Me.But_Pedition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Pedition.Location = New System.Drawing.Point(350, 162)
        Me.But_Pedition.Name = "But_Pedition"
        Me.But_Pedition.Size = New System.Drawing.Size(82, 28)
        Me.But_Pedition.TabStop = False
        Me.But_Pedition.Text = "ペディション"
        Me.But_Pedition.UseVisualStyleBackColor = True
        '
        'But_QSLcard
        '
        Me.But_QSLcard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_QSLcard.Location = New System.Drawing.Point(435, 162)
        Me.But_QSLcard.Name = "But_QSLcard"
        Me.But_QSLcard.Size = New System.Drawing.Size(82, 28)
        Me.But_QSLcard.TabStop = False
        Me.But_QSLcard.Text = "QSLカード"
        Me.But_QSLcard.UseVisualStyleBackColor = True
        '
        'But_Work
        '
        Me.But_Work.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Work.Location = New System.Drawing.Point(520, 162)
        Me.But_Work.Name = "But_Work"
        Me.But_Work.Size = New System.Drawing.Size(82, 28)
        Me.But_Work.TabStop = False
        Me.But_Work.Text = "ワーク"
        Me.But_Work.UseVisualStyleBackColor = True
        '
        'But_MAP1
        '
        Me.But_MAP1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_MAP1.Location = New System.Drawing.Point(605, 162)
        Me.But_MAP1.Name = "But_MAP1"
        Me.But_MAP1.Size = New System.Drawing.Size(82, 28)
        Me.But_MAP1.TabStop = False
        Me.But_MAP1.Text = "GL地図"
        Me.But_MAP1.UseVisualStyleBackColor = True
        '
        'But_Kankyou
        '
        Me.But_Kankyou.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Kankyou.Location = New System.Drawing.Point(690, 162)
        Me.But_Kankyou.Name = "But_Kankyou"
        Me.But_Kankyou.Size = New System.Drawing.Size(82, 28)
        Me.But_Kankyou.TabStop = False
        Me.But_Kankyou.Text = "環境設定"
        Me.But_Kankyou.UseVisualStyleBackColor = True
        '
        'But_ADIF
        '
        Me.But_ADIF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_ADIF.Location = New System.Drawing.Point(775, 162)
        Me.But_ADIF.Name = "But_ADIF"
        Me.But_ADIF.Size = New System.Drawing.Size(82, 28)
        Me.But_ADIF.TabStop = False
        Me.But_ADIF.Text = "ADIF出力"
        Me.But_ADIF.UseVisualStyleBackColor = True
        '
        'HAMLOGDataGridView
        '
        Me.HAMLOGDataGridView.AllowUserToAddRows = False
        Me.HAMLOGDataGridView.AutoGenerateColumns = False
        Me.HAMLOGDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HAMLOGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMLOGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Log_QSOnoColumn, Me.Log_CallsignColumn, Me.Log_DateTimeColumn, Me.Log_ModeColumn, Me.Log_FRQColumn, Me.Log_HRSColumn, Me.Log_MRSColumn, Me.Log_PREColumn, Me.Log_DXCCnoColumn, Me.Log_HandleColumn, Me.Log_QTHColumn, Me.Log_ManagerColumn, Me.Log_PColumn, Me.Log_ZONEColumn, Me.Log_QSLTColumn, Me.Log_QSLRColumn, Me.Log_LoTW_RColumn, Me.Log_eQSLColumn, Me.Log_MEMO1Column, Me.Log_MEMO2Column, Me.Log_IOTAColumn, Me.Log_JCCColumn, Me.Log_GLColumn, Me.Log_PotoColumn, Me.Log_HidouColumn, Me.Log_MidouColumn, Me.Log_PREsortColumn, Me.Log_RIGColumn, Me.Log_INPColumn, Me.Log_DXsinseiColumn, Me.Log_Yobi1Column, Me.Log_Yobi2Column})
        Me.HAMLOGDataGridView.DataSource = Me.HAMLOGBindingSource
        Me.HAMLOGDataGridView.Location = New System.Drawing.Point(10, 195)
        Me.HAMLOGDataGridView.Name = "HAMLOGDataGridView"
        Me.HAMLOGDataGridView.RowTemplate.Height = 21
        Me.HAMLOGDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HAMLOGDataGridView.Size = New System.Drawing.Size(1260, 300)
        Me.HAMLOGDataGridView.TabStop = False
        '
        'Log_QSOnoColumn
        '
        Me.Log_QSOnoColumn.DataPropertyName = "QSOno"
        Me.Log_QSOnoColumn.HeaderText = "QSOno"
        Me.Log_QSOnoColumn.Name = "Log_QSOnoColumn"
        Me.Log_QSOnoColumn.Width = 130
        '
        'Log_CallsignColumn
        '
        Me.Log_CallsignColumn.DataPropertyName = "Callsign"
        Me.Log_CallsignColumn.HeaderText = "Callsign"
        Me.Log_CallsignColumn.Name = "Log_CallsignColumn"
        Me.Log_CallsignColumn.Width = 90
        '
        'Log_DateTimeColumn
        '
        Me.Log_DateTimeColumn.DataPropertyName = "DateTime"
        Me.Log_DateTimeColumn.HeaderText = "DateTime"
        Me.Log_DateTimeColumn.Name = "Log_DateTimeColumn"
        Me.Log_DateTimeColumn.Width = 115
        '
        'Log_ModeColumn
        '
        Me.Log_ModeColumn.DataPropertyName = "Mode"
        Me.Log_ModeColumn.HeaderText = "Mode"
        Me.Log_ModeColumn.Name = "Log_ModeColumn"
        Me.Log_ModeColumn.Width = 45
        '
        'Log_FRQColumn
        '
        Me.Log_FRQColumn.DataPropertyName = "FRQ"
        Me.Log_FRQColumn.HeaderText = "FRQ"
        Me.Log_FRQColumn.Name = "Log_FRQColumn"
        Me.Log_FRQColumn.Width = 65
        '
        'Log_HRSColumn
        '
        Me.Log_HRSColumn.DataPropertyName = "HRS"
        Me.Log_HRSColumn.HeaderText = "HRS"
        Me.Log_HRSColumn.Name = "Log_HRSColumn"
        Me.Log_HRSColumn.Width = 35
        '
        'Log_MRSColumn
        '
        Me.Log_MRSColumn.DataPropertyName = "MRS"
        Me.Log_MRSColumn.HeaderText = "MRS"
        Me.Log_MRSColumn.Name = "Log_MRSColumn"
        Me.Log_MRSColumn.Width = 35
        '
        'Log_PREColumn
        '
        Me.Log_PREColumn.DataPropertyName = "PRE"
        Me.Log_PREColumn.HeaderText = "PRE"
        Me.Log_PREColumn.Name = "Log_PREColumn"
        Me.Log_PREColumn.Width = 45
        '
        'Log_DXCCnoColumn
        '
        Me.Log_DXCCnoColumn.DataPropertyName = "DXCCno"
        Me.Log_DXCCnoColumn.HeaderText = "DXCCno"
        Me.Log_DXCCnoColumn.Name = "Log_DXCCnoColumn"
        Me.Log_DXCCnoColumn.Width = 40
        '
        'Log_HandleColumn
        '
        Me.Log_HandleColumn.DataPropertyName = "Handle"
        Me.Log_HandleColumn.HeaderText = "Handle"
        Me.Log_HandleColumn.Name = "Log_HandleColumn"
        Me.Log_HandleColumn.Width = 60
        '
        'Log_QTHColumn
        '
        Me.Log_QTHColumn.DataPropertyName = "QTH"
        Me.Log_QTHColumn.HeaderText = "QTH"
        Me.Log_QTHColumn.Name = "Log_QTHColumn"
        Me.Log_QTHColumn.Width = 120
        '
        'Log_ManagerColumn
        '
        Me.Log_ManagerColumn.DataPropertyName = "Manager"
        Me.Log_ManagerColumn.HeaderText = "Manager"
        Me.Log_ManagerColumn.Name = "Log_ManagerColumn"
        Me.Log_ManagerColumn.Width = 70
        '
        'Log_PColumn
        '
        Me.Log_PColumn.DataPropertyName = "P"
        Me.Log_PColumn.HeaderText = "P"
        Me.Log_PColumn.Name = "Log_PColumn"
        Me.Log_PColumn.Width = 20
        '
        'Log_ZONEColumn
        '
        Me.Log_ZONEColumn.DataPropertyName = "ZONE"
        Me.Log_ZONEColumn.HeaderText = "ZONE"
        Me.Log_ZONEColumn.Name = "Log_ZONEColumn"
        Me.Log_ZONEColumn.Width = 35
        '
        'Log_QSLTColumn
        '
        Me.Log_QSLTColumn.DataPropertyName = "QSLT"
        Me.Log_QSLTColumn.HeaderText = "QSLT"
        Me.Log_QSLTColumn.Name = "Log_QSLTColumn"
        Me.Log_QSLTColumn.Width = 35
        '
        'Log_QSLRColumn
        '
        Me.Log_QSLRColumn.DataPropertyName = "QSLR"
        Me.Log_QSLRColumn.HeaderText = "QSLR"
        Me.Log_QSLRColumn.Name = "Log_QSLRColumn"
        Me.Log_QSLRColumn.Width = 35
        '
        'Log_LoTW_RColumn
        '
        Me.Log_LoTW_RColumn.DataPropertyName = "LoTW_R"
        Me.Log_LoTW_RColumn.HeaderText = "LoTW_R"
        Me.Log_LoTW_RColumn.Name = "Log_LoTW_RColumn"
        Me.Log_LoTW_RColumn.Width = 60
        '
        'Log_eQSLColumn
        '
        Me.Log_eQSLColumn.DataPropertyName = "eQSL"
        Me.Log_eQSLColumn.HeaderText = "eQSL"
        Me.Log_eQSLColumn.Name = "Log_eQSLColumn"
        Me.Log_eQSLColumn.Width = 60
        '
        'Log_MEMO1Column
        '
        Me.Log_MEMO1Column.DataPropertyName = "MEMO1"
        Me.Log_MEMO1Column.HeaderText = "MEMO1"
        Me.Log_MEMO1Column.Name = "Log_MEMO1Column"
        Me.Log_MEMO1Column.Width = 120
        '
        'Log_MEMO2Column
        '
        Me.Log_MEMO2Column.DataPropertyName = "MEMO2"
        Me.Log_MEMO2Column.HeaderText = "MEMO2"
        Me.Log_MEMO2Column.Name = "Log_MEMO2Column"
        Me.Log_MEMO2Column.Width = 120
        '
        'Log_IOTAColumn
        '
        Me.Log_IOTAColumn.DataPropertyName = "IOTA"
        Me.Log_IOTAColumn.HeaderText = "IOTA"
        Me.Log_IOTAColumn.Name = "Log_IOTAColumn"
        Me.Log_IOTAColumn.Width = 60
        '
        'Log_JCCColumn
        '
        Me.Log_JCCColumn.DataPropertyName = "JCC"
        Me.Log_JCCColumn.HeaderText = "JCC"
        Me.Log_JCCColumn.Name = "Log_JCCColumn"
        Me.Log_JCCColumn.Width = 60
        '
        'Log_GLColumn
        '
        Me.Log_GLColumn.DataPropertyName = "GL"
        Me.Log_GLColumn.HeaderText = "GL"
        Me.Log_GLColumn.Name = "Log_GLColumn"
        Me.Log_GLColumn.Width = 50
        '
        'Log_PotoColumn
        '
        Me.Log_PotoColumn.DataPropertyName = "Poto"
        Me.Log_PotoColumn.HeaderText = "Poto"
        Me.Log_PotoColumn.Name = "Log_PotoColumn"
        Me.Log_PotoColumn.Width = 60
        '
        'Log_HidouColumn
        '
        Me.Log_HidouColumn.DataPropertyName = "Hidou"
        Me.Log_HidouColumn.HeaderText = "Hidou"
        Me.Log_HidouColumn.Name = "Log_HidouColumn"
        Me.Log_HidouColumn.Width = 60
        '
        'Log_MidouColumn
        '
        Me.Log_MidouColumn.DataPropertyName = "Midou"
        Me.Log_MidouColumn.HeaderText = "Midou"
        Me.Log_MidouColumn.Name = "Log_MidouColumn"
        Me.Log_MidouColumn.Width = 60
        '
        'Log_PREsortColumn
        '
        Me.Log_PREsortColumn.DataPropertyName = "PREsort"
        Me.Log_PREsortColumn.HeaderText = "PREsort"
        Me.Log_PREsortColumn.Name = "Log_PREsortColumn"
        Me.Log_PREsortColumn.Width = 60
        '
        'Log_RIGColumn
        '
        Me.Log_RIGColumn.DataPropertyName = "RIG"
        Me.Log_RIGColumn.HeaderText = "RIG"
        Me.Log_RIGColumn.Name = "Log_RIGColumn"
        Me.Log_RIGColumn.Width = 60
        '
        'Log_INPColumn
        '
        Me.Log_INPColumn.DataPropertyName = "INP"
        Me.Log_INPColumn.HeaderText = "INP"
        Me.Log_INPColumn.Name = "Log_INPColumn"
        Me.Log_INPColumn.Width = 60
        '
        'Log_DXsinseiColumn
        '
        Me.Log_DXsinseiColumn.DataPropertyName = "DXsinsei"
        Me.Log_DXsinseiColumn.HeaderText = "DXsinsei"
        Me.Log_DXsinseiColumn.Name = "Log_DXsinseiColumn"
        Me.Log_DXsinseiColumn.Width = 60
        '
        'Log_Yobi1Column
        '
        Me.Log_Yobi1Column.DataPropertyName = "Yobi1"
        Me.Log_Yobi1Column.HeaderText = "Yobi1"
        Me.Log_Yobi1Column.Name = "Log_Yobi1Column"
        Me.Log_Yobi1Column.Width = 60
        '
        'Log_Yobi2Column
        '
        Me.Log_Yobi2Column.DataPropertyName = "Yobi2"
        Me.Log_Yobi2Column.HeaderText = "Yobi2"
        Me.Log_Yobi2Column.Name = "Log_Yobi2Column"
        Me.Log_Yobi2Column.Width = 60
        '
        'HAMCANDataGridView
        '
        Me.HAMCANDataGridView.AllowUserToAddRows = False
        Me.HAMCANDataGridView.AutoGenerateColumns = False
        Me.HAMCANDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HAMCANDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMCANDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Can_PREColumn, Me.Can_DXCCnoColumn, Me.Can_ZONEColumn, Me.Can_CANColumn, Me.Can_GLColumn, Me.Can_T_RAGColumn, Me.Can_KMColumn, Me.Can_BeamColumn, Me.Can_LPColumn, Me.Can_MIXColumn, Me.Can_SSBColumn, Me.Can_CWColumn, Me.Can_RTTYColumn, Me.Can_SATEColumn, Me.Can_F160Column, Me.Can_F80Column, Me.Can_F40Column, Me.Can_F30Column, Me.Can_F20Column, Me.Can_F17Column, Me.Can_F15Column, Me.Can_F12Column, Me.Can_F10Column, Me.Can_F06Column, Me.Can_F02Column, Me.Can_C_19Column, Me.Can_R_19Column, Me.Can_C_80Column, Me.Can_S_80Column, Me.Can_R_80Column, Me.Can_C_40Column, Me.Can_S_40Column, Me.Can_R_40Column, Me.Can_C_30Column, Me.Can_R_30Column, Me.Can_C_20Column, Me.Can_S_20Column, Me.Can_R_20Column, Me.Can_C_17Column, Me.Can_S_17Column, Me.Can_R_17Column, Me.Can_C_15Column, Me.Can_S_15Column, Me.Can_R_15Column, Me.Can_C_12Column, Me.Can_S_12Column, Me.Can_R_12Column, Me.Can_C_10Column, Me.Can_S_10Column, Me.Can_R_10Column, Me.Can_F_10Column, Me.Can_C_06Column, Me.Can_S_06Column, Me.Can_R_06Column, Me.Can_F_06Column, Me.Can_SA_02Column, Me.Can_PotoColumn, Me.Can_YOBIColumn, Me.Can_MEMO1Column})
        Me.HAMCANDataGridView.DataSource = Me.HAMCANBindingSource
        Me.HAMCANDataGridView.Location = New System.Drawing.Point(10, 500)
        Me.HAMCANDataGridView.Name = "HAMCANDataGridView"
        Me.HAMCANDataGridView.RowTemplate.Height = 21
        Me.HAMCANDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HAMCANDataGridView.Size = New System.Drawing.Size(760, 220)
        Me.HAMCANDataGridView.TabStop = False
        '
        'Can_PREColumn
        '
        Me.Can_PREColumn.DataPropertyName = "PRE"
        Me.Can_PREColumn.HeaderText = "PRE"
        Me.Can_PREColumn.Name = "Can_PREColumn"
        Me.Can_PREColumn.Width = 60
        '
        'Can_DXCCnoColumn
        '
        Me.Can_DXCCnoColumn.DataPropertyName = "DXCCno"
        Me.Can_DXCCnoColumn.HeaderText = "DXCCno"
        Me.Can_DXCCnoColumn.Name = "Can_DXCCnoColumn"
        Me.Can_DXCCnoColumn.Width = 60
        '
        'Can_ZONEColumn
        '
        Me.Can_ZONEColumn.DataPropertyName = "ZONE"
        Me.Can_ZONEColumn.HeaderText = "ZONE"
        Me.Can_ZONEColumn.Name = "Can_ZONEColumn"
        Me.Can_ZONEColumn.Width = 60
        '
        'Can_CANColumn
        '
        Me.Can_CANColumn.DataPropertyName = "CAN"
        Me.Can_CANColumn.HeaderText = "CAN"
        Me.Can_CANColumn.Name = "Can_CANColumn"
        Me.Can_CANColumn.Width = 150
        '
        'Can_GLColumn
        '
        Me.Can_GLColumn.DataPropertyName = "GL"
        Me.Can_GLColumn.HeaderText = "GL"
        Me.Can_GLColumn.Name = "Can_GLColumn"
        Me.Can_GLColumn.Width = 60
        '
        'Can_T_RAGColumn
        '
        Me.Can_T_RAGColumn.DataPropertyName = "T_RAG"
        Me.Can_T_RAGColumn.HeaderText = "T_RAG"
        Me.Can_T_RAGColumn.Name = "Can_T_RAGColumn"
        Me.Can_T_RAGColumn.Width = 60
        '
        'Can_KMColumn
        '
        Me.Can_KMColumn.DataPropertyName = "KM"
        Me.Can_KMColumn.HeaderText = "KM"
        Me.Can_KMColumn.Name = "Can_KMColumn"
        Me.Can_KMColumn.Width = 60
        '
        'Can_BeamColumn
        '
        Me.Can_BeamColumn.DataPropertyName = "Beam"
        Me.Can_BeamColumn.HeaderText = "Beam"
        Me.Can_BeamColumn.Name = "Can_BeamColumn"
        Me.Can_BeamColumn.Width = 60
        '
        'Can_LPColumn
        '
        Me.Can_LPColumn.DataPropertyName = "LP"
        Me.Can_LPColumn.HeaderText = "LP"
        Me.Can_LPColumn.Name = "Can_LPColumn"
        Me.Can_LPColumn.Width = 60
        '
        'Can_MIXColumn
        '
        Me.Can_MIXColumn.DataPropertyName = "MIX"
        Me.Can_MIXColumn.HeaderText = "MIX"
        Me.Can_MIXColumn.Name = "Can_MIXColumn"
        Me.Can_MIXColumn.Width = 60
        '
        'Can_SSBColumn
        '
        Me.Can_SSBColumn.DataPropertyName = "SSB"
        Me.Can_SSBColumn.HeaderText = "SSB"
        Me.Can_SSBColumn.Name = "Can_SSBColumn"
        Me.Can_SSBColumn.Width = 60
        '
        'Can_CWColumn
        '
        Me.Can_CWColumn.DataPropertyName = "CW"
        Me.Can_CWColumn.HeaderText = "CW"
        Me.Can_CWColumn.Name = "Can_CWColumn"
        Me.Can_CWColumn.Width = 60
        '
        'Can_RTTYColumn
        '
        Me.Can_RTTYColumn.DataPropertyName = "RTTY"
        Me.Can_RTTYColumn.HeaderText = "RTTY"
        Me.Can_RTTYColumn.Name = "Can_RTTYColumn"
        Me.Can_RTTYColumn.Width = 60
        '
        'Can_SATEColumn
        '
        Me.Can_SATEColumn.DataPropertyName = "SATE"
        Me.Can_SATEColumn.HeaderText = "SATE"
        Me.Can_SATEColumn.Name = "Can_SATEColumn"
        Me.Can_SATEColumn.Width = 60
        '
        'Can_F160Column
        '
        Me.Can_F160Column.DataPropertyName = "F160"
        Me.Can_F160Column.HeaderText = "F160"
        Me.Can_F160Column.Name = "Can_F160Column"
        Me.Can_F160Column.Width = 60
        '
        'Can_F80Column
        '
        Me.Can_F80Column.DataPropertyName = "F80"
        Me.Can_F80Column.HeaderText = "F80"
        Me.Can_F80Column.Name = "Can_F80Column"
        Me.Can_F80Column.Width = 60
        '
        'Can_F40Column
        '
        Me.Can_F40Column.DataPropertyName = "F40"
        Me.Can_F40Column.HeaderText = "F40"
        Me.Can_F40Column.Name = "Can_F40Column"
        Me.Can_F40Column.Width = 60
        '
        'Can_F30Column
        '
        Me.Can_F30Column.DataPropertyName = "F30"
        Me.Can_F30Column.HeaderText = "F30"
        Me.Can_F30Column.Name = "Can_F30Column"
        Me.Can_F30Column.Width = 60
        '
        'Can_F20Column
        '
        Me.Can_F20Column.DataPropertyName = "F20"
        Me.Can_F20Column.HeaderText = "F20"
        Me.Can_F20Column.Name = "Can_F20Column"
        Me.Can_F20Column.Width = 60
        '
        'Can_F17Column
        '
        Me.Can_F17Column.DataPropertyName = "F17"
        Me.Can_F17Column.HeaderText = "F17"
        Me.Can_F17Column.Name = "Can_F17Column"
        Me.Can_F17Column.Width = 60
        '
        'Can_F15Column
        '
        Me.Can_F15Column.DataPropertyName = "F15"
        Me.Can_F15Column.HeaderText = "F15"
        Me.Can_F15Column.Name = "Can_F15Column"
        Me.Can_F15Column.Width = 60
        '
        'Can_F12Column
        '
        Me.Can_F12Column.DataPropertyName = "F12"
        Me.Can_F12Column.HeaderText = "F12"
        Me.Can_F12Column.Name = "Can_F12Column"
        Me.Can_F12Column.Width = 60
        '
        'Can_F10Column
        '
        Me.Can_F10Column.DataPropertyName = "F10"
        Me.Can_F10Column.HeaderText = "F10"
        Me.Can_F10Column.Name = "Can_F10Column"
        Me.Can_F10Column.Width = 60
        '
        'Can_F06Column
        '
        Me.Can_F06Column.DataPropertyName = "F06"
        Me.Can_F06Column.HeaderText = "F06"
        Me.Can_F06Column.Name = "Can_F06Column"
        Me.Can_F06Column.Width = 60
        '
        'Can_F02Column
        '
        Me.Can_F02Column.DataPropertyName = "F02"
        Me.Can_F02Column.HeaderText = "F02"
        Me.Can_F02Column.Name = "Can_F02Column"
        Me.Can_F02Column.Width = 60
        '
        'Can_C_19Column
        '
        Me.Can_C_19Column.DataPropertyName = "C_19"
        Me.Can_C_19Column.HeaderText = "C_19"
        Me.Can_C_19Column.Name = "Can_C_19Column"
        Me.Can_C_19Column.Width = 60
        '
        'Can_R_19Column
        '
        Me.Can_R_19Column.DataPropertyName = "R_19"
        Me.Can_R_19Column.HeaderText = "R_19"
        Me.Can_R_19Column.Name = "Can_R_19Column"
        Me.Can_R_19Column.Width = 60
        '
        'Can_C_80Column
        '
        Me.Can_C_80Column.DataPropertyName = "C_80"
        Me.Can_C_80Column.HeaderText = "C_80"
        Me.Can_C_80Column.Name = "Can_C_80Column"
        Me.Can_C_80Column.Width = 60
        '
        'Can_S_80Column
        '
        Me.Can_S_80Column.DataPropertyName = "S_80"
        Me.Can_S_80Column.HeaderText = "S_80"
        Me.Can_S_80Column.Name = "Can_S_80Column"
        Me.Can_S_80Column.Width = 60
        '
        'Can_R_80Column
        '
        Me.Can_R_80Column.DataPropertyName = "R_80"
        Me.Can_R_80Column.HeaderText = "R_80"
        Me.Can_R_80Column.Name = "Can_R_80Column"
        Me.Can_R_80Column.Width = 60
        '
        'Can_C_40Column
        '
        Me.Can_C_40Column.DataPropertyName = "C_40"
        Me.Can_C_40Column.HeaderText = "C_40"
        Me.Can_C_40Column.Name = "Can_C_40Column"
        Me.Can_C_40Column.Width = 60
        '
        'Can_S_40Column
        '
        Me.Can_S_40Column.DataPropertyName = "S_40"
        Me.Can_S_40Column.HeaderText = "S_40"
        Me.Can_S_40Column.Name = "Can_S_40Column"
        Me.Can_S_40Column.Width = 60
        '
        'Can_R_40Column
        '
        Me.Can_R_40Column.DataPropertyName = "R_40"
        Me.Can_R_40Column.HeaderText = "R_40"
        Me.Can_R_40Column.Name = "Can_R_40Column"
        Me.Can_R_40Column.Width = 60
        '
        'Can_C_30Column
        '
        Me.Can_C_30Column.DataPropertyName = "C_30"
        Me.Can_C_30Column.HeaderText = "C_30"
        Me.Can_C_30Column.Name = "Can_C_30Column"
        Me.Can_C_30Column.Width = 60
        '
        'Can_R_30Column
        '
        Me.Can_R_30Column.DataPropertyName = "R_30"
        Me.Can_R_30Column.HeaderText = "R_30"
        Me.Can_R_30Column.Name = "Can_R_30Column"
        Me.Can_R_30Column.Width = 60
        '
        'Can_C_20Column
        '
        Me.Can_C_20Column.DataPropertyName = "C_20"
        Me.Can_C_20Column.HeaderText = "C_20"
        Me.Can_C_20Column.Name = "Can_C_20Column"
        Me.Can_C_20Column.Width = 60
        '
        'Can_S_20Column
        '
        Me.Can_S_20Column.DataPropertyName = "S_20"
        Me.Can_S_20Column.HeaderText = "S_20"
        Me.Can_S_20Column.Name = "Can_S_20Column"
        Me.Can_S_20Column.Width = 60
        '
        'Can_R_20Column
        '
        Me.Can_R_20Column.DataPropertyName = "R_20"
        Me.Can_R_20Column.HeaderText = "R_20"
        Me.Can_R_20Column.Name = "Can_R_20Column"
        Me.Can_R_20Column.Width = 60
        '
        'Can_C_17Column
        '
        Me.Can_C_17Column.DataPropertyName = "C_17"
        Me.Can_C_17Column.HeaderText = "C_17"
        Me.Can_C_17Column.Name = "Can_C_17Column"
        Me.Can_C_17Column.Width = 60
        '
        'Can_S_17Column
        '
        Me.Can_S_17Column.DataPropertyName = "S_17"
        Me.Can_S_17Column.HeaderText = "S_17"
        Me.Can_S_17Column.Name = "Can_S_17Column"
        Me.Can_S_17Column.Width = 60
        '
        'Can_R_17Column
        '
        Me.Can_R_17Column.DataPropertyName = "R_17"
        Me.Can_R_17Column.HeaderText = "R_17"
        Me.Can_R_17Column.Name = "Can_R_17Column"
        Me.Can_R_17Column.Width = 60
        '
        'Can_C_15Column
        '
        Me.Can_C_15Column.DataPropertyName = "C_15"
        Me.Can_C_15Column.HeaderText = "C_15"
        Me.Can_C_15Column.Name = "Can_C_15Column"
        Me.Can_C_15Column.Width = 60
        '
        'Can_S_15Column
        '
        Me.Can_S_15Column.DataPropertyName = "S_15"
        Me.Can_S_15Column.HeaderText = "S_15"
        Me.Can_S_15Column.Name = "Can_S_15Column"
        Me.Can_S_15Column.Width = 60
        '
        'Can_R_15Column
        '
        Me.Can_R_15Column.DataPropertyName = "R_15"
        Me.Can_R_15Column.HeaderText = "R_15"
        Me.Can_R_15Column.Name = "Can_R_15Column"
        Me.Can_R_15Column.Width = 60
        '
        'Can_C_12Column
        '
        Me.Can_C_12Column.DataPropertyName = "C_12"
        Me.Can_C_12Column.HeaderText = "C_12"
        Me.Can_C_12Column.Name = "Can_C_12Column"
        Me.Can_C_12Column.Width = 60
        '
        'Can_S_12Column
        '
        Me.Can_S_12Column.DataPropertyName = "S_12"
        Me.Can_S_12Column.HeaderText = "S_12"
        Me.Can_S_12Column.Name = "Can_S_12Column"
        Me.Can_S_12Column.Width = 60
        '
        'Can_R_12Column
        '
        Me.Can_R_12Column.DataPropertyName = "R_12"
        Me.Can_R_12Column.HeaderText = "R_12"
        Me.Can_R_12Column.Name = "Can_R_12Column"
        Me.Can_R_12Column.Width = 60
        '
        'Can_C_10Column
        '
        Me.Can_C_10Column.DataPropertyName = "C_10"
        Me.Can_C_10Column.HeaderText = "C_10"
        Me.Can_C_10Column.Name = "Can_C_10Column"
        Me.Can_C_10Column.Width = 60
        '
        'Can_S_10Column
        '
        Me.Can_S_10Column.DataPropertyName = "S_10"
        Me.Can_S_10Column.HeaderText = "S_10"
        Me.Can_S_10Column.Name = "Can_S_10Column"
        Me.Can_S_10Column.Width = 60
        '
        'Can_R_10Column
        '
        Me.Can_R_10Column.DataPropertyName = "R_10"
        Me.Can_R_10Column.HeaderText = "R_10"
        Me.Can_R_10Column.Name = "Can_R_10Column"
        Me.Can_R_10Column.Width = 60
        '
        'Can_F_10Column
        '
        Me.Can_F_10Column.DataPropertyName = "F_10"
        Me.Can_F_10Column.HeaderText = "F_10"
        Me.Can_F_10Column.Name = "Can_F_10Column"
        Me.Can_F_10Column.Width = 60
        '
        'Can_C_06Column
        '
        Me.Can_C_06Column.DataPropertyName = "C_06"
        Me.Can_C_06Column.HeaderText = "C_06"
        Me.Can_C_06Column.Name = "Can_C_06Column"
        Me.Can_C_06Column.Width = 60
        '
        'Can_S_06Column
        '
        Me.Can_S_06Column.DataPropertyName = "S_06"
        Me.Can_S_06Column.HeaderText = "S_06"
        Me.Can_S_06Column.Name = "Can_S_06Column"
        Me.Can_S_06Column.Width = 60
        '
        'Can_R_06Column
        '
        Me.Can_R_06Column.DataPropertyName = "R_06"
        Me.Can_R_06Column.HeaderText = "R_06"
        Me.Can_R_06Column.Name = "Can_R_06Column"
        Me.Can_R_06Column.Width = 60
        '
        'Can_F_06Column
        '
        Me.Can_F_06Column.DataPropertyName = "F_06"
        Me.Can_F_06Column.HeaderText = "F_06"
        Me.Can_F_06Column.Name = "Can_F_06Column"
        Me.Can_F_06Column.Width = 60
        '
        'Can_SA_02Column
        '
        Me.Can_SA_02Column.DataPropertyName = "SA_02"
        Me.Can_SA_02Column.HeaderText = "SA_02"
        Me.Can_SA_02Column.Name = "Can_SA_02Column"
        Me.Can_SA_02Column.Width = 60
        '
        'Can_PotoColumn
        '
        Me.Can_PotoColumn.DataPropertyName = "Poto"
        Me.Can_PotoColumn.HeaderText = "Poto"
        Me.Can_PotoColumn.Name = "Can_PotoColumn"
        Me.Can_PotoColumn.Width = 60
        '
        'Can_YOBIColumn
        '
        Me.Can_YOBIColumn.DataPropertyName = "YOBI"
        Me.Can_YOBIColumn.HeaderText = "YOBI"
        Me.Can_YOBIColumn.Name = "Can_YOBIColumn"
        Me.Can_YOBIColumn.Width = 60
        '
        'Can_MEMO1Column
        '
        Me.Can_MEMO1Column.DataPropertyName = "MEMO1"
        Me.Can_MEMO1Column.HeaderText = "MEMO1"
        Me.Can_MEMO1Column.Name = "Can_MEMO1Column"
        Me.Can_MEMO1Column.Width = 150
        '
        'HAMXCDataGridView
        '
        Me.HAMXCDataGridView.AllowUserToAddRows = False
        Me.HAMXCDataGridView.AutoGenerateColumns = False
        Me.HAMXCDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.HAMXCDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HAMXCDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Xc_OldPREColumn, Me.Xc_NWPREColumn, Me.Xc_DXCCnoColumn, Me.Xc_DateColumn})
        Me.HAMXCDataGridView.DataSource = Me.HAMXCBindingSource
        Me.HAMXCDataGridView.Location = New System.Drawing.Point(775, 500)
        Me.HAMXCDataGridView.Name = "HAMXCDataGridView"
        Me.HAMXCDataGridView.ReadOnly = True
        Me.HAMXCDataGridView.RowTemplate.Height = 21
        Me.HAMXCDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HAMXCDataGridView.Size = New System.Drawing.Size(495, 100)
        Me.HAMXCDataGridView.TabStop = False
        '
        'Xc_OldPREColumn
        '
        Me.Xc_OldPREColumn.DataPropertyName = "OldPRE"
        Me.Xc_OldPREColumn.HeaderText = "OldPRE"
        Me.Xc_OldPREColumn.Name = "Xc_OldPREColumn"
        Me.Xc_OldPREColumn.Width = 60
        '
        'Xc_NWPREColumn
        '
        Me.Xc_NWPREColumn.DataPropertyName = "NWPRE"
        Me.Xc_NWPREColumn.HeaderText = "NWPRE"
        Me.Xc_NWPREColumn.Name = "Xc_NWPREColumn"
        Me.Xc_NWPREColumn.Width = 60
        '
        'Xc_DXCCnoColumn
        '
        Me.Xc_DXCCnoColumn.DataPropertyName = "DXCCno"
        Me.Xc_DXCCnoColumn.HeaderText = "DXCCno"
        Me.Xc_DXCCnoColumn.Name = "Xc_DXCCnoColumn"
        Me.Xc_DXCCnoColumn.Width = 60
        '
        'Xc_DateColumn
        '
        Me.Xc_DateColumn.DataPropertyName = "Date"
        Me.Xc_DateColumn.HeaderText = "Date"
        Me.Xc_DateColumn.Name = "Xc_DateColumn"
        Me.Xc_DateColumn.Width = 60
        '
        'IOTADataGridView
        '
        Me.IOTADataGridView.AllowUserToAddRows = False
        Me.IOTADataGridView.AutoGenerateColumns = False
        Me.IOTADataGridView.BackgroundColor = System.Drawing.Color.White
        Me.IOTADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IOTADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Iota_IOTAnoColumn, Me.Iota_CANColumn, Me.Iota_CALColumn, Me.Iota_DXCCnoColumn, Me.Iota_PREColumn, Me.Iota_PotoColumn, Me.Iota_Memo1Column, Me.Iota_Memo2Column, Me.Iota_Memo3Column})
        Me.IOTADataGridView.DataSource = Me.IOTABindingSource
        Me.IOTADataGridView.Location = New System.Drawing.Point(775, 605)
        Me.IOTADataGridView.Name = "IOTADataGridView"
        Me.IOTADataGridView.ReadOnly = True
        Me.IOTADataGridView.RowTemplate.Height = 21
        Me.IOTADataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IOTADataGridView.Size = New System.Drawing.Size(495, 115)
        Me.IOTADataGridView.TabStop = False
        '
        'Iota_IOTAnoColumn
        '
        Me.Iota_IOTAnoColumn.DataPropertyName = "IOTAno"
        Me.Iota_IOTAnoColumn.HeaderText = "IOTAno"
        Me.Iota_IOTAnoColumn.Name = "Iota_IOTAnoColumn"
        Me.Iota_IOTAnoColumn.Width = 60
        '
        'Iota_CANColumn
        '
        Me.Iota_CANColumn.DataPropertyName = "CAN"
        Me.Iota_CANColumn.HeaderText = "CAN"
        Me.Iota_CANColumn.Name = "Iota_CANColumn"
        Me.Iota_CANColumn.Width = 150
        '
        'Iota_CALColumn
        '
        Me.Iota_CALColumn.DataPropertyName = "CAL"
        Me.Iota_CALColumn.HeaderText = "CAL"
        Me.Iota_CALColumn.Name = "Iota_CALColumn"
        Me.Iota_CALColumn.Width = 60
        '
        'Iota_DXCCnoColumn
        '
        Me.Iota_DXCCnoColumn.DataPropertyName = "DXCCno"
        Me.Iota_DXCCnoColumn.HeaderText = "DXCCno"
        Me.Iota_DXCCnoColumn.Name = "Iota_DXCCnoColumn"
        Me.Iota_DXCCnoColumn.Width = 60
        '
        'Iota_PREColumn
        '
        Me.Iota_PREColumn.DataPropertyName = "PRE"
        Me.Iota_PREColumn.HeaderText = "PRE"
        Me.Iota_PREColumn.Name = "Iota_PREColumn"
        Me.Iota_PREColumn.Width = 60
        '
        'Iota_PotoColumn
        '
        Me.Iota_PotoColumn.DataPropertyName = "Poto"
        Me.Iota_PotoColumn.HeaderText = "Poto"
        Me.Iota_PotoColumn.Name = "Iota_PotoColumn"
        Me.Iota_PotoColumn.Width = 60
        '
        'Iota_Memo1Column
        '
        Me.Iota_Memo1Column.DataPropertyName = "Memo1"
        Me.Iota_Memo1Column.HeaderText = "Memo1"
        Me.Iota_Memo1Column.Name = "Iota_Memo1Column"
        Me.Iota_Memo1Column.Width = 150
        '
        'Iota_Memo2Column
        '
        Me.Iota_Memo2Column.DataPropertyName = "Memo2"
        Me.Iota_Memo2Column.HeaderText = "Memo2"
        Me.Iota_Memo2Column.Name = "Iota_Memo2Column"
        Me.Iota_Memo2Column.Width = 60
        '
        'Iota_Memo3Column
        '
        Me.Iota_Memo3Column.DataPropertyName = "Memo3"
        Me.Iota_Memo3Column.HeaderText = "Memo3"
        Me.Iota_Memo3Column.Name = "Iota_Memo3Column"
        Me.Iota_Memo3Column.Width = 60
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 728)
        Me.Controls.Add(Me.LabelWCAL)
        Me.Controls.Add(Me.Text_CAL)
        Me.Controls.Add(Me.LabelWMode)
        Me.Controls.Add(Me.Text_Mode)
        Me.Controls.Add(Me.LabelWFRQ)
        Me.Controls.Add(Me.Text_FRQ)
        Me.Controls.Add(Me.LabelWPRE)
        Me.Controls.Add(Me.Text_PRE)
        Me.Controls.Add(Me.LabelWDXno)
        Me.Controls.Add(Me.Text_DXno)
        Me.Controls.Add(Me.LabelWQTH)
        Me.Controls.Add(Me.Text_QTH)
        Me.Controls.Add(Me.LabelWZONE)
        Me.Controls.Add(Me.Text_ZONE)
        Me.Controls.Add(Me.LabelWGL)
        Me.Controls.Add(Me.Text_GL)
        Me.Controls.Add(Me.LabelWManager)
        Me.Controls.Add(Me.Text_Manager)
        Me.Controls.Add(Me.LabelWP)
        Me.Controls.Add(Me.Text_P)
        Me.Controls.Add(Me.LabelWIOTA)
        Me.Controls.Add(Me.Text_IOTA)
        Me.Controls.Add(Me.LabelWMEMO1)
        Me.Controls.Add(Me.Text_MEMO1)
        Me.Controls.Add(Me.LabelWMEMO2)
        Me.Controls.Add(Me.Text_MEMO2)
        Me.Controls.Add(Me.Label_GL)
        Me.Controls.Add(Me.Group_Gakusyu)
        Me.Controls.Add(Me.Text_mainMSG)
        Me.Controls.Add(Me.Label_telnet)
        Me.Controls.Add(Me.Combo_telnet)
        Me.Controls.Add(Me.Group_WAS)
        Me.Controls.Add(Me.Radio_ADIF)
        Me.Controls.Add(Me.Radio_ADIF5)
        Me.Controls.Add(Me.Check_Siborikomi)
        Me.Controls.Add(Me.But_Kensaku)
        Me.Controls.Add(Me.But_Touroku)
        Me.Controls.Add(Me.But_Overwrite)
        Me.Controls.Add(Me.But_CLS)
        Me.Controls.Add(Me.But_junbi2)
        Me.Controls.Add(Me.But_RESD)
        Me.Controls.Add(Me.But_CALcopy)
        Me.Controls.Add(Me.But_Qsl_R)
        Me.Controls.Add(Me.But_MainESC)
        Me.Controls.Add(Me.But_Telnet)
        Me.Controls.Add(Me.But_Option)
        Me.Controls.Add(Me.But_DXCC)
        Me.Controls.Add(Me.But_PRINT)
        Me.Controls.Add(Me.But_Pedition)
        Me.Controls.Add(Me.But_QSLcard)
        Me.Controls.Add(Me.But_Work)
        Me.Controls.Add(Me.But_MAP1)
        Me.Controls.Add(Me.But_Kankyou)
        Me.Controls.Add(Me.But_ADIF)
        Me.Controls.Add(Me.HAMLOGDataGridView)
        Me.Controls.Add(Me.HAMCANDataGridView)
        Me.Controls.Add(Me.HAMXCDataGridView)
        Me.Controls.Add(Me.IOTADataGridView)
        Me.KeyPreview = True
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "JALVOLIN　メイン（ログ）"
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMLOGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMLOGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMCANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMCANDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMXCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAMXCDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IOTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IOTADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Gakusyu.ResumeLayout(False)
        Me.Group_Gakusyu.PerformLayout()
        Me.Group_WAS.ResumeLayout(False)
        Me.Group_WAS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JALVOLINDataSet As JALVOLIN.JALVOLINDataSet
    Friend WithEvents HAMLOGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HAMCANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HAMXCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IOTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HAMLOGTableAdapter As JALVOLIN.JALVOLINDataSetTableAdapters.HAMLOGTableAdapter
    Friend WithEvents HAMCANTableAdapter As JALVOLIN.JALVOLINDataSetTableAdapters.HAMCANTableAdapter
    Friend WithEvents HAMXCTableAdapter As JALVOLIN.JALVOLINDataSetTableAdapters.HAMXCTableAdapter
    Friend WithEvents IOTATableAdapter As JALVOLIN.JALVOLINDataSetTableAdapters.IOTATableAdapter
    Friend WithEvents TableAdapterManager As JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager
    Friend WithEvents HAMLOGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Log_QSOnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_CallsignColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_DateTimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_ModeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_FRQColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_HRSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_MRSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_PREColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_DXCCnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_HandleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_QTHColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_ManagerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_PColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_ZONEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_QSLTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_QSLRColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_LoTW_RColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_eQSLColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_MEMO1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_MEMO2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_IOTAColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_JCCColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_GLColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_PotoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_HidouColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_MidouColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_PREsortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_RIGColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_INPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_DXsinseiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_Yobi1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Log_Yobi2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HAMCANDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Can_PREColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_DXCCnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_ZONEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_CANColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_GLColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_T_RAGColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_KMColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_BeamColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_LPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_MIXColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_SSBColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_CWColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_RTTYColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_SATEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F160Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F80Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F40Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F30Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F20Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F17Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F15Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F12Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F02Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_19Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_19Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_80Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_80Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_80Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_40Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_40Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_40Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_30Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_30Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_20Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_20Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_20Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_17Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_17Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_17Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_15Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_15Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_15Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_12Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_12Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_12Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F_10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_C_06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_S_06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_R_06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_F_06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_SA_02Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_PotoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_YOBIColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_MEMO1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HAMXCDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Xc_OldPREColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xc_NWPREColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xc_DXCCnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xc_DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IOTADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Iota_IOTAnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_CANColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_CALColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_DXCCnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_PREColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_PotoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_Memo1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_Memo2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iota_Memo3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Text_CAL As System.Windows.Forms.TextBox
    Friend WithEvents LabelWCAL As System.Windows.Forms.Label
    Friend WithEvents Text_Mode As System.Windows.Forms.TextBox
    Friend WithEvents LabelWMode As System.Windows.Forms.Label
    Friend WithEvents Text_FRQ As System.Windows.Forms.TextBox
    Friend WithEvents LabelWFRQ As System.Windows.Forms.Label
    Friend WithEvents Text_PRE As System.Windows.Forms.TextBox
    Friend WithEvents LabelWPRE As System.Windows.Forms.Label
    Friend WithEvents Text_DXno As System.Windows.Forms.TextBox
    Friend WithEvents LabelWDXno As System.Windows.Forms.Label
    Friend WithEvents Text_QTH As System.Windows.Forms.TextBox
    Friend WithEvents LabelWQTH As System.Windows.Forms.Label
    Friend WithEvents Text_ZONE As System.Windows.Forms.TextBox
    Friend WithEvents LabelWZONE As System.Windows.Forms.Label
    Friend WithEvents Text_GL As System.Windows.Forms.TextBox
    Friend WithEvents LabelWGL As System.Windows.Forms.Label
    Friend WithEvents Text_Manager As System.Windows.Forms.TextBox
    Friend WithEvents LabelWManager As System.Windows.Forms.Label
    Friend WithEvents Text_P As System.Windows.Forms.TextBox
    Friend WithEvents LabelWP As System.Windows.Forms.Label
    Friend WithEvents Text_IOTA As System.Windows.Forms.TextBox
    Friend WithEvents LabelWIOTA As System.Windows.Forms.Label
    Friend WithEvents Text_MEMO1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWMEMO1 As System.Windows.Forms.Label
    Friend WithEvents Text_MEMO2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWMEMO2 As System.Windows.Forms.Label
    Friend WithEvents Label_GL As System.Windows.Forms.Label
    Friend WithEvents Text_mainMSG As System.Windows.Forms.TextBox
    Friend WithEvents Group_Gakusyu As System.Windows.Forms.GroupBox
    Friend WithEvents Text_OldPRE_Gakusyu As System.Windows.Forms.TextBox
    Friend WithEvents Label_NewPre As System.Windows.Forms.Label
    Friend WithEvents Label_NewDxccNo As System.Windows.Forms.Label
    Friend WithEvents Combo_telnet As System.Windows.Forms.ComboBox
    Friend WithEvents Label_telnet As System.Windows.Forms.Label
    Friend WithEvents Timer_TelCheck As System.Windows.Forms.Timer
    Friend WithEvents Group_WAS As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_WAS As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_DX As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_ADIF5 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_ADIF As System.Windows.Forms.RadioButton
    Friend WithEvents Check_Siborikomi As System.Windows.Forms.CheckBox
    Friend WithEvents But_Kensaku As System.Windows.Forms.Button
    Friend WithEvents But_Touroku As System.Windows.Forms.Button
    Friend WithEvents But_Overwrite As System.Windows.Forms.Button
    Friend WithEvents But_CLS As System.Windows.Forms.Button
    Friend WithEvents But_junbi2 As System.Windows.Forms.Button
    Friend WithEvents But_RESD As System.Windows.Forms.Button
    Friend WithEvents But_CALcopy As System.Windows.Forms.Button
    Friend WithEvents But_Qsl_R As System.Windows.Forms.Button
    Friend WithEvents But_MainESC As System.Windows.Forms.Button
    Friend WithEvents But_Telnet As System.Windows.Forms.Button
    Friend WithEvents But_Option As System.Windows.Forms.Button
    Friend WithEvents But_DXCC As System.Windows.Forms.Button
    Friend WithEvents But_PRINT As System.Windows.Forms.Button
    Friend WithEvents But_Pedition As System.Windows.Forms.Button
    Friend WithEvents But_QSLcard As System.Windows.Forms.Button
    Friend WithEvents But_Work As System.Windows.Forms.Button
    Friend WithEvents But_MAP1 As System.Windows.Forms.Button
    Friend WithEvents But_Kankyou As System.Windows.Forms.Button
    Friend WithEvents But_ADIF As System.Windows.Forms.Button
End Class
