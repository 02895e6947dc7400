Imports System.Text.RegularExpressions
Imports Calritro.View.Common

Namespace P006

    ''' <summary>
    ''' frmDataExport and frmDataExportRequest against the stand-in business server.
    ''' </summary>
    Public Class DataExportTests

        <Fact>
        Public Sub PersonalDataExportNeedsTheEmailedCodeThenSavesTheFilteredRowsAsCsv()
            Using desk As New Desk()
                cSession.EmployeeData = New DataSet()
                With cSession.EmployeeData.Tables.Add("tblEmployee")
                    .Columns.Add("EmployeeID", GetType(Integer))
                    .Columns.Add("Email")
                    .Rows.Add(cSession.LogedInEmployeeID, "export.user@example.test")
                End With
                Dim csv As String = Path.Combine(desk.Server.Outbox, "contacts.csv")
                desk.Step("frmDataExport", Sub(f)
                                               Desk.Find(Of ListBox)(f, "lstExportType").SelectedValue = 1
                                               Desk.Raise(f, "dgvDetails_CellClick", New DataGridViewCellEventArgs(4, 0))
                                           End Sub)
                desk.Step("frmDataExportLookup", Sub(f)
                                                     Desk.Find(Of ListBox)(f, "lstLookup").SelectedIndex = 1
                                                     Desk.Click(f, "btnSelect")
                                                 End Sub)
                desk.Step("frmDataExport", Sub(f)
                                               Desk.Find(Of DataGridView)(f, "dgvDetails").Rows(1).Cells(3).Value = "01 Jan 2024"
                                               Desk.Click(f, "btnExport")
                                               desk.WaitUntil(Function() desk.Mails().Length > 0)
                                               Dim code As String = Regex.Match(desk.Mails()(0), "data exporting: (\d{6})").Groups(1).Value
                                               Desk.Find(Of TextBox)(f, "txtOneTimePassCode").Text = "0" & code.Substring(1)
                                               Desk.Click(f, "btnOTPOK")
                                               Desk.Find(Of TextBox)(f, "txtOneTimePassCode").Text = code
                                               desk.Files.Enqueue(csv)
                                               Desk.Click(f, "btnOTPOK")
                                               Desk.Click(f, "btnCancel")
                                           End Sub)

                desk.Run("frmDataExport")

                Assert.Contains("export.user@example.test", desk.Mails()(0))
                Assert.Equal({"This export contains the personal information" & Environment.NewLine & "Do you want to continue ?",
                              "Entered code is incorrect..." & Environment.NewLine & "Please enter the correct code.",
                              "Data exported successfully"}, desk.Messages)
                Assert.Equal({"CustomerID,SiteID,CreatedDate,FirstName,LastName,Email", "102,2,2024-05-10,Ben,Jones,ben.jones@example.test"}, File.ReadAllLines(csv))
            End Using
        End Sub

        <Fact>
        Public Sub EditsACommandAndItsParametersFromTheCommandList()
            Using desk As New Desk()
                desk.Step("frmDataExportRequestSearch", Sub(f)
                                                            Dim grid As DataGridView = Desk.Find(Of DataGridView)(f, "dgvCommands")
                                                            grid.CurrentCell = grid.Rows(1).Cells(0)
                                                            Desk.Click(f, "btnEdit")
                                                        End Sub)
                desk.Step("frmDataExportRequest", Sub(f)
                                                      Desk.Find(Of TextBox)(f, "txtName").Text = ""
                                                      Desk.Click(f, "btnSave")
                                                      Desk.Find(Of TextBox)(f, "txtName").Text = "Sales By Site And Date"
                                                      Dim params As DataView = Desk.Find(Of DataGridView)(f, "dgvDetails").DataSource
                                                      params(0)("ParamDisplayName") = "Store"
                                                      params(0).EndEdit()
                                                      Dim added As DataRowView = params.AddNew()
                                                      added("ParamDisplayName") = "Sold From"
                                                      added("ParamSPName") = "@SaleDate"
                                                      added("ParamType") = 3
                                                      added.EndEdit()
                                                      Desk.Click(f, "btnSave")
                                                  End Sub)
                desk.Step("frmDataExportRequestSearch", Sub(f)
                                                            Assert.Equal("Sales By Site And Date", Desk.Find(Of DataGridView)(f, "dgvCommands").Rows(1).Cells(0).Value)
                                                            Desk.Click(f, "btnClose")
                                                        End Sub)

                desk.Run("frmDataExportRequestSearch")

                Assert.Equal({"Name is required, Please enter a name", "Changes saved successfully"}, desk.Messages)
                Assert.Equal({"Store|SiteID|4", "Sold From|SaleDate|3"},
                             desk.Server.Store.Rows("ExportDataParam", "CommandID = 2").Select(Function(r) r("ParamDisplayName") & "|" & r("ParamSPName") & "|" & r("ParamType")).ToArray())
            End Using
        End Sub

    End Class

End Namespace
