' Drives WhatsApp Web in a Chrome browser controlled by Selenium through the shared _driver, which
' all other calls require to be set first. Phone numbers are normalized to an international "+"
' form and turned into chat ids ending in "@c.us". Group listing, invite codes and adding members
' all run JavaScript against the injected WPP object in the page. OpenWhatsAppAsync creates the
' driver off the UI thread, loads the page, waits and injects the script; OpenWhatsApp in the
' session file does the same work synchronously.
Imports OpenQA.Selenium
Imports System.Threading
Imports System.Threading.Tasks
Imports OpenQA.Selenium.Chrome

Public Partial Class WhatsAppManager
    ''' <summary>
    ''' Shared by every partial file; Nothing means no browser session, and IsDriverReady checks it
    ''' before each page call.
    ''' </summary>
    Private Shared _driver As IWebDriver = Nothing
    ''' <summary>
    ''' Chrome profile folder beside the executable; reusing it between runs keeps the same browser
    ''' profile data.
    ''' </summary>
    Private Shared ReadOnly userProfilePath As String = IO.Path.Combine(Application.StartupPath, "wa-profile")
    Private Shared isInjected As Boolean = False
    Private Shared _monitorCts As CancellationTokenSource

    ''' <summary>
    ''' Builds a "+" prefixed number from loosely typed input, leaning on Egyptian formats.
    ''' Separators are stripped and Arabic-Indic digits become Latin, then the first matching rule
    ''' wins. Examples: "010 1234-5678" gives "+201012345678", "00201012345678" gives
    ''' "+201012345678", "1012345678" gives "+201012345678", and "966501234567" falls through to
    ''' "+966501234567". Letters are not removed.
    ''' </summary>
    Public Shared Function NormalizePhoneNumber(input As String) As String
        If String.IsNullOrWhiteSpace(input) Then
            Return ""
        End If

        Dim s As String = input.Trim()

        ' إزالة أي فواصل أو مسافات
        s = s.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Replace(".", "")

        ' تحويل أي أرقام عربية إلى لاتينية
        s = s.Replace("٠", "0").Replace("١", "1").Replace("٢", "2").Replace("٣", "3") _
             .Replace("٤", "4").Replace("٥", "5").Replace("٦", "6").Replace("٧", "7") _
             .Replace("٨", "8").Replace("٩", "9")

        ' Input made only of separators, such as "--", is empty at this point and returns "".
        If s = "" Then
            Return ""
        End If

        ' لو الرقمين البداية بـ "00"
        If s.StartsWith("00") Then
            ' A "00" international prefix becomes "+", so "0020..." is then caught by the "+20"
            ' rule below.
            s = "+" & s.Substring(2)
        End If

        ' لو فيه بادئة "+20" نرجعها كما هي
        If s.StartsWith("+20") Then
            Return s
        End If

        ' لو فيه "20" بدون "+"
        If s.StartsWith("20") Then
            ' نحوّلها لـ "+20"
            Return "+" & s
        End If

        ' لو الرقم مصري يبدأ بـ "0": نحذف الصفر الأول ونضيف "+20"
        If s Like "010########" OrElse s Like "011########" OrElse s Like "012########" OrElse s Like "015########" Then
            ' Like's "#" matches one digit, so this covers exactly 11-digit mobile numbers with a
            ' leading 0; the 0 is dropped before "+20" is added.
            Return "+20" & s.Substring(1)
        End If

        ' إذا سبق وسُلّم بالشكل "10########" (بدون صفر وبدون 20 أو +20)
        If s Like "10########" OrElse s Like "11########" OrElse s Like "12########" OrElse s Like "15########" Then
            ' Ten-digit mobile numbers entered without the leading 0 get "+20" in front as they
            ' are.
            Return "+20" & s
        End If

        ' لو فيه "+" في أول الرقم ما بعده، نرجع كما هو
        If s.StartsWith("+") Then
            Return s
        End If

        ' أي حاجة أخرى: نرجع "+" وباقي الأرقام
        Return "+" & s
    End Function

    ''' <summary>
    ''' Returns (id, name) pairs for every group chat. The result is Nothing when the driver is not
    ''' ready or the script fails, and an empty list when the script returns null, so callers must
    ''' handle both.
    ''' </summary>
    Public Shared Function GetAllGroups() As List(Of Tuple(Of String, String))
        If Not IsDriverReady() Then Return Nothing

        ' Group chats are those whose id server is "g.us"; a group with no name falls back to its
        ' id's user part.
        Dim js As String = "
            return await WPP.chat.list().then(chats => {
                return chats
                    .filter(c => c.id.server === 'g.us')
                    .map(g => {
                        return { id: g.id._serialized, name: g.name ?? g.id.user }; // لو الاسم مش موجود نعرض رقم الجروب
                    });
            });
        "

        Try
            Dim rawResult = DirectCast(_driver, IJavaScriptExecutor).ExecuteScript(js)
            If rawResult Is Nothing Then
                MessageBox.Show("لم يتم جلب أي بيانات من واتساب.")
                Return New List(Of Tuple(Of String, String))
            End If


            Dim groups As New List(Of Tuple(Of String, String))()
            ' Selenium hands back the JavaScript array as an enumerable and each object as a
            ' dictionary; entries that are not dictionaries or have no id are skipped.
            For Each item In DirectCast(rawResult, System.Collections.IEnumerable)
                Dim d = TryCast(item, System.Collections.IDictionary)
                If d IsNot Nothing Then
                    Dim id As String = If(d("id")?.ToString(), "")
                    ' A null name falls back to the id so every pair has display text.
                    Dim name As String = If(d("name")?.ToString(), id)
                    If Not String.IsNullOrEmpty(id) Then
                        groups.Add(Tuple.Create(id, name))
                    End If
                End If
            Next

            Return groups

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء جلب الجروبات: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the invite code for one group id, "" when the driver is not ready or the call fails,
    ''' and Nothing when the script resolves to null.
    ''' </summary>
    Public Shared Function GetGroupInviteCode(groupId As String) As String
        If Not IsDriverReady() Then Return ""

        ' The $ string has no placeholders; the doubled braces only produce single braces in the
        ' JavaScript, and the group id is passed in as arguments[0].
        Dim js As String = $"
            return new Promise(async (resolve, reject) => {{
                try {{
                    const code = await WPP.group.getGroupInviteCode(arguments[0]);
                    resolve(code);
                }} catch (e) {{
                    reject(e.message);
                }}
            }});
        "

        Try
            Dim executor = DirectCast(_driver, IJavaScriptExecutor)
            Dim result = executor.ExecuteAsyncScript(js, groupId)

            Return result?.ToString()
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء جلب كود الدعوة: " & ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Adds a phone number to a group in two scripts: first inserting it as a contact, then calling
    ''' addParticipants. Errors surface only as message boxes.
    ''' </summary>
    Public Shared Sub AddNumberToGroup(groupId As String, phoneNumber As String)
        If Not IsDriverReady() Then Return

        Dim formattedNumber As String = NormalizePhoneNumber(phoneNumber).Replace("+", "") & "@c.us"
        Dim executor = DirectCast(_driver, IJavaScriptExecutor)

        Try
            Dim jsAddContact = $"
        return new Promise(async (resolve, reject) => {{
            try {{
                await WPP.contact.insertContact(arguments[0], 'مستخدم جديد');
                resolve('contact_added');
            }} catch (e) {{
                resolve('contact_already_exists');
            }}
        }});
        "
            ' Any failure while inserting the contact still resolves, so the add-to-group step
            ' always runs; this result is not used.
            executor.ExecuteAsyncScript(jsAddContact, formattedNumber)

            ' الآن نحاول الإضافة للجروب
            Dim jsAddToGroup = $"
        return new Promise(async (resolve) => {{
            try {{
                const result = await WPP.group.addParticipants(arguments[0], [arguments[1]]);
                resolve(JSON.stringify(result));
            }} catch (e) {{
                resolve(JSON.stringify({{ error: e.message }}));
            }}
        }});
        "
            ' Failures inside addParticipants resolve to JSON with an error field instead of
            ' raising, so they show up in the result box, not in the Catch.
            Dim result = executor.ExecuteAsyncScript(jsAddToGroup, groupId, formattedNumber)
            MessageBox.Show("Result: " & result?.ToString())


        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء إضافة الرقم: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a WhatsApp Web session without blocking the UI thread and returns True on success. An
    ''' existing _driver is taken as an open session and True is returned at once, without checking
    ''' whether the browser still answers.
    ''' </summary>
    Public Shared Async Function OpenWhatsAppAsync() As Task(Of Boolean)
        ' لو الواتس مفتوح فعلاً، نلغي ونخرج
        If _driver IsNot Nothing Then
            MessageHelper.ShowWarning("الواتس مفتوح فعلاً", "تنبيه")
            Return True
        End If

        ' نشغل كل العمليات خارج الـ UI thread
        Return Await Task.Run(Function()
                                  Try
                                      ' تجهيز ChromeDriverService بدون تطبيق cmd
                                      Dim service = ChromeDriverService.CreateDefaultService()
                                      ' Keeps the chromedriver console window from appearing.
                                      service.HideCommandPromptWindow = True

                                      ' تجهيز ChromeOptions مع الوسائط المطلوبة
                                      Dim options As New ChromeOptions()
                                      ' The profile folder must exist before Chrome is pointed at
                                      ' it with user-data-dir.
                                      IO.Directory.CreateDirectory(userProfilePath)

                                      options.AddArgument("--start-maximized")
                                      options.AddArgument("--disable-notifications")
                                      options.AddArgument("--disable-infobars")
                                      options.AddArgument("--disable-extensions")
                                      options.AddArgument("--disable-features=PermissionsPolicy")
                                      ' Reusing this profile is why a second Chrome using the same
                                      ' folder can make driver creation fail, which is the case
                                      ' the error message below asks the user to handle.
                                      options.AddArgument("user-data-dir=" & userProfilePath)

                                      ' نهيّئ الـWebDriver (قد يستغرق بضع ثوان—نُعفيه من الـUI)
                                      _driver = New ChromeDriver(service, options)

                                      ' نروح إلى صفحة واتساب ويب
                                      _driver.Navigate().GoToUrl("https://web.whatsapp.com/")

                                      ' محاكاة انتظار تحميل الصفحة (7 ثوان)—تُنفذ في Thread غير UI
                                      Thread.Sleep(7000)

                                      ' حقن WAPI (يستغرق عدة ثوان)—نُعفى هذا من UI أيضاً
                                      WhatsAppManager.InjectWapi()

                                      ' نجاح كل شيئ ⇒ نعيد True
                                      Return True

                                  Catch ex As Exception
                                      ' لو حصل خطأ: نمسح _driver ونعرض الرسالة ونعيد False
                                      Try
                                          ' Quit has its own Try so a failure while closing cannot
                                          ' replace the original error; _driver is then cleared so
                                          ' the next open starts over.
                                          _driver?.Quit()
                                      Catch
                                      End Try
                                      _driver = Nothing
                                      ' InjectWapi handles its own errors, so this path runs only
                                      ' when starting Chrome or loading the page throws.
                                      MessageHelper.ShowError("برجاء غلق جلسة كروم القديمة أولاً. " & ex.Message, "خطأ")
                                      Return False
                                  End Try
                              End Function)
    End Function

End Class
