''' <summary>
''' Initializes the component and can register it with a container, which then disposes it.
''' </summary>
Public Class RptReplay

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

End Class
