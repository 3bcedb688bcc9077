' Stand-in for the Guna.UI2.WinForms UI library: the enums the program's designers use.
Namespace Guna.UI2.WinForms.Enums
    Public Enum ControlBoxType
        MaximizeBox
        MinimizeBox
        CloseBox
    End Enum

    Public Enum ShadowMode
        Circle
    End Enum

    ''' <summary>
    ''' Guna's ShapeType has more shapes; only Star is here.
    ''' </summary>
    Public Enum ShapeType
        Star
    End Enum
End Namespace

Namespace Guna.UI2.WinForms
    Public Enum MessageDialogButtons
        OK
    End Enum

    Public Enum MessageDialogIcon
        None
    End Enum

    Public Enum MessageDialogStyle
        [Default]
        Light
    End Enum

    Public Enum TabMenuOrientation
        HorizontalTop
        VerticalRight
    End Enum
End Namespace
