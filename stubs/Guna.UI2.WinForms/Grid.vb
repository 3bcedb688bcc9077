' Stand-in for the Guna.UI2.WinForms UI library: the data grid, a WinForms DataGridView with a
' ThemeStyle that holds the designer's theme values.
Imports Guna.UI2.WinForms.Suite

Namespace Guna.UI2.WinForms
    Public Class Guna2DataGridView
        Inherits DataGridView

        Public ReadOnly Property ThemeStyle As New GridThemeStyle
    End Class

    Public Class Guna2ContextMenuStrip
        Inherits ContextMenuStrip

        Public ReadOnly Property RenderStyle As New MenuRenderStyle
    End Class
End Namespace
