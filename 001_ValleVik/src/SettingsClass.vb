''' <summary>
''' Settings of the running program (SClass). The session and user values live only while the
''' program runs; skin, culture, proxy and the domain list are kept in My.Settings and saved by
''' WriteSettings.
''' </summary>
Public Class SettingsClass

#Region "Sessão"
    Public SessionID As String = String.Empty
    Public UsrName As String = String.Empty
    Public UsrPwd As String = String.Empty
    Public Domain As String = String.Empty
    Public DomainID As Integer
    Public DomainUI As Guid
    Public PrimaryID As Integer
    Public UsrID As Integer
    Public UsrUI As Guid
    Public VersionLst As String = String.Empty
    Public VersionMin As String = String.Empty
#End Region

#Region "Configurações"
    Public SkinName As String
    Public Culture As String
    Public CultureUI As String
    Public Proxy As Boolean
    Public ProxyAddress As String
    Public ProxyPort As Integer
    Public ProxyUser As String
    Public ProxyPwd As String

    ''' <summary>
    ''' Host (address:port) of the domain chosen at sign-in.
    ''' </summary>
    Public HostAddress As String = String.Empty

    ''' <summary>
    ''' Key = domain, Value = host address.
    ''' </summary>
    Public HDomains As New Hashtable

    Private mWSUrl As String = String.Empty
    Private mDomains As String = String.Empty
#End Region

    Public Sub New()
        Try
            My.Settings.Reload()
            SkinName = My.Settings.SkinName
            Culture = My.Settings.Culture
            CultureUI = My.Settings.CultureUI
            Proxy = My.Settings.Proxy
            ProxyAddress = My.Settings.ProxyAddress
            ProxyPort = My.Settings.ProxyPort
            ProxyUser = My.Settings.ProxyUser
            ProxyPwd = My.Settings.ProxyPwd
            Domains = My.Settings.Domains
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "SettingsClass", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public ReadOnly Property ProductID As String
        Get
            Return My.Settings.ProductID
        End Get
    End Property

    ''' <summary>
    ''' Address of the Helios service, built by SetWSUrl from HostAddress.
    ''' </summary>
    Public ReadOnly Property WSUrl As String
        Get
            Return mWSUrl
        End Get
    End Property

    Public Sub SetWSUrl()
        mWSUrl = String.Format("http://{0}/{1}", HostAddress, My.Settings.WSPath)
    End Sub

    ''' <summary>
    ''' Numbers sent to the server always use "." as decimal separator.
    ''' </summary>
    Public ReadOnly Property CultureInfo As IFormatProvider
        Get
            Return Globalization.CultureInfo.InvariantCulture
        End Get
    End Property

    ''' <summary>
    ''' The domain list as "domain@host|domain@host"; setting it rebuilds HDomains.
    ''' </summary>
    Public Property Domains As String
        Get
            Return mDomains
        End Get
        Set(ByVal value As String)
            mDomains = If(value, String.Empty)
            HDomains.Clear()
            For Each item As String In mDomains.Split("|"c)
                Dim i As Integer = item.IndexOf("@"c)
                If i > 0 Then HDomains(item.Substring(0, i).Trim) = item.Substring(i + 1).Trim
            Next
        End Set
    End Property

    Public Sub WriteSettings()
        Try
            My.Settings.SkinName = SkinName
            My.Settings.Culture = Culture
            My.Settings.CultureUI = CultureUI
            My.Settings.Proxy = Proxy
            My.Settings.ProxyAddress = ProxyAddress
            My.Settings.ProxyPort = ProxyPort
            My.Settings.ProxyUser = ProxyUser
            My.Settings.ProxyPwd = ProxyPwd
            My.Settings.Domains = Domains
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
