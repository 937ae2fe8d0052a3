''' <summary>
''' xUnit facts pin down contracts: an unset InvalidatedType equals None, Composition is one and
''' Render two. Reflection checks that FillType and Visible have setters and that IGraphicsFont's
''' first default member is Decorations.
''' </summary>
Public Class ContractTests
    <Fact>
    Public Sub InvalidatedTypeUnsetIsNoneThenCompositionAndRender()
        Dim unset As InvalidatedType
        Assert.Equal(InvalidatedType.None, unset)
        Assert.Equal(1, CInt(InvalidatedType.Composition))
        Assert.Equal(2, CInt(InvalidatedType.Render))
    End Sub

    <Fact>
    Public Sub ContractsKeepTheirDeclaredShape()
        Assert.True(GetType(IGraphicsFill).GetProperty("FillType").CanWrite)
        Assert.True(GetType(IGraphicsObject).GetProperty("Visible").CanWrite)
        Assert.Equal("Decorations", GetType(IGraphicsFont).GetDefaultMembers()(0).Name)
    End Sub
End Class
