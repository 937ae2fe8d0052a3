''' <summary>
''' Severity levels from Info at zero; Error is bracketed because it is a keyword.
''' </summary>
Public Enum GraphicsLoggingSeverity
    Info = 0
    Warning
    [Error]
End Enum
