''' <summary>
''' Ticker kinds: Crawl at zero, the default, and Roll at one.
''' </summary>
Public Enum GraphicsTickerType
    Crawl = 0
    Roll
End Enum
