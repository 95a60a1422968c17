Imports System.Drawing
Imports System.Reflection

Public Class ResourcesTests
    ''' <summary>Every image the client's My.Resources declares comes back from the embedded resources
    ''' (Mono's resgen output of My/Resources/Resources.resx, named ExamSystem.client.Resources),
    ''' each one a visible tile: larger than a dot, its frame opaque.</summary>
    <Fact>
    Public Sub ClientMyResourcesGiveEveryImage()
        Dim Resources As Type = GetType(ExamSystem.client.主界面).Assembly.GetType("ExamSystem.client.My.Resources.Resources", True)
        Dim Images = Resources.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(48, Images.Count)
        For Each Image In Images
            Dim Tile As Bitmap = Assert.IsType(Of Bitmap)(Image.GetValue(Nothing))
            Assert.True(Tile.Width >= 32 AndAlso Tile.GetPixel(0, 0).A = 255, Image.Name)
        Next
    End Sub
End Class
