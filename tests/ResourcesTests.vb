''' <summary>
''' Checks that looking up an unknown resource name returns Nothing.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub LookupResolvesTheEmbeddedSet()
        Assert.Null(Global.My.Resources.ResourceManager.GetString("NoSuchName", Global.My.Resources.Culture))
    End Sub
End Class
