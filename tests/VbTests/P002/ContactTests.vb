Imports System.Windows.Forms
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class ContactTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        ''' <summary>
        ''' The fixture is used for its store and for its Outbox folder, where sent mail appears as
        ''' .eml files.
        ''' </summary>
        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub BankDetailsRefuseABadSortCodeAndLookTheBankUp()
            Run(Sub()
                    Dim screen As Form = Tab("frmBankDetailsEE")
                    ' The sort code has only two groups of digits, so it should be refused when OK
                    ' is clicked.
                    Enter(screen, "txtbankSortCode", "60-16")
                    Enter(screen, "txtBankAccountNumber", "31926819")
                    Enter(screen, "txtAccountHolderName", "John Smith")
                    Click(screen, "btnOK")
                    ' Single also proves that the bad sort code raised exactly one message.
                    Assert.Contains("Please enter a valid sort code.", Messages.Single())
                    Enter(screen, "txtbankSortCode", "60-16-13")
                    ' Once the full sort code is entered, btnBank looks the bank up and fills the
                    ' bank and branch name boxes that the next line checks.
                    Click(screen, "btnBank")
                    Assert.Equal({"National Westminster Bank", "Leeds City"}, {Find(Of TextBox)(screen, "txtBankName").Text, Find(Of TextBox)(screen, "txtBranchName").Text})
                    Click(screen, "btnOK")
                    ' The message list still holds only the first message, so the second OK raised
                    ' no new one.
                    Assert.Single(Messages)
                End Sub, "Calritro.View.Customer", "frmBankDetailsEE")
        End Sub

        <Fact>
        Public Sub ContactKeepsItsCommunicationsAndGetsAPortalLoginWhoseDetailsAreEmailed()
            ' This builds the input DataSet the contact form reads: one contact row allowed portal
            ' access, and two communication rows.
            Dim contact As New DataSet
            Dim lead As DataTable = contact.Tables.Add("tblLeadContact")
            ' These columns are added without a type, so they default to String, while the
            ' communication flags below are typed Boolean.
            For Each col In {"LeadContactID", "TitleID", "FirstName", "LastName", "Designation", "bMainContact", "bDicisionMaker", "Birthday", "bAllowedAccessToPortal", "EmployeeID", "bActive", "ContactCategoryID"}
                lead.Columns.Add(col)
            Next
            lead.Rows.Add(5, 3, "Anna", "Berg", "Buyer", False, False, DBNull.Value, True, 0, True, 1)
            Dim communications As DataTable = contact.Tables.Add("tblLeadContactCommunication")
            communications.Columns.Add("LeadContactCommunicationID", GetType(Integer))
            communications.Columns.Add("CommunicationTypeID", GetType(Integer))
            communications.Columns.Add("CommunicationData")
            For Each col In {"bPreferredMedium", "bDisable", "bPreferenceService"}
                communications.Columns.Add(col, GetType(Boolean))
            Next
            ' The first communication row is an e-mail address marked as the preferred medium, and
            ' the login mail later goes to that address.
            communications.Rows.Add(11, 3, "anna@northwind.test", True, False, False)
            communications.Rows.Add(12, 1, "01904000002", False, False, False)
            Dim saved As DataSet = Nothing
            Dim login As DataSet = Nothing
            Run(Sub()
                    ' The handler is registered before Open, since Open shows the form and the
                    ' handler then drives it.
                    OnForm("frmLeadNewContactCorporate", Sub(f)
                                                            Enter(f, "txtFirstName", "")
                                                            Click(f, "btnUpdate")
                                                            ' A blank first name is refused when Update is
                                                            ' clicked, and the name is entered again before
                                                            ' going on.
                                                            Assert.Equal("Please enter First Name.", Messages.Last())
                                                            Enter(f, "txtFirstName", "Anna")
                                                            ' The credentials handler is registered before
                                                            ' btnSetCredentials, which shows that form.
                                                            OnForm("frmUserCredentials", Sub(credentials)
                                                                                             Enter(credentials, "txtUserName", "anna.berg")
                                                                                             Enter(credentials, "txtPassword", "portal42")
                                                                                             Enter(credentials, "txtRepassword", "portal42")
                                                                                             Find(Of ComboBox)(credentials, "cmbdefSite").SelectedIndex = 0
                                                                                             ' Setting Allowed on the first row of the DataView
                                                                                             ' behind the roles grid grants that role without
                                                                                             ' clicking the grid.
                                                                                             CType(Find(Of DataGridView)(credentials, "dgvRoles").DataSource, DataView)(0).Row("Allowed") = True
                                                                                             ' Send Login Details is clicked before Update, and
                                                                                             ' the mail it sends is checked at the end through
                                                                                             ' the outbox.
                                                                                             Click(credentials, "btnSendLoginDetails")
                                                                                             Click(credentials, "btnUpdate")
                                                                                         End Sub)
                                                            Click(f, "btnSetCredentials")
                                                            Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvCommunication")
                                                            ' Row 1 is the phone row, so that is the
                                                            ' communication btnRemove acts on.
                                                            grid.CurrentCell = grid.Rows(1).Cells(1)
                                                            ' A queued Yes answers the confirmation that
                                                            ' btnRemove asks for.
                                                            Answers.Enqueue(DialogResult.Yes)
                                                            Click(f, "btnRemove")
                                                            Click(f, "btnAdd")
                                                            ' The new row is filled in through the test's own
                                                            ' table at index 2, which works only because btnAdd
                                                            ' appended it to the very DataTable passed in.
                                                            communications.Rows(2).ItemArray = {DBNull.Value, 2, "07700900999", False, False, False}
                                                            Click(f, "btnUpdate")
                                                        End Sub)
                    Dim screen As Form = Open("Calritro.View.Customer", "frmLeadNewContactCorporate", Sub(f)
                                                                                            CallByName(f, "CustomerTypeID", CallType.Let, 2)
                                                                                            CallByName(f, "InDataSet", CallType.Let, contact)
                                                                                        End Sub)
                    ' These properties are read after Open returns, so they hold what the form
                    ' left behind when Update closed it.
                    saved = CallByName(screen, "OutDataSet", CallType.Get)
                    login = CallByName(screen, "EmployeeData", CallType.Get)
                End Sub)
            ' The removed phone row is still in the output with bDelete set to True, while the
            ' kept row and the added row carry False.
            Assert.Equal({"anna@northwind.test False", "01904000002 True", "07700900999 False"},
                         saved.Tables("tblLeadContactCommunication").Rows.Cast(Of DataRow).Select(Function(r) r("CommunicationData") & " " & r("bDelete")).ToArray())
            Assert.Equal("anna.berg", login.Tables("tblEmployee").Rows(0)("UserName"))
            ' Single also asserts that exactly one .eml file is in the outbox.
            Dim mail As String = File.ReadAllText(Directory.GetFiles(fixture.Outbox, "*.eml").Single())
            Assert.Contains("anna@northwind.test", mail)
            Assert.Contains("User Name:- anna.berg", mail)
        End Sub

        <Fact>
        Public Sub ContactsDeleteButtonStaysDisabledWhenTheCallerDisablesIt()
            ' This starts as True, so the final Assert.False passes only if the handler ran and
            ' read a disabled button.
            Dim deletable As Boolean = True
            Run(Sub()
                    OnForm("frmLeadNewContactCorporate", Sub(f)
                                                            deletable = Find(Of Button)(f, "btnDelete").Enabled
                                                            f.Close()
                                                        End Sub)
                    Open("Calritro.View.Customer", "frmLeadNewContactCorporate", Sub(f)
                                                                             ' The delete flag is set before InDataSet, so it is
                                                                             ' already in place when the contact is loaded.
                                                                             CallByName(f, "bDesableDelete", CallType.Let, True)
                                                                             CallByName(f, "InDataSet", CallType.Let, LeadContact())
                                                                         End Sub)
                End Sub)
            Assert.False(deletable)
        End Sub

        <Fact>
        Public Sub EachCommunicationRemovedIsTheOneChosenInTheGrid()
            Dim saved As DataSet = Nothing
            Run(Sub()
                    OnForm("frmLeadNewContactCorporate", Sub(f)
                                                            Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvCommunication")
                                                            ' Index 1 is used twice: once the phone row is
                                                            ' removed, the mobile row moves up to index 1, so
                                                            ' the second pass removes the mobile.
                                                            For Each row As Integer In {1, 1}
                                                                grid.CurrentCell = grid.Rows(row).Cells(1)
                                                                Answers.Enqueue(DialogResult.Yes)
                                                                Click(f, "btnRemove")
                                                            Next
                                                            Click(f, "btnUpdate")
                                                        End Sub)
                    saved = CallByName(Open("Calritro.View.Customer", "frmLeadNewContactCorporate", Sub(f) CallByName(f, "InDataSet", CallType.Let, LeadContact())), "OutDataSet", CallType.Get)
                End Sub)
            ' Both removed rows are kept and flagged for deletion, and only the e-mail row stays
            ' False.
            Assert.Equal({"anna@northwind.test False", "01904000002 True", "07700900999 True"},
                         saved.Tables("tblLeadContactCommunication").Rows.Cast(Of DataRow).Select(Function(r) r("CommunicationData") & " " & r("bDelete")).ToArray())
        End Sub

        ''' <summary>A saved contact as the customer screens hand it over: its e-mail (the preferred medium), phone and mobile.</summary>
        Private Shared Function LeadContact() As DataSet
            Dim contact As New DataSet
            Dim lead As DataTable = contact.Tables.Add("tblLeadContact")
            ' This contact has fewer columns than the one built in the portal login test, with no
            ' portal access, employee or category columns.
            For Each col In {"LeadContactID", "TitleID", "FirstName", "LastName", "Designation", "bMainContact", "bDicisionMaker", "Birthday"}
                lead.Columns.Add(col)
            Next
            lead.Rows.Add(5, 3, "Anna", "Berg", "Buyer", False, False, DBNull.Value)
            Dim communications As DataTable = contact.Tables.Add("tblLeadContactCommunication")
            communications.Columns.Add("LeadContactCommunicationID", GetType(Integer))
            communications.Columns.Add("CommunicationTypeID", GetType(Integer))
            communications.Columns.Add("CommunicationData")
            For Each col In {"bPreferredMedium", "bDisable", "bPreferenceService"}
                communications.Columns.Add(col, GetType(Boolean))
            Next
            communications.Rows.Add(11, 3, "anna@northwind.test", True, False, False)
            communications.Rows.Add(12, 1, "01904000002", False, False, False)
            ' The third row, a mobile number, is what the second removal pass reaches.
            communications.Rows.Add(13, 2, "07700900999", False, False, False)
            Return contact
        End Function

        <Fact>
        Public Sub SelectAllGrantsOnlyTheShownRolesAndNoLoginMailGoesWithoutAnAddress()
            Dim emails As New DataTable()
            emails.Columns.Add("CommunicationTypeID", GetType(Integer))
            emails.Columns.Add("CommunicationData")
            ' Clone copies only the columns, so each of the two contact tables gets a single row
            ' of its own.
            Dim phones As DataTable = emails.Clone()
            emails.Rows.Add(3, "anna@northwind.test")
            phones.Rows.Add(1, "01904000002")
            ' The mail count is taken first, so the last assert checks that exactly one new mail
            ' was written.
            Dim mails As Integer = Directory.GetFiles(fixture.Outbox, "*.eml").Length
            Dim granted As String() = Nothing
            Run(Sub()
                    ' The credentials form is opened once with e-mail contacts and once with only
                    ' a phone number.
                    For Each contact In {emails, phones}
                        OnForm("frmUserCredentials", Sub(f)
                                                         Dim selectAll As CheckBox = Find(Of CheckBox)(f, "chkSelectAll")
                                                         selectAll.Checked = True
                                                         ' The select-all handler is raised directly by name,
                                                         ' with the box as its sender.
                                                         Raise(f, "chkSelectAll_CheckedChanged", selectAll, EventArgs.Empty)
                                                         ' This reads the whole underlying table, not just
                                                         ' the view, so a hidden role that got ticked would
                                                         ' show up in the result.
                                                         granted = CType(Find(Of DataGridView)(f, "dgvRoles").DataSource, DataView).Table.Select("Allowed = True").Select(Function(r) CStr(r("Name"))).ToArray()
                                                         Enter(f, "txtUserName", "anna.berg")
                                                         ' The password has a trailing space, and the same
                                                         ' text is typed into both fields.
                                                         Enter(f, "txtPassword", "portal42 ")
                                                         Enter(f, "txtRepassword", "portal42 ")
                                                         Click(f, "btnSendLoginDetails")
                                                         f.Close()
                                                     End Sub)
                        Open("Calritro.View.Customer", "frmUserCredentials", Sub(f) CallByName(f, "CommunicationContactTable", CallType.Let, contact))
                    Next
                End Sub)
            Assert.Equal({"Portal ordering", "Portal reports"}, granted)
            ' Only the phone-only pass raises this message, and it sends no mail, so the outbox
            ' grows by one.
            Assert.Equal({"There is no any email address to send."}, Messages)
            Assert.Equal(mails + 1, Directory.GetFiles(fixture.Outbox, "*.eml").Length)
        End Sub

        <Fact>
        Public Sub TwoNewCategoriesOfTheSameNameAndTypeAreRefused()
            Run(Sub()
                    Dim screen As Form = Tab("frmContactCategory")
                    Dim categories As DataTable = Find(Of DataGridView)(screen, "dgvContactCategories").DataSource
                    ' Both new rows have the same CustomerTypeID and Name and differ only in the
                    ' last column.
                    categories.Rows.Add(DBNull.Value, 2, "Reseller", "North")
                    categories.Rows.Add(DBNull.Value, 2, "Reseller", "South")
                    Click(screen, "btnSave")
                End Sub, "Calritro.View.Customer", "frmContactCategory")
            Assert.Equal({"Name is already exists for the selected Customer Type"}, Messages)
            ' The duplicate names stop the whole save, so neither row reaches the store.
            Assert.Empty(fixture.Server.Store.Rows("tblContactCategory", "Name = 'Reseller'"))
        End Sub
    End Class

End Namespace
