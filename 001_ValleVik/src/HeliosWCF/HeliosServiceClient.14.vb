Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService)
        Implements HeliosWCF.IHeliosService
        
    End Class
    
End Namespace
