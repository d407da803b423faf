''' <summary>
''' IssueTracker's browser and its fixed start page are set in IssueTracker.Designer.vb.
''' </summary>
Public Class IssueTracker

End Class
