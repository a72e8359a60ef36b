''' <summary>
''' Reflects over the resource accessor to load every Bitmap property, and checks that carte1 still
''' loads while the culture is fr-FR.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EveryImagePropertyLoadsItsBitmap()
        Dim images = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' Adding or removing a bitmap resource changes this count.
        Assert.Equal(14, images.Count)
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutImagesFallsBackToNeutral()
        Global.My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Try
            Assert.NotNull(Global.My.Resources.carte1)
        Finally
            ' Culture is shared static state, so resetting it keeps later tests unaffected.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
