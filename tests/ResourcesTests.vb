''' <summary>
''' Uses reflection to check that the resource class exposes fifteen loadable Bitmap properties, and
''' that images still resolve under a culture without its own resources.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyReturnsItsBitmap()
        ' Only Friend Shared properties match these flags, so Public ones would be missed.
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(15, images.Count)
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutOwnResourcesFallsBackToNeutralImages()
        My.Resources.Culture = New CultureInfo("de-DE")
        Try
            Assert.NotNull(My.Resources.Flagge_Polen)
        Finally
            ' Resetting in Finally restores default lookup for later tests even if the assertion
            ' fails.
            My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
