Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' The desktop client's start and its tabbed shell (under Xvfb, against the business server stand-in).
    ''' </summary>
    Public Class ShellTests
        Implements IClassFixture(Of P001.BusinessServerFixture)

        <Fact>
        Public Sub TheShellOpensWithFrmMainAndTheSessionInItsStatusBar()
            Using shell As frmMainTabbed = StartDesktop()
                Dim main As TabPage = frmMainTabbed.tcMain.TabPages(0)
                Assert.Equal({"frmMain", "main"}, {main.Name, main.Text})
                Assert.Same(main, shell.MainForm.Parent)
                Assert.IsType(Of Calritro.View.Desktop.frmMain)(shell.MainForm)
                Assert.Equal({"Head Office", "WS01", "Desktop User"}, {shell.SetPanel0Text, shell.SetPanel1Text, shell.SetPanel2Text})
                Assert.Matches("^\d+\.\d+\.\d+\.\d+ \(4\.8\.6\.0\)$", shell.SetPanel4Text)
            End Using
        End Sub

        <Fact>
        Public Sub AScreenNamedOnTheCommandLineOpensAsATabThatClosesWhileTheMainTabStays()
            Using shell As frmMainTabbed = StartDesktop("Calritro.View.Common", "frmNoteViewer")
                Dim tabs As TabControl = frmMainTabbed.tcMain
                Dim notes As TabPage = tabs.TabPages("frmNoteViewer")
                Assert.Same(notes, tabs.SelectedTab)
                Assert.IsType(Of frmNoteViewer)(notes.Controls(0))

                tabs.SelectedIndex = 0
                Dim again As frmNoteViewer = Common.GetFormFromAssembly("Calritro.View.Common", "frmNoteViewer")
                again.Show()
                Assert.Equal(2, tabs.TabCount)
                Assert.Same(notes, tabs.SelectedTab)
                Assert.True(again.IsDisposed)

                ClickTabCloser(tabs.TabPages(0))
                ClickTabCloser(notes)
                Assert.Equal({"frmMain"}, tabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray())

                Dim question As Func(Of String) = AnswerMessageBox(DialogResult.No)
                shell.Close()
                Assert.Equal("calritro", question())
                Assert.True(shell.Visible)
            End Using
        End Sub

    End Class

End Namespace
