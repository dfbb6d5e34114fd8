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
    ''' Sizes are the points written as millimetres in world units, for the card pages (see MmUnit).
    ''' </summary>
    ReadOnly Fo9 As New Font(FontName, 9 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo10 As New Font(FontName, 10 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo12 As New Font(FontName, 12 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo16 As New Font(FontName, 16 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo18 As New Font(FontName, 18 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo20 As New Font(FontName, 20 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)
    ReadOnly Fo36 As New Font(FontName, 36 * 25.4F / 72, FontStyle.Regular, GraphicsUnit.World)

End Class
