''' <summary>
''' Uses reflection to check that the resource class exposes exactly twenty bitmap properties, and
''' that each one loads a non-null image.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageLoadsAsBitmap()
        Dim images = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).ToList()
        Assert.Equal(20, images.Count)
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next
    End Sub
End Class
