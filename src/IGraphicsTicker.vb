''' <summary>
''' Describes a ticker by its type, its direction and its speed.
''' </summary>
Public Interface IGraphicsTicker
    Inherits IGraphicsInterface
    Property Type As GraphicsTickerType
    Property Direction As GraphicsTickerDirection
    Property Speed As Single
End Interface
