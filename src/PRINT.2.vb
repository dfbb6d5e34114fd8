Partial Class PRINT
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub
    Friend bufMEMO As String = ""
    Friend MaxPRINT As Integer = 0
    ''' <summary>
    ''' Inclusive bounds give 16 rows (0-15) by 4 columns (0-3).
    ''' </summary>
    Friend linePrintDT(15, 3) As String
    Friend k_Ant As String = ""

    ''' <summary>
    ''' Fonts read FontName once, at form construction; later changes are ignored.
    ''' </summary>
    ReadOnly Fo9 As New Font(FontName, 9)
    ReadOnly Fo10 As New Font(FontName, 10)
    ReadOnly Fo12 As New Font(FontName, 12)
    ReadOnly Fo16 As New Font(FontName, 16)
    ReadOnly Fo18 As New Font(FontName, 18)
    ReadOnly Fo20 As New Font(FontName, 20)
    ReadOnly Fo36 As New Font(FontName, 36)

End Class
