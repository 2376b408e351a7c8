''' <summary>
''' Checks the resource accessors. The first test reflects over the non-public static Bitmap
''' properties, expects exactly 67, loads each one, and requires a non-empty click sound stream. The
''' second test sets the culture to fr-FR, expects the background image to still load, and resets
''' the culture to Nothing in Finally.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageAndTheClickSoundLoad()
        Dim images = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(67, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
        Using sound = Global.My.Resources.ClickSound
            Assert.True(sound.Length > 0)
        End Using
    End Sub

    <Fact>
    Public Sub CultureWithoutSatelliteFallsBackToNeutral()
        Global.My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.NotNull(Global.My.Resources.CalculatorBackgroundBlack)
        Finally
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
