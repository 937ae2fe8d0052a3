''' <summary>
''' Where a decoration sits: Underline, the zero default, then Overline and Strikethrough.
''' </summary>
Public Enum GraphicsTextDecorationLocation
    Underline = 0
    Overline
    Strikethrough
End Enum
