' Declares the designer-generated part of a Windows Forms window: a component container, one
' button, one checkbox, three labels and two string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Windows フォーム デザイナで必要です。
    Friend WithEvents But_GL As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Check_AutoDEL As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

    ''' <summary>
    ''' At class level, Dim makes these fields Private, and each starts as Nothing until some code
    ''' assigns it.
    ''' </summary>
    Dim Label_KenA As String
    Dim Label_KenB As String

End Class
