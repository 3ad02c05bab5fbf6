''' <summary>
''' Declares the public class Aufbauen, which adds no members or behavior here.
''' </summary>
Public Class Aufbauen

End Class
