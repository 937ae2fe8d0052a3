''' <summary>
''' Takes log messages, each passed with a logging severity level.
''' </summary>
Public Interface IGraphicsLogWriter
    Sub Write(s As GraphicsLoggingSeverity, message As String)
End Interface
