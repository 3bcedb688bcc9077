Imports System.Text

''' <summary>
''' Each helper runs synchronously. Called from a form event, Thread.Sleep and WaitForExit freeze
''' the window until the helper returns.
''' </summary>
Public Class Form1
    ' دالة إرسال رسالة نصية على واتساب
    Private Sub SendWhatsAppText(phoneNumber As String, messageText As String)
        ' تشفير النص ليصلح كـ URL (مثلا يحول المسافات والرموز)
        Dim encodedText As String = Uri.EscapeDataString(messageText)

        ' بناء رابط واتساب
        Dim whatsappUrl As String = $"https://wa.me/{phoneNumber}?text={encodedText}"

        ' تنفيذ أمر adb لفتح الرابط في متصفح أو تطبيق واتساب
        RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell(whatsappUrl))

        ' انتظار لحظة لتحميل الواتساب
        Threading.Thread.Sleep(3000)

        ' الضغط على زر الإرسال (الموقع يعتمد على دقة الشاشة)
        TapSendButton()
    End Sub
    ''' <summary>
    ''' Every tap uses fixed coordinates for one screen layout. On another resolution or app version
    ''' the tap hits a different control and nothing reports it.
    ''' </summary>
    Private Sub SendWhatsAppPDF44444444(phoneNumber As String, pdfFilePath As String)


        ' 1. افتح محادثة مع الرقم في واتساب
        RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell("https://wa.me/" & phoneNumber))

        ' 2. انتظر فترة لتحميل الواتساب
        Threading.Thread.Sleep(4000)

        ' 3. ادفع ملف PDF من جهاز المطور إلى الجهاز المحمول (تحت /sdcard/Download/)
        Dim remoteFilePath As String = "/sdcard/Download/" & System.IO.Path.GetFileName(pdfFilePath)
        ' The push runs before the attachment taps so the file is already in Download when the
        ' picker opens.
        RunAdbCommand("push """ & pdfFilePath & """ """ & remoteFilePath & """")

        ' 4. بعد نسخ الملف، افتح تطبيق المرفقات (ضغط على زر المرفقات)
        ' موقع زر المرفقات قد يختلف حسب الجهاز، لذلك استخدم uiautomator إن احتجت
        ' هنا مكان توضيحي:
        Threading.Thread.Sleep(1000)
        RunAdbCommand("shell input tap 950 1750") ' نقطة زر المرفقات (عدّل إحداثيات حسب جهازك)

        ' 5. اختر "المستندات" أو "أحدث الملفات" ثم ابحث عن الملف
        ' هنا نقطة تقريبية (تختلف حسب تصميم التطبيق والإصدار)
        Threading.Thread.Sleep(1000)
        RunAdbCommand("shell input tap 400 1300") ' اختر المستندات
        Threading.Thread.Sleep(2000)

        ' 6. اختر الملف المرفوع (حسب ترتيب ظهوره، تحتاج تعديل حسب جهازك)
        RunAdbCommand("shell input tap 300 300") ' مثال، لاختيار الملف
        Threading.Thread.Sleep(2000)

        ' 7. اضغط زر الإرسال (سهم الإرسال)
        RunAdbCommand("shell input tap 900 100") ' عدل حسب جهازك
    End Sub

    ' إرسال رسالة نصية مع PDF (يقوم بإرسال الرسالة أولاً ثم الملف)
    Private Sub SendWhatsAppMessageWithPDF(phoneNumber As String, messageText As String, pdfFilePath As String)
        ' افتح محادثة الشخص أولا
        RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell("https://wa.me/" & phoneNumber))
        Threading.Thread.Sleep(4000)

        ' أرسل الرسالة النصية (يمكن تعديل الإحداثيات أو استخدام uiautomator dump إذا اختلف الواجهة)
        ' هنا نكتب الرسالة ونرسل

        Dim encodedText As String = messageText.Replace(" ", "%s") ' لتفادي مشكلة المسافات في adb
        ' Quoting keeps the text a single argument through both the Windows command line and the
        ' device shell.
        RunAdbCommand("shell input text " & QuoteForDeviceShell(encodedText))
        Threading.Thread.Sleep(1000)
        ' Key code 66 is Android's Enter key.
        RunAdbCommand("shell input keyevent 66") ' ضغط زر Enter لإرسال الرسالة
        Threading.Thread.Sleep(2000)

        ' الآن أرسل ملف PDF
        ' ادفع الملف إلى جهاز الاندرويد
        Dim remoteFilePath As String = "/sdcard/Download/" & System.IO.Path.GetFileName(pdfFilePath)
        RunAdbCommand("push """ & pdfFilePath & """ """ & remoteFilePath & """")
        Threading.Thread.Sleep(1000)

        ' لا بد من معرفة موقع زر المرفقات (attachment) في الواجهة، هذا يتطلب dump من uiautomator يدويا أو يمكنك ضغط على الأيقونة مباشرة إن عرفت موقعها:
        RunAdbCommand("shell input tap 950 1750") ' زر المرفقات (تحتاج تعديل حسب جهازك)
        Threading.Thread.Sleep(1000)

        ' ضغط على "المستندات"
        RunAdbCommand("shell input tap 400 1300") ' تحتاج تعديل الموقع حسب تصميم تطبيقك
        Threading.Thread.Sleep(2000)

        ' اختر الملف (حسب موقع الملف في القائمة)
        ' هنا تحتاج معرفة موقع الملف بدقة (يمكنك ترقيم العناصر مثلا 1,2,3...)
        RunAdbCommand("shell input tap 300 300")
        Threading.Thread.Sleep(2000)

        ' اضغط على زر الإرسال (سهم الإرسال)
        RunAdbCommand("shell input tap 900 100") ' تحتاج تعديل حسب موقع الزر في جهازك
    End Sub

    ' دالة لتنفيذ أوامر adb (تحتاج تكون adb مثبتة في C:\platform-tools)
    Private Sub RunAdbCommand(command As String)
        ' Starts adb from a fixed install path and waits for it to exit. The exit code is not
        ' checked, so a failed command returns normally and the next step runs anyway.
        Using proc As New Process()
            proc.StartInfo.FileName = "C:\platform-tools\adb.exe"
            proc.StartInfo.Arguments = command
            proc.StartInfo.UseShellExecute = False
            proc.StartInfo.RedirectStandardOutput = True
            proc.StartInfo.CreateNoWindow = True
            proc.Start()
            proc.StandardOutput.ReadToEnd()
            proc.WaitForExit()
        End Using
    End Sub

    ' تحويل قيمة إلى وسيط واحد لـ shell الجهاز ولسطر أوامر ويندوز
    Private Shared Function QuoteForDeviceShell(value As String) As String
        ' Quotes in two layers. First sh single quotes, writing each ' as '\'' (close, escaped
        ' quote, reopen). Then Windows argument rules, so the whole string reaches adb as one
        ' argument. Example: it's becomes 'it'\''s' for sh, then "'it'\''s'" on the Windows line.
        Dim shellQuoted As String = "'" & value.Replace("'", "'\''") & "'"
        Dim sb As New StringBuilder("""")
        Dim backslashes As Integer = 0
        ' Backslashes are counted, not copied, until the next character shows whether they precede
        ' a double quote.
        For Each c As Char In shellQuoted
            If c = "\"c Then
                backslashes += 1
                Continue For
            End If
            If c = """"c Then
                ' A backslash run before " is doubled and one more escapes the quote. Example:
                ' 'a\"b' is written as 'a\\\"b' and parses back to 'a\"b'.
                sb.Append("\"c, backslashes * 2 + 1)
            Else
                ' Backslashes not before a quote are literal under these rules, so they are copied
                ' unchanged.
                sb.Append("\"c, backslashes)
            End If
            sb.Append(c)
            backslashes = 0
        Next
        ' Backslashes just before the closing quote are doubled so they do not escape it.
        ' shellQuoted always ends in ', so the count is zero here.
        sb.Append("\"c, backslashes * 2)
        sb.Append(""""c)
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Builds one sample 38 × 25 mm label, shows a print preview, then writes a PNG. Nothing is
    ''' sent over WhatsApp.
    ''' </summary>
    Private Sub BTN_SEND_TEXT_Click(sender As Object, e As EventArgs) Handles BTN_SEND_TEXT.Click
        Dim labels As New List(Of LabelItem) From {
        New LabelItem() With {.Barcode = "123456789012", .ProductName = "منتج تجريبي", .Price = 50D, .Currency = "ج.م"}
    }

        Dim template As New LabelTemplate() With {
        .WidthMm = 38.0F,
        .HeightMm = 25.0F,
        .MarginMm = 2.0F,
        .SpacingMm = 1.0F,
        .Kind = BcKind.Code128,
        .BarcodeHeightMm = 5.0F,
        .BarcodeWidthPercent = 0.9F,
        .ShowStoreName = True,
        .StoreName = "اسم المتجر",
        .ShowStorePhone = True,
        .StorePhone = "050-1234567",
        .ShowName = True,
        .ShowPrice = True,
        .ShowCodeText = True,
        .PricePosition = PricePos.AboveBarcode
    }

        ' عرض الطباعة
        LabelPrinting.ShowPreview(labels, template)

        ' حفظ الصورة كملف لإرسالها على واتساب مثلاً
        LabelPrinting.SavePng("C:\Temp\label.png", labels(0), template, 203)
    End Sub

    ''' <summary>
    ''' Taps a point scaled from the screen size, 94% across and 93% down. Example: 1080x1920 gives
    ''' 1015, 1786, since CInt rounds to nearest.
    ''' </summary>
    Private Sub TapSendButton()
        ' يمكنك تغيير الإحداثيات حسب حجم الشاشة، هذا مثال عام

        Dim screenWidth As Integer = 1080 ' عرض الشاشة
        Dim screenHeight As Integer = 1920 ' ارتفاع الشاشة

        ' حاول تحصل على أبعاد الشاشة من ADB (إختياري)
        Try
            Using proc As New Process()
                ' This call runs adb from PATH, unlike RunAdbCommand's fixed path. If adb is not
                ' found, the catch keeps the 1080x1920 defaults.
                proc.StartInfo.FileName = "adb"
                proc.StartInfo.Arguments = "shell wm size"
                proc.StartInfo.RedirectStandardOutput = True
                proc.StartInfo.UseShellExecute = False
                proc.StartInfo.CreateNoWindow = True
                proc.Start()
                Dim output As String = proc.StandardOutput.ReadToEnd()
                proc.WaitForExit()

                ' Only the Physical size line is read, so an Override size from wm size is ignored.
                ' Output that does not match keeps the defaults.
                Dim match As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(output, "Physical size:\s*(\d+)x(\d+)")
                If match.Success Then
                    screenWidth = Integer.Parse(match.Groups(1).Value)
                    screenHeight = Integer.Parse(match.Groups(2).Value)
                End If
            End Using
        Catch ex As Exception
            ' لو فشل، استخدم القيم الافتراضية
        End Try

        Dim sendBtnX As Integer = CInt(screenWidth * 0.94) ' أقصى اليمين
        Dim sendBtnY As Integer = CInt(screenHeight * 0.93) ' تحت قليلاً

        ' نفذ التاب
        RunAdbCommand($"shell input tap {sendBtnX} {sendBtnY}")
    End Sub

    ''' <summary>
    ''' A two-argument call binds here rather than to the overload with the optional pdfPath,
    ''' because VB prefers the candidate that needs no default values.
    ''' </summary>
    Private Sub SendWhatsAppMessage(phoneNumber As String, messageText As String)
        Try
            ' افتح واتساب بالرسالة تلقائيًا
            Dim waUri As String = $"https://wa.me/{phoneNumber}?text={Uri.EscapeDataString(messageText)}"
            RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell(waUri))

            ' The wait is fixed. If WhatsApp opens more slowly, the dump captures the previous
            ' screen and the send button is not found.
            System.Threading.Thread.Sleep(5000) ' انتظر حتى يفتح واتساب

            ' ✅ حفظ واجهة المستخدم الحالية إلى view.xml
            RunAdbCommand("shell uiautomator dump /sdcard/view.xml")
            ' ✅ سحب الملف من الهاتف إلى الكمبيوتر
            RunAdbCommand("pull /sdcard/view.xml")

            ' تحميل الملف واستخراج إحداثيات زر الإرسال
            Dim xmlContent As String = IO.File.ReadAllText("view.xml")

            ' ✅ محاولة استخراج إحداثيات زر الإرسال
            Dim sendButtonRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(
            xmlContent,
            "resource-id=""(com\.whatsapp(\.w4b)?):id/send""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")

            ' [^>]* keeps the match within one node and needs resource-id to come before bounds.
            ' Groups 1 and 2 hold the package and the optional .w4b suffix, so the coordinates
            ' start at group 3.
            If sendButtonRegex.Success Then
                Dim x1 As Integer = Integer.Parse(sendButtonRegex.Groups(3).Value)
                Dim y1 As Integer = Integer.Parse(sendButtonRegex.Groups(4).Value)
                Dim x2 As Integer = Integer.Parse(sendButtonRegex.Groups(5).Value)
                Dim y2 As Integer = Integer.Parse(sendButtonRegex.Groups(6).Value)

                ' Taps the centre of the bounds box. Example: [984,1700][1064,1780] gives 1024,
                ' 1740.
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2

                ' ✅ الضغط على زر الإرسال
                RunAdbCommand($"shell input tap {centerX} {centerY}")
            Else
                MessageBox.Show("لم يتم العثور على زر الإرسال في واجهة WhatsApp أو WhatsApp Business")
            End If

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء إرسال رسالة واتساب: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Always tries to tap send first. The PDF steps run only for an existing local file, and they
    ''' run even when the send button was not found.
    ''' </summary>
    Private Sub SendWhatsAppMessage(phoneNumber As String, messageText As String, Optional pdfPath As String = "")
        Try
            ' 1. افتح واتساب على رقم معين برسالة
            Dim waUri As String = $"https://wa.me/{phoneNumber}?text={Uri.EscapeDataString(messageText)}"
            RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell(waUri))

            System.Threading.Thread.Sleep(5000) ' انتظر حتى يفتح واتساب

            ' ✅ حفظ واجهة المستخدم الحالية إلى view.xml
            RunAdbCommand("shell uiautomator dump /sdcard/view.xml")
            ' ✅ سحب الملف من الهاتف إلى الكمبيوتر
            RunAdbCommand("pull /sdcard/view.xml")

            ' view.xml is pulled into, and read from, the process working directory. If the pull
            ' fails, a view.xml left by an earlier run is read instead; if none exists, the catch
            ' shows the error.
            Dim xmlContent As String = System.IO.File.ReadAllText("view.xml")

            ' 2. استخراج إحداثيات زر الإرسال والضغط عليه
            Dim sendButtonRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(xmlContent, "resource-id=""com.whatsapp:id/send""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")
            ' This pattern has no package group, so the coordinates are groups 1 to 4.
            If sendButtonRegex.Success Then
                Dim x1 As Integer = Integer.Parse(sendButtonRegex.Groups(1).Value)
                Dim y1 As Integer = Integer.Parse(sendButtonRegex.Groups(2).Value)
                Dim x2 As Integer = Integer.Parse(sendButtonRegex.Groups(3).Value)
                Dim y2 As Integer = Integer.Parse(sendButtonRegex.Groups(4).Value)
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2
                RunAdbCommand($"shell input tap {centerX} {centerY}")
            Else
                MessageBox.Show("لم يتم العثور على زر الإرسال في واجهة WhatsApp")
            End If

            ' 3. إذا تم اختيار إرسال ملف PDF
            If Not String.IsNullOrWhiteSpace(pdfPath) AndAlso System.IO.File.Exists(pdfPath) Then
                ' 4. ارفع الملف إلى الجهاز
                RunAdbCommand($"push ""{pdfPath}"" /sdcard/Download/")
                ' The push above keeps the local file name under /sdcard/Download/.
                System.Threading.Thread.Sleep(1000)

                ' 5. افتح زر المرفقات (قد تختلف الإحداثيات حسب الهاتف)
                RunAdbCommand("shell input tap 1000 1800") ' زر "المرفقات" (عدل حسب جهازك)
                System.Threading.Thread.Sleep(1000)
                RunAdbCommand("shell input tap 850 1250") ' اختيار "مستند"
                System.Threading.Thread.Sleep(1000)
                RunAdbCommand("shell input tap 300 500") ' اختيار الملف (عدّل حسب قائمة الملفات)
                System.Threading.Thread.Sleep(1000)
                ' Send uses the same point as the attachment tap.
                RunAdbCommand("shell input tap 1000 1800") ' زر الإرسال
            End If
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء إرسال رسالة واتساب أو ملف: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each step redumps the screen and stops at the first control it cannot find, so the later
    ''' taps are skipped.
    ''' </summary>
    Private Sub SendWhatsAppPdf(phoneNumber As String, pdfPath As String)
        Try
            ' 1. افتح المحادثة مع الرقم
            RunAdbCommand("shell am start -a android.intent.action.VIEW -d " & QuoteForDeviceShell($"https://wa.me/{phoneNumber}"))
            System.Threading.Thread.Sleep(5000) ' انتظر فتح الشات

            ' 2. حفظ واجهة المستخدم وسحبها لتحديد الأزرار
            RunAdbCommand("shell uiautomator dump /sdcard/view.xml")
            RunAdbCommand("pull /sdcard/view.xml")
            Dim xmlContent As String = System.IO.File.ReadAllText("view.xml")

            ' 3. ضغط زر المرفقات (أيقونة المشبك)
            ' يمكن تغيير الـ resource-id حسب الإصدار
            Dim attachRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(xmlContent, "resource-id=""com.whatsapp:id/attach_button""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")
            If attachRegex.Success Then
                Dim x1 As Integer = Integer.Parse(attachRegex.Groups(1).Value)
                Dim y1 As Integer = Integer.Parse(attachRegex.Groups(2).Value)
                Dim x2 As Integer = Integer.Parse(attachRegex.Groups(3).Value)
                Dim y2 As Integer = Integer.Parse(attachRegex.Groups(4).Value)
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2
                RunAdbCommand($"shell input tap {centerX} {centerY}")
                System.Threading.Thread.Sleep(1500)
            Else
                MessageBox.Show("لم يتم العثور على زر المرفقات")
                Exit Sub
            End If

            ' 4. اختيار "Document" (مستند)
            xmlContent = RefreshViewXml() ' تحديث واجهة المستخدم بعد الضغط
            ' Matches only the English label Document, so another UI language stops here.
            Dim docRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(xmlContent, "text=""Document""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")
            If docRegex.Success Then
                Dim x1 As Integer = Integer.Parse(docRegex.Groups(1).Value)
                Dim y1 As Integer = Integer.Parse(docRegex.Groups(2).Value)
                Dim x2 As Integer = Integer.Parse(docRegex.Groups(3).Value)
                Dim y2 As Integer = Integer.Parse(docRegex.Groups(4).Value)
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2
                RunAdbCommand($"shell input tap {centerX} {centerY}")
                System.Threading.Thread.Sleep(3000)
            Else
                MessageBox.Show("لم يتم العثور على خيار المستندات")
                Exit Sub
            End If

            ' 5. اختيار الملف (أول ملف في القائمة)
            xmlContent = RefreshViewXml()
            ' Takes the first android:id/text1 node in dump order, which is whichever entry the
            ' list shows first.
            Dim fileRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(xmlContent, "resource-id=""android:id/text1""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")
            If fileRegex.Success Then
                Dim x1 As Integer = Integer.Parse(fileRegex.Groups(1).Value)
                Dim y1 As Integer = Integer.Parse(fileRegex.Groups(2).Value)
                Dim x2 As Integer = Integer.Parse(fileRegex.Groups(3).Value)
                Dim y2 As Integer = Integer.Parse(fileRegex.Groups(4).Value)
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2
                RunAdbCommand($"shell input tap {centerX} {centerY}")
                System.Threading.Thread.Sleep(2000)
            Else
                MessageBox.Show("لم يتم العثور على الملف لإرساله")
                Exit Sub
            End If

            ' 6. الضغط على زر الإرسال (سهم)
            xmlContent = RefreshViewXml()
            Dim sendRegex As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(xmlContent, "resource-id=""com.whatsapp:id/send""[^>]*bounds=""\[(\d+),(\d+)\]\[(\d+),(\d+)\]""")
            If sendRegex.Success Then
                Dim x1 As Integer = Integer.Parse(sendRegex.Groups(1).Value)
                Dim y1 As Integer = Integer.Parse(sendRegex.Groups(2).Value)
                Dim x2 As Integer = Integer.Parse(sendRegex.Groups(3).Value)
                Dim y2 As Integer = Integer.Parse(sendRegex.Groups(4).Value)
                Dim centerX As Integer = (x1 + x2) \ 2
                Dim centerY As Integer = (y1 + y2) \ 2
                RunAdbCommand($"shell input tap {centerX} {centerY}")
            Else
                MessageBox.Show("لم يتم العثور على زر الإرسال")
            End If

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء إرسال PDF على واتساب: " & ex.Message)
        End Try
    End Sub

    ' دالة لتحديث ملف الواجهة (لإعادة البحث عن العناصر بعد الانتقال)
    Private Function RefreshViewXml() As String
        ' Each call overwrites both /sdcard/view.xml and the local copy, so callers parse the
        ' latest successful dump.
        RunAdbCommand("shell uiautomator dump /sdcard/view.xml")
        RunAdbCommand("pull /sdcard/view.xml")
        Return System.IO.File.ReadAllText("view.xml")
    End Function
    ''' <summary>
    ''' Me.Left and Me.Top are screen coordinates for a top-level form. The window is inset 10 px
    ''' from the left and 30 px from the top, and shrunk by 20 and 60. Example: a 1000x800 form at
    ''' 100,50 gives 110,80 sized 980x740.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' افتح كروم مدمج داخل النموذج
        ChromeEmbedder.OpenChromeEmbedded(Me.Handle, Me.Left + 10, Me.Top + 30, Me.Width - 20, Me.Height - 60)
    End Sub

    Private Sub Form1_Move(sender As Object, e As EventArgs) Handles MyBase.Move
        ' حرّك الكروم مع النموذج
        ChromeEmbedder.MoveChromeWithForm(Me)
    End Sub

    ''' <summary>
    ''' This runs while the form still exists, before its handle is destroyed.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' أغلق الكروم عند إغلاق النموذج
        ChromeEmbedder.CloseChrome()
    End Sub
End Class
