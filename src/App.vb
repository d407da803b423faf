''' <summary>
''' Declares a public class with an empty body, so it adds no members of its own.
''' </summary>
Public Class App

End Class
