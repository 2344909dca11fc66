''' <summary>
''' Declared as ModMain.Location; the program keeps no location data in it yet.
''' </summary>
Public Class LocationClass

End Class
