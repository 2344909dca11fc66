Namespace HeliosWCF
Partial Public Class HeliosServiceClient
    Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
    Implements ValleVik.HeliosWCF.IHeliosService
    
End Class
End Namespace
