''' <summary>
''' Checks that repeated reads of the shared ResourceManager return one instance and that a missing
''' name yields Nothing. Also checks that Culture returns exactly the object assigned, and that the
''' culture test ends by setting Culture back to Nothing.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerIsCachedAndAnswersNothingForMissingName()
        Dim manager = Global.My.Resources.ResourceManager
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Assert.Null(manager.GetObject("Missing", Globalization.CultureInfo.InvariantCulture))
    End Sub

    <Fact>
    Public Sub CultureIsSetAndRead()
        Dim culture = New Globalization.CultureInfo("fr-FR")
        Global.My.Resources.Culture = culture
        Assert.Same(culture, Global.My.Resources.Culture)
        Global.My.Resources.Culture = Nothing
        Assert.Null(Global.My.Resources.Culture)
    End Sub
End Class
