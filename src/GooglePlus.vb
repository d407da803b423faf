''' <summary>
''' Declares the class with an empty body, so it defines no members or logic here.
''' </summary>
Public Class GooglePlus

End Class
