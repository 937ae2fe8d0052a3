''' <summary>
''' Describes a font by name, size, style, weight, stretch, line spacing and fill color; decorations
''' are switched per location through the default indexed property.
''' </summary>
Public Interface IGraphicsFont
    Inherits IGraphicsInterface

    Property Name As String
    Property Size As Single
    Property Style As GraphicsFontStyle

    Default Property Decorations(d As GraphicsTextDecorationLocation) As Boolean

    'Fill
    Property FillColor As ColorF

    Function GetDisplayFonts() As GraphicsFontBase()

    Property Weight As GraphicsFontWeight
    Property Stretch As GraphicsFontStretch

    Property LineSpacing As Single
End Interface
