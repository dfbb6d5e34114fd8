<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FreeBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.But_Touroku = New System.Windows.Forms.Button()
        Me.But_Exit = New System.Windows.Forms.Button()
        Me.Text_Data = New System.Windows.Forms.TextBox()
        Me.Text_Msg = New System.Windows.Forms.TextBox()
        Me.Label_Job = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'But_Touroku
        '
        Me.But_Touroku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Touroku.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Touroku.Location = New System.Drawing.Point(52, 22)
        Me.But_Touroku.Name = "But_Touroku"
        Me.But_Touroku.Size = New System.Drawing.Size(96, 50)
        Me.But_Touroku.TabIndex = 0
        Me.But_Touroku.Text = "登録"
        Me.But_Touroku.UseVisualStyleBackColor = False
        '
        'But_Exit
        '
        Me.But_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.But_Exit.Enabled = False
        Me.But_Exit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_Exit.Location = New System.Drawing.Point(186, 71)
        Me.But_Exit.Name = "But_Exit"
        Me.But_Exit.Size = New System.Drawing.Size(96, 27)
        Me.But_Exit.TabIndex = 1
        Me.But_Exit.Text = "中止"
        Me.But_Exit.UseVisualStyleBackColor = False
        Me.But_Exit.Visible = False
        '
        'Text_Data
        '
        Me.Text_Data.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Text_Data.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text_Data.Font = New System.Drawing.Font("Takaoゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Data.Location = New System.Drawing.Point(0, 104)
        Me.Text_Data.Multiline = True
        Me.Text_Data.Name = "Text_Data"
        Me.Text_Data.Size = New System.Drawing.Size(815, 335)
        Me.Text_Data.TabIndex = 2
        '
        'Text_Msg
        '
        Me.Text_Msg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Text_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text_Msg.Font = New System.Drawing.Font("Takaoゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_Msg.Location = New System.Drawing.Point(203, -1)
        Me.Text_Msg.Multiline = True
        Me.Text_Msg.Name = "Text_Msg"
        Me.Text_Msg.Size = New System.Drawing.Size(612, 99)
        Me.Text_Msg.TabIndex = 3
        '
        'Label_Job
        '
        Me.Label_Job.AutoSize = True
        Me.Label_Job.Location = New System.Drawing.Point(32, 80)
        Me.Label_Job.Name = "Label_Job"
        Me.Label_Job.Size = New System.Drawing.Size(53, 12)
        Me.Label_Job.TabIndex = 4
        Me.Label_Job.Text = "作業項目"
        '
        'FreeBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(815, 439)
        Me.Controls.Add(Me.Label_Job)
        Me.Controls.Add(Me.Text_Msg)
        Me.Controls.Add(Me.Text_Data)
        Me.Controls.Add(Me.But_Exit)
        Me.Controls.Add(Me.But_Touroku)
        Me.Name = "FreeBox"
        Me.Text = "FreeBox"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents But_Touroku As Button
    Friend WithEvents But_Exit As Button
    Friend WithEvents Text_Data As TextBox
    Friend WithEvents Text_Msg As TextBox
    Friend WithEvents Label_Job As Label
End Class
