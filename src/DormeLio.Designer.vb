Partial Class DormeLio
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DormeLio))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.But_Start = New System.Windows.Forms.Button()
        Me.But_End = New System.Windows.Forms.Button()
        Me.But_LocationNEW = New System.Windows.Forms.Button()
        Me.But_DayBACKUP = New System.Windows.Forms.Button()
        Me.But_BACK = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Demonstration = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_upDate = New System.Windows.Forms.Label()
        Me.But_MainHelp = New System.Windows.Forms.Button()
        Me.Label_Ver = New System.Windows.Forms.Label()
        Me.But_Vup = New System.Windows.Forms.Button()
        Me.But_BackupDrive = New System.Windows.Forms.Button()
        Me.But_KENAN = New System.Windows.Forms.Button()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Callsign = New System.Windows.Forms.Label()
        Me.Group_Kankyou = New System.Windows.Forms.GroupBox()
        Me.TextKanHelp = New System.Windows.Forms.TextBox()
        Me.Combo_Bunrui = New System.Windows.Forms.ComboBox()
        Me.But_KankyouEnd = New System.Windows.Forms.Button()
        Me.KankyouBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.KankyouBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JALVOLINDataSet = New JALVOLIN.JALVOLINDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.But_GAKU_TextPut = New System.Windows.Forms.Button()
        Me.But_ReadON = New System.Windows.Forms.Button()
        Me.But_KanUP = New System.Windows.Forms.Button()
        Me.But_KankyouRefresh = New System.Windows.Forms.Button()
        Me.Text_KanKen = New System.Windows.Forms.TextBox()
        Me.KankyouDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yobi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConfigEdit = New System.Windows.Forms.Button()
        Me.Group_Config = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.But_Exit = New System.Windows.Forms.Button()
        Me.But_Kakicomi = New System.Windows.Forms.Button()
        Me.Text_Edit = New System.Windows.Forms.TextBox()
        Me.Group_Kaishi = New System.Windows.Forms.GroupBox()
        Me.Label_License = New System.Windows.Forms.Label()
        Me.But_QuickAssist = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.But_Kankyou = New System.Windows.Forms.Button()
        Me.But_FuyouDT = New System.Windows.Forms.Button()
        Me.But_ML = New System.Windows.Forms.Button()
        Me.But_AllCopy = New System.Windows.Forms.Button()
        Me.KankyouTableAdapter = New JALVOLIN.JALVOLINDataSetTableAdapters.KankyouTableAdapter()
        Me.TableAdapterManager = New JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager()
        Me.Group_Kankyou.SuspendLayout()
        CType(Me.KankyouBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KankyouBindingNavigator.SuspendLayout()
        CType(Me.KankyouBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KankyouDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Config.SuspendLayout()
        Me.Group_Kaishi.SuspendLayout()
        Me.SuspendLayout()
        '
        'But_Start
        '
        Me.But_Start.BackColor = System.Drawing.Color.White
        Me.But_Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Start.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Start.ForeColor = System.Drawing.Color.Black
        Me.But_Start.Location = New System.Drawing.Point(66, 109)
        Me.But_Start.Name = "But_Start"
        Me.But_Start.Size = New System.Drawing.Size(140, 56)
        Me.But_Start.TabIndex = 1
        Me.But_Start.Text = "開  始"
        Me.But_Start.UseVisualStyleBackColor = False
        '
        'But_End
        '
        Me.But_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_End.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_End.ForeColor = System.Drawing.Color.Black
        Me.But_End.Location = New System.Drawing.Point(85, 191)
        Me.But_End.Name = "But_End"
        Me.But_End.Size = New System.Drawing.Size(451, 46)
        Me.But_End.TabIndex = 2
        Me.But_End.Text = "終   　　   了"
        Me.But_End.UseVisualStyleBackColor = False
        '
        'But_LocationNEW
        '
        Me.But_LocationNEW.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_LocationNEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_LocationNEW.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_LocationNEW.ForeColor = System.Drawing.Color.Black
        Me.But_LocationNEW.Location = New System.Drawing.Point(103, 235)
        Me.But_LocationNEW.Name = "But_LocationNEW"
        Me.But_LocationNEW.Size = New System.Drawing.Size(72, 19)
        Me.But_LocationNEW.TabIndex = 7
        Me.But_LocationNEW.Text = "位置初期化"
        Me.But_LocationNEW.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.But_LocationNEW.UseVisualStyleBackColor = False
        '
        'But_DayBACKUP
        '
        Me.But_DayBACKUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_DayBACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_DayBACKUP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_DayBACKUP.ForeColor = System.Drawing.Color.Black
        Me.But_DayBACKUP.Location = New System.Drawing.Point(434, 223)
        Me.But_DayBACKUP.Name = "But_DayBACKUP"
        Me.But_DayBACKUP.Size = New System.Drawing.Size(86, 78)
        Me.But_DayBACKUP.TabIndex = 8
        Me.But_DayBACKUP.Text = "JALVOLIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "紹介"
        Me.But_DayBACKUP.UseVisualStyleBackColor = False
        '
        'But_BACK
        '
        Me.But_BACK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_BACK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_BACK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_BACK.ForeColor = System.Drawing.Color.Black
        Me.But_BACK.Location = New System.Drawing.Point(103, 266)
        Me.But_BACK.Name = "But_BACK"
        Me.But_BACK.Size = New System.Drawing.Size(76, 28)
        Me.But_BACK.TabIndex = 10
        Me.But_BACK.Text = "ﾊﾞｯｸｱｯﾌﾟ"
        Me.But_BACK.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label2.Location = New System.Drawing.Point(134, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(364, 35)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "アマチュア無線業務日誌"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(240, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Bic Game Adventure Log Book"
        '
        'Label_Demonstration
        '
        Me.Label_Demonstration.AutoSize = True
        Me.Label_Demonstration.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Demonstration.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Demonstration.ForeColor = System.Drawing.Color.Aqua
        Me.Label_Demonstration.Location = New System.Drawing.Point(193, 251)
        Me.Label_Demonstration.Name = "Label_Demonstration"
        Me.Label_Demonstration.Size = New System.Drawing.Size(191, 16)
        Me.Label_Demonstration.TabIndex = 15
        Me.Label_Demonstration.Text = "Copyright　ＪＡ０ＸＹＺ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Magenta
        Me.Label5.Location = New System.Drawing.Point(169, 250)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 19)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "＜"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Magenta
        Me.Label6.Location = New System.Drawing.Point(86, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 19)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "＞"
        '
        'Label_upDate
        '
        Me.Label_upDate.AutoSize = True
        Me.Label_upDate.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_upDate.ForeColor = System.Drawing.Color.Lime
        Me.Label_upDate.Location = New System.Drawing.Point(8, 252)
        Me.Label_upDate.Name = "Label_upDate"
        Me.Label_upDate.Size = New System.Drawing.Size(85, 13)
        Me.Label_upDate.TabIndex = 18
        Me.Label_upDate.Text = "Ver 20251223a"
        Me.Label_upDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'But_MainHelp
        '
        Me.But_MainHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_MainHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_MainHelp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_MainHelp.ForeColor = System.Drawing.Color.Black
        Me.But_MainHelp.Location = New System.Drawing.Point(434, 118)
        Me.But_MainHelp.Name = "But_MainHelp"
        Me.But_MainHelp.Size = New System.Drawing.Size(86, 29)
        Me.But_MainHelp.TabIndex = 19
        Me.But_MainHelp.Text = "マニアル一覧"
        Me.But_MainHelp.UseVisualStyleBackColor = False
        '
        'Label_Ver
        '
        Me.Label_Ver.AutoSize = True
        Me.Label_Ver.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Ver.Location = New System.Drawing.Point(16, 19)
        Me.Label_Ver.Name = "Label_Ver"
        Me.Label_Ver.Size = New System.Drawing.Size(81, 12)
        Me.Label_Ver.TabIndex = 21
        Me.Label_Ver.Text = "Update 確認中"
        '
        'But_Vup
        '
        Me.But_Vup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_Vup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Vup.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Vup.ForeColor = System.Drawing.Color.Black
        Me.But_Vup.Location = New System.Drawing.Point(103, 162)
        Me.But_Vup.Name = "But_Vup"
        Me.But_Vup.Size = New System.Drawing.Size(72, 32)
        Me.But_Vup.TabIndex = 22
        Me.But_Vup.Text = "Ver アップ"
        Me.But_Vup.UseVisualStyleBackColor = False
        '
        'But_BackupDrive
        '
        Me.But_BackupDrive.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_BackupDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_BackupDrive.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_BackupDrive.ForeColor = System.Drawing.Color.Black
        Me.But_BackupDrive.Location = New System.Drawing.Point(421, 144)
        Me.But_BackupDrive.Margin = New System.Windows.Forms.Padding(1)
        Me.But_BackupDrive.Name = "But_BackupDrive"
        Me.But_BackupDrive.Size = New System.Drawing.Size(111, 28)
        Me.But_BackupDrive.TabIndex = 23
        Me.But_BackupDrive.Text = "指定ﾄﾞﾗｲﾌﾞ保存"
        Me.But_BackupDrive.UseVisualStyleBackColor = False
        '
        'But_KENAN
        '
        Me.But_KENAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_KENAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_KENAN.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_KENAN.ForeColor = System.Drawing.Color.Black
        Me.But_KENAN.Location = New System.Drawing.Point(434, 170)
        Me.But_KENAN.Name = "But_KENAN"
        Me.But_KENAN.Size = New System.Drawing.Size(86, 25)
        Me.But_KENAN.TabIndex = 25
        Me.But_KENAN.Text = "BGAへ連絡 Mail"
        Me.But_KENAN.UseVisualStyleBackColor = False
        '
        'Label_Version
        '
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label_Version.Location = New System.Drawing.Point(123, 87)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Version.Size = New System.Drawing.Size(57, 13)
        Me.Label_Version.TabIndex = 20
        Me.Label_Version.Text = "Version"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Label_Callsign
        '
        Me.Label_Callsign.Font = New System.Drawing.Font("Takaoゴシック", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Callsign.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Callsign.Location = New System.Drawing.Point(205, 131)
        Me.Label_Callsign.Name = "Label_Callsign"
        Me.Label_Callsign.Size = New System.Drawing.Size(218, 40)
        Me.Label_Callsign.TabIndex = 24
        Me.Label_Callsign.Text = "Callsign"
        Me.Label_Callsign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Group_Kankyou
        '
        Me.Group_Kankyou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Kankyou.AutoSize = True
        Me.Group_Kankyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Group_Kankyou.Controls.Add(Me.TextKanHelp)
        Me.Group_Kankyou.Controls.Add(Me.Combo_Bunrui)
        Me.Group_Kankyou.Controls.Add(Me.But_KankyouEnd)
        Me.Group_Kankyou.Controls.Add(Me.KankyouBindingNavigator)
        Me.Group_Kankyou.Controls.Add(Me.But_GAKU_TextPut)
        Me.Group_Kankyou.Controls.Add(Me.But_ReadON)
        Me.Group_Kankyou.Controls.Add(Me.But_KanUP)
        Me.Group_Kankyou.Controls.Add(Me.But_KankyouRefresh)
        Me.Group_Kankyou.Controls.Add(Me.Text_KanKen)
        Me.Group_Kankyou.Controls.Add(Me.KankyouDataGridView)
        Me.Group_Kankyou.Controls.Add(Me.ConfigEdit)
        Me.Group_Kankyou.ForeColor = System.Drawing.Color.Black
        Me.Group_Kankyou.Location = New System.Drawing.Point(12, 45)
        Me.Group_Kankyou.Name = "Group_Kankyou"
        Me.Group_Kankyou.Size = New System.Drawing.Size(1521, 1360)
        Me.Group_Kankyou.TabIndex = 26
        Me.Group_Kankyou.TabStop = False
        Me.Group_Kankyou.Visible = False
        '
        'TextKanHelp
        '
        Me.TextKanHelp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextKanHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextKanHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextKanHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextKanHelp.Location = New System.Drawing.Point(1015, 17)
        Me.TextKanHelp.Multiline = True
        Me.TextKanHelp.Name = "TextKanHelp"
        Me.TextKanHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextKanHelp.Size = New System.Drawing.Size(499, 27)
        Me.TextKanHelp.TabIndex = 135
        Me.TextKanHelp.Text = resources.GetString("TextKanHelp.Text")
        '
        'Combo_Bunrui
        '
        Me.Combo_Bunrui.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Combo_Bunrui.DropDownHeight = 700
        Me.Combo_Bunrui.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo_Bunrui.FormattingEnabled = True
        Me.Combo_Bunrui.IntegralHeight = False
        Me.Combo_Bunrui.ItemHeight = 16
        Me.Combo_Bunrui.Items.AddRange(New Object() {"Backup", "BANDｽｺｰﾌﾟ", "CLUB", "CW", "DXCC", "eQSL", "FREQ", "FT8", "GAMEN", "GL", "HOSHITORI", "IOTA", "JCC", "JT", "Jｸﾗｽﾀｰ", "KENSAKU", "LOTW", "M_OPT", "MODE", "NENKAN", "NW", "Pedition", "Phot", "PRINT", "QRZ", "QSL", "RIG", "RTC", "TELNET", "TIME", "UpDate", "Wanted", "WEB", "ｻｳﾝﾄﾞ", "パスワード", "ﾌｨﾙﾀｰ", "ﾕｰｻﾞ", "動作", "必須変更場所"})
        Me.Combo_Bunrui.Location = New System.Drawing.Point(892, 19)
        Me.Combo_Bunrui.Name = "Combo_Bunrui"
        Me.Combo_Bunrui.Size = New System.Drawing.Size(115, 24)
        Me.Combo_Bunrui.Sorted = True
        Me.Combo_Bunrui.TabIndex = 143
        Me.Combo_Bunrui.Text = "分類抽出"
        '
        'But_KankyouEnd
        '
        Me.But_KankyouEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But_KankyouEnd.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_KankyouEnd.ForeColor = System.Drawing.Color.Yellow
        Me.But_KankyouEnd.Location = New System.Drawing.Point(218, 16)
        Me.But_KankyouEnd.Name = "But_KankyouEnd"
        Me.But_KankyouEnd.Size = New System.Drawing.Size(69, 30)
        Me.But_KankyouEnd.TabIndex = 141
        Me.But_KankyouEnd.Text = "終 了"
        Me.But_KankyouEnd.UseVisualStyleBackColor = False
        '
        'KankyouBindingNavigator
        '
        Me.KankyouBindingNavigator.AddNewItem = Nothing
        Me.KankyouBindingNavigator.BindingSource = Me.KankyouBindingSource
        Me.KankyouBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.KankyouBindingNavigator.DeleteItem = Nothing
        Me.KankyouBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.KankyouBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3})
        Me.KankyouBindingNavigator.Location = New System.Drawing.Point(6, 17)
        Me.KankyouBindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.KankyouBindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.KankyouBindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.KankyouBindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.KankyouBindingNavigator.Name = "KankyouBindingNavigator"
        Me.KankyouBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.KankyouBindingNavigator.Size = New System.Drawing.Size(203, 25)
        Me.KankyouBindingNavigator.TabIndex = 131
        Me.KankyouBindingNavigator.Text = "BindingNavigator1"
        '
        'KankyouBindingSource
        '
        Me.KankyouBindingSource.DataMember = "Kankyou"
        Me.KankyouBindingSource.DataSource = Me.JALVOLINDataSet
        '
        'JALVOLINDataSet
        '
        Me.JALVOLINDataSet.DataSetName = "JALVOLINDataSet"
        Me.JALVOLINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Enabled = False
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel1.Text = "/ {0}"
        Me.ToolStripLabel1.ToolTipText = "項目の総数"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "最初に移動"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "前に戻る"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "位置"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "現在の場所"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "次に移動"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "最後に移動"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'But_GAKU_TextPut
        '
        Me.But_GAKU_TextPut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_GAKU_TextPut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_GAKU_TextPut.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_GAKU_TextPut.ForeColor = System.Drawing.Color.White
        Me.But_GAKU_TextPut.Location = New System.Drawing.Point(498, 10)
        Me.But_GAKU_TextPut.Name = "But_GAKU_TextPut"
        Me.But_GAKU_TextPut.Size = New System.Drawing.Size(51, 39)
        Me.But_GAKU_TextPut.TabIndex = 136
        Me.But_GAKU_TextPut.Text = "TXT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
        Me.But_GAKU_TextPut.UseVisualStyleBackColor = False
        '
        'But_ReadON
        '
        Me.But_ReadON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_ReadON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_ReadON.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_ReadON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_ReadON.Location = New System.Drawing.Point(416, 10)
        Me.But_ReadON.Name = "But_ReadON"
        Me.But_ReadON.Size = New System.Drawing.Size(79, 39)
        Me.But_ReadON.TabIndex = 134
        Me.But_ReadON.Text = "ﾘｰﾄﾞｵﾝﾘｰ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解除"
        Me.But_ReadON.UseVisualStyleBackColor = False
        '
        'But_KanUP
        '
        Me.But_KanUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_KanUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_KanUP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_KanUP.ForeColor = System.Drawing.Color.Black
        Me.But_KanUP.Location = New System.Drawing.Point(552, 10)
        Me.But_KanUP.Name = "But_KanUP"
        Me.But_KanUP.Size = New System.Drawing.Size(101, 39)
        Me.But_KanUP.TabIndex = 133
        Me.But_KanUP.Text = "KANKYOU.TXT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "で環境更新"
        Me.But_KanUP.UseVisualStyleBackColor = False
        '
        'But_KankyouRefresh
        '
        Me.But_KankyouRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_KankyouRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_KankyouRefresh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_KankyouRefresh.ForeColor = System.Drawing.Color.Black
        Me.But_KankyouRefresh.Location = New System.Drawing.Point(656, 10)
        Me.But_KankyouRefresh.Name = "But_KankyouRefresh"
        Me.But_KankyouRefresh.Size = New System.Drawing.Size(61, 39)
        Me.But_KankyouRefresh.TabIndex = 140
        Me.But_KankyouRefresh.Text = "ﾘﾌﾚｯｼｭ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Esc)"
        Me.But_KankyouRefresh.UseVisualStyleBackColor = False
        '
        'Text_KanKen
        '
        Me.Text_KanKen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_KanKen.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_KanKen.ForeColor = System.Drawing.Color.Black
        Me.Text_KanKen.Location = New System.Drawing.Point(726, 20)
        Me.Text_KanKen.Name = "Text_KanKen"
        Me.Text_KanKen.Size = New System.Drawing.Size(153, 20)
        Me.Text_KanKen.TabIndex = 138
        Me.Text_KanKen.Text = "ここに入力しEnterで検索"
        '
        'KankyouDataGridView
        '
        Me.KankyouDataGridView.AllowDrop = True
        Me.KankyouDataGridView.AllowUserToAddRows = False
        Me.KankyouDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KankyouDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.KankyouDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KankyouDataGridView.AutoGenerateColumns = False
        Me.KankyouDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KankyouDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.KankyouDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KankyouDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn28, Me.Yobi})
        Me.KankyouDataGridView.DataSource = Me.KankyouBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KankyouDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.KankyouDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.KankyouDataGridView.GridColor = System.Drawing.Color.Black
        Me.KankyouDataGridView.Location = New System.Drawing.Point(6, 67)
        Me.KankyouDataGridView.MultiSelect = False
        Me.KankyouDataGridView.Name = "KankyouDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KankyouDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.KankyouDataGridView.RowHeadersWidth = 35
        Me.KankyouDataGridView.RowTemplate.Height = 21
        Me.KankyouDataGridView.Size = New System.Drawing.Size(1515, 1284)
        Me.KankyouDataGridView.TabIndex = 127
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SortNo"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn14.FillWeight = 69.76744!
        Me.DataGridViewTextBoxColumn14.HeaderText = "ｿｰﾄ番号"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.ToolTipText = "10ケタ以内"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Koumoku"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn16.FillWeight = 86.06137!
        Me.DataGridViewTextBoxColumn16.HeaderText = "項目"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.ToolTipText = "追加以外は変更不可"
        Me.DataGridViewTextBoxColumn16.Width = 170
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "KanData"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn21.FillWeight = 144.1712!
        Me.DataGridViewTextBoxColumn21.HeaderText = "設定データ（直接修正可能）Max250Bite"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ToolTipText = "オプション等を設定します。"
        Me.DataGridViewTextBoxColumn21.Width = 400
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Setsumei"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn28.HeaderText = "説明文"
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 820
        '
        'Yobi
        '
        Me.Yobi.DataPropertyName = "Yobi"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Yobi.DefaultCellStyle = DataGridViewCellStyle9
        Me.Yobi.HeaderText = "分類"
        Me.Yobi.MaxInputLength = 50
        Me.Yobi.Name = "Yobi"
        Me.Yobi.Width = 150
        '
        'ConfigEdit
        '
        Me.ConfigEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConfigEdit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ConfigEdit.Location = New System.Drawing.Point(293, 19)
        Me.ConfigEdit.Name = "ConfigEdit"
        Me.ConfigEdit.Size = New System.Drawing.Size(118, 22)
        Me.ConfigEdit.TabIndex = 142
        Me.ConfigEdit.Text = "CONFIG.TXT修正"
        Me.ConfigEdit.UseVisualStyleBackColor = False
        '
        'Group_Config
        '
        Me.Group_Config.Controls.Add(Me.Label4)
        Me.Group_Config.Controls.Add(Me.But_Exit)
        Me.Group_Config.Controls.Add(Me.But_Kakicomi)
        Me.Group_Config.Controls.Add(Me.Text_Edit)
        Me.Group_Config.ForeColor = System.Drawing.Color.Lime
        Me.Group_Config.Location = New System.Drawing.Point(39, 24)
        Me.Group_Config.Name = "Group_Config"
        Me.Group_Config.Size = New System.Drawing.Size(243, 159)
        Me.Group_Config.TabIndex = 143
        Me.Group_Config.TabStop = False
        Me.Group_Config.Text = "CONFIG.TXT 修正"
        Me.Group_Config.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(6, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(484, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "念のため事前に「C:\JALVOLIN\CONFIG.TXT」のバックアップを取っておいてください。"
        '
        'But_Exit
        '
        Me.But_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Exit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Exit.ForeColor = System.Drawing.Color.Blue
        Me.But_Exit.Location = New System.Drawing.Point(136, 18)
        Me.But_Exit.Name = "But_Exit"
        Me.But_Exit.Size = New System.Drawing.Size(97, 23)
        Me.But_Exit.TabIndex = 2
        Me.But_Exit.Text = "中止・終了"
        Me.But_Exit.UseVisualStyleBackColor = False
        '
        'But_Kakicomi
        '
        Me.But_Kakicomi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Kakicomi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Kakicomi.ForeColor = System.Drawing.Color.Blue
        Me.But_Kakicomi.Location = New System.Drawing.Point(6, 18)
        Me.But_Kakicomi.Name = "But_Kakicomi"
        Me.But_Kakicomi.Size = New System.Drawing.Size(124, 23)
        Me.But_Kakicomi.TabIndex = 1
        Me.But_Kakicomi.Text = "書き込み・終了"
        Me.But_Kakicomi.UseVisualStyleBackColor = False
        '
        'Text_Edit
        '
        Me.Text_Edit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_Edit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_Edit.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Edit.Location = New System.Drawing.Point(3, 64)
        Me.Text_Edit.Multiline = True
        Me.Text_Edit.Name = "Text_Edit"
        Me.Text_Edit.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Edit.Size = New System.Drawing.Size(237, 92)
        Me.Text_Edit.TabIndex = 0
        '
        'Group_Kaishi
        '
        Me.Group_Kaishi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_Kaishi.Controls.Add(Me.Label_License)
        Me.Group_Kaishi.Controls.Add(Me.Label_Callsign)
        Me.Group_Kaishi.Controls.Add(Me.But_QuickAssist)
        Me.Group_Kaishi.Controls.Add(Me.Label1)
        Me.Group_Kaishi.Controls.Add(Me.But_End)
        Me.Group_Kaishi.Controls.Add(Me.But_LocationNEW)
        Me.Group_Kaishi.Controls.Add(Me.Label3)
        Me.Group_Kaishi.Controls.Add(Me.Label_upDate)
        Me.Group_Kaishi.Controls.Add(Me.Label2)
        Me.Group_Kaishi.Controls.Add(Me.Label_Ver)
        Me.Group_Kaishi.Controls.Add(Me.Label_Version)
        Me.Group_Kaishi.Controls.Add(Me.Label_Demonstration)
        Me.Group_Kaishi.Controls.Add(Me.But_Start)
        Me.Group_Kaishi.Controls.Add(Me.But_Vup)
        Me.Group_Kaishi.Controls.Add(Me.But_Kankyou)
        Me.Group_Kaishi.Controls.Add(Me.But_BackupDrive)
        Me.Group_Kaishi.Controls.Add(Me.But_KENAN)
        Me.Group_Kaishi.Controls.Add(Me.But_MainHelp)
        Me.Group_Kaishi.Controls.Add(Me.But_DayBACKUP)
        Me.Group_Kaishi.Controls.Add(Me.But_BACK)
        Me.Group_Kaishi.Controls.Add(Me.Label5)
        Me.Group_Kaishi.Controls.Add(Me.Label6)
        Me.Group_Kaishi.Controls.Add(Me.But_FuyouDT)
        Me.Group_Kaishi.Controls.Add(Me.But_ML)
        Me.Group_Kaishi.Controls.Add(Me.But_AllCopy)
        Me.Group_Kaishi.ForeColor = System.Drawing.Color.Yellow
        Me.Group_Kaishi.Location = New System.Drawing.Point(973, 3)
        Me.Group_Kaishi.Name = "Group_Kaishi"
        Me.Group_Kaishi.Size = New System.Drawing.Size(560, 390)
        Me.Group_Kaishi.TabIndex = 143
        Me.Group_Kaishi.TabStop = False
        '
        'Label_License
        '
        Me.Label_License.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_License.AutoSize = True
        Me.Label_License.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_License.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_License.Location = New System.Drawing.Point(40, 365)
        Me.Label_License.Name = "Label_License"
        Me.Label_License.Size = New System.Drawing.Size(171, 11)
        Me.Label_License.TabIndex = 148
        Me.Label_License.Text = "無線局免許の有効期限　　固定局＝"
        '
        'But_QuickAssist
        '
        Me.But_QuickAssist.BackColor = System.Drawing.Color.DarkSlateGray
        Me.But_QuickAssist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_QuickAssist.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.But_QuickAssist.ForeColor = System.Drawing.Color.DarkGray
        Me.But_QuickAssist.Location = New System.Drawing.Point(405, 335)
        Me.But_QuickAssist.Name = "But_QuickAssist"
        Me.But_QuickAssist.Size = New System.Drawing.Size(143, 20)
        Me.But_QuickAssist.TabIndex = 147
        Me.But_QuickAssist.Text = "支援を受ける"
        Me.But_QuickAssist.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(240, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 11)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "ヘルプ ＝ 進むボタンでツールをクリック"
        '
        'But_Kankyou
        '
        Me.But_Kankyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.But_Kankyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Kankyou.ForeColor = System.Drawing.Color.Black
        Me.But_Kankyou.Location = New System.Drawing.Point(43, 289)
        Me.But_Kankyou.Name = "But_Kankyou"
        Me.But_Kankyou.Size = New System.Drawing.Size(496, 47)
        Me.But_Kankyou.TabIndex = 27
        Me.But_Kankyou.Text = "環　境　設　定"
        Me.But_Kankyou.UseVisualStyleBackColor = False
        '
        'But_FuyouDT
        '
        Me.But_FuyouDT.BackColor = System.Drawing.Color.DarkSlateGray
        Me.But_FuyouDT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_FuyouDT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.But_FuyouDT.ForeColor = System.Drawing.Color.DarkGray
        Me.But_FuyouDT.Location = New System.Drawing.Point(280, 335)
        Me.But_FuyouDT.Name = "But_FuyouDT"
        Me.But_FuyouDT.Size = New System.Drawing.Size(126, 20)
        Me.But_FuyouDT.TabIndex = 145
        Me.But_FuyouDT.Text = "不要データ削除"
        Me.But_FuyouDT.UseVisualStyleBackColor = False
        '
        'But_ML
        '
        Me.But_ML.BackColor = System.Drawing.Color.DarkSlateGray
        Me.But_ML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_ML.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_ML.ForeColor = System.Drawing.Color.DarkGray
        Me.But_ML.Location = New System.Drawing.Point(155, 335)
        Me.But_ML.Name = "But_ML"
        Me.But_ML.Size = New System.Drawing.Size(126, 20)
        Me.But_ML.TabIndex = 144
        Me.But_ML.Text = "使用条件等"
        Me.But_ML.UseVisualStyleBackColor = False
        '
        'But_AllCopy
        '
        Me.But_AllCopy.BackColor = System.Drawing.Color.DarkSlateGray
        Me.But_AllCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_AllCopy.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_AllCopy.ForeColor = System.Drawing.Color.DarkGray
        Me.But_AllCopy.Location = New System.Drawing.Point(30, 335)
        Me.But_AllCopy.Name = "But_AllCopy"
        Me.But_AllCopy.Size = New System.Drawing.Size(126, 20)
        Me.But_AllCopy.TabIndex = 143
        Me.But_AllCopy.Text = "フォルダーバックアップ"
        Me.But_AllCopy.UseVisualStyleBackColor = False
        '
        'KankyouTableAdapter
        '
        Me.KankyouTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HAMCANTableAdapter = Nothing
        Me.TableAdapterManager.HAMJCCTableAdapter = Nothing
        Me.TableAdapterManager.HAMLOGTableAdapter = Nothing
        Me.TableAdapterManager.HAMXCTableAdapter = Nothing
        Me.TableAdapterManager.IOTATableAdapter = Nothing
        Me.TableAdapterManager.KankyouTableAdapter = Me.KankyouTableAdapter
        Me.TableAdapterManager.NenHamCanTableAdapter = Nothing
        Me.TableAdapterManager.pedStationTableAdapter = Nothing
        Me.TableAdapterManager.PK_QSLTableAdapter = Nothing
        Me.TableAdapterManager.TelNetTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = JALVOLIN.JALVOLINDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DormeLio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1534, 691)
        Me.ControlBox = False
        Me.Controls.Add(Me.Group_Config)
        Me.Controls.Add(Me.Group_Kaishi)
        Me.Controls.Add(Me.Group_Kankyou)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DormeLio"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "　　　［ ＢＧＡＬＯＧ ］　　［ Big Game Adventure Logbook ］　(.NET) "
        Me.Group_Kankyou.ResumeLayout(False)
        Me.Group_Kankyou.PerformLayout()
        CType(Me.KankyouBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KankyouBindingNavigator.ResumeLayout(False)
        Me.KankyouBindingNavigator.PerformLayout()
        CType(Me.KankyouBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JALVOLINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KankyouDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Config.ResumeLayout(False)
        Me.Group_Config.PerformLayout()
        Me.Group_Kaishi.ResumeLayout(False)
        Me.Group_Kaishi.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
