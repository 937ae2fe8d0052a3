''' <summary>
''' Abstract base class with no members; it must be inherited, never instantiated directly.
''' </summary>
Public MustInherit Class GraphicsFontBase
End Class
