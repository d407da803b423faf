<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GooglePlusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IssueTrackerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitPatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutASXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsxsignupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.GooglePlusToolStripMenuItem, Me.IssueTrackerToolStripMenuItem, Me.SubmitPatchToolStripMenuItem, Me.AppToolStripMenuItem, Me.AboutASXToolStripMenuItem, Me.AsxsignupToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Text = "Like us on Facebook"
        '
        'GooglePlusToolStripMenuItem
        '
        Me.GooglePlusToolStripMenuItem.Name = "GooglePlusToolStripMenuItem"
        Me.GooglePlusToolStripMenuItem.Text = "Follow us on Google+"
        '
        'IssueTrackerToolStripMenuItem
        '
        Me.IssueTrackerToolStripMenuItem.Name = "IssueTrackerToolStripMenuItem"
        Me.IssueTrackerToolStripMenuItem.Text = "Feature/Bug Report"
        '
        'SubmitPatchToolStripMenuItem
        '
        Me.SubmitPatchToolStripMenuItem.Name = "SubmitPatchToolStripMenuItem"
        Me.SubmitPatchToolStripMenuItem.Text = "Submit a Patch"
        '
        'AppToolStripMenuItem
        '
        Me.AppToolStripMenuItem.Name = "AppToolStripMenuItem"
        Me.AppToolStripMenuItem.Text = "Get the AirIxlaza app"
        '
        'AboutASXToolStripMenuItem
        '
        Me.AboutASXToolStripMenuItem.Name = "AboutASXToolStripMenuItem"
        Me.AboutASXToolStripMenuItem.Text = "About AirIxlaza"
        '
        'AsxsignupToolStripMenuItem
        '
        Me.AsxsignupToolStripMenuItem.Name = "AsxsignupToolStripMenuItem"
        Me.AsxsignupToolStripMenuItem.Text = "Sign up for AirIxlaza"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About Ixlaza"
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 400)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainWindow"
        Me.Text = "Ixlaza"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GooglePlusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IssueTrackerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitPatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutASXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsxsignupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
