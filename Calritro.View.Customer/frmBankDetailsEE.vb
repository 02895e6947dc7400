' Shows a bank-details dialog that checks the entered sort code, account number, bank name and
' holder name, and can fill them from a remote lookup. On load it reads bank-lookup settings from
' the first row of the session's company table. The lookup button calls the integration web
' service only when those settings turn automation on. OK sets a shared flag when validation
' fails, and the FormClosing handler reads that flag to cancel the close once. The edit button
' checks a user right and enables or disables the input controls to match.
Imports Calritro.View.Common

Public Class frmBankDetailsEE
    Inherits Calritro.View.Common.frmBase

    '//Integration
    Public mbUseBankInfoAutomation As Boolean
    Public msBankServiceAddress As String
    Public msBankSystemIdentifier As String
    Public msBankAccountCode As String
    Public msBankLicenceNumber As String

    Public mbBankValided As Boolean
    Public mbBankValid As Boolean
    Public bAllowEditBankDetail As Boolean

    Public Const MISSINGFILEDMSG As String = "Please enter "

    ''' <summary>
    ''' A null CompanyData leaves every setting at its default, so automation stays False. A missing
    ''' table or a table with no rows sets it False explicitly.
    ''' </summary>
    Private Sub GetCompanyInfoforpostcode()
        Dim oRow As DataRow

        Try
            If Not cSession.CompanyData Is Nothing Then
                If cSession.CompanyData.Tables("tblCompany") Is Nothing Then
                    mbUseBankInfoAutomation = False
                    Return
                Else
                    If cSession.CompanyData.Tables("tblCompany").Rows.Count = 0 Then
                        mbUseBankInfoAutomation = False
                        Return
                    Else
                        oRow = cSession.CompanyData.Tables("tblCompany").Rows(0)

                        ' A null column becomes 0, so automation is off unless the column holds a
                        ' true value.
                        mbUseBankInfoAutomation = CBool(IIf(IsDBNull(oRow("UseBankInfoAutomation")), 0, oRow("UseBankInfoAutomation")))
                        ' Appending "" turns a null column into an empty string rather than
                        ' raising an error.
                        msBankServiceAddress = oRow("BankInfoServiceAddress") & ""
                        msBankSystemIdentifier = oRow("BankInfoSystemIdentifier") & ""
                        msBankAccountCode = oRow("BankInfoAccountCode") & ""
                        msBankLicenceNumber = oRow("BankInfoLicenceNumber") & ""
                    End If
                End If
            End If
        Catch ex As Exception
            ' An exception stops here, so settings read before the failing column keep their new
            ' values.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try

    End Sub

    ''' <summary>
    ''' Set by OK when validation fails and read by FormClosing. It must be set before the close
    ''' that follows the click. FormClosing and Cancel both clear it.
    ''' </summary>
    Public FLAG_VALIDATE_FAILED As Boolean = False
    Public Function ValidateBankDetails(Optional ByVal connectionType As Integer = 0) As Boolean
        ValidateBankDetails = True
        Dim bErrorStatus As Boolean = False


        Dim msMessage As String = ""
        If txtbankSortCode.Text.Trim = "" Then
            ' The message uses the label's text. For example, "Sort Code:" becomes "Please enter
            ' sort code.".
            msMessage &= MISSINGFILEDMSG & LCase(Trim(Me.Label51.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If
        ' This is skipped when the field is empty, so an empty field gets only one message.
        ' Hyphens are removed before the length is counted: "12-34-56" becomes "123456" and
        ' passes, while "12-34-5" fails.
        If txtbankSortCode.Text.Trim <> "" AndAlso txtbankSortCode.Text.Trim.Replace("-", "").Length <> 6 Then
            msMessage = msMessage & "Please enter a valid " & LCase(Trim(Me.Label51.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If
        If txtBankAccountNumber.Text.Trim = "" Then
            msMessage &= MISSINGFILEDMSG & LCase(Trim(Me.Label50.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If
        ' Only the trimmed length is checked, with no hyphen removal, so "1234-567" counts as 8
        ' and passes.
        If txtBankAccountNumber.Text.Trim <> "" AndAlso txtBankAccountNumber.Text.Trim.Length <> 8 Then
            msMessage = msMessage & "Please enter a valid " & LCase(Trim(Me.Label50.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If
        If txtBankName.Text.Trim = "" Then
            msMessage &= MISSINGFILEDMSG & LCase(Trim(Me.Label88.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If
        If txtAccountHolderName.Text.Trim = "" Then
            msMessage &= MISSINGFILEDMSG & LCase(Trim(Me.Label48.Text.Replace(":", ""))) & "." & vbCrLf
            ValidateBankDetails = False
        End If

        ' An empty name also fails this check, so it produces both the "Please enter" line and
        ' this one. "Ann" has 3 characters and fails.
        If txtAccountHolderName.Text.Trim.Length < 4 Then
            msMessage &= "Account holders name should contain minimum of 4 characters in length." & vbCrLf
            ValidateBankDetails = False
        End If

        ' All failures are gathered into one message box instead of stopping at the first.
        If ValidateBankDetails = False Then
            MsgBox(msMessage, MsgBoxStyle.Information, "calritro connect")
        End If
        Return ValidateBankDetails
    End Function


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' On success nothing else happens here, and the close goes ahead because the flag stays
        ' False.
        If Not ValidateBankDetails() Then
            FLAG_VALIDATE_FAILED = True
            Exit Sub
        End If
    End Sub

    Private Sub setBankDetails()
        Dim oService As Calritro.View.Common.wsi.wsIntegration
        Dim oData As DataSet
        Dim oRow As DataRow

        Try

            ' Appending "" makes a Nothing address count as empty.
            If (msBankServiceAddress & "") = "" Then
                MsgBox("Bank service URL is missing.", MsgBoxStyle.Information, "calritro connect")
                Return
            End If

            oService = New Calritro.View.Common.wsi.wsIntegration
            ' The endpoint comes from the session server path, with "wsMain" replaced by
            ' "wsIntegration" in any letter case.
            oService.Url = System.Text.RegularExpressions.Regex.Replace(cSession.ServerPath(), "wsMain", "wsIntegration", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

            oData = oService.FindBankDetail(txtbankSortCode.Text, txtBankAccountNumber.Text, msBankServiceAddress, msBankAccountCode, msBankLicenceNumber)

            ' A missing bank table, or an empty one with no error rows, gives the generic message.
            ' An error row shows its "Error" column instead.
            If oData.Tables("tblBank") Is Nothing Then
                MsgBox("No records available for the selected sort code and account number.", MsgBoxStyle.Information, "calritro connect")
                Return
            Else
                If oData.Tables("tblBank").Rows.Count = 0 Then
                    If oData.Tables("tblError") Is Nothing Then
                        MsgBox("No records available for the selected sort code and account number.", MsgBoxStyle.Information, "calritro connect")
                        Return
                    Else
                        If oData.Tables("tblError").Rows.Count = 0 Then
                            MsgBox("No records available for the selected sort code and account number.", MsgBoxStyle.Information, "calritro connect")
                            Return
                        Else
                            MsgBox(oData.Tables("tblError").Rows(0)("Error").ToString, MsgBoxStyle.Information, "calritro connect")
                            Return

                        End If
                    End If
                    Return
                End If
            End If

            ' Only the first returned row is used. It overwrites the typed sort code and account
            ' number with the service's values and marks the bank as checked and valid.
            oRow = oData.Tables("tblBank").Rows(0)

            txtbankSortCode.Text = oRow("SortCode") & ""
            txtBankAccountNumber.Text = oRow("AccountNumber") & ""
            txtBankName.Text = oRow("Name") & ""
            txtBranchName.Text = oRow("Branch") & ""
            mbBankValided = True
            mbBankValid = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try

    End Sub

    Private Sub frmBankDetailsEE_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If FLAG_VALIDATE_FAILED = True Then
            ' The close is cancelled once. Resetting the flag below lets the next close attempt
            ' succeed.
            e.Cancel = True
        End If
        FLAG_VALIDATE_FAILED = False
    End Sub

    Private Sub frmBankDetailsEE_Load(sender As Object, e As EventArgs) Handles Me.Load
        GetCompanyInfoforpostcode()
    End Sub

    Private Sub btnBank_Click(sender As Object, e As EventArgs) Handles btnBank.Click
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' Both the sort code and the account number must be present before any lookup. The
            ' cursor is restored on every exit path.
            If Me.txtbankSortCode.Text.Trim = "" Then
                MsgBox("Bank Details are not provided. Please enter 'Sort Code' and 'Account Number' to validate bank details.", MsgBoxStyle.Critical, "calritro connect")
                Me.Cursor = System.Windows.Forms.Cursors.Arrow
                Exit Sub
            End If
            If Me.txtBankAccountNumber.Text.Trim = "" Then
                MsgBox("Bank Details are not provided. Please enter 'Sort Code' and 'Account Number' to validate bank details.", MsgBoxStyle.Critical, "calritro connect")
                Me.Cursor = System.Windows.Forms.Cursors.Arrow
                Exit Sub
            End If
            ' When automation is off, the click returns without any message.
            If Me.mbUseBankInfoAutomation = True Then setBankDetails()
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' True enables the sort code, account number, holder name, bank years and months fields and
    ''' the lookup button; False disables them. Bank name and branch are left as they are.
    ''' Exceptions are ignored.
    ''' </summary>
    Public Sub DesableBankDetail(ByVal EnableControl As Boolean)
        Try
            Me.txtbankSortCode.Enabled = EnableControl
            Me.txtBankAccountNumber.Enabled = EnableControl
            Me.txtAccountHolderName.Enabled = EnableControl
            Me.txtYearsBank.Enabled = EnableControl
            Me.txtMonthsBank.Enabled = EnableControl
            Me.btnBank.Enabled = EnableControl

            ' The edit button is hidden only when editing is allowed; otherwise its visibility is
            ' left unchanged.
            If bAllowEditBankDetail = True Then
                Me.btnBankEdit.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBankEdit_Click(sender As Object, e As EventArgs) Handles btnBankEdit.Click
        Try


            ''VERIFYING USER RIGHT TO DISABLE OR ENABLE BANK DETAIL
            Dim EnableControl As Boolean = False
            ' The right-check result is passed straight to DesableBankDetail, so a denied right
            ' disables the fields.
            EnableControl = Common.frmUserRightsValidate.VerifyUserRight(1026, Common.UserAccessRight.AccessLevelReadAdd, Common.cSession.LogedInEmployeeID, True)
            DesableBankDetail(EnableControl)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Clearing the flag stops a failed validation from blocking a close started by Cancel.
        FLAG_VALIDATE_FAILED = False
    End Sub
End Class
