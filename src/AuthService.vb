Imports System
Imports FireSharp
Imports FireSharp.Response
Imports Newtonsoft.Json
Imports System.Collections.Generic
Imports System.Data.SqlClient
''' <summary>
''' خدمة المصادقة — تتحقق من اسم المستخدم/كلمة المرور ثم تتحقق من الترخيص
''' </summary>
Public Class AuthService

    ''' <summary>
    ''' One shared config instance supplies the Firebase client for every license read and write in
    ''' this class.
    ''' </summary>
    Private ReadOnly FirebaseService As FirebaseConfigService = FirebaseConfigService.GetInstance()
    ''' <summary>
    ''' Set by Login after the password check and written into the license record as "username" by
    ''' UpdateSerialData, so the license steps must run after it is assigned.
    ''' </summary>
    Private currentUser As String
    ''' <summary>
    ''' Filled by ValidateSerial from the license record and then copied onto the returned user by
    ''' Login.
    ''' </summary>
    Private subscriptionEnd As String

    ''' <summary>
    ''' الخطوة الكاملة: 1) تحقق من المستخدم  2) تحقق من الترخيص
    ''' </summary>
    Public Function Login(username As String, password As String, serial As String, deviceName As String) As UserModel
        ' الخطوة 1 — تحقق من اسم المستخدم وكلمة المرور
        Dim user As UserModel = ValidateUser(username, password)
        If user Is Nothing Then
            Throw New Exception("تأكد من اسم المستخدم أو كلمة المرور.")
        End If

        ' Assigned before the license check because UpdateSerialData reads it while writing the
        ' record.
        currentUser = username

        ' الخطوة 2 — تحقق من الترخيص
        Dim serialData As Dictionary(Of String, Object) = GetSerialData(serial)
        ' OrElse stops evaluation when no license exists, so ValidateSerial never receives
        ' Nothing.
        If serialData Is Nothing OrElse Not ValidateSerial(serial, deviceName, serialData) Then
            Throw New Exception("الرقم التسلسلي غير صالح أو غير مصرح به.")
        End If

        ' The license record must hold a "customerName" key, or the dictionary lookup throws.
        user.CustomerName = serialData("customerName").ToString()
        user.Serial = serial
        user.SubscriptionEnd = subscriptionEnd
        ' قراءة الدور من الـ serial (إن وجد)
        If serialData.ContainsKey("role") Then
            Dim role As Integer
            ' A stored role of "2" is cast to enum value 2. A non-numeric value, or no "role" key
            ' at all, falls back to FullAccess.
            If Integer.TryParse(serialData("role").ToString(), role) Then
                user.Role = CType(role, ProgramRoleEnum)
            Else
                user.Role = ProgramRoleEnum.FullAccess
            End If
        Else
            user.Role = ProgramRoleEnum.FullAccess
        End If
        Return user
    End Function

    ''' <summary>
    ''' تحقق من اسم المستخدم وكلمة المرور في قاعدة البيانات المحلية
    ''' </summary>
    Public Function ValidateUser(username As String, password As String) As UserModel
        ' The name and password are passed as parameters, and a row matches only when both equal
        ' the stored values.
        Dim query As String = "
        SELECT USER_ID, USER_NAME, PASSWORD_WORD, IS_ADMIN , PERMISSIONS_JSON
        FROM TB_USER 
        WHERE USER_NAME = @Username AND PASSWORD_WORD = @Password
    "

        Dim params As New List(Of SqlParameter) From {
        DatabaseManager.CreateParam("@Username", username),
        DatabaseManager.CreateParam("@Password", password)
    }

        ' Yields Nothing when no row matches, which Login turns into the credentials error.
        Dim dr As DataRow = DatabaseManager.ExecuteSingleRow(query, params)

        If dr IsNot Nothing Then
            ' The stored permissions JSON is deserialized into the user's permission model.
            Dim userperm = JsonConvert.DeserializeObject(Of UserPermissionsModel)(CStr(dr("PERMISSIONS_JSON")))
            Return New UserModel With {
            .UserId = CStr(dr("USER_ID")),
            .UserName = dr("USER_NAME").ToString(),
            .Password = dr("PASSWORD_WORD").ToString(),
            .IsAdmin = Convert.ToBoolean(dr("IS_ADMIN")),
            .UserPermissions = userperm
        }
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' استرجاع بيانات الترخيص من Firebase
    ''' </summary>
    Private Function GetSerialData(serial As String) As Dictionary(Of String, Object)
        Dim response As FirebaseResponse = FirebaseService.GetClient().Get("licenses/" & serial)
        ' Firebase returns the literal body "null" for a path with no data, which marks an unknown
        ' serial.
        If response.Body <> "null" Then
            Return response.ResultAs(Of Dictionary(Of String, Object))()
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' تحقق من صلاحية الترخيص وتحديث البيانات
    ''' </summary>
    Private Function ValidateSerial(serial As String, deviceName As String, ByRef serialData As Dictionary(Of String, Object)) As Boolean
        ' An inactive license is rejected before any date parsing or write.
        If Not Convert.ToBoolean(serialData("isActive")) Then Return False
        Dim version As String = AppHelper.GetCurrentVersion()

        subscriptionEnd = serialData("subscriptionEndDate").ToString()
        ' DateTime.Parse uses the current culture; an unparsable date throws out of Login.
        Dim subscriptionEndDate As DateTime = DateTime.Parse(subscriptionEnd)

        ' تسجيل دخول أول مرة
        If serialData("deviceName").ToString() = "" Then
            ' An empty stored device name means the license is not yet bound, so this device
            ' claims it. This branch does not compare the end date.
            Return UpdateSerialData(serial, serialData, deviceName, version, True)

            ' تسجيل دخول من نفس الجهاز أثناء صلاحية الاشتراك
        ElseIf serialData("deviceName").ToString() = deviceName AndAlso DateTime.Now <= subscriptionEndDate Then
            ' A login from the bound device is accepted only while the current time is on or
            ' before the subscription end.
            Return UpdateSerialData(serial, serialData, deviceName, version, False)

        Else
            ' A different device or an expired subscription is refused without writing anything.
            Return False
        End If
    End Function

    ''' <summary>
    ''' تحديث بيانات الترخيص في Firebase
    ''' </summary>
    Private Function UpdateSerialData(serial As String, serialData As Dictionary(Of String, Object), deviceName As String, version As String, isNew As Boolean) As Boolean
        ' The caller's dictionary is changed in place, so these fields are also what gets sent to
        ' Firebase.
        serialData("deviceName") = deviceName
        serialData("lastLogin") = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        serialData("status") = "online"
        serialData("username") = currentUser
        serialData("programVersion") = version

        If isNew Then
            serialData("isActive") = True
            ' Set replaces the whole license node, while Update merges the given fields into the
            ' existing node.
            FirebaseService.GetClient().Set("licenses/" & serial, serialData)
        Else
            FirebaseService.GetClient().Update("licenses/" & serial, serialData)
        End If

        Return True
    End Function

    Public Sub SetOffline(serial As String)
        ' The license is read again and written back with status "offline". Any exception is
        ' discarded, so this call never throws.
        Try
            Dim serialData = GetSerialData(serial)
            If serialData IsNot Nothing Then
                serialData("status") = "offline"
                FirebaseService.GetClient().Update("licenses/" & serial, serialData)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
