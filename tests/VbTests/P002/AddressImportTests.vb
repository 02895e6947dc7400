Imports System.Windows.Forms
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P002

    ''' <summary>
    ''' In xUnit, tests of one collection never run in parallel with each other, so the desktop
    ''' screens and the shared store are used one test at a time.
    ''' </summary>
    <Collection("Desktop")>
    Public Class AddressImportTests
        ''' <summary>
        ''' This fixture gives the test access to the server's store, which is read after Run to
        ''' check what the import saved.
        ''' </summary>
        Private ReadOnly fixture As P001.BusinessServerFixture

        ''' <summary>
        ''' xUnit passes the shared fixture to this constructor.
        ''' </summary>
        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub ImportsACustomersAddressesFromCsvAfterTheRequiredFieldCheck()
            Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "p002-import")).FullName
            ' The second data row ends with a trailing comma, so its Post Code is empty and the
            ' required-field check should stop it.
            File.WriteAllText(Path.Combine(folder, "gaps.csv"), "Street,Town,Post Code" & vbLf & "1 Canal Wharf,Leeds,LS11 5PS" & vbLf & "22 Stonegate,York," & vbLf)
            ' The street in the second row is quoted because it contains a comma, so it must stay
            ' one field and not spill into Town.
            File.WriteAllText(Path.Combine(folder, "addresses.csv"), "Street,Town,Post Code" & vbLf & "1 Canal Wharf,Leeds,LS11 5PS" & vbLf & """22 Stonegate, Flat 2"",York,YO1 8AS" & vbLf)
            ' Declared outside the lambda so the message text captured on the form's thread can be
            ' checked after the handler runs.
            Dim check As String = ""
            Run(Sub()
                    Dim screen As Form = Tab("frmAddressImport")
                    ' With Individual chosen, the customer button opens the simple customer
                    ' search, whose handler is registered just below before the click.
                    Find(Of RadioButton)(screen, "rbnIndividual").Checked = True
                    OnForm("frmCustomerSearchSimple", Sub(search)
                                                          Enter(search, "txtName", "Smith")
                                                          Click(search, "btnSearch")
                                                          Click(search, "btnSelect")
                                                      End Sub)
                    Click(screen, "btnIndCustomer")
                    Assert.Equal("John Smith", Find(Of TextBox)(screen, "txtdelcus").Text)

                    Files.Enqueue(Path.Combine(folder, "gaps.csv"))
                    Click(screen, "btnFileSearch")
                    ' The handler is registered before btnImpot, because the check's message form
                    ' is shown from inside that click.
                    OnForm("frmWebSaleMessage", Sub(message)
                                                    check = CType(message, frmWebSaleMessage).sText
                                                    Click(message, "btnOk")
                                                End Sub)
                    Click(screen, "btnImpot")
                    ' The failing row is reported as 2, which is the second data row of the gaps
                    ' file once the header is left out.
                    Assert.Contains("2 : Post Code is required", check)

                    ' The good file is loaded over the failed one and saved without a further
                    ' check click.
                    Files.Enqueue(Path.Combine(folder, "addresses.csv"))
                    Click(screen, "btnFileSearch")
                    Click(screen, "btnSave")
                    Assert.Contains("Addresses imported successfully!", Messages)
                End Sub, "Calritro.View.Customer", "frmAddressImport")
            ' CustomerID 1 is the customer picked in the search, and each imported address is
            ' stored as a Delivery address.
            Dim saved = fixture.Server.Store.Rows("tblAddress", "CustomerID = 1 AND AddressType = 'Delivery'")
            Assert.Equal({"LS11 5PS", "YO1 8AS"}, saved.Select(Function(r) r("PostCode").ToString()).ToArray())
            ' The comma inside the quoted street is saved as a space, which leaves two spaces
            ' where the comma and the space after it stood.
            Assert.Equal("22 Stonegate  Flat 2", saved(1)("AddressLine1"))
            ' Exactly one audit row with Status 1 is written for the imported file name.
            Assert.Equal(1, fixture.Server.Store.Rows("tblImportAudit", "FileName = 'addresses.csv' AND Status = 1").Length)
        End Sub
    End Class

End Namespace
