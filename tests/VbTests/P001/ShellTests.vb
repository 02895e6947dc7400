Imports Calritro.View.Common

Namespace P001

    ''' <summary>
    ''' The tabbed shell of the desktop client and the screens it hosts (under Xvfb).
    ''' </summary>
    Public Class ShellTests

        Private Shared Function OpenShell() As frmMainTabbed
            cSession.isTabbedMain = 1
            cSession.SystemSettings = New DataSet()
            With cSession.SystemSettings.Tables.Add("tblSystemSetting").Columns
                .Add("SystemSettingID", GetType(Integer))
                .Add("Value", GetType(String))
            End With
            Dim shell As New frmMainTabbed()
            shell.MainForm = New Form With {.Name = "frmMain"}
            shell.Show()
            Return shell
        End Function

        <Fact>
        Public Sub OpenFormOpensATabAndRefusesASecondOfTheSameName()
            Dim shell As frmMainTabbed = OpenShell()
            Dim first As New Form With {.Name = "frmNotes", .Text = "notes"}
            Dim second As New Form With {.Name = "frmNotes", .Text = "notes"}

            shell.OpenForm(first)
            shell.OpenForm(second)

            Assert.Equal({"frmMain", "frmNotes"}, frmMainTabbed.tcMain.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray())
            Assert.Same(frmMainTabbed.tcMain.TabPages("frmNotes"), first.Parent)
            Assert.Null(second.Parent)
            shell.Dispose()
        End Sub

        <Fact>
        Public Sub FrmBaseShowOpensTheScreenAsATabOfTheShell()
            Dim shell As frmMainTabbed = OpenShell()
            Dim screen As New frmPDFViewer()

            screen.Show()

            Dim tab As TabPage = frmMainTabbed.tcMain.TabPages("frmPDFViewer")
            Assert.Same(tab, screen.Parent)
            Assert.Same(tab, frmMainTabbed.tcMain.SelectedTab)
            Assert.Equal("report viewer", tab.Text)
            Assert.Equal(FormBorderStyle.None, screen.FormBorderStyle)
            shell.Dispose()
        End Sub

    End Class

End Namespace
