''' <summary>
''' Uses reflection to check that Settings is the same synchronized object as My.MySettings.Default,
''' and that each of the 26 non-public static Bitmap properties of Resources2 returns an image under
''' both the current culture and es-AR.
''' </summary>
Public Class SupportTests

    <Fact>
    Public Sub SettingsIsTheOneSynchronizedDefault()
        Assert.Same(Productos.Support.My.MySettings.Default, Settings)
        Assert.True(Settings.IsSynchronized)
    End Sub

    <Fact>
    Public Sub EveryImageComesBackAlsoUnderACultureWithoutImagesOfItsOwn()
        Dim images = GetType(Resources2).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
        Assert.Equal(26, images.Length)
        ' Resources2.Culture is static, so it is saved here and restored in Finally; that keeps
        ' the es-AR setting from leaking into other tests even when an assertion throws.
        Dim before = Resources2.Culture
        Try
            For Each lookupCulture In {before, New CultureInfo("es-AR")}
                Resources2.Culture = lookupCulture
                For Each image In images
                    Assert.NotNull(image.GetValue(Nothing))
                Next
            Next
        Finally
            Resources2.Culture = before
        End Try
    End Sub
End Class
