''' <summary>
''' Ticker direction, with Forward at zero and therefore the value of unset fields.
''' </summary>
Public Enum GraphicsTickerDirection
    Forward = 0
    Backward
End Enum
