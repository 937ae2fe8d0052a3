''' <summary>
''' Adds a settable visibility flag to the members of IGraphicsInterface.
''' </summary>
Public Interface IGraphicsObject
    Inherits IGraphicsInterface
    Property Visible As Boolean
End Interface
