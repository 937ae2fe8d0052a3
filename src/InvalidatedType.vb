''' <summary>
''' Names what has been invalidated: nothing (zero), composition, or render.
''' </summary>
Public Enum InvalidatedType
    None = 0
    Composition
    Render
End Enum
