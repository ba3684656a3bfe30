''' <summary>
''' Checks LangResources strings three ways: the typed properties against known text and their
''' count, lookup by key against the typed properties, and fallback text when the culture is fr-FR.
''' </summary>
Public Class LangResourcesTests

    ''' <summary>
    ''' Collects the public shared String properties; the tests treat each property name as a
    ''' resource key.
    ''' </summary>
    Private Shared Function StringProperties() As Reflection.PropertyInfo()
        Return GetType(LangResources).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static).
            Where(Function(p) p.PropertyType Is GetType(String)).ToArray()
    End Function

    <Fact>
    Public Sub TypedLookupReturnsEveryString()
        Assert.Equal("Are you sure?", LangResources.AreYouSure)
        Assert.Equal("Available systems", LangResources.AvailableSystems)
        Assert.Equal("Database saved.", LangResources.DatabaseSaved)
        Assert.Equal("is not", LangResources._IsNot)
        Dim properties = StringProperties()
        ' Pins the property count, so adding or removing a resource string means updating this
        ' number.
        Assert.Equal(268, properties.Length)
        For Each p In properties
            Assert.False(String.IsNullOrEmpty(CStr(p.GetValue(Nothing))), p.Name)
        Next
    End Sub

    <Fact>
    Public Sub LookupByKeyMatchesTypedProperty()
        For Each p In StringProperties()
            Assert.Equal(CStr(p.GetValue(Nothing)), LangResources.ResourceManager.GetString(p.Name, LangResources.Culture))
        Next
        Assert.Null(LangResources.ResourceManager.GetString("NoSuchKey", LangResources.Culture))
    End Sub

    <Fact>
    Public Sub CultureWithoutStringsFallsBackToNeutral()
        Try
            LangResources.Culture = Globalization.CultureInfo.GetCultureInfo("fr-FR")
            Assert.Equal("fr-FR", LangResources.Culture.Name)
            Assert.Equal("Cancel", LangResources.Cancel)
            Assert.Equal("Yes", LangResources.ResourceManager.GetString("Yes", LangResources.Culture))
        Finally
            ' Culture is shared state, so it is reset to Nothing even on failure, leaving later
            ' tests off fr-FR.
            LangResources.Culture = Nothing
        End Try
    End Sub

End Class
