''' <summary>
''' IssueTracker's browser and its fixed start page are set in Browser.Designer.vb.
''' </summary>
Public Class IssueTracker

End Class
