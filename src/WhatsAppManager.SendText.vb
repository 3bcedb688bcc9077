' Sends one text message by running WPP.chat.sendTextMessage in the page, after turning the phone
' number into a chat id. Errors are shown in a message box.
Imports OpenQA.Selenium

Partial Public Class WhatsAppManager
    Public Shared Sub SendText(phone As String, message As String)
        If Not IsDriverReady() Then Exit Sub
        Dim normalized As String = NormalizePhoneNumber(phone)
        Dim chatId = normalized.Replace("+", "") & "@c.us"

        ' The chat id and message go in as script arguments, not pasted into the text, so quotes
        ' in the message do not change the JavaScript.
        Dim js As String =
        $"await WPP.chat.sendTextMessage(arguments[0], arguments[1], {{
        createChat: true,      // يفتح الشات لو مش موجود
        delay: 600             // يكتب Typing نص ثانية (اختياري)
    }});"


        Try
            DirectCast(_driver, IJavaScriptExecutor).ExecuteScript(js, chatId, message)
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء الإرسال:  " & ex.Message)
        End Try
    End Sub
End Class
