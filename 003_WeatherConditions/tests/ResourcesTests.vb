Imports System.Drawing
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyIsABitmap()
        ' Reflection collects the non-public static Bitmap properties of the resource class;
        ' exactly 111 must exist, and every getter must return a Bitmap.
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic) _
            .Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(111, images.Count)
        Assert.All(images, Sub(image) Assert.IsType(Of Bitmap)(image.GetValue(Nothing)))
    End Sub

End Class
