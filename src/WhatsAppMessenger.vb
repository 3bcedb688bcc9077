Imports OpenQA.Selenium
Imports System.Threading ' For Thread.Sleep
Public Class WhatsAppMessenger

    ' Inject JavaScript to use WAPI in the WhatsApp Web session
    Public Shared Sub InjectWapi(driver As IWebDriver)
        Dim js As String = IO.File.ReadAllText("chatTemplate.csv")
        Dim jsExecutor As IJavaScriptExecutor = CType(driver, IJavaScriptExecutor)
        jsExecutor.ExecuteScript(js)
        ' Pause for 0.5 seconds to allow injection to complete
        Thread.Sleep(500)
    End Sub

    ' Send a message to a specific number (individual or group)
    Public Shared Sub SendMessage(driver As IWebDriver, number As String, message As String, Optional isGroup As Boolean = False)
        ' Determine if the target is a group or an individual user
        Dim chatId = If(isGroup, number, number & "@c.us")
        Dim script As String = "await WAPI.sendMessageToID(arguments[0],arguments[1],true)"
        Dim jsExecutor As IJavaScriptExecutor = CType(driver, IJavaScriptExecutor)
        jsExecutor.ExecuteScript(script, chatId, message)
    End Sub

    ' Send an attachment (image, file, etc.)
    Public Shared Sub SendAttachment(driver As IWebDriver, number As String, base64 As String, fileName As String, caption As String)
        ' Use Javascript to send a media attachment
        Dim script As String =
            "await WAPI.sendImage(arguments[0],arguments[1] + '@c.us',arguments[2],arguments[3],'')"
        Dim jsExecutor As IJavaScriptExecutor = CType(driver, IJavaScriptExecutor)
        jsExecutor.ExecuteScript(script, base64, number, fileName, caption)
    End Sub

End Class
