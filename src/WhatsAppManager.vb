' Sends a file to a phone number's chat. A text message with the saved default text goes out first
' through SendText. Then the whole file is read and base64 encoded into a data URL, and
' WPP.chat.sendFileMessage is run with the file name and caption. Errors are shown in a message
' box.
Imports OpenQA.Selenium

Partial Public Class WhatsAppManager
    Public Shared Sub SendAttachment(phone As String, filePath As String, Optional caption As String = "")

        If Not IsDriverReady() Then Exit Sub

        Try
            ' ✅ الخطوة الأولى: نبعت الرسالة النصية الافتراضية لنفس الرقم
            SendText(phone, My.Settings.DefaultWhatsAppMessage)

            Dim fileBytes = IO.File.ReadAllBytes(filePath)
            Dim base64Data = Convert.ToBase64String(fileBytes)

            Dim extension = IO.Path.GetExtension(filePath).ToLower()
            ' Only ".pdf" (compared in lower case) is labelled as PDF; every other extension, such
            ' as ".jpg", is sent as image/png.
            Dim mimeType = If(extension = ".pdf", "application/pdf", "image/png")

            ' The whole file sits in memory as base64, about four thirds of its size; a 3 MB file
            ' becomes roughly a 4 MB string.
            Dim dataUrl = $"data:{mimeType};base64,{base64Data}"
            Dim fileName = IO.Path.GetFileName(filePath)
            Dim normalized As String = NormalizePhoneNumber(phone)
            Dim chatId = normalized.Replace("+", "") & "@c.us"

            Dim js As String =
        $"
            await WPP.chat.sendFileMessage(
                arguments[0],
                arguments[1],
                arguments[2],
                {{
                    caption: arguments[3],
                    createChat: true     // ← النقطة المهمة
                }}
            );"


            DirectCast(_driver, IJavaScriptExecutor).ExecuteScript(js, chatId, dataUrl, fileName, caption)

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء إرسال المرفق: " & ex.Message)
        End Try
    End Sub

End Class
