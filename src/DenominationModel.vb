''' <summary>
''' Records the quantity of one denomination value for a transaction in a given direction.
''' DirectionId, TransactionType and Denomination store nothing of their own: they read and write
''' Direction or DenominationValue, so setting any one of them changes the others.
''' </summary>
Public Class DenominationModel
    Public Property TransactionId As Integer
    Public Property Direction As Integer
    Public Property DenominationValue As Integer
    Public Property Quantity As Integer

    ''' <summary>
    ''' Other names the forms use for Direction (1 in, 2 out, as TransactionTypeEnum) and for
    ''' DenominationValue.
    ''' </summary>
    Public Property DirectionId As Integer
        Get
            Return Direction
        End Get
        Set(value As Integer)
            Direction = value
        End Set
    End Property

    ''' <summary>
    ''' A second alias of Direction, so it always equals DirectionId.
    ''' </summary>
    Public Property TransactionType As Integer
        Get
            Return Direction
        End Get
        Set(value As Integer)
            Direction = value
        End Set
    End Property

    Public Property Denomination As Integer
        Get
            Return DenominationValue
        End Get
        Set(value As Integer)
            DenominationValue = value
        End Set
    End Property
End Class
