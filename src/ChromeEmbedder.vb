Imports System.Runtime.InteropServices

Public Class ChromeEmbedder
    ' استدعاء API لتحريك نافذة خارجية مع الفورم
    <DllImport("user32.dll")>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function

    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function FindWindow(lpClassName As String, lpWindowName As String) As IntPtr
    End Function

    ' ثوابت لتحديد مكان وحجم النافذة
    Private Const SWP_NOZORDER As UInteger = &H4
    Private Const SWP_NOACTIVATE As UInteger = &H10

    ' متغير لتخزين Process الخاصة بواتساب
    Private Shared _chromeProcess As Process

    ' نفتح واتساب في نافذة Chrome (وضع التطبيق) بالمكان والحجم المحددين
    Public Shared Sub OpenChromeEmbedded(formHandle As IntPtr, x As Integer, y As Integer, width As Integer, height As Integer)
        Try
            ' مسار بروفايل خاص بالبرنامج
            Dim profilePath As String = System.IO.Path.Combine(Application.StartupPath, "wa-profile")
            ' Does nothing if the folder exists, so every launch reuses the same profile.
            System.IO.Directory.CreateDirectory(profilePath)

            ' مسار Chrome التنفيذي
            Dim chromePath As String = "chrome.exe"

            ' استخدام --app لتشغيل واتساب كنافذة App بدون شريط المتصفح
            Dim args As String = $"--user-data-dir=""{profilePath}"" --app=https://web.whatsapp.com " &
                                 $"--window-position={x},{y} --window-size={width},{height} --disable-infobars --disable-notifications"

            _chromeProcess = Process.Start(chromePath, args)


        Catch ex As Exception
            MessageBox.Show("خطأ أثناء فتح واتساب: " & ex.Message)
        End Try
    End Sub

    ' لتحديث مكان النافذة بعد الحركة أو التكبير
    Public Shared Sub MoveChromeWithForm(form As Form)
        Try
            ' Finds the window by class and title, not by the started process; if none matches,
            ' nothing moves.
            Dim hwnd As IntPtr = FindWindow("Chrome_WidgetWin_1", _chromeTitle)
            If hwnd = IntPtr.Zero Then Exit Sub

            ' A form at 100,50 sized 800x600 gives a window at 110,80 sized 780x540.
            Dim x = form.Left + 10
            Dim y = form.Top + 30
            Dim width = form.Width - 20
            Dim height = form.Height - 60

            ' NOZORDER keeps stacking order, so the zero handle is ignored; NOACTIVATE leaves
            ' focus on the form.
            SetWindowPos(hwnd, IntPtr.Zero, x, y, width, height, SWP_NOZORDER Or SWP_NOACTIVATE)
        Catch ex As Exception
            ' لا شيء
        End Try
    End Sub

    Private Shared _chromeTitle As String = "WhatsApp"

    ' لإغلاق واتساب إذا تم إغلاق الفورم
    Public Shared Sub CloseChrome()
        Try
            ' If Kill throws, the reference is kept.
            If _chromeProcess IsNot Nothing AndAlso Not _chromeProcess.HasExited Then
                _chromeProcess.Kill()
            End If
            _chromeProcess = Nothing
        Catch
        End Try
    End Sub
End Class
