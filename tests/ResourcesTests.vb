Imports System.Drawing
Imports System.Globalization
Imports Xunit
Imports Skin = My.Resources.Resources

Public Class ResourcesTests
    <Fact>
    Public Sub EachPropertyServesItsOwnBitmap()
        Dim images As Bitmap() = {Skin.BACKGROUND1_POR, Skin.LIPROMPT, Skin.PLAY1D, Skin.PLAY1R, Skin.PLAY1U,
                                  Skin.TMIN1D, Skin.TMIN1U, Skin.TQUIT1D, Skin.TQUIT1U}
        Assert.DoesNotContain(Nothing, images)
        ' Bitmaps of equal size would merge in Distinct, so nine distinct sizes show that no two
        ' properties return the same image.
        Assert.Equal(9, images.Select(Function(image) image.Size).Distinct().Count())
    End Sub

    <Fact>
    Public Sub LooksUpByNameThroughOneSharedManager()
        ' The manager is created once and cached, so repeated reads return the same instance.
        Assert.Same(Skin.ResourceManager, Skin.ResourceManager)
        Assert.Equal("WindowsApplication3.Resources", Skin.ResourceManager.BaseName)
        ' GetObject returns Object, and IsType checks that it is a Bitmap and returns it typed.
        Dim image = Assert.IsType(Of Bitmap)(Skin.ResourceManager.GetObject("TQUIT1U"))
        Assert.Equal(Skin.TQUIT1U.Size, image.Size)
    End Sub

    <Fact>
    Public Sub CultureWithoutSatellitesFallsBackToNeutralImages()
        Dim neutral = Skin.LIPROMPT.Size
        Try
            Skin.Culture = New CultureInfo("fr-FR")
            Assert.Equal("fr-FR", Skin.Culture.Name)
            Assert.Equal(neutral, Skin.LIPROMPT.Size)
        Finally
            ' Culture is shared static state, and resetting it to Nothing keeps fr-FR from leaking
            ' into other tests.
            Skin.Culture = Nothing
        End Try
    End Sub
End Class
