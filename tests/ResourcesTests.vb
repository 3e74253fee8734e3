''' <summary>
''' Uses reflection to check that each static non-public Bitmap property returns an image, and that
''' a culture without its own images still resolves one.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyReturnsItsImage()
        Dim properties = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
        ' Fails whenever an image resource is added or removed without updating this count.
        Assert.Equal(23, properties.Length)
        For Each p In properties
            Assert.True(p.GetValue(Nothing) IsNot Nothing, p.Name)
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutItsOwnImagesFallsBackToTheNeutralOnes()
        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.NotNull(My.Resources.Psbox_bar)
        Finally
            ' Resetting in Finally keeps the fr-FR setting from leaking into other tests, even
            ' when the assertion fails.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
