''' <summary>
''' Checks resource loading and that settings save and reload through the shared default instance.
''' </summary>
Public Class Tests
    <Fact>
    Public Sub ResourceManagerFindsItsEmbeddedSet()
        ' With tryParents False, only the invariant set itself can satisfy this.
        Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
    End Sub

    <Fact>
    Public Sub SettingsSaveAndReloadThroughTheDefaultInstance()
        Dim settings = My.Settings
        Assert.Same(My.MySettings.Default, settings)
        settings.Save()
        settings.Reload()
    End Sub
End Class
