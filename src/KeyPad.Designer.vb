<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyPad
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
        Me.List_Key = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'List_Key
        '
        Me.List_Key.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_Key.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List_Key.FormattingEnabled = True
        Me.List_Key.Location = New System.Drawing.Point(0, 0)
        Me.List_Key.Name = "List_Key"
        Me.List_Key.Size = New System.Drawing.Size(360, 220)
        Me.List_Key.TabIndex = 0
        '
        'KeyPad
        '
        Me.ClientSize = New System.Drawing.Size(360, 220)
        Me.Controls.Add(Me.List_Key)
        Me.Name = "KeyPad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "キーパッド（CW）"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents List_Key As System.Windows.Forms.ListBox
End Class
