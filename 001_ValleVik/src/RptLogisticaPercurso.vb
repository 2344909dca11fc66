''' <summary>
''' Both constructors run InitializeComponent; one also adds the instance to a container.
''' </summary>
Public Class RptLogisticaPercurso

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Chains to the parameterless constructor so initialization precedes container
        ' registration.
        MyClass.New()
        Container.Add(Me)

    End Sub

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
