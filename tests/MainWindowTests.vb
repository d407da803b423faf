<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Both tests run real message loops and search the shared Application.OpenForms list, hence the
''' assembly-wide ban on parallel runs; forms from another test would make the Single lookups throw.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensMainWindowAndClosingItShutsDown()
        Dim shownCaption As String = Nothing
        Dim shutDown As Boolean = False
        AddHandler Global.Ixlaza.My.Application.Shutdown, Sub() shutDown = True
        ' This Windows Forms timer ticks on the UI thread inside the loop that Run starts below;
        ' stopping it first keeps the handler from running twice.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Dim main As MainWindow = Application.OpenForms.OfType(Of MainWindow)().Single()
                                    shownCaption = main.Text
                                    main.Close()
                                End Sub
        closer.Start()
        ' Run blocks until the tick handler closes the main window, after which the application
        ' shuts down and the Shutdown handler sets the flag.
        Global.Ixlaza.My.Application.Run(New String() {})
        Assert.Equal("Ixlaza", shownCaption)
        Assert.True(shutDown)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsWindow()
        Dim main As New MainWindow()
        main.Show()
        Dim windows As New List(Of Tuple(Of ToolStripMenuItem, Type, String)) From {
            Tuple.Create(main.HelpToolStripMenuItem, GetType(Help), "Help"),
            Tuple.Create(main.WebsiteToolStripMenuItem, GetType(Website), "Website"),
            Tuple.Create(main.FacebookToolStripMenuItem, GetType(Facebook), "Like us on Facebook"),
            Tuple.Create(main.GooglePlusToolStripMenuItem, GetType(GooglePlus), "Follow us on Google+"),
            Tuple.Create(main.IssueTrackerToolStripMenuItem, GetType(IssueTracker), "Feature/Bug Report"),
            Tuple.Create(main.SubmitPatchToolStripMenuItem, GetType(SubmitPatch), "Submit a Patch"),
            Tuple.Create(main.AppToolStripMenuItem, GetType(App), "Get the AirIxlaza app"),
            Tuple.Create(main.AboutASXToolStripMenuItem, GetType(AboutASX), "About AirIxlaza"),
            Tuple.Create(main.AsxsignupToolStripMenuItem, GetType(asxsignup), "Sign up for AirIxlaza")}
        For Each window In windows
            window.Item1.PerformClick()
            ' Single needs exactly one open form of this type, so each form must be closed before
            ' the next pass.
            Dim opened As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is window.Item2)
            Assert.Equal(window.Item3, opened.Text)
            ' Only SubmitPatch should appear in the taskbar.
            Assert.Equal(window.Item2 Is GetType(SubmitPatch), opened.ShowInTaskbar)
            opened.Close()
        Next

        Dim aboutCaption As String = Nothing
        Dim aboutModal As Boolean = False
        ' The About click below blocks in ShowDialog; this posted delegate runs inside that modal
        ' loop, and its OK click ends the dialog, otherwise the test would hang.
        main.BeginInvoke(New MethodInvoker(Sub()
                                               Dim about As About = Application.OpenForms.OfType(Of About)().Single()
                                               aboutCaption = about.Text
                                               aboutModal = about.Modal
                                               about.OKButton.PerformClick()
                                           End Sub))
        main.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("About Ixlaza", aboutCaption)
        Assert.True(aboutModal)
        main.Close()
    End Sub

End Class
