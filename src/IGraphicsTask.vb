''' <summary>
''' Represents work that is carried out by one parameterless Process call.
''' </summary>
Public Interface IGraphicsTask
    Sub Process()
End Interface
