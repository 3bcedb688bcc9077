Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "14.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormHeight() As Integer
            Get
                Return CType(Me("FormHeight"),Integer)
            End Get
            Set
                Me("FormHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormWidth() As Integer
            Get
                Return CType(Me("FormWidth"),Integer)
            End Get
            Set
                Me("FormWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormLocation() As Integer
            Get
                Return CType(Me("FormLocation"),Integer)
            End Get
            Set
                Me("FormLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SavedSerial() As String
            Get
                Return CType(Me("SavedSerial"),String)
            End Get
            Set
                Me("SavedSerial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(".\SQLEXPRESS")>  _
        Public Property ServerName() As String
            Get
                Return CType(Me("ServerName"),String)
            End Get
            Set
                Me("ServerName") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("sa")>  _
        Public ReadOnly Property DatabaseUserId() As String
            Get
                Return CType(Me("DatabaseUserId"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_DB_PASSWORD")>  _
        Public ReadOnly Property DatabasePassword() As String
            Get
                Return CType(Me("DatabasePassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CHANGE_ME_ADMIN_PASSWORD")>  _
        Public ReadOnly Property LoginDatabaseManagerPassword() As String
            Get
                Return CType(Me("LoginDatabaseManagerPassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CHANGE_ME_PASSWORD")>  _
        Public ReadOnly Property MainDatabaseManagerPassword() As String
            Get
                Return CType(Me("MainDatabaseManagerPassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.99")>  _
        Public Property SAHB_CASH() As Decimal
            Get
                Return CType(Me("SAHB_CASH"),Decimal)
            End Get
            Set
                Me("SAHB_CASH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.98")>  _
        Public Property SAHB_VISA() As Decimal
            Get
                Return CType(Me("SAHB_VISA"),Decimal)
            End Get
            Set
                Me("SAHB_VISA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CHK_TRANSACTION_DENOMINATIONS() As Boolean
            Get
                Return CType(Me("CHK_TRANSACTION_DENOMINATIONS"),Boolean)
            End Get
            Set
                Me("CHK_TRANSACTION_DENOMINATIONS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CHK_TRANSACTION_DENOMINATIONS_VISIBLE() As Boolean
            Get
                Return CType(Me("CHK_TRANSACTION_DENOMINATIONS_VISIBLE"),Boolean)
            End Get
            Set
                Me("CHK_TRANSACTION_DENOMINATIONS_VISIBLE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CHK_SHOW_DATA() As Boolean
            Get
                Return CType(Me("CHK_SHOW_DATA"),Boolean)
            End Get
            Set
                Me("CHK_SHOW_DATA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginTime() As Date
            Get
                Return CType(Me("LoginTime"),Date)
            End Get
            Set
                Me("LoginTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MergeProfitInBalanceCustomer() As Boolean
            Get
                Return CType(Me("MergeProfitInBalanceCustomer"),Boolean)
            End Get
            Set
                Me("MergeProfitInBalanceCustomer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseOldTransactionAmountLogic() As Boolean
            Get
                Return CType(Me("UseOldTransactionAmountLogic"),Boolean)
            End Get
            Set
                Me("UseOldTransactionAmountLogic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BACKUP_AUTO_ENABLED() As Boolean
            Get
                Return CType(Me("BACKUP_AUTO_ENABLED"),Boolean)
            End Get
            Set
                Me("BACKUP_AUTO_ENABLED") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property BACKUP_TYPE() As Integer
            Get
                Return CType(Me("BACKUP_TYPE"),Integer)
            End Get
            Set
                Me("BACKUP_TYPE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BACKUP_PATH() As String
            Get
                Return CType(Me("BACKUP_PATH"),String)
            End Get
            Set
                Me("BACKUP_PATH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BACKUP_USE_DRIVE() As Boolean
            Get
                Return CType(Me("BACKUP_USE_DRIVE"),Boolean)
            End Get
            Set
                Me("BACKUP_USE_DRIVE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BACKUP_LAST_DATE() As Date
            Get
                Return CType(Me("BACKUP_LAST_DATE"),Date)
            End Get
            Set
                Me("BACKUP_LAST_DATE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("كاش مانجر")>  _
        Public Property SystemName() As String
            Get
                Return CType(Me("SystemName"),String)
            End Get
            Set
                Me("SystemName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SystemPhone() As String
            Get
                Return CType(Me("SystemPhone"),String)
            End Get
            Set
                Me("SystemPhone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("شكرًا لتعاملكم معنا... نسعد بخدمتكم دائمًا.")>  _
        Public Property SystemMessage() As String
            Get
                Return CType(Me("SystemMessage"),String)
            End Get
            Set
                Me("SystemMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SystemLogoPath() As String
            Get
                Return CType(Me("SystemLogoPath"),String)
            End Get
            Set
                Me("SystemLogoPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoPrintTransaction() As Boolean
            Get
                Return CType(Me("AutoPrintTransaction"),Boolean)
            End Get
            Set
                Me("AutoPrintTransaction") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoSendReceiptToWhatsApp() As Boolean
            Get
                Return CType(Me("AutoSendReceiptToWhatsApp"),Boolean)
            End Get
            Set
                Me("AutoSendReceiptToWhatsApp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterA4Name() As String
            Get
                Return CType(Me("PrinterA4Name"),String)
            End Get
            Set
                Me("PrinterA4Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterReceiptName() As String
            Get
                Return CType(Me("PrinterReceiptName"),String)
            End Get
            Set
                Me("PrinterReceiptName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("فاتورة")>  _
        Public Property DefaultWhatsAppMessage() As String
            Get
                Return CType(Me("DefaultWhatsAppMessage"),String)
            End Get
            Set
                Me("DefaultWhatsAppMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultGroupId() As String
            Get
                Return CType(Me("DefaultGroupId"),String)
            End Get
            Set
                Me("DefaultGroupId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ActiveStartDayTime() As Boolean
            Get
                Return CType(Me("ActiveStartDayTime"),Boolean)
            End Get
            Set
                Me("ActiveStartDayTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12:00 ص")>  _
        Public Property StartDayTime() As String
            Get
                Return CType(Me("StartDayTime"),String)
            End Get
            Set
                Me("StartDayTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ActiveNeed() As Boolean
            Get
                Return CType(Me("ActiveNeed"),Boolean)
            End Get
            Set
                Me("ActiveNeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("284")>  _
        Public Property StatisticCardW() As Decimal
            Get
                Return CType(Me("StatisticCardW"),Decimal)
            End Get
            Set
                Me("StatisticCardW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("154")>  _
        Public Property StatisticCardH() As Decimal
            Get
                Return CType(Me("StatisticCardH"),Decimal)
            End Get
            Set
                Me("StatisticCardH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ActiveAutoSearchTransactionCustomer() As Boolean
            Get
                Return CType(Me("ActiveAutoSearchTransactionCustomer"),Boolean)
            End Get
            Set
                Me("ActiveAutoSearchTransactionCustomer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WhatsAppReceiptSendType() As Integer
            Get
                Return CType(Me("WhatsAppReceiptSendType"),Integer)
            End Get
            Set
                Me("WhatsAppReceiptSendType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Switch_UseAccountProfit() As Boolean
            Get
                Return CType(Me("Switch_UseAccountProfit"),Boolean)
            End Get
            Set
                Me("Switch_UseAccountProfit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableDuplicateTransactionWarning() As Boolean
            Get
                Return CType(Me("EnableDuplicateTransactionWarning"),Boolean)
            End Get
            Set
                Me("EnableDuplicateTransactionWarning") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableDialogs() As Boolean
            Get
                Return CType(Me("EnableDialogs"),Boolean)
            End Get
            Set
                Me("EnableDialogs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableCustomerBalanceAfter() As Boolean
            Get
                Return CType(Me("EnableCustomerBalanceAfter"),Boolean)
            End Get
            Set
                Me("EnableCustomerBalanceAfter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableAccountInBalanceBefore() As Boolean
            Get
                Return CType(Me("EnableAccountInBalanceBefore"),Boolean)
            End Get
            Set
                Me("EnableAccountInBalanceBefore") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableAccountInBalanceAfter() As Boolean
            Get
                Return CType(Me("EnableAccountInBalanceAfter"),Boolean)
            End Get
            Set
                Me("EnableAccountInBalanceAfter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableAccountOutBalanceBefore() As Boolean
            Get
                Return CType(Me("EnableAccountOutBalanceBefore"),Boolean)
            End Get
            Set
                Me("EnableAccountOutBalanceBefore") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableAccountOutBalanceAfter() As Boolean
            Get
                Return CType(Me("EnableAccountOutBalanceAfter"),Boolean)
            End Get
            Set
                Me("EnableAccountOutBalanceAfter") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.CashManager.My.MySettings
            Get
                Return Global.CashManager.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
