Module FormHelper
    Public Enum FormSizePreset
        Small
        Medium
        Large
    End Enum

    ''' <summary>
    ''' Always sizes against the primary screen's working area. For example, a 1920x1040 area at 0.9
    ''' gives 1728x936, placed at (96, 52) from the working area's top-left corner.
    ''' </summary>
    Public Sub SetFormSizeAndCenter(form As Form, Optional widthPercentage As Double = 0.9, Optional heightPercentage As Double = 0.9)
        ' Get the current screen's work area (excluding the taskbar)
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height

        ' Calculate new form width and height
        Dim newWidth As Integer = CInt(screenWidth * widthPercentage)
        Dim newHeight As Integer = CInt(screenHeight * heightPercentage)

        ' Set the form's size
        form.Size = New Size(newWidth, newHeight)

        ' Center the form
        Dim centerX As Integer = Screen.PrimaryScreen.WorkingArea.Left + (screenWidth - newWidth) \ 2
        Dim centerY As Integer = Screen.PrimaryScreen.WorkingArea.Top + (screenHeight - newHeight) \ 2
        form.Location = New Point(centerX, centerY)
    End Sub
    ''' <summary>
    ''' Only direct children of the form are changed; nested controls are not. The font is 2% of the
    ''' form height, so a 600 px form gets 12 pt.
    ''' </summary>
    Public Sub AdjustControlSizesAndFont(form As Form)
        ' Get the current form's size
        Dim formWidth As Integer = form.Width
        Dim formHeight As Integer = form.Height

        ' Define proportional sizes for controls and font
        Dim controlWidthPercent As Double = 0.1    ' Button width is 10% of form width
        Dim controlHeightPercent As Double = 0.05  ' Button height is 5% of form height
        Dim fontSizePercent As Double = 0.02       ' Font size is 2% of form height

        ' Loop through all controls on the form
        For Each control As Control In form.Controls
            ' Adjust control size (e.g., buttons)
            If TypeOf control Is Button Then
                control.Width = CInt(formWidth * controlWidthPercent)
                control.Height = CInt(formHeight * controlHeightPercent)
            End If

            ' Adjust the font size
            control.Font = New Font(control.Font.Name, formHeight * fontSizePercent)
        Next
    End Sub
    Public Sub ToggleFormVisibility(form As Form, isVisible As Boolean)
        ' Set the visibility of the form based on the boolean value
        form.Visible = isVisible
    End Sub
    ''' <summary>
    ''' Every direct child gets the same size, whatever its type: 20% of the form width and 10% of
    ''' its height.
    ''' </summary>
    Public Sub AdjustControlSizes(form As Form)
        ' Loop through all controls on the form
        For Each control As Control In form.Controls
            ' Adjust control size (example: set to 20% of form width and height)
            control.Width = form.Width * 0.2
            control.Height = form.Height * 0.1
        Next
    End Sub
    Public Sub ApplyStandardStyle(form As Form, formName As String, Optional sizePreset As FormSizePreset? = Nothing, Optional manualSize As Size? = Nothing)
        form.Text = formName
        ' The form receives key events before the focused control does.
        form.KeyPreview = True
        form.StartPosition = FormStartPosition.CenterScreen
        ' The icon file must exist in the startup folder, or creating the Icon throws.
        form.Icon = New Icon(Application.StartupPath + "\ic_cashmanger.ico")

        ' Apply sizing
        If manualSize.HasValue Then
            form.ClientSize = manualSize.Value
        ElseIf sizePreset.HasValue Then
            Select Case sizePreset.Value
                Case FormSizePreset.Small
                    form.ClientSize = New Size(760, 529)
                Case FormSizePreset.Medium
                    form.ClientSize = New Size(1333, 600)
                Case FormSizePreset.Large
                    form.ClientSize = New Size(1280, 720)
            End Select
        Else
            ' Optionally default or leave unset
        End If
    End Sub
End Module
