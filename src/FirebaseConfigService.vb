Namespace Services
    ''' <summary>
    ''' The one Firebase client of the program, used for the licence check at login and the update
    ''' check. Creating it contacts nothing, so the field initialisers that fetch it neither block
    ''' nor throw.
    ''' </summary>
    Public Class FirebaseConfigService
        Private Shared ReadOnly instance As New FirebaseConfigService()
        Private ReadOnly client As FireSharp.Interfaces.IFirebaseClient

        Private Sub New()
            client = New FireSharp.FirebaseClient(New FireSharp.Config.FirebaseConfig())
        End Sub

        Public Shared Function GetInstance() As FirebaseConfigService
            Return instance
        End Function

        Public Function GetClient() As FireSharp.Interfaces.IFirebaseClient
            Return client
        End Function
    End Class
End Namespace
