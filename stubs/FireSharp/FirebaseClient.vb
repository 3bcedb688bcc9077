' Stand-in for the FireSharp Firebase client. Firebase holds the program's licences
' (licenses/<serial>) and update info (appInfo/), so this stands in for a licence server
' that always refuses: every Get finds nothing (Body "null") and Set/Update store nothing.

Namespace FireSharp.Interfaces
    Public Interface IFirebaseConfig
    End Interface

    Public Interface IFirebaseClient
        Function [Get](path As String) As Response.FirebaseResponse
        Function [Set](Of T)(path As String, data As T) As Response.FirebaseResponse
        Function Update(Of T)(path As String, data As T) As Response.FirebaseResponse
    End Interface
End Namespace

Namespace FireSharp.Config
    Public Class FirebaseConfig
        Implements Interfaces.IFirebaseConfig
    End Class
End Namespace

Namespace FireSharp
    Public Class FirebaseClient
        Implements Interfaces.IFirebaseClient

        Public Sub New(config As Interfaces.IFirebaseConfig)
        End Sub

        ' No licence and no update is ever found.
        Public Function [Get](path As String) As Response.FirebaseResponse Implements Interfaces.IFirebaseClient.Get
            Return New Response.FirebaseResponse("null")
        End Function

        ' Writes are refused: nothing is stored, so a later Get still finds nothing.
        Public Function [Set](Of T)(path As String, data As T) As Response.FirebaseResponse Implements Interfaces.IFirebaseClient.Set
            Return New Response.FirebaseResponse("null")
        End Function

        Public Function Update(Of T)(path As String, data As T) As Response.FirebaseResponse Implements Interfaces.IFirebaseClient.Update
            Return New Response.FirebaseResponse("null")
        End Function
    End Class
End Namespace

Namespace FireSharp.Response
    Public Class FirebaseResponse
        Public ReadOnly Property Body As String

        Public Sub New(body As String)
            Me.Body = body
        End Sub

        Public Function ResultAs(Of T)() As T
            Return New Serialization.JsonNet.JsonNetSerializer().Deserialize(Of T)(Body)
        End Function
    End Class
End Namespace

Namespace FireSharp.Serialization.JsonNet
    Public Class JsonNetSerializer
        Public Function Deserialize(Of T)(json As String) As T
            Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(json)
        End Function
    End Class
End Namespace
