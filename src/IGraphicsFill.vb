''' <summary>
''' Describes a fill by the brush type it uses, on top of IGraphicsInterface.
''' </summary>
Public Interface IGraphicsFill
    Inherits IGraphicsInterface

    Property FillType As GraphicsBrushType

End Interface
