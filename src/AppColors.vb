' Holds the shared, read-only colors of the UI: three single colors and a set of two-color pairs
' stored as Tuple(Of Color, Color), read through Item1 and Item2. All values are created once,
' when the class is first used, and never change, so every caller gets the same colors.
Imports System.Drawing

Public Class AppColors
    Public Shared ReadOnly LightGreen As Color = Color.LightGreen
    Public Shared ReadOnly LightRedCoral As Color = Color.LightCoral
    Public Shared ReadOnly Black As Color = Color.Black

    ''' <summary>
    ''' Each pair keeps its colors in a fixed order, Item1 then Item2, so swapping the arguments to
    ''' Tuple.Create changes what every user of the pair receives.
    ''' </summary>
    Public Shared ReadOnly GreenLight As Tuple(Of Color, Color) = Tuple.Create(Color.LightGreen, Color.Green)
    Public Shared ReadOnly GoldOrange As Tuple(Of Color, Color) = Tuple.Create(Color.Gold, Color.OrangeRed)
    ''' <summary>
    ''' PurpleCyan and Indigo share the first color ARGB 126,106,231 as separate literals, so
    ''' changing one does not change the other.
    ''' </summary>
    Public Shared ReadOnly PurpleCyan As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(126, 106, 231), Color.FromArgb(110, 213, 228))
    Public Shared ReadOnly CyanDark As Tuple(Of Color, Color) = Tuple.Create(Color.DarkCyan, Color.DarkSlateGray)
    Public Shared ReadOnly RedLight As Tuple(Of Color, Color) = Tuple.Create(Color.Tomato, Color.FromArgb(255, 128, 128))
    Public Shared ReadOnly GreenStrong As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(0, 192, 0), Color.MediumSeaGreen)
    Public Shared ReadOnly PinkPurple As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(255, 128, 255), Color.FromArgb(128, 128, 255))
    Public Shared ReadOnly OrangeLight As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(255, 224, 192), Color.FromArgb(255, 128, 0))
    Public Shared ReadOnly BlueInventory As Tuple(Of Color, Color) = Tuple.Create(Color.DeepSkyBlue, Color.RoyalBlue)
    Public Shared ReadOnly BrownDebt As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(128, 64, 64), Color.FromArgb(255, 128, 128))
    Public Shared ReadOnly Indigo As Tuple(Of Color, Color) = Tuple.Create(Color.FromArgb(126, 106, 231), Color.Indigo)

    Public Shared ReadOnly DefaultGrayPair As Tuple(Of Color, Color) = Tuple.Create(Color.LightGray, Color.Gray)
End Class
