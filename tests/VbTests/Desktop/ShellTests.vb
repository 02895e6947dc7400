Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' The desktop client's start and its tabbed shell (under Xvfb, against the business server stand-in).
    ''' </summary>
    <Collection("Desktop")>
    Public Class ShellTests

        <Fact>
        Public Sub TheShellOpensWithFrmMainAndTheSessionInItsStatusBar()
            ' frmMainTabbed.tcMain is the shell's tab control. Its first page hosts shell.MainForm
            ' as a child, which is why the form's Parent is that TabPage.
            Run(Sub(shell)
                    Dim main As TabPage = frmMainTabbed.tcMain.TabPages(0)
                    Assert.Equal({"frmMain", "main"}, {main.Name, main.Text})
                    Assert.Same(main, shell.MainForm.Parent)
                    Assert.IsType(Of Calritro.View.Desktop.frmMain)(shell.MainForm)
                    ' Panels 0 to 2 show the session's site, workstation and user. Panel 4 must
                    ' hold a four-part version followed by a second, fixed version in parentheses.
                    Assert.Equal({"Head Office", "WS01", "Desktop User"}, {shell.SetPanel0Text, shell.SetPanel1Text, shell.SetPanel2Text})
                    Assert.Matches("^\d+\.\d+\.\d+\.\d+ \(4\.8\.6\.0\)$", shell.SetPanel4Text)
                End Sub)
        End Sub

        <Fact>
        Public Sub AScreenNamedOnTheCommandLineOpensAsATabThatClosesWhileTheMainTabStays()
            Run(Sub(shell)
                    Dim tabs As TabControl = frmMainTabbed.tcMain
                    ' The screen named on the command line gets a tab keyed by the form's name,
                    ' and that tab is selected on start.
                    Dim notes As TabPage = tabs.TabPages("frmNoteViewer")
                    Assert.Same(notes, tabs.SelectedTab)
                    Assert.IsType(Of frmNoteViewer)(notes.Controls(0))

                    tabs.SelectedIndex = 0
                    ' Opening the same screen again, while the main tab is selected, adds no tab.
                    ' The count stays 2, the existing tab is selected again, and the second form
                    ' instance is disposed.
                    Dim again As Form = Open("Calritro.View.Common", "frmNoteViewer")
                    Assert.Equal(2, tabs.TabCount)
                    Assert.Same(notes, tabs.SelectedTab)
                    Assert.True(again.IsDisposed)

                    ' The closer on the main tab leaves it in place, while the closer on the
                    ' screen's tab removes that tab, so frmMain is the only page left.
                    ClickTabCloser(tabs.TabPages(0))
                    ClickTabCloser(notes)
                    Assert.Equal({"frmMain"}, tabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray())

                    ' Each queued answer replies to one close question. No keeps the shell
                    ' visible; Yes disposes it and leaves no open forms. Both attempts asked the
                    ' same question.
                    Answers.Enqueue(DialogResult.No)
                    shell.Close()
                    Assert.True(shell.Visible)
                    Answers.Enqueue(DialogResult.Yes)
                    shell.Close()
                    Assert.True(shell.IsDisposed)
                    Assert.Empty(Application.OpenForms)
                    Assert.Equal({"Do you want to close calritro?", "Do you want to close calritro?"}, Messages)
                End Sub, "Calritro.View.Common", "frmNoteViewer")
        End Sub

        <Fact>
        Public Sub AScreensOwnCloseButtonClosesOnlyItsTab()
            Run(Sub(shell)
                    ' As a mouse click does, the click gives the button the focus first.
                    Dim close As Button = Find(Of Button)(Tab("frmNoteViewer"), "btnClose")
                    close.Focus()
                    close.PerformClick()
                    ' DoEvents runs any window messages the click posted, so the tab is fully
                    ' closed before the tab list is checked.
                    Application.DoEvents()
                    Assert.Equal({"frmMain"}, frmMainTabbed.tcMain.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray())
                    Assert.Same(shell.MainForm.Parent, frmMainTabbed.tcMain.SelectedTab)
                    ' No message is expected here, unlike the shell's own close, which asks before
                    ' it shuts.
                    Assert.Empty(Messages)
                    Dim again As Form = Open("Calritro.View.Common", "frmNoteViewer")
                    ' A screen opened after the close lands in a tab of its own, and that tab
                    ' becomes selected.
                    Assert.Same(again.Parent, frmMainTabbed.tcMain.SelectedTab)
                End Sub, "Calritro.View.Common", "frmNoteViewer")
        End Sub

    End Class

End Namespace
