''' <summary>
''' Declares an empty public class that holds no members, state or behavior.
''' </summary>
Public Class RptLogisticaCronograma

End Class
