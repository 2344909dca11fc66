' Reply of every Helios operation but hwsKeepSessionAlive and hwsLogout: ID 0 is success, 10 an expired
' session, any other value an error told by Description; DataSet carries the rows.
' Shared source: the Helios stand-in (stubs/HeliosServer) compiles this file too, so it uses nothing
' else of the program.
Namespace HeliosWCF

    <System.Runtime.Serialization.DataContractAttribute(Name:="ReturnInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/HeliosWCF")>  _
    Public Class ReturnInfo

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataSet As System.Data.DataSet

    End Class
End Namespace
