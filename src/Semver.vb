''' <summary>
''' Compares dotted numeric versions part by part and returns the sign from CompareTo.
''' </summary>
Public Module Semver
    Public Function Cmp(a As String, b As String) As Integer
        Dim partsA = a.Split("."c)
        Dim partsB = b.Split("."c)
        For i = 0 To Math.Max(partsA.Length, partsB.Length) - 1
            Dim x As Integer = If(i < partsA.Length, Integer.Parse(partsA(i)), 0)
            Dim y As Integer = If(i < partsB.Length, Integer.Parse(partsB(i)), 0)
            If x <> y Then Return x.CompareTo(y)
        Next
        Return 0
    End Function
End Module
