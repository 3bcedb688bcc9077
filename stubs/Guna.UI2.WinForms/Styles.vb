' Stand-in for the Guna.UI2.WinForms UI library: the appearance sub-objects (states, theme styles)
' the designers fill in. They only hold the values.

Namespace Guna.UI2.WinForms.Suite
    ''' <summary>
    ''' Only holds values: no stub control reads them, so hover, focus, checked and disabled looks
    ''' never change, unlike Guna's controls, which paint each state.
    ''' </summary>
    Public Class StateStyle
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property ForeColor As Color
        Public Property PlaceholderForeColor As Color
        Public Property InnerColor As Color
        Public Property InnerOffset As Integer
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property Font As Font
    End Class

    Public Class ShadowDecoration
        Public Property Mode As Enums.ShadowMode
    End Class

    Public Class MenuRenderStyle
        Public Property ArrowColor As Color
        Public Property BorderColor As Color
        Public Property ColorTable As ProfessionalColorTable
        Public Property RoundedEdges As Boolean
        Public Property SelectionArrowColor As Color
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
        Public Property SeparatorColor As Color
        Public Property TextRenderingHint As TextRenderingHint
    End Class

    Public Class GridThemeStyle
        Public ReadOnly Property AlternatingRowsStyle As New GridRowsStyle
        Public ReadOnly Property HeaderStyle As New GridHeaderStyle
        Public ReadOnly Property RowsStyle As New GridRowsStyle
        Public Property BackColor As Color
        Public Property GridColor As Color
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridHeaderStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewHeaderBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode
        Public Property Height As Integer
    End Class

    Public Class GridRowsStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewCellBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Height As Integer
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
    End Class
End Namespace
