''' <summary>
''' Holds one user's permission set as plain nested property classes with no logic of their own: an
''' admin flag, global lists of allowed IDs with a default store, and per-screen Boolean flags
''' grouped under the cash manager section. Nothing here checks or combines values, so callers read
''' the flags directly. Unset Booleans read False, unset integers 0, and unset lists or nested
''' groups Nothing, so readers must handle Nothing before indexing.
''' </summary>
Public Class UserPermissionsModel
    Public Property is_admin As Boolean
    Public Property global_Permissions As GlobalPermissions
    Public Property cashManager As CashManagerPermissions

    ''' <summary>
    ''' Groups the ID-based limits; each list holds integer IDs and stays Nothing until assigned,
    ''' which is distinct from an empty list.
    ''' </summary>
    Public Class GlobalPermissions
        ' صلاحيات العملاء والحسابات
        Public Property allowedCustomers As List(Of Integer)
        Public Property allowedAccounts As List(Of Integer)
        ''' <summary>
        ''' Nothing here ties defaultStore to this list, so a default store ID missing from
        ''' allowedStores is not rejected.
        ''' </summary>
        Public Property allowedStores As List(Of Integer)

        ' المخزن الافتراضي للمستخدم
        Public Property defaultStore As Integer
    End Class

    ''' <summary>
    ''' Each property groups the flags for one screen; any group left unassigned is Nothing, so a
    ''' check like cashManager.expenses.add needs the whole chain assigned.
    ''' </summary>
    Public Class CashManagerPermissions
        ' صلاحيات الصفحات
        Public Property navigation As NavigationPermissions
        ' صلاحيات شاشة الحركات
        Public Property transactions As TransactionsPermissions
        ' صلاحيات شاشة المصروفات
        Public Property expenses As ExpensesPermissions
        ' صلاحيات شاشة الموردين
        Public Property suppliers As SuppliersPermissions
        ' صلاحيات شاشة العملاء
        Public Property customers As CustomersPermissions
        ' صلاحيات شاشة الحسابات
        Public Property accounts As AccountsPermissions
        ' صلاحيات شاشة الإعدادات
        Public Property settings As SettingsPermissions
    End Class

    ''' <summary>
    ''' Page-level flags kept apart from the per-screen action groups, so a page can read False here
    ''' while its actions stay True.
    ''' </summary>
    Public Class NavigationPermissions
        Public Property statistics As Boolean
        Public Property transactions As Boolean
        Public Property expenses As Boolean
        Public Property suppliers As Boolean
        Public Property customers As Boolean
        Public Property transfer As Boolean
        Public Property tasks As Boolean
        Public Property settings As Boolean
        Public Property systemSettings As Boolean
    End Class

    ''' <summary>
    ''' Adds report and log flags beyond the view, add, edit, delete and search set that the
    ''' expenses, suppliers, customers and accounts groups share.
    ''' </summary>
    Public Class TransactionsPermissions
        Public Property view As Boolean
        Public Property add As Boolean
        Public Property edit As Boolean
        Public Property delete As Boolean
        Public Property search As Boolean
        Public Property print As Boolean
        Public Property inventory As Boolean
        Public Property profitSummary As Boolean
        Public Property denominationsReport As Boolean
        Public Property transactionLog As Boolean
    End Class

    Public Class ExpensesPermissions
        Public Property view As Boolean
        Public Property add As Boolean
        Public Property edit As Boolean
        Public Property delete As Boolean
        Public Property search As Boolean
    End Class

    Public Class SuppliersPermissions
        Public Property view As Boolean
        Public Property add As Boolean
        Public Property edit As Boolean
        Public Property delete As Boolean
        Public Property search As Boolean
    End Class

    Public Class CustomersPermissions
        Public Property view As Boolean
        Public Property add As Boolean
        Public Property edit As Boolean
        Public Property delete As Boolean
        Public Property search As Boolean
    End Class

    Public Class AccountsPermissions
        Public Property view As Boolean
        Public Property add As Boolean
        Public Property edit As Boolean
        Public Property delete As Boolean
        Public Property search As Boolean
    End Class

    ''' <summary>
    ''' Flags for single settings actions rather than the view, add, edit, delete and search set of
    ''' the other screen groups.
    ''' </summary>
    Public Class SettingsPermissions
        Public Property addAccountType As Boolean
        Public Property addExpenseType As Boolean
        Public Property addUser As Boolean
        Public Property userSessions As Boolean
        Public Property backup As Boolean
        Public Property restoreBackup As Boolean
        Public Property checkUpdates As Boolean
    End Class
End Class
