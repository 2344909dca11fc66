''' <summary>
''' The data layer against the Helios stand-in: a session the service no longer knows (ID 10),
''' which DataClass answers by signing in again and retrying.
''' </summary>
Public Class DataClassTests
    Implements IClassFixture(Of HeliosServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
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
