''' <summary>
''' Font style choices: Normal is zero and the default, Oblique one, Italic two.
''' </summary>
Public Enum GraphicsFontStyle
    Normal = 0
    Oblique
    Italic
End Enum
