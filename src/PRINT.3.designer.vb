Partial Class PRINT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Text_L66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L66.Location = New System.Drawing.Point(263, 228)
        Me.Text_L66.Name = "Text_L66"
        Me.Text_L66.Size = New System.Drawing.Size(34, 21)
        Me.Text_L66.TabIndex = 78
        Me.Text_L66.Text = "0"
        Me.Text_L66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L66, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L56
        '
        Me.Text_L56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L56.Location = New System.Drawing.Point(263, 205)
        Me.Text_L56.Name = "Text_L56"
        Me.Text_L56.Size = New System.Drawing.Size(34, 21)
        Me.Text_L56.TabIndex = 77
        Me.Text_L56.Text = "0"
        Me.Text_L56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L56, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L46
        '
        Me.Text_L46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L46.Location = New System.Drawing.Point(263, 182)
        Me.Text_L46.Name = "Text_L46"
        Me.Text_L46.Size = New System.Drawing.Size(34, 21)
        Me.Text_L46.TabIndex = 76
        Me.Text_L46.Text = "0"
        Me.Text_L46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L46, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L36
        '
        Me.Text_L36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L36.Location = New System.Drawing.Point(263, 159)
        Me.Text_L36.Name = "Text_L36"
        Me.Text_L36.Size = New System.Drawing.Size(34, 21)
        Me.Text_L36.TabIndex = 75
        Me.Text_L36.Text = "115"
        Me.Text_L36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L36, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L26
        '
        Me.Text_L26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L26.Location = New System.Drawing.Point(263, 136)
        Me.Text_L26.Name = "Text_L26"
        Me.Text_L26.Size = New System.Drawing.Size(34, 21)
        Me.Text_L26.TabIndex = 74
        Me.Text_L26.Text = "98"
        Me.Text_L26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L26, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L16
        '
        Me.Text_L16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L16.Location = New System.Drawing.Point(263, 113)
        Me.Text_L16.Name = "Text_L16"
        Me.Text_L16.Size = New System.Drawing.Size(34, 21)
        Me.Text_L16.TabIndex = 73
        Me.Text_L16.Text = "88"
        Me.Text_L16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L16, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L6
        '
        Me.Text_L6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L6.Location = New System.Drawing.Point(263, 90)
        Me.Text_L6.Name = "Text_L6"
        Me.Text_L6.Size = New System.Drawing.Size(34, 21)
        Me.Text_L6.TabIndex = 72
        Me.Text_L6.Text = "86"
        Me.Text_L6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L6, "直線の下端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「上位置」と同一の数値とし「横位置」を異なる数値とすると水" & _
                "平の線が引けます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_RE6
        '
        Me.Text_RE6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_RE6.Location = New System.Drawing.Point(263, 36)
        Me.Text_RE6.Name = "Text_RE6"
        Me.Text_RE6.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE6.TabIndex = 71
        Me.Text_RE6.Text = "45"
        Me.Text_RE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RE6, "四角形の高さをミリ単位で設定してください。")
        '
        'Text_L95
        '
        Me.Text_L95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L95.Location = New System.Drawing.Point(223, 297)
        Me.Text_L95.Name = "Text_L95"
        Me.Text_L95.Size = New System.Drawing.Size(34, 21)
        Me.Text_L95.TabIndex = 70
        Me.Text_L95.Text = "0"
        Me.Text_L95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L95, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L85
        '
        Me.Text_L85.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L85.Location = New System.Drawing.Point(223, 274)
        Me.Text_L85.Name = "Text_L85"
        Me.Text_L85.Size = New System.Drawing.Size(34, 21)
        Me.Text_L85.TabIndex = 69
        Me.Text_L85.Text = "0"
        Me.Text_L85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L85, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L75
        '
        Me.Text_L75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L75.Location = New System.Drawing.Point(223, 251)
        Me.Text_L75.Name = "Text_L75"
        Me.Text_L75.Size = New System.Drawing.Size(34, 21)
        Me.Text_L75.TabIndex = 68
        Me.Text_L75.Text = "0"
        Me.Text_L75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L75, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L65
        '
        Me.Text_L65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L65.Location = New System.Drawing.Point(223, 228)
        Me.Text_L65.Name = "Text_L65"
        Me.Text_L65.Size = New System.Drawing.Size(34, 21)
        Me.Text_L65.TabIndex = 67
        Me.Text_L65.Text = "0"
        Me.Text_L65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L65, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L55
        '
        Me.Text_L55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L55.Location = New System.Drawing.Point(223, 205)
        Me.Text_L55.Name = "Text_L55"
        Me.Text_L55.Size = New System.Drawing.Size(34, 21)
        Me.Text_L55.TabIndex = 66
        Me.Text_L55.Text = "0"
        Me.Text_L55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L55, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L45
        '
        Me.Text_L45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L45.Location = New System.Drawing.Point(223, 182)
        Me.Text_L45.Name = "Text_L45"
        Me.Text_L45.Size = New System.Drawing.Size(34, 21)
        Me.Text_L45.TabIndex = 65
        Me.Text_L45.Text = "0"
        Me.Text_L45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L45, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L35
        '
        Me.Text_L35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L35.Location = New System.Drawing.Point(223, 159)
        Me.Text_L35.Name = "Text_L35"
        Me.Text_L35.Size = New System.Drawing.Size(34, 21)
        Me.Text_L35.TabIndex = 64
        Me.Text_L35.Text = "93"
        Me.Text_L35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L35, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L25
        '
        Me.Text_L25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L25.Location = New System.Drawing.Point(223, 136)
        Me.Text_L25.Name = "Text_L25"
        Me.Text_L25.Size = New System.Drawing.Size(34, 21)
        Me.Text_L25.TabIndex = 63
        Me.Text_L25.Text = "93"
        Me.Text_L25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L25, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L15
        '
        Me.Text_L15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L15.Location = New System.Drawing.Point(223, 113)
        Me.Text_L15.Name = "Text_L15"
        Me.Text_L15.Size = New System.Drawing.Size(34, 21)
        Me.Text_L15.TabIndex = 62
        Me.Text_L15.Text = "93"
        Me.Text_L15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L15, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_L5
        '
        Me.Text_L5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L5.Location = New System.Drawing.Point(223, 90)
        Me.Text_L5.Name = "Text_L5"
        Me.Text_L5.Size = New System.Drawing.Size(34, 21)
        Me.Text_L5.TabIndex = 61
        Me.Text_L5.Text = "40"
        Me.Text_L5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L5, "直線の右端の位置を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左位置と同一の数値とし「下位置」を異なる数値とすると垂直の線が引け" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "双方とも異なる場合は斜線となります。")
        '
        'Text_RE5
        '
        Me.Text_RE5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_RE5.Location = New System.Drawing.Point(223, 36)
        Me.Text_RE5.Name = "Text_RE5"
        Me.Text_RE5.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE5.TabIndex = 60
        Me.Text_RE5.Text = "76"
        Me.Text_RE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RE5, "四角形の幅をミリ単位で指定してください。")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 238)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "直線" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "か" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ら" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑩"
        '
        'Text_L94
        '
        Me.Text_L94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L94.Location = New System.Drawing.Point(183, 297)
        Me.Text_L94.Name = "Text_L94"
        Me.Text_L94.Size = New System.Drawing.Size(34, 21)
        Me.Text_L94.TabIndex = 56
        Me.Text_L94.Text = "0"
        Me.Text_L94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L94, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L84
        '
        Me.Text_L84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L84.Location = New System.Drawing.Point(183, 274)
        Me.Text_L84.Name = "Text_L84"
        Me.Text_L84.Size = New System.Drawing.Size(34, 21)
        Me.Text_L84.TabIndex = 55
        Me.Text_L84.Text = "0"
        Me.Text_L84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L84, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L74
        '
        Me.Text_L74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L74.Location = New System.Drawing.Point(183, 251)
        Me.Text_L74.Name = "Text_L74"
        Me.Text_L74.Size = New System.Drawing.Size(34, 21)
        Me.Text_L74.TabIndex = 54
        Me.Text_L74.Text = "0"
        Me.Text_L74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L74, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L64
        '
        Me.Text_L64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L64.Location = New System.Drawing.Point(183, 228)
        Me.Text_L64.Name = "Text_L64"
        Me.Text_L64.Size = New System.Drawing.Size(34, 21)
        Me.Text_L64.TabIndex = 53
        Me.Text_L64.Text = "0"
        Me.Text_L64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L64, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L54
        '
        Me.Text_L54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L54.Location = New System.Drawing.Point(183, 205)
        Me.Text_L54.Name = "Text_L54"
        Me.Text_L54.Size = New System.Drawing.Size(34, 21)
        Me.Text_L54.TabIndex = 52
        Me.Text_L54.Text = "0"
        Me.Text_L54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L54, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L44
        '
        Me.Text_L44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L44.Location = New System.Drawing.Point(183, 182)
        Me.Text_L44.Name = "Text_L44"
        Me.Text_L44.Size = New System.Drawing.Size(34, 21)
        Me.Text_L44.TabIndex = 51
        Me.Text_L44.Text = "0"
        Me.Text_L44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L44, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L34
        '
        Me.Text_L34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L34.Location = New System.Drawing.Point(183, 159)
        Me.Text_L34.Name = "Text_L34"
        Me.Text_L34.Size = New System.Drawing.Size(34, 21)
        Me.Text_L34.TabIndex = 50
        Me.Text_L34.Text = "115"
        Me.Text_L34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L34, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L24
        '
        Me.Text_L24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L24.Location = New System.Drawing.Point(183, 136)
        Me.Text_L24.Name = "Text_L24"
        Me.Text_L24.Size = New System.Drawing.Size(34, 21)
        Me.Text_L24.TabIndex = 49
        Me.Text_L24.Text = "98"
        Me.Text_L24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L24, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L14
        '
        Me.Text_L14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L14.Location = New System.Drawing.Point(183, 113)
        Me.Text_L14.Name = "Text_L14"
        Me.Text_L14.Size = New System.Drawing.Size(34, 21)
        Me.Text_L14.TabIndex = 48
        Me.Text_L14.Text = "88"
        Me.Text_L14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L14, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L4
        '
        Me.Text_L4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_L4.Location = New System.Drawing.Point(183, 90)
        Me.Text_L4.Name = "Text_L4"
        Me.Text_L4.Size = New System.Drawing.Size(34, 21)
        Me.Text_L4.TabIndex = 47
        Me.Text_L4.Text = "86"
        Me.Text_L4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L4, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_RE4
        '
        Me.Text_RE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_RE4.Location = New System.Drawing.Point(183, 36)
        Me.Text_RE4.Name = "Text_RE4"
        Me.Text_RE4.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE4.TabIndex = 46
        Me.Text_RE4.Text = "73"
        Me.Text_RE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RE4, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L93
        '
        Me.Text_L93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L93.Location = New System.Drawing.Point(143, 297)
        Me.Text_L93.Name = "Text_L93"
        Me.Text_L93.Size = New System.Drawing.Size(34, 21)
        Me.Text_L93.TabIndex = 45
        Me.Text_L93.Text = "0"
        Me.Text_L93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L93, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L83
        '
        Me.Text_L83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L83.Location = New System.Drawing.Point(143, 274)
        Me.Text_L83.Name = "Text_L83"
        Me.Text_L83.Size = New System.Drawing.Size(34, 21)
        Me.Text_L83.TabIndex = 44
        Me.Text_L83.Text = "0"
        Me.Text_L83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L83, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L73
        '
        Me.Text_L73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L73.Location = New System.Drawing.Point(143, 251)
        Me.Text_L73.Name = "Text_L73"
        Me.Text_L73.Size = New System.Drawing.Size(34, 21)
        Me.Text_L73.TabIndex = 43
        Me.Text_L73.Text = "0"
        Me.Text_L73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L73, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L63
        '
        Me.Text_L63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L63.Location = New System.Drawing.Point(143, 228)
        Me.Text_L63.Name = "Text_L63"
        Me.Text_L63.Size = New System.Drawing.Size(34, 21)
        Me.Text_L63.TabIndex = 42
        Me.Text_L63.Text = "0"
        Me.Text_L63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L63, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L53
        '
        Me.Text_L53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L53.Location = New System.Drawing.Point(143, 205)
        Me.Text_L53.Name = "Text_L53"
        Me.Text_L53.Size = New System.Drawing.Size(34, 21)
        Me.Text_L53.TabIndex = 41
        Me.Text_L53.Text = "0"
        Me.Text_L53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L53, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L43
        '
        Me.Text_L43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L43.Location = New System.Drawing.Point(143, 182)
        Me.Text_L43.Name = "Text_L43"
        Me.Text_L43.Size = New System.Drawing.Size(34, 21)
        Me.Text_L43.TabIndex = 40
        Me.Text_L43.Text = "0"
        Me.Text_L43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L43, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L33
        '
        Me.Text_L33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L33.Location = New System.Drawing.Point(143, 159)
        Me.Text_L33.Name = "Text_L33"
        Me.Text_L33.Size = New System.Drawing.Size(34, 21)
        Me.Text_L33.TabIndex = 39
        Me.Text_L33.Text = "5"
        Me.Text_L33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L33, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L23
        '
        Me.Text_L23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L23.Location = New System.Drawing.Point(143, 136)
        Me.Text_L23.Name = "Text_L23"
        Me.Text_L23.Size = New System.Drawing.Size(34, 21)
        Me.Text_L23.TabIndex = 38
        Me.Text_L23.Text = "5"
        Me.Text_L23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L23, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L13
        '
        Me.Text_L13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L13.Location = New System.Drawing.Point(143, 113)
        Me.Text_L13.Name = "Text_L13"
        Me.Text_L13.Size = New System.Drawing.Size(34, 21)
        Me.Text_L13.TabIndex = 37
        Me.Text_L13.Text = "5"
        Me.Text_L13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L13, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L3
        '
        Me.Text_L3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_L3.Location = New System.Drawing.Point(143, 90)
        Me.Text_L3.Name = "Text_L3"
        Me.Text_L3.Size = New System.Drawing.Size(34, 21)
        Me.Text_L3.TabIndex = 36
        Me.Text_L3.Text = "8"
        Me.Text_L3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L3, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_RE3
        '
        Me.Text_RE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_RE3.Location = New System.Drawing.Point(143, 36)
        Me.Text_RE3.Name = "Text_RE3"
        Me.Text_RE3.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE3.TabIndex = 35
        Me.Text_RE3.Text = "0"
        Me.Text_RE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RE3, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_L92
        '
        Me.Text_L92.Location = New System.Drawing.Point(103, 297)
        Me.Text_L92.Name = "Text_L92"
        Me.Text_L92.Size = New System.Drawing.Size(34, 21)
        Me.Text_L92.TabIndex = 34
        Me.Text_L92.Text = "0.5"
        Me.Text_L92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L82
        '
        Me.Text_L82.Location = New System.Drawing.Point(103, 274)
        Me.Text_L82.Name = "Text_L82"
        Me.Text_L82.Size = New System.Drawing.Size(34, 21)
        Me.Text_L82.TabIndex = 33
        Me.Text_L82.Text = "0.5"
        Me.Text_L82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L72
        '
        Me.Text_L72.Location = New System.Drawing.Point(103, 251)
        Me.Text_L72.Name = "Text_L72"
        Me.Text_L72.Size = New System.Drawing.Size(34, 21)
        Me.Text_L72.TabIndex = 32
        Me.Text_L72.Text = "0.5"
        Me.Text_L72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L62
        '
        Me.Text_L62.Location = New System.Drawing.Point(103, 228)
        Me.Text_L62.Name = "Text_L62"
        Me.Text_L62.Size = New System.Drawing.Size(34, 21)
        Me.Text_L62.TabIndex = 31
        Me.Text_L62.Text = "0.5"
        Me.Text_L62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L52
        '
        Me.Text_L52.Location = New System.Drawing.Point(103, 205)
        Me.Text_L52.Name = "Text_L52"
        Me.Text_L52.Size = New System.Drawing.Size(34, 21)
        Me.Text_L52.TabIndex = 30
        Me.Text_L52.Text = "0.5"
        Me.Text_L52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L42
        '
        Me.Text_L42.Location = New System.Drawing.Point(103, 182)
        Me.Text_L42.Name = "Text_L42"
        Me.Text_L42.Size = New System.Drawing.Size(34, 21)
        Me.Text_L42.TabIndex = 29
        Me.Text_L42.Text = "0.5"
        Me.Text_L42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L32
        '
        Me.Text_L32.Location = New System.Drawing.Point(103, 159)
        Me.Text_L32.Name = "Text_L32"
        Me.Text_L32.Size = New System.Drawing.Size(34, 21)
        Me.Text_L32.TabIndex = 28
        Me.Text_L32.Text = "0.5"
        Me.Text_L32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L22
        '
        Me.Text_L22.Location = New System.Drawing.Point(103, 136)
        Me.Text_L22.Name = "Text_L22"
        Me.Text_L22.Size = New System.Drawing.Size(34, 21)
        Me.Text_L22.TabIndex = 27
        Me.Text_L22.Text = "0.5"
        Me.Text_L22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L12
        '
        Me.Text_L12.Location = New System.Drawing.Point(103, 113)
        Me.Text_L12.Name = "Text_L12"
        Me.Text_L12.Size = New System.Drawing.Size(34, 21)
        Me.Text_L12.TabIndex = 26
        Me.Text_L12.Text = "0.5"
        Me.Text_L12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L2
        '
        Me.Text_L2.Location = New System.Drawing.Point(103, 90)
        Me.Text_L2.Name = "Text_L2"
        Me.Text_L2.Size = New System.Drawing.Size(34, 21)
        Me.Text_L2.TabIndex = 25
        Me.Text_L2.Text = "0.5"
        Me.Text_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_RE2
        '
        Me.Text_RE2.Location = New System.Drawing.Point(103, 36)
        Me.Text_RE2.Name = "Text_RE2"
        Me.Text_RE2.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE2.TabIndex = 24
        Me.Text_RE2.Text = "0.7"
        Me.Text_RE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_L91
        '
        Me.Text_L91.Location = New System.Drawing.Point(63, 297)
        Me.Text_L91.Name = "Text_L91"
        Me.Text_L91.Size = New System.Drawing.Size(34, 21)
        Me.Text_L91.TabIndex = 23
        Me.Text_L91.Text = "Black"
        Me.Text_L91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L91, "黒色固定としています。")
        '
        'Text_L81
        '
        Me.Text_L81.Location = New System.Drawing.Point(63, 274)
        Me.Text_L81.Name = "Text_L81"
        Me.Text_L81.Size = New System.Drawing.Size(34, 21)
        Me.Text_L81.TabIndex = 22
        Me.Text_L81.Text = "Black"
        Me.Text_L81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L81, "黒色固定としています。")
        '
        'Text_L71
        '
        Me.Text_L71.Location = New System.Drawing.Point(63, 251)
        Me.Text_L71.Name = "Text_L71"
        Me.Text_L71.Size = New System.Drawing.Size(34, 21)
        Me.Text_L71.TabIndex = 21
        Me.Text_L71.Text = "Black"
        Me.Text_L71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L71, "黒色固定としています。")
        '
        'Text_L61
        '
        Me.Text_L61.Location = New System.Drawing.Point(63, 228)
        Me.Text_L61.Name = "Text_L61"
        Me.Text_L61.Size = New System.Drawing.Size(34, 21)
        Me.Text_L61.TabIndex = 20
        Me.Text_L61.Text = "Black"
        Me.Text_L61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L61, "黒色固定としています。")
        '
        'Text_L51
        '
        Me.Text_L51.Location = New System.Drawing.Point(63, 205)
        Me.Text_L51.Name = "Text_L51"
        Me.Text_L51.Size = New System.Drawing.Size(34, 21)
        Me.Text_L51.TabIndex = 19
        Me.Text_L51.Text = "Black"
        Me.Text_L51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L51, "黒色固定としています。")
        '
        'Text_L41
        '
        Me.Text_L41.Location = New System.Drawing.Point(63, 182)
        Me.Text_L41.Name = "Text_L41"
        Me.Text_L41.Size = New System.Drawing.Size(34, 21)
        Me.Text_L41.TabIndex = 18
        Me.Text_L41.Text = "Black"
        Me.Text_L41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L41, "黒色固定としています。")
        '
        'Text_L31
        '
        Me.Text_L31.Location = New System.Drawing.Point(63, 159)
        Me.Text_L31.Name = "Text_L31"
        Me.Text_L31.Size = New System.Drawing.Size(34, 21)
        Me.Text_L31.TabIndex = 17
        Me.Text_L31.Text = "Black"
        Me.Text_L31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L31, "黒色固定としています。")
        '
        'Text_L21
        '
        Me.Text_L21.Location = New System.Drawing.Point(63, 136)
        Me.Text_L21.Name = "Text_L21"
        Me.Text_L21.Size = New System.Drawing.Size(34, 21)
        Me.Text_L21.TabIndex = 16
        Me.Text_L21.Text = "Black"
        Me.Text_L21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L21, "黒色固定としています。")
        '
        'Text_L11
        '
        Me.Text_L11.Location = New System.Drawing.Point(63, 113)
        Me.Text_L11.Name = "Text_L11"
        Me.Text_L11.Size = New System.Drawing.Size(34, 21)
        Me.Text_L11.TabIndex = 15
        Me.Text_L11.Text = "Black"
        Me.Text_L11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L11, "黒色固定としています。")
        '
        'Text_L1
        '
        Me.Text_L1.Location = New System.Drawing.Point(63, 90)
        Me.Text_L1.Name = "Text_L1"
        Me.Text_L1.Size = New System.Drawing.Size(34, 21)
        Me.Text_L1.TabIndex = 14
        Me.Text_L1.Text = "Black"
        Me.Text_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_L1, "黒色固定としています。")
        '
        'Text_RE1
        '
        Me.Text_RE1.Location = New System.Drawing.Point(63, 36)
        Me.Text_RE1.Name = "Text_RE1"
        Me.Text_RE1.Size = New System.Drawing.Size(34, 21)
        Me.Text_RE1.TabIndex = 13
        Me.Text_RE1.Text = "Black"
        Me.Text_RE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_RE1, "黒色固定としています。")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Takaoゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(197, 36)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "四角形" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　外枠として使用します。"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Text_163K)
        Me.GroupBox3.Controls.Add(Me.Text_185K)
        Me.GroupBox3.Controls.Add(Me.Text_183K)
        Me.GroupBox3.Controls.Add(Me.Text_182K)
        Me.GroupBox3.Controls.Add(Me.Text_181K)
        Me.GroupBox3.Controls.Add(Me.Text_175K)
        Me.GroupBox3.Controls.Add(Me.Text_173K)
        Me.GroupBox3.Controls.Add(Me.Text_172K)
        Me.GroupBox3.Controls.Add(Me.Text_171K)
        Me.GroupBox3.Controls.Add(Me.Text_165K)
        Me.GroupBox3.Controls.Add(Me.Text_155K)
        Me.GroupBox3.Controls.Add(Me.Text_153K)
        Me.GroupBox3.Controls.Add(Me.Text_162K)
        Me.GroupBox3.Controls.Add(Me.Text_152K)
        Me.GroupBox3.Controls.Add(Me.Text_161K)
        Me.GroupBox3.Controls.Add(Me.Text_151K)
        Me.GroupBox3.Controls.Add(Me.Text_125K)
        Me.GroupBox3.Controls.Add(Me.Text_123K)
        Me.GroupBox3.Controls.Add(Me.Text_122K)
        Me.GroupBox3.Controls.Add(Me.Text_121K)
        Me.GroupBox3.Controls.Add(Me.Text_115K)
        Me.GroupBox3.Controls.Add(Me.Text_113K)
        Me.GroupBox3.Controls.Add(Me.Text_112K)
        Me.GroupBox3.Controls.Add(Me.Text_111K)
        Me.GroupBox3.Controls.Add(Me.Text_K105)
        Me.GroupBox3.Controls.Add(Me.Text_K95)
        Me.GroupBox3.Controls.Add(Me.Text_K85)
        Me.GroupBox3.Controls.Add(Me.Text_K75)
        Me.GroupBox3.Controls.Add(Me.Text_K65)
        Me.GroupBox3.Controls.Add(Me.Text_K55)
        Me.GroupBox3.Controls.Add(Me.Text_K45)
        Me.GroupBox3.Controls.Add(Me.Text_K35)
        Me.GroupBox3.Controls.Add(Me.Text_K25)
        Me.GroupBox3.Controls.Add(Me.Text_K15)
        Me.GroupBox3.Controls.Add(Me.Text_K5)
        Me.GroupBox3.Controls.Add(Me.Text_K103)
        Me.GroupBox3.Controls.Add(Me.Text_K93)
        Me.GroupBox3.Controls.Add(Me.Text_K83)
        Me.GroupBox3.Controls.Add(Me.Text_K73)
        Me.GroupBox3.Controls.Add(Me.Text_K63)
        Me.GroupBox3.Controls.Add(Me.Text_K53)
        Me.GroupBox3.Controls.Add(Me.Text_K43)
        Me.GroupBox3.Controls.Add(Me.Text_K33)
        Me.GroupBox3.Controls.Add(Me.Text_K23)
        Me.GroupBox3.Controls.Add(Me.Text_K13)
        Me.GroupBox3.Controls.Add(Me.Text_K3)
        Me.GroupBox3.Controls.Add(Me.Text_K102)
        Me.GroupBox3.Controls.Add(Me.Text_K92)
        Me.GroupBox3.Controls.Add(Me.Text_K82)
        Me.GroupBox3.Controls.Add(Me.Text_K72)
        Me.GroupBox3.Controls.Add(Me.Text_K62)
        Me.GroupBox3.Controls.Add(Me.Text_K52)
        Me.GroupBox3.Controls.Add(Me.Text_K42)
        Me.GroupBox3.Controls.Add(Me.Text_K32)
        Me.GroupBox3.Controls.Add(Me.Text_K22)
        Me.GroupBox3.Controls.Add(Me.Text_K12)
        Me.GroupBox3.Controls.Add(Me.Text_K2)
        Me.GroupBox3.Controls.Add(Me.Text_K101)
        Me.GroupBox3.Controls.Add(Me.Text_K91)
        Me.GroupBox3.Controls.Add(Me.Text_K81)
        Me.GroupBox3.Controls.Add(Me.Text_K71)
        Me.GroupBox3.Controls.Add(Me.Text_K61)
        Me.GroupBox3.Controls.Add(Me.Text_K51)
        Me.GroupBox3.Controls.Add(Me.Text_K41)
        Me.GroupBox3.Controls.Add(Me.Text_K31)
        Me.GroupBox3.Controls.Add(Me.Text_K21)
        Me.GroupBox3.Controls.Add(Me.Text_K11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Text_K1)
        Me.GroupBox3.Location = New System.Drawing.Point(239, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(387, 408)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "固定データ記載内容印刷部分"
        '
        'Text_163K
        '
        Me.Text_163K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_163K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_163K.Location = New System.Drawing.Point(86, 336)
        Me.Text_163K.Name = "Text_163K"
        Me.Text_163K.Size = New System.Drawing.Size(34, 21)
        Me.Text_163K.TabIndex = 80
        Me.Text_163K.Text = "10"
        Me.Text_163K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_163K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_185K
        '
        Me.Text_185K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_185K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_185K.Location = New System.Drawing.Point(127, 378)
        Me.Text_185K.Name = "Text_185K"
        Me.Text_185K.Size = New System.Drawing.Size(254, 20)
        Me.Text_185K.TabIndex = 79
        Me.Text_185K.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Text_185K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_183K
        '
        Me.Text_183K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_183K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_183K.Location = New System.Drawing.Point(86, 378)
        Me.Text_183K.Name = "Text_183K"
        Me.Text_183K.Size = New System.Drawing.Size(34, 21)
        Me.Text_183K.TabIndex = 78
        Me.Text_183K.Text = "12"
        Me.Text_183K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_183K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_182K
        '
        Me.Text_182K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_182K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_182K.Location = New System.Drawing.Point(46, 378)
        Me.Text_182K.Name = "Text_182K"
        Me.Text_182K.Size = New System.Drawing.Size(34, 21)
        Me.Text_182K.TabIndex = 77
        Me.Text_182K.Text = "0"
        Me.Text_182K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_182K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_181K
        '
        Me.Text_181K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_181K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_181K.Location = New System.Drawing.Point(6, 377)
        Me.Text_181K.Name = "Text_181K"
        Me.Text_181K.Size = New System.Drawing.Size(34, 21)
        Me.Text_181K.TabIndex = 76
        Me.Text_181K.Text = "0"
        Me.Text_181K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_181K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_175K
        '
        Me.Text_175K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_175K.Location = New System.Drawing.Point(127, 357)
        Me.Text_175K.Name = "Text_175K"
        Me.Text_175K.Size = New System.Drawing.Size(254, 20)
        Me.Text_175K.TabIndex = 75
        Me.Text_175K.Text = "TNX FB QSO & CU AGN 73. PSE QSL"
        Me.ToolTip1.SetToolTip(Me.Text_175K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_173K
        '
        Me.Text_173K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_173K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_173K.Location = New System.Drawing.Point(86, 357)
        Me.Text_173K.Name = "Text_173K"
        Me.Text_173K.Size = New System.Drawing.Size(34, 21)
        Me.Text_173K.TabIndex = 74
        Me.Text_173K.Text = "12"
        Me.Text_173K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_173K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_172K
        '
        Me.Text_172K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_172K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_172K.Location = New System.Drawing.Point(46, 357)
        Me.Text_172K.Name = "Text_172K"
        Me.Text_172K.Size = New System.Drawing.Size(34, 21)
        Me.Text_172K.TabIndex = 73
        Me.Text_172K.Text = "132"
        Me.Text_172K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_172K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_171K
        '
        Me.Text_171K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_171K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_171K.Location = New System.Drawing.Point(6, 356)
        Me.Text_171K.Name = "Text_171K"
        Me.Text_171K.Size = New System.Drawing.Size(34, 21)
        Me.Text_171K.TabIndex = 72
        Me.Text_171K.Text = "10"
        Me.Text_171K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_171K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_165K
        '
        Me.Text_165K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_165K.Location = New System.Drawing.Point(127, 336)
        Me.Text_165K.Name = "Text_165K"
        Me.Text_165K.Size = New System.Drawing.Size(254, 20)
        Me.Text_165K.TabIndex = 71
        Me.Text_165K.Text = "QTH : 1-2-3 Sample-machi Example Town 000-0000"
        Me.ToolTip1.SetToolTip(Me.Text_165K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_155K
        '
        Me.Text_155K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_155K.Location = New System.Drawing.Point(127, 315)
        Me.Text_155K.Name = "Text_155K"
        Me.Text_155K.Size = New System.Drawing.Size(254, 20)
        Me.Text_155K.TabIndex = 70
        Me.Text_155K.Text = "Rig : 　　　　　　　　Input :"
        Me.ToolTip1.SetToolTip(Me.Text_155K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_153K
        '
        Me.Text_153K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_153K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_153K.Location = New System.Drawing.Point(86, 315)
        Me.Text_153K.Name = "Text_153K"
        Me.Text_153K.Size = New System.Drawing.Size(34, 21)
        Me.Text_153K.TabIndex = 69
        Me.Text_153K.Text = "10"
        Me.Text_153K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_153K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_162K
        '
        Me.Text_162K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_162K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_162K.Location = New System.Drawing.Point(46, 336)
        Me.Text_162K.Name = "Text_162K"
        Me.Text_162K.Size = New System.Drawing.Size(34, 21)
        Me.Text_162K.TabIndex = 68
        Me.Text_162K.Text = "0"
        Me.Text_162K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_162K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_152K
        '
        Me.Text_152K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_152K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_152K.Location = New System.Drawing.Point(46, 315)
        Me.Text_152K.Name = "Text_152K"
        Me.Text_152K.Size = New System.Drawing.Size(34, 21)
        Me.Text_152K.TabIndex = 67
        Me.Text_152K.Text = "0"
        Me.Text_152K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_152K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_161K
        '
        Me.Text_161K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_161K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_161K.Location = New System.Drawing.Point(6, 335)
        Me.Text_161K.Name = "Text_161K"
        Me.Text_161K.Size = New System.Drawing.Size(34, 21)
        Me.Text_161K.TabIndex = 66
        Me.Text_161K.Text = "7"
        Me.Text_161K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_161K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_151K
        '
        Me.Text_151K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_151K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_151K.Location = New System.Drawing.Point(6, 314)
        Me.Text_151K.Name = "Text_151K"
        Me.Text_151K.Size = New System.Drawing.Size(34, 21)
        Me.Text_151K.TabIndex = 65
        Me.Text_151K.Text = "7"
        Me.Text_151K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_151K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_125K
        '
        Me.Text_125K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_125K.Location = New System.Drawing.Point(127, 294)
        Me.Text_125K.Name = "Text_125K"
        Me.Text_125K.Size = New System.Drawing.Size(254, 20)
        Me.Text_125K.TabIndex = 64
        Me.Text_125K.Text = "Ant 4ele CQ"
        Me.ToolTip1.SetToolTip(Me.Text_125K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_123K
        '
        Me.Text_123K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_123K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_123K.Location = New System.Drawing.Point(87, 294)
        Me.Text_123K.Name = "Text_123K"
        Me.Text_123K.Size = New System.Drawing.Size(34, 21)
        Me.Text_123K.TabIndex = 63
        Me.Text_123K.Text = "10"
        Me.Text_123K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_123K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_122K
        '
        Me.Text_122K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_122K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_122K.Location = New System.Drawing.Point(47, 294)
        Me.Text_122K.Name = "Text_122K"
        Me.Text_122K.Size = New System.Drawing.Size(34, 21)
        Me.Text_122K.TabIndex = 62
        Me.Text_122K.Text = "0"
        Me.Text_122K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_122K, "カードの上から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_121K
        '
        Me.Text_121K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_121K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_121K.Location = New System.Drawing.Point(7, 293)
        Me.Text_121K.Name = "Text_121K"
        Me.Text_121K.Size = New System.Drawing.Size(34, 21)
        Me.Text_121K.TabIndex = 61
        Me.Text_121K.Text = "7"
        Me.Text_121K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_121K, "カードの左から印刷する位置をミリ単位で設定してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プリンターにより２ミリ前後の違いがありますので適宜修正してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　ここに「0」以外の数字を入れれば印刷対象項目として印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　整数以外はエラーとなりますので小数点以下は記入しないでください。")
        '
        'Text_115K
        '
        Me.Text_115K.Font = New System.Drawing.Font("Takaoゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_115K.Location = New System.Drawing.Point(127, 273)
        Me.Text_115K.Name = "Text_115K"
        Me.Text_115K.Size = New System.Drawing.Size(254, 20)
        Me.Text_115K.TabIndex = 60
        Me.Text_115K.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Text_115K, "ここに入力した内容が左の位置等の設定により印刷されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　データの保存上の関係から印刷しない項目の場合においても何らかの文字を入れてお" & _
                "いてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　サンプルでは「０」を仮に入力しています。")
        '
        'Text_113K
        '
        Me.Text_113K.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_113K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_113K.Location = New System.Drawing.Point(87, 273)
        Me.Text_113K.Name = "Text_113K"
        Me.Text_113K.Size = New System.Drawing.Size(34, 21)
        Me.Text_113K.TabIndex = 59
        Me.Text_113K.Text = "10"
        Me.Text_113K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Text_113K, "フォントの大きさを右の「フォントパターン」より選択して記入してください。")
        '
        'Text_112K
        '
        Me.Text_112K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_112K.Font = New System.Drawing.Font("Takaoゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_112K.Location = New System.Drawing.Point(47, 273)
        Me.Text_112K.Name = "Text_112K"
        Me.Text_112K.Size = New System.Drawing.Size(34, 21)
        Me.Text_112K.TabIndex = 58
        Me.Text_112K.Text = "0"
        Me.Text_112K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
    End Sub

End Class
