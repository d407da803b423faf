''' <summary>
''' Declares the class with an empty body, so nothing here runs or holds state.
''' </summary>
Public Class SubmitPatch

End Class
