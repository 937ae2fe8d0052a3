''' <summary>
''' Font stretch choices, with Normal at zero, so an unset value reads Normal.
''' </summary>
Public Enum GraphicsFontStretch
    Normal = 0
    Condensed
    Expanded
End Enum
