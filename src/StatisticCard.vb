''' <summary>
''' Displays a card with an icon, a title and a number on a two-colour panel. The constructor fills
''' the card and then hooks clicks on the card and every nested control, so a click anywhere runs
''' the OnCardClick action.
''' </summary>
Public Class StatisticCard
    Public Property OnCardClick As Action
    Public Sub New(icon As Image, title As String, value As Decimal, colors As Tuple(Of Color, Color))

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetData(icon, title, value, colors)
        AddClickHandlers(Me)

    End Sub

    ''' <summary>
    ''' The recursion covers only controls present at construction. Controls added later get no
    ''' click handler.
    ''' </summary>
    Private Sub AddClickHandlers(ctrl As Control)
        AddHandler ctrl.Click, AddressOf Card_Click
        For Each child As Control In ctrl.Controls
            AddClickHandlers(child)
        Next
    End Sub

    Private Sub Card_Click(sender As Object, e As EventArgs)
        ' When no action is assigned, clicking does nothing.
        OnCardClick?.Invoke()
    End Sub
    Public Sub SetData(iconText As Image, title As String, value As Decimal, color As Tuple(Of Color, Color))
        IMAGE_ICON.Image = iconText
        Me.LAB_TITLE.Text = title
        ' "N2" gives two decimals with group separators, so 1234.5 shows as "1,234.50" in a
        ' culture that uses commas.
        Me.LAB_VALUE.Text = value.ToString("N2")

        ' ✅ استخدم اللوان الممرره مباشرة
        PANAL.FillColor = color.Item1
        PANAL.FillColor2 = color.Item2
    End Sub

    Public Property Title As String
        Get
            Return Me.LAB_TITLE.Text
        End Get
        Set(value As String)
            Me.LAB_TITLE.Text = value
        End Set
    End Property

    ''' <summary>
    ''' This sets the label text as given, without the number formatting that SetData and SetValue
    ''' apply.
    ''' </summary>
    Public Property StatValue As String
        Get
            Return Me.LAB_VALUE.Text
        End Get
        Set(value As String)
            Me.LAB_VALUE.Text = value
        End Set
    End Property

    ''' <summary>
    ''' With formatting, 1234.567 shows as "1,234.57". Without it, the value is rounded to a whole
    ''' number, so 12.6 shows as "13".
    ''' </summary>
    Public Sub SetValue(newValue As Decimal, Optional needFormat As Boolean = True)
        If needFormat Then
            Me.LAB_VALUE.Text = FormatNumber(newValue, 2)
        Else
            Me.LAB_VALUE.Text = newValue.ToString("0")
        End If

    End Sub
    Public Property IconImage As Image
        Get
            Return Me.IMAGE_ICON.Image
        End Get
        Set(value As Image)
            Me.IMAGE_ICON.Image = value
        End Set
    End Property

    Public Property PrimaryColor As Color
        Get
            Return Me.PANAL.FillColor
        End Get
        Set(value As Color)
            Me.PANAL.FillColor = value
        End Set
    End Property

    Public Property SecondaryColor As Color
        Get
            Return Me.PANAL.FillColor2
        End Get
        Set(value As Color)
            Me.PANAL.FillColor2 = value
        End Set
    End Property

    Private Sub StatisticCard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The 15-pixel margin on every side is applied when the card loads.
        Me.Margin = New Padding(15)
    End Sub
End Class
