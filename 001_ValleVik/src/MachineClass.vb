Imports System.Management

Public Class MachineClass

    Public Sub GetMachineIDs()
        Try
            Dim diskID As Object

            'usando wmi para extrair informações do hardware.
            'cada seleção corresponde a uma classe dentro do win32 e pode retornar uma coleção de objetos
            'que tem propriedades

            'documentação do Win32:
            'https://msdn.microsoft.com/en-us/library/aa394084(v=vs.85).aspx

            'classe
            Dim classe As String = "Win32_PhysicalMedia"

            'query
            Dim sSql As String = "select * from " & classe

            'série do disco
            diskID = Nothing

            Dim searcher As New ManagementObjectSearcher(sSql)
            Dim queryCollection As ManagementObjectCollection = searcher.Get()

            For Each m As ManagementObject In queryCollection
                ' The first SerialNumber that is not Nothing is kept, and later disks are ignored.
                ' Any WMI error is swallowed.
                If diskID Is Nothing Then
                    diskID = m.Properties("SerialNumber").Value
                End If
            Next

        Catch ex As Exception
        End Try

    End Sub
End Class
