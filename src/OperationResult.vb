''' <summary>
''' Carries an operation's outcome as a flag, a message and an optional payload. The shared
''' factories call the constructor, and Failure always leaves Data as Nothing.
''' </summary>
Public Class OperationResult
    Public Property IsSuccess As Boolean
    Public Property Message As String
    ''' <summary>
    ''' Typed as Object, so callers must cast it to the type they expect.
    ''' </summary>
    Public Property Data As Object

    Public Sub New(isSuccess As Boolean, message As String, Optional data As Object = Nothing)
        Me.IsSuccess = isSuccess
        Me.Message = message
        Me.Data = data
    End Sub

    Public Shared Function Success(message As String, Optional data As Object = Nothing) As OperationResult
        Return New OperationResult(True, message, data)
    End Function

    Public Shared Function Failure(message As String) As OperationResult
        Return New OperationResult(False, message)
    End Function
End Class
