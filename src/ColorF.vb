''' <summary>
''' Groups four public Single fields, R, G, B and A, into one value type.
''' </summary>
Public Structure ColorF
    Public R, G, B, A As Single
End Structure
