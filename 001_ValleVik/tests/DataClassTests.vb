''' <summary>
''' The data layer against the Helios stand-in: a query, an insert read back, and a session the
''' service no longer knows (ID 10), which DataClass answers by signing in again and retrying.
''' </summary>
Public Class DataClassTests
    Implements IClassFixture(Of HeliosServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    <Fact>
    Public Sub NewCountry_IsListedByTheNextQuery()
        Dim before As Integer = ModMain.DClass.GetCountries.Count
        Dim r = ModMain.DClass.NewCountry("Uruguai", "UY")
        Assert.Equal(0, r.ErrID)
        Dim after = ModMain.DClass.GetCountries
        Assert.Equal(before + 1, after.Count)
        Assert.Equal("UY", after.Single(Function(c) c.CountryID = r.NewID).CountryCode)
    End Sub

    <Fact>
    Public Sub ExpiredSession_SignsInAgainAndAnswers()
        Dim oldSession As String = ModMain.SClass.SessionID
        Assert.True(ModMain.DClass.Logout())
        Dim countries = ModMain.DClass.GetCountries
        Assert.NotNull(countries)
        Assert.NotEmpty(countries)
        Assert.NotEqual(oldSession, ModMain.SClass.SessionID)
    End Sub

End Class
