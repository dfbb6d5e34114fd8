<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tbox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tbox))
        Me.Label = New System.Windows.Forms.Label()
        Me.But1 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.But2 = New System.Windows.Forms.Button()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.P_Bar = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'Label
        '
        Me.Label.AutoSize = True
        Me.Label.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label.Location = New System.Drawing.Point(0, 0)
        Me.Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label.Name = "Label"
        Me.Label.Padding = New System.Windows.Forms.Padding(10, 11, 10, 11)
        Me.Label.Size = New System.Drawing.Size(95, 38)
        Me.Label.TabIndex = 0
        Me.Label.Text = "進捗状況"
        '
        'But1
        '
        Me.But1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But1.Location = New System.Drawing.Point(16, 74)
        Me.But1.Name = "But1"
        Me.But1.Size = New System.Drawing.Size(184, 25)
        Me.But1.TabIndex = 1
        Me.But1.Text = "But1"
        Me.But1.UseVisualStyleBackColor = False
        Me.But1.Visible = False
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(256, 119)
        Me.Text1.Name = "Text1"
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text1.Size = New System.Drawing.Size(210, 24)
        Me.Text1.TabIndex = 3
        Me.Text1.Visible = False
        '
        'But2
        '
        Me.But2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.But2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But2.Location = New System.Drawing.Point(16, 119)
        Me.But2.Name = "But2"
        Me.But2.Size = New System.Drawing.Size(184, 25)
        Me.But2.TabIndex = 6
        Me.But2.Text = "But2"
        Me.But2.UseVisualStyleBackColor = False
        Me.But2.Visible = False
        '
        'Combo1
        '
        Me.Combo1.DropDownHeight = 500
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.IntegralHeight = False
        Me.Combo1.Items.AddRange(New Object() {"01　P-1", "02　P-2", "03　P-3", "04　P-4", "05　P-5", "06　P-6", "07　P-7", "08　P-8", "09　P-9", "10　P-10", "11　P-11", "12　P-12", "13　P-13", "14　P-14", "15　P-15", "16　P-16", "17　P-17", "18　P-18", "19　P-19", "20　P-20"})
        Me.Combo1.Location = New System.Drawing.Point(256, 74)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(194, 24)
        Me.Combo1.TabIndex = 7
        Me.Combo1.Visible = False
        '
        'P_Bar
        '
        Me.P_Bar.Location = New System.Drawing.Point(89, 9)
        Me.P_Bar.Name = "P_Bar"
        Me.P_Bar.Size = New System.Drawing.Size(541, 20)
        Me.P_Bar.TabIndex = 8
        Me.P_Bar.Visible = False
        '
        'Tbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(642, 253)
        Me.Controls.Add(Me.P_Bar)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.But2)
        Me.Controls.Add(Me.But1)
        Me.Controls.Add(Me.Label)
        Me.Font = New System.Drawing.Font("Takaoゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tbox"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents But1 As Button
    Friend WithEvents Text1 As TextBox
    Friend WithEvents But2 As Button
    Friend WithEvents Combo1 As ComboBox
    Friend WithEvents P_Bar As ProgressBar
End Class
