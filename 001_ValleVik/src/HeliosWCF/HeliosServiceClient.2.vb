' Gives the Helios WCF client proxy its constructors, each passing its arguments unchanged to
' ClientBase, which builds the channel from endpoint configuration, an address override or an
' explicit binding.
#Disable Warning


Namespace HeliosWCF
Partial Public Class HeliosServiceClient
    Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
    Implements ValleVik.HeliosWCF.IHeliosService

    ''' <summary>
    ''' Uses the contract's default endpoint from configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Uses no configuration file entry; the caller supplies both binding and address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

End Class
End Namespace
