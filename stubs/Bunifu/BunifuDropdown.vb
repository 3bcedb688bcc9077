' Stand-in for the Bunifu UI library: BunifuDropdown, a WinForms ComboBox that draws its own items
' (the designers set DrawMode OwnerDrawFixed) in the item colours.
Namespace Bunifu.UI.WinForms
    Public Class BunifuDropdown
        Inherits ComboBox

        Public Enum BorderThickness
            Thin
            Regular
            Thick
        End Enum

        Public Enum Directions
            Down
            Up
            Downwards
            RightAligned
        End Enum

        Public Enum Indicator
            Left
            Right
            RightAligned
        End Enum

        Public Enum TextAlign
            Left
            Center
            Right
        End Enum

        ' WinForms finds a bound item by the value converted to the value column's type (the pickers
        ' hand codes back as text); Mono compares the value as given, so a code as text selects nothing.
        Public Shadows Property SelectedValue As Object
            Get
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                Dim code As Integer
                If TypeOf value Is String AndAlso Items.Count > 0 AndAlso ValueMember <> "" AndAlso Integer.TryParse(CStr(value), code) Then
                    If TypeOf FilterItemOnProperty(Items(0), ValueMember) Is Integer Then value = code
                End If
                MyBase.SelectedValue = value
            End Set
        End Property

        ' WinForms leaves a bound list's position where it is when the selection is cleared. Mono moves the
        ' position to the first row (it is never -1) before the change is raised, and the list follows it
        ' back to that row. That return is refused: the clear holds and raises one change, to -1.
        Private clearing As Boolean

        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                If clearing Then
                    clearing = False
                    Return
                End If
                clearing = value = -1 AndAlso MyBase.SelectedIndex <> -1 AndAlso DataManager IsNot Nothing AndAlso DataManager.Position > 0
                MyBase.SelectedIndex = value
                clearing = False
            End Set
        End Property

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property Color As Color
        Public Property Direction As Directions
        Public Property DisabledBackColor As Color
        Public Property DisabledBorderColor As Color
        Public Property DisabledColor As Color
        Public Property DisabledForeColor As Color
        Public Property DisabledIndicatorColor As Color
        Public Property DropDownTextAlign As TextAlign
        Public Property DropdownBorderThickness As BorderThickness
        Public Property FillDropDown As Boolean
        Public Property FillIndicator As Boolean
        Public Property Icon As Image
        Public Property IndicatorAlignment As Indicator
        Public Property IndicatorColor As Color
        Public Property IndicatorLocation As Indicator
        Public Property IndicatorThickness As Integer
        Public Property IsDropdownOpened As Boolean
        Public Property ItemBackColor As Color
        Public Property ItemBorderColor As Color
        Public Property ItemForeColor As Color
        Public Property ItemHighLightColor As Color
        Public Property ItemHighLightForeColor As Color
        Public Property ItemTopMargin As Integer
        Public Property TextAlignment As TextAlign
        Public Property TextLeftMargin As Integer

        ''' <summary>A ComboBox can't be see-through: a transparent colour is ignored.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Public Property BackgroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Dim back = If(selected, ItemHighLightColor, ItemBackColor)
            Dim fore = If(selected, ItemHighLightForeColor, ItemForeColor)
            If back.IsEmpty OrElse back.A < 255 Then back = If(selected, SystemColors.Highlight, BackColor)
            If fore.IsEmpty Then fore = If(selected, SystemColors.HighlightText, ForeColor)
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
                Select Case TextAlignment
                    Case TextAlign.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                    Case TextAlign.Right : flags = flags Or TextFormatFlags.Right
                End Select
                If RightToLeft = RightToLeft.Yes Then flags = flags Or TextFormatFlags.RightToLeft
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, fore, flags)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace
