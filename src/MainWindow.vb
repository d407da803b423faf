''' <summary>
''' The main window: one menu item opens each helper window and the About dialog.
''' </summary>
Public Class MainWindow

    ''' <summary>
    ''' Each handler shows the project's default instance of its form non-modally, so the main
    ''' window stays usable; a repeat click while the form is open reuses that instance, and once it
    ''' is closed the default instance is created anew.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        Help.Show()
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebsiteToolStripMenuItem.Click
        Website.Show()
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacebookToolStripMenuItem.Click
        Facebook.Show()
    End Sub

    Private Sub GooglePlusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GooglePlusToolStripMenuItem.Click
        GooglePlus.Show()
    End Sub

    Private Sub IssueTrackerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IssueTrackerToolStripMenuItem.Click
        IssueTracker.Show()
    End Sub

    Private Sub SubmitPatchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SubmitPatchToolStripMenuItem.Click
        SubmitPatch.Show()
    End Sub

    Private Sub AppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AppToolStripMenuItem.Click
        App.Show()
    End Sub

    Private Sub AboutASXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutASXToolStripMenuItem.Click
        AboutASX.Show()
    End Sub

    Private Sub AsxsignupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AsxsignupToolStripMenuItem.Click
        asxsignup.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog with Me as owner blocks this handler in a modal loop until the dialog closes,
        ' unlike the Show calls above; the tests expect this to be the one modal window.
        About.ShowDialog(Me)
    End Sub

End Class
