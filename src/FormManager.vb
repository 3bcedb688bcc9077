''' <summary>
''' Keeps a single window for each form type. An open form of type T is reused: it is restored if
''' minimized, then raised and activated. Otherwise a new one is created, centred on screen and
''' shown.
''' </summary>
Module FormManager
    Public Function ShowSingleton(Of T As {Form, New})() As T
        Dim formInstance = Application.OpenForms().OfType(Of T)().FirstOrDefault()
        If formInstance Is Nothing Then
            formInstance = New T()
            formInstance.ShowInTaskbar = True
            formInstance.StartPosition = FormStartPosition.CenterScreen
            formInstance.Show()
        Else
            If formInstance.WindowState = FormWindowState.Minimized Then
                formInstance.WindowState = FormWindowState.Normal
            End If
            formInstance.Show()
            formInstance.BringToFront()
            formInstance.Activate()
        End If
        Return formInstance
    End Function

End Module
