''' <summary>
''' Checks that GetImage loads an embedded picture and rejects unknown names.
''' </summary>
<TestClass>
Public Class Module1Tests
    <TestMethod>
    Public Sub GetImageLoadsEmbeddedPictureAndThrowsOnUnknownName()
        Assert.AreEqual(16, GetImage("subFormCloseNormal.png").Width)
        ' ThrowsExactly fails if a derived exception type is thrown instead.
        Assert.ThrowsExactly(Of ArgumentException)(Function() GetImage("missing.png"))
    End Sub
End Class
