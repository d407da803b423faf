''' <summary>
''' Declares the class with an empty body, defining no members, fields or logic here.
''' </summary>
Public Class Website

End Class
