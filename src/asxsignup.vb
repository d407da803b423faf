''' <summary>
''' Declares a public class whose body contains no members, state or event handlers.
''' </summary>
Public Class asxsignup

End Class
