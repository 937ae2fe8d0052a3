''' <summary>
''' Brush kinds: Solid is zero, then LinearGradient one and RadialGradient two.
''' </summary>
Public Enum GraphicsBrushType
    Solid = 0
    LinearGradient
    RadialGradient
End Enum
