''' <summary>
''' Moves a form while the left mouse button drags a panel. EnableDragging wires three handlers that
''' share the press flag and grab offset, so a left MouseDown must come first for MouseMove to shift
''' the form.
''' </summary>
Public Class FormDragger
    ''' <summary>
    ''' Shared by every panel wired through this same instance.
    ''' </summary>
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point

    Public Sub EnableDragging(panel As Panel, form As Form)
        AddHandler panel.MouseDown, Sub(sender, e)
                                        If e.Button = MouseButtons.Left Then
                                            isMouseDown = True
                                            ' Offset is in panel coordinates. For example, grabbed
                                            ' at (10,5) and moved to (14,3), the form shifts by
                                            ' (+4,-2), which brings the grab point back under the
                                            ' cursor.
                                            mouseOffset = New Point(e.X, e.Y)
                                        End If
                                    End Sub

        AddHandler panel.MouseMove, Sub(sender, e)
                                        If isMouseDown Then
                                            Dim newLocation As Point = form.Location
                                            newLocation.X += e.X - mouseOffset.X
                                            newLocation.Y += e.Y - mouseOffset.Y
                                            form.Location = newLocation
                                        End If
                                    End Sub

        AddHandler panel.MouseUp, Sub(sender, e)
                                      ' Any button release ends the drag, not only the left one.
                                      isMouseDown = False
                                  End Sub
    End Sub
End Class
