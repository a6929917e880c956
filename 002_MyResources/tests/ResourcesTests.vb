Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageIsABitmapAlsoInACultureWithoutResources()
        Try
            ' Nothing makes lookups use the thread's current UI culture, while fr-FR forces lookup
            ' under a specific culture, where every image must still load as a Bitmap.
            For Each culture In {Nothing, New CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                Dim images = {My.Resources._next, My.Resources._stop, My.Resources.help, My.Resources.icon,
                              My.Resources.pause, My.Resources.play, My.Resources.prev, My.Resources.rating,
                              My.Resources.rating0, My.Resources.rating1, My.Resources.rating2,
                              My.Resources.rating3, My.Resources.rating4, My.Resources.rating5}
                Assert.All(images, Sub(image) Assert.IsType(Of Bitmap)(image))
            Next
        Finally
            ' Culture is shared static state, so it is reset even when an assertion fails, which
            ' keeps other tests unaffected.
            My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
