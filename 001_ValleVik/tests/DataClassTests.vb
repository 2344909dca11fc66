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

    <Fact>
    Public Sub ExpiredSession_TheRetriedCallsResultComesBack()
        ' The call retried after signing in again gives its own answer, not an empty one:
        ' a table, a save's True, a new item's id.
        Assert.True(ModMain.DClass.Logout())
        Dim alerts = ModMain.DClass.GetAlertsPending
        Assert.NotNull(alerts)
        Assert.NotEmpty(alerts)
        Assert.True(ModMain.DClass.Logout())
        Assert.True(ModMain.DClass.NewAlertNote(alerts(0).MsgID, "Nota após nova entrada"))
        Assert.True(ModMain.DClass.Logout())
        Dim ret = ModMain.DClass.NewReference("Ponto após nova entrada", "Rua A", "10", "Centro", "01000-000", "", "", "", "C",
                                              "-23.55", "-46.63", "100", "", "", "", "", 1, "", 1)
        Assert.Equal(0, ret.ErrID)
        Assert.True(ret.NewID > 0, "NewID " & ret.NewID)
        Assert.True(ModMain.DClass.Logout())
        Dim user = ModMain.DClass.GetUser(2)
        Assert.NotNull(user)
        Assert.Equal("operador", user(0).User)
        Assert.True(ModMain.DClass.Logout())
        Dim macro As DataClass.NewItemStruct = ModMain.DClass.NewMacroTx("Retorno")
        Assert.True(macro.NewID > 0, "NewID " & macro.NewID)
    End Sub

End Class
