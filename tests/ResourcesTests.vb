''' <summary>
''' Checks that each typed image property yields a Bitmap, and that lookups load a resource set for
''' the override culture while it is set and for the current UI culture once it is cleared.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EachTypedPropertyReturnsItsImage()
        Dim images = {My.Resources.button, My.Resources.button151, My.Resources.button1hover,
                      My.Resources.button1hover1, My.Resources.button1press, My.Resources.button24,
                      My.Resources.button2hover, My.Resources.button2press, My.Resources.Overclocking_Calcultaor}
        For Each image In images
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub

    <Fact>
    Public Sub LookupsGoThroughTheCultureOverrideUntilItIsCleared()
        Dim german = New CultureInfo("de-DE")
        ' With both flags False this only reports a set already cached, so Nothing shows de-DE has
        ' not been loaded yet.
        Assert.Null(My.Resources.ResourceManager.GetResourceSet(german, False, False))
        My.Resources.Culture = german
        Try
            Assert.NotNull(My.Resources.button24)
            Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(german, False, False))
        Finally
            ' Reset in Finally so later code sees no override even when an assertion fails.
            My.Resources.Culture = Nothing
        End Try
        Dim french = New CultureInfo("fr-FR")
        Dim before = CultureInfo.CurrentUICulture
        CultureInfo.CurrentUICulture = french
        Try
            Assert.NotNull(My.Resources.button24)
            Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(french, False, False))
        Finally
            CultureInfo.CurrentUICulture = before
        End Try
    End Sub
End Class
