' Shared helpers: a file picker that returns the chosen path, and a Selenium check for whether a
' locator matches anything.
Imports OpenQA.Selenium
Public Class UIHelper

    ''' <summary>
    ''' Returns Nothing when the dialog is cancelled.
    ''' </summary>
    Public Shared Function PickFile() As String
        Using ofd As New OpenFileDialog()
            ofd.Filter = "All Files|*.*|PDF Files|*.pdf|Images|*.png;*.jpg"
            ofd.Title = "Select a File"

            If ofd.ShowDialog() = DialogResult.OK Then
                Return ofd.FileName
            End If
        End Using

        Return Nothing
    End Function

    Public Shared Function IsElementPresent(driver As IWebDriver, by As By) As Boolean
        Try
            ' FindElement throws when nothing matches, and that exception becomes False.
            driver.FindElement(by)
            Return True
        Catch ex As NoSuchElementException
            Return False
        End Try
    End Function

End Class
