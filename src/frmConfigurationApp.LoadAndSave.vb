' Loads the saved user settings into this configuration form when it opens and writes them back
' when Save is clicked. The Load handler fills the printer lists first, then the general settings,
' then the barcode settings, and only then renders the preview. On save, the control values go
' into My.Settings and are persisted. The barcode template and printer are then saved separately
' through SettingsService. The field selectedLogoPath carries the logo choice from loading to
' saving.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports Guna
Imports ZXing

Partial Public Class frmConfigurationApp
    Inherits System.Windows.Forms.Form


    Private Sub frmConfigurationApp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' _isReady stays False while the controls are being filled and becomes True only once
        ' every loader has finished.
        _isReady = False
        ' Printers must be listed before LoadSettings runs, because LoadSettings selects the saved
        ' printer names from these lists.
        LoadPrinters()
        LoadSettings()
        LoadSettingBarCode()
        _isReady = True
        ' The preview is drawn once here, after all controls hold their loaded values.
        RenderPreview()
    End Sub

    Private Sub LoadSettings()
        ' System

        ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Checked = My.Settings.ActiveAutoSearchTransactionCustomer
        ToggleSwitchNeed.Checked = My.Settings.ActiveNeed

        ' btnSave_Click stores this as a time only, in "hh:mm tt" invariant format, for example
        ' "08:30 PM".
        Dim savedTime As String = My.Settings.StartDayTime

        '// 02. التعامل مع وقت بداية اليوم (Start Day Time)
        Dim parsedTime As DateTime
        ' TryParse tries the invariant culture first, then the current culture. A time-only string
        ' parses onto today's date, and an empty or unreadable value falls through to midnight today.
        If DateTime.TryParse(savedTime, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, parsedTime) OrElse DateTime.TryParse(savedTime, parsedTime) Then
            DATE_TIME_DAY.Value = parsedTime
        Else
            ' قيمة افتراضية إذا لم يكن هناك إعداد محفوظ
            DATE_TIME_DAY.Value = DateTime.Today
        End If

        ToggleSwitchActiveStartDay.Checked = My.Settings.ActiveStartDayTime
        TXT_DefaultWhatsAppMessage.Text = My.Settings.DefaultWhatsAppMessage
        TXT_SAHB_CASH.Text = My.Settings.SAHB_CASH
        TXT_SAHB_VISA.Text = My.Settings.SAHB_VISA

        ToggleSwitchDenominationsValue.Checked = My.Settings.CHK_TRANSACTION_DENOMINATIONS
        ToggleSwitchDenominationsVisible.Checked = My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE
        ToggleSwitchMergeProfitInBalanceCustomer.Checked = My.Settings.MergeProfitInBalanceCustomer
        ToggleSwitchUseOldTransactionAmountLogic.Checked = My.Settings.UseOldTransactionAmountLogic

        ' For non-admin users the switch is disabled and forced off, so a save by a non-admin
        ' always writes False to CHK_SHOW_DATA.
        If Not Mcontrol.currentUser.IsAdmin Then
            ToggleSwitchShowData.Enabled = False
            ToggleSwitchShowData.Checked = False
        Else
            ToggleSwitchShowData.Checked = My.Settings.CHK_SHOW_DATA
        End If

        Switch_AutoPrintTransaction.Checked = My.Settings.AutoPrintTransaction
        Switch_AutoSendReceiptToWhatsApp.Checked = My.Settings.AutoSendReceiptToWhatsApp
        Switch_UseAccountProfit.Checked = My.Settings.Switch_UseAccountProfit
        Switch_EnableDuplicateTransactionWarning.Checked = My.Settings.EnableDuplicateTransactionWarning
        ToggleSwitchEnableDialogs.Checked = My.Settings.EnableDialogs

        chk_CustomerBalanceAfter.Checked = My.Settings.EnableCustomerBalanceAfter
        chk_AccountInBalanceBefore.Checked = My.Settings.EnableAccountInBalanceBefore
        chk_AccountInBalanceAfter.Checked = My.Settings.EnableAccountInBalanceAfter
        chk_AccountOutBalanceBefore.Checked = My.Settings.EnableAccountOutBalanceBefore
        chk_AccountOutBalanceAfter.Checked = My.Settings.EnableAccountOutBalanceAfter

        TXT_StatisticCardH.Text = My.Settings.StatisticCardH
        TXT_StatisticCardW.Text = My.Settings.StatisticCardW


        ' Setting SelectedItem only selects something when the saved name exactly matches one of
        ' the items that LoadPrinters added.
        Combo_PrinterA4.SelectedItem = My.Settings.PrinterA4Name
        Combo_PrinterReceipt.SelectedItem = My.Settings.PrinterReceiptName

        ' Cashier/Report settings
        TXT_SYSTEM_NAME.Text = My.Settings.SystemName
        TXT_PHONE.Text = My.Settings.SystemPhone
        TXT_REPORT_MESSAGE.Text = My.Settings.SystemMessage
        Dim logoPath As String = ""

        ' An empty setting means the bundled default logo, which is looked up under the current
        ' startup folder.
        If String.IsNullOrWhiteSpace(My.Settings.SystemLogoPath) Then
            ' Use default logo
            logoPath = Path.Combine(Application.StartupPath, "src\images\logoCashmanager.PNG")
        Else
            logoPath = My.Settings.SystemLogoPath
        End If

        If File.Exists(logoPath) Then
            ' Copying into a new Bitmap and disposing the loaded image releases the file lock that
            ' Image.FromFile holds, so the logo file is not kept open.
            Using img As Image = Image.FromFile(logoPath)
                PIC_LOGO.Image = New Bitmap(img)
            End Using
            ' selectedLogoPath is set only when the file exists; otherwise both it and the picture
            ' keep whatever they held before.
            selectedLogoPath = logoPath
        End If


        TXT_GROUP_ID.Text = My.Settings.DefaultGroupId

        ' Set the loaded setting
        If My.Settings.WhatsAppReceiptSendType = 0 Then
            Radio_SendTextReceipt.Checked = True
        Else
            Radio_SendPdfReceipt.Checked = True
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        My.Settings.AutoPrintTransaction = Switch_AutoPrintTransaction.Checked
        My.Settings.AutoSendReceiptToWhatsApp = Switch_AutoSendReceiptToWhatsApp.Checked
        My.Settings.ActiveAutoSearchTransactionCustomer = ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Checked
        My.Settings.ActiveNeed = ToggleSwitchNeed.Checked
        ' Only the time of day is kept. For example, 20:30 is saved as "08:30 PM", and
        ' LoadSettings later parses it back onto the current date.
        My.Settings.StartDayTime = DATE_TIME_DAY.Value.ToString("hh:mm tt", Globalization.CultureInfo.InvariantCulture)
        My.Settings.ActiveStartDayTime = ToggleSwitchActiveStartDay.Checked

        My.Settings.SAHB_CASH = TXT_SAHB_CASH.Text
        My.Settings.SAHB_VISA = TXT_SAHB_VISA.Text

        My.Settings.CHK_TRANSACTION_DENOMINATIONS = ToggleSwitchDenominationsValue.Checked
        My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE = ToggleSwitchDenominationsVisible.Checked
        My.Settings.CHK_SHOW_DATA = ToggleSwitchShowData.Checked
        My.Settings.MergeProfitInBalanceCustomer = ToggleSwitchMergeProfitInBalanceCustomer.Checked
        My.Settings.UseOldTransactionAmountLogic = ToggleSwitchUseOldTransactionAmountLogic.Checked
        My.Settings.DefaultWhatsAppMessage = TXT_DefaultWhatsAppMessage.Text
        My.Settings.Switch_UseAccountProfit = Switch_UseAccountProfit.Checked
        My.Settings.EnableDuplicateTransactionWarning = Switch_EnableDuplicateTransactionWarning.Checked
        My.Settings.EnableDialogs = ToggleSwitchEnableDialogs.Checked
        My.Settings.EnableCustomerBalanceAfter = chk_CustomerBalanceAfter.Checked
        My.Settings.EnableAccountInBalanceBefore = chk_AccountInBalanceBefore.Checked
        My.Settings.EnableAccountInBalanceAfter = chk_AccountInBalanceAfter.Checked
        My.Settings.EnableAccountOutBalanceBefore = chk_AccountOutBalanceBefore.Checked
        My.Settings.EnableAccountOutBalanceAfter = chk_AccountOutBalanceAfter.Checked

        My.Settings.StatisticCardH = TXT_StatisticCardH.Text
        My.Settings.StatisticCardW = TXT_StatisticCardW.Text

        ' System settings
        My.Settings.SystemName = TXT_SYSTEM_NAME.Text.Trim()
        My.Settings.SystemPhone = TXT_PHONE.Text.Trim()
        My.Settings.SystemMessage = TXT_REPORT_MESSAGE.Text.Trim()

        ' If selected logo is not the default, store it
        Dim defaultLogoPath As String = Path.Combine(Application.StartupPath, "src\images\logoCashmanager.PNG")
        ' This is a case-sensitive string comparison. When the default logo is chosen, an empty
        ' value is stored, so the default is resolved again from the startup folder at the next
        ' load.
        If selectedLogoPath = defaultLogoPath Then
            My.Settings.SystemLogoPath = "" ' Clear it to indicate use of default
        Else
            My.Settings.SystemLogoPath = selectedLogoPath
        End If

        ' Text is saved rather than SelectedItem, so whatever the combo currently shows is what
        ' gets stored.
        My.Settings.PrinterA4Name = Combo_PrinterA4.Text
        My.Settings.PrinterReceiptName = Combo_PrinterReceipt.Text

        My.Settings.DefaultGroupId = TXT_GROUP_ID.Text

        ' Save properly with condition
        If Radio_SendTextReceipt.Checked Then
            My.Settings.WhatsAppReceiptSendType = 0
        ElseIf Radio_SendPdfReceipt.Checked Then
            My.Settings.WhatsAppReceiptSendType = 1
        End If

        ' Persist user settings
        My.Settings.Save()


        ' 2) Barcode
        _settings.DefaultTemplate = _tmpl
        ' TryCast gives Nothing when no barcode printer is selected or the item is not a String.
        _settings.DefaultPrinterName = TryCast(Combo_PrinterBarCode.SelectedItem, String)
        SettingsService.SaveSettings(_settings)

        ' This message is reached only after both saves have returned without throwing.
        MessageHelper.ShowSuccess("تم حفظ الاعدادات بنجاح", "عملية ناجحه")

    End Sub


End Class
