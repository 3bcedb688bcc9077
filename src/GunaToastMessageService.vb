Imports Guna.UI2.WinForms
Imports System.Runtime.InteropServices

''' <summary>
''' خدمة عرض الرسائل داخل تطبيقات WinForms باستخدام مكونات Guna UI.
''' </summary>
Public Class GunaToastMessageService
    Implements IMessageService

    ' يمنع أخذ التركيز عند إظهار الفورم
    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Passed to ShowWindow so the toast appears without taking activation from the form the user
    ''' is typing in.
    ''' </summary>
    Private Const SW_SHOWNOACTIVATE As Integer = 4

    ''' <summary>
    ''' فورم البوب أب الخاص برسائل Toast
    ''' </summary>
    Private toastForm As Form
    Private lblCaption As Label
    Private lblText As Label
    Private fadeTimer As Timer
    Private displayTime As Integer = 10000 ' توقيت عرض الرسالة (10 ثواني)
    Private elapsed As Integer ' الوقت المنقضي
    Private fadeIn As Boolean ' يحدد ظهور أو اختفاء الرسالة تدريجيًا

    Private lastFocusedControl As Control

    ''' <summary>
    ''' One toast form is reused for every message. A new call overwrites the shown text and
    ''' restarts the fade.
    ''' </summary>
    Sub New()
        ' إعداد الفورم الرئيسي للبوب أب
        toastForm = New Form() With {
            .FormBorderStyle = FormBorderStyle.None,
            .BackColor = Color.White,
            .Size = New Size(300, 80),                  ' حجم البوب أب
            .StartPosition = FormStartPosition.Manual,
            .TopMost = True,
            .ShowInTaskbar = False,
            .Opacity = 0 ' نبدأ بشفافية كاملة
        }

        ' تحديد موقع البوب أب في الزاوية السفلية اليمنى للشاشة
        Dim screenArea = Screen.PrimaryScreen.WorkingArea
        ' Placed 20 px in from the bottom-right of the primary screen's working area. The position
        ' is computed once, here in the constructor.
        toastForm.Location = New Point(screenArea.Right - toastForm.Width - 20, screenArea.Bottom - toastForm.Height - 20)

        ' إعداد لوحة Guna2Panel لتصميم البوب أب
        Dim panel As New Guna2Panel() With {
            .Dock = DockStyle.Fill,
            .BorderRadius = 8,
            .FillColor = Color.RoyalBlue ' لون افتراضي للرسالة
        }

        lblCaption = New Label() With {
            .Font = New Font("Arial", 12, FontStyle.Bold),
            .Dock = DockStyle.Top,
            .Height = 25,
            .ForeColor = Color.White,
            .TextAlign = ContentAlignment.MiddleCenter
        }

        ' إعداد لابل النص لعرض الرسالة النصية
        lblText = New Label() With {
            .Font = New Font("Arial", 15, FontStyle.Regular),
            .Dock = DockStyle.Fill,
            .ForeColor = Color.White,
            .TextAlign = ContentAlignment.MiddleCenter
        }

        ' The Fill label is added before the Top-docked caption. Docking lays out the last-added
        ' control first, so the caption takes the top 25 px and the text fills the rest.
        panel.Controls.Add(lblText)
        panel.Controls.Add(lblCaption)
        toastForm.Controls.Add(panel)

        ' إعداد تايمر للتحكم في ظهور واختفاء الرسالة تدريجيًا
        fadeTimer = New Timer() With {.Interval = 50}
        ' Each 50 ms tick moves opacity by 0.1, so a fade in or out takes about 10 ticks (about
        ' 0.5 s).
        AddHandler fadeTimer.Tick, AddressOf FadeTick

        ' اختفاء الرسالة عند الضغط عليها
        AddHandler toastForm.Click, AddressOf ToastForm_Click
        ' اختفاء الرسالة عند الضغط على اللوحة داخل الفورم (إن لم يتم استدعاء الضغط على الفورم نفسه)
        AddHandler panel.Click, AddressOf ToastForm_Click
        AddHandler lblCaption.Click, AddressOf ToastForm_Click
        AddHandler lblText.Click, AddressOf ToastForm_Click
    End Sub
    ''' <summary>
    ''' يخفي رسالة البوب أب عند الضغط عليها
    ''' </summary>
    Private Sub ToastForm_Click(sender As Object, e As EventArgs)
        ' Setting fadeIn to False also cuts a fade-in short, so the fade-out starts from whatever
        ' opacity was reached.
        fadeIn = False
        elapsed = displayTime 'لجعل التايمر يعتقد أن الوقت انتهى
    End Sub
    ''' <summary>
    ''' يعرض رسالة Toast بتفاصيل معينة مع لون خلفية مخصص
    ''' </summary>
    Private Sub ShowToast(caption As String, text As String, backColor As Color)
        ' Remembers the active control of the first open form so focus can be handed back once the
        ' toast is fully shown.
        If Application.OpenForms.Count > 0 Then
            lastFocusedControl = Application.OpenForms(0).ActiveControl
        End If
        lblCaption.Text = caption
        lblText.Text = text
        ' Controls(0) is the panel, the only control added to the form. Both BackColor and the
        ' Guna FillColor are set so the colour shows.
        toastForm.Controls(0).BackColor = backColor
        DirectCast(toastForm.Controls(0), Guna2Panel).FillColor = backColor

        ' A message arriving while another is visible restarts from opacity 0, so it fades in
        ' again from blank.
        toastForm.Opacity = 0
        fadeIn = True
        elapsed = 0

        ' Visible stays true during the fade-out, so ShowWindow only runs after the toast was
        ' hidden.
        If Not toastForm.Visible Then
            ' Mono has no user32 ShowWindow, so there the form is shown through WinForms.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then toastForm.Show() Else ShowWindow(toastForm.Handle, SW_SHOWNOACTIVATE) 'نعرض الفورم بدون تفعيله ليمنع انتقال التركيز
        End If

        fadeTimer.Start()
    End Sub
    ''' <summary>
    ''' يتعامل مع ظهور واختفاء البوب أب تدريجيًا
    ''' </summary>
    Private Sub FadeTick(sender As Object, e As EventArgs)
        ' Two phases. First fade in to full opacity; then count elapsed time, and once it reaches
        ' displayTime, fade out and hide.
        If fadeIn Then
            toastForm.Opacity += 0.1
            If toastForm.Opacity >= 1 Then
                fadeIn = False
                ' استعادة التركيز بعد ظهور البوب أب بالكامل
                If lastFocusedControl IsNot Nothing AndAlso lastFocusedControl.CanFocus Then
                    lastFocusedControl.Focus()
                End If
            End If
        Else
            ' With a 10000 ms display time and 50 ms ticks, the fade-out starts after 200 ticks at
            ' full opacity.
            elapsed += fadeTimer.Interval
            If elapsed >= displayTime Then
                toastForm.Opacity -= 0.1
                If toastForm.Opacity <= 0 Then
                    fadeTimer.Stop()
                    toastForm.Hide()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' عرض رسالة خطأ داخل البوب أب
    ''' </summary>
    ''' <param name="caption">العنوان الرئيسي للرسالة</param>
    ''' <param name="text">نص الرسالة</param>
    Public Sub ShowError(caption As String, text As String) Implements IMessageService.ShowError
        ShowToast(caption, text, Color.Firebrick)
    End Sub

    ''' <summary>
    ''' عرض رسالة نجاح داخل البوب أب
    ''' </summary>
    ''' <param name="caption">العنوان الرئيسي للرسالة</param>
    ''' <param name="text">نص الرسالة</param>
    Public Sub ShowSuccess(caption As String, text As String) Implements IMessageService.ShowSuccess
        ShowToast(caption, text, Color.SeaGreen)
    End Sub

    ''' <summary>
    ''' عرض رسالة تحذير داخل البوب أب
    ''' </summary>
    ''' <param name="caption">العنوان الرئيسي للرسالة</param>
    ''' <param name="text">نص الرسالة</param>
    Public Sub ShowWarning(caption As String, text As String) Implements IMessageService.ShowWarning
        ShowToast(caption, text, Color.DarkOrange)
    End Sub
    ''' <summary>
    ''' عرض رسالة معلومات داخل البوب أب
    ''' </summary>
    ''' <param name="caption">العنوان الرئيسي للرسالة</param>
    ''' <param name="text">نص الرسالة</param>
    Public Sub ShowInfo(caption As String, text As String) Implements IMessageService.ShowInfo
        ShowToast(caption, text, Color.RoyalBlue)
    End Sub
End Class
