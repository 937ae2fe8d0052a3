''' <summary>
''' Only two weights exist: Normal, the zero default, and Bold at one.
''' </summary>
Public Enum GraphicsFontWeight
    Normal = 0
    Bold
End Enum
