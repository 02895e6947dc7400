' Builds and sends outgoing e-mails: order approvals, despatch notices, statements, invoices,
' receipts, credit notes, purchase orders, passcodes and login notices. Send is the entry point.
' It clears the per-call state, loads the connection settings from the first company row, and lets
' the builder chosen by the mail type fill the shared address, subject, body, attachment and
' body-format fields before handing them to SendEmail. SendGeneralEmail skips the builders and
' fills those fields from its own arguments. SendEmail either passes the mail to
' oWS.ModerAuthSendEmail, when the company uses modern authentication, or builds a MailMessage and
' delivers it through SmtpClient. Every step communicates through instance fields, so one instance
' must not run two sends at once, and values can carry from one call to the next unless a method
' resets them.
Imports CalritroOpenOfficePrintPDF
Imports System.IO
Imports Calritro.PDFGenarator
Imports System.Net.Mail
Public Class cMail

    'declare all the varibles 
    Private strOutgoingServer As String = ""
    Private strEmailSender As String = ""
    Private strPassWord As String = ""
    Private strDomain As String = ""
    Private intPort As Integer = 0
    'declare the varibles of maill content
    Private strCurrentAddressToSend As String = ""
    Private strCurrentSubject As String = ""
    Private strCurrentContent As String = ""
    Private strCurrentAttachmentFilePath As String = ""
    ''' <summary>
    ''' Assigned by SetEmail_SelfBill and cleared at the start of Send and SendGeneralEmail.
    ''' </summary>
    Private mstrFileAttachmentArr As String() = Nothing
    ''' <summary>
    ''' CC addresses. Send copies its strMailCCArr argument here, Nothing included, and
    ''' SendGeneralEmail replaces it with its split CC text. On the SMTP path SendEmail adds each
    ''' non-empty entry to the message. On the modern-authentication path it passes the whole array
    ''' to oWS unchanged.
    ''' </summary>
    Private mstrFileCCArr As String() = Nothing
    ''' <summary>
    ''' Starts True. Send resets it to True, and some builders and SendGeneralEmail assign it.
    ''' </summary>
    Private mIsBodyHtml As Boolean = True
    ''' <summary>
    ''' Single BCC address from the company row. Send and SendGeneralEmail blank it, and
    ''' InitializeApplicationEmailSettings reloads it straight afterwards, so the company value is
    ''' the one that is sent. SendEmail uses it only on the SMTP path.
    ''' </summary>
    Private strBcc As String = ""
    ''' <summary>
    ''' SSL switch for SmtpClient. A DBNull in the company row reads as False.
    ''' </summary>
    Private bSSL As Boolean = False
    ''' <summary>
    ''' Selects the delivery path in SendEmail. False, which is also what DBNull reads as, uses
    ''' SmtpClient. True posts the mail through oWS with credentials from the dealer's
    ''' configuration.
    ''' </summary>
    Private bUseModernAuth As Boolean = False
    ''' <summary>
    ''' Reply-to list, assigned only by SendGeneralEmail. Send does not clear it, so on the same
    ''' instance a later Send keeps the reply-to of the last general mail.
    ''' </summary>
    Private mStrReplyTo As String = ""

    ''' <summary>
    ''' The mail type that Send switches on. Several builders also pass a value of it to
    ''' oWS.CustomerListForEmailing. The statement, invoice, receipt, credit-note, remittance,
    ''' self-bill and contract builders pass None.
    ''' </summary>
    Public Enum enumMailType As Short
        None = 0
        DistributionSaleAuthorized = 1
        DistributionSaleCollected = 2
        ConsumerSaleCollected = 3
        AccountStatement = 4
        Invoice = 5
        RemittenceAdvice = 6
        CommissionDisputeNetworkEnquiry = 7
        SelfBills = 8
        CreditNote = 9
        PurchaseOrder = 10
        StockTransferSaleCollected = 11
        FulfilmentDespatchImportMail = 12
        PurchaseOrderForSO = 13
        Reciept = 14
        TwoFactorAuthenticateExportPerData = 15
        SendPrivacyPolicyPDF = 16
        SendEmailContractAgreement = 17
        SendEmailDealerLoginPassword = 18
        ''' <summary>
        ''' An alias with the same value, 18, so Send routes it to the same builder as
        ''' SendEmailDealerLoginPassword.
        ''' </summary>
        SendDealerLoginDetails = SendEmailDealerLoginPassword
    End Enum
    Public Const CustomEmailType_OrderConfirmation As Integer = 3
    Public Const CustomEmailType_OrderApproval As Integer = 4
    Public Const CustomEmailType_SelfBill As Integer = 6
    Public Const CustomEmailType_Invoice As Integer = 7
    Public Const CustomEmailType_AccStatement As Integer = 8
    Public Const CustomEmailType_CreditNote As Integer = 9
    Public Const CustomEmailType_DespatchConfirmation As Integer = 10

    ''' <summary>
    ''' Body bytes saved to communication history after a successful invoice mail. Only that branch
    ''' of Send fills it.
    ''' </summary>
    Private fileData() As Byte
    ''' <summary>
    ''' The customer whose communication history receives the mail when IsInvoiceEmail is True. Send
    ''' uses it to fetch the contact and save the record, so the caller must set it before Send.
    ''' </summary>
    Private mCustomerID As Integer
    Public Property CustomerID() As Integer
        Get
            Return mCustomerID
        End Get
        Set(ByVal value As Integer)
            mCustomerID = value
        End Set
    End Property

    ''' <summary>
    ''' When True, a successful Send also records the mail through SaveEmailToCommunicationHistory.
    ''' The flag stays set on the instance until the caller changes it.
    ''' </summary>
    Dim bInvoiceEmail As Boolean
    Public Property IsInvoiceEmail() As Boolean
        Get
            Return bInvoiceEmail
        End Get
        Set(ByVal value As Boolean)
            bInvoiceEmail = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when SendEmail reports delivery. The ByRef arguments double as outputs:
    ''' after the builder runs, strAddressToSend, strSubject and strMessage receive the address,
    ''' subject and body actually used. strFileAttachment receives the builder's attachment path
    ''' unless bAttachFile is True. An exception is shown when ShowStatus is set, and the result
    ''' keeps its last assigned value, which is False if nothing was assigned yet.
    ''' </summary>
    Public Function Send(ByVal eMailType As enumMailType, ByRef dsData As DataSet, ByVal ShowStatus As Boolean, Optional ByRef strFileAttachment As String = "", Optional ByRef strAddressToSend As String = "", Optional ByRef strFileAttachmentArr As String() = Nothing, Optional ByRef strSubject As String = "", Optional ByRef strMailCCArr As String() = Nothing, Optional ByRef strMessage As String = "", Optional ByVal bAttachFile As Boolean = False, Optional ByVal bFromLablePrint As Boolean = False, Optional ByRef strHTMLFilePath As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean

        Try

            ' The busy cursor covers the whole call. Finally restores it even after an early Exit
            ' Function, so every return path leaves the normal pointer.
            Cursor.Current = cSession.BusyMousePointer
            ' The CC list is taken before anything else and stays in place for every mail this
            ' call sends, including the extra mails the fulfilment builder sends from inside its
            ' loop.
            mstrFileCCArr = strMailCCArr
            ' Extra attachments, body and body format are reset on every call; builders that
            ' need them assign them again.
            mstrFileAttachmentArr = Nothing
            mIsBodyHtml = True
            ' Content and address start empty, so builders that set no body, such as the statement
            ' and purchase-order mails, send an empty body rather than the previous call's text.
            strCurrentContent = ""
            strCurrentAddressToSend = ""
            strBcc = ""

            ' Settings are loaded before the builder runs because the fulfilment builder calls
            ' SendEmail during its loop. SendEmail needs the server, sender, credentials and flags
            ' already in the fields.
            If InitializeApplicationEmailSettings(ShowStatus) = False Then
                Send = False
                Exit Function
            End If

            Select Case eMailType

                Case enumMailType.DistributionSaleAuthorized

                    If SetEmail_DistributionSaleAuthorized(dsData, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If

                ' Despatch builders receive bAttachFile. When it is False they blank the
                ' attachment path. When it is True they leave the field alone, and Send uses the
                ' caller's strFileAttachment directly.
                Case enumMailType.DistributionSaleCollected

                    If SetEmail_DistributionSaleCollected(dsData, ShowStatus, bAttachFile, bFromLablePrint) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.ConsumerSaleCollected

                    If SetEmail_ConsumerSaleCollected(dsData, ShowStatus, bAttachFile) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.StockTransferSaleCollected

                    If SetEmail_StockTransferSaleCollected(dsData, ShowStatus, bAttachFile) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.AccountStatement

                    If SetEmail_AccountStatement(dsData, strFileAttachment, ShowStatus, strAddressToSend) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.Invoice

                    If SetEmail_Invoice(dsData, strFileAttachment, ShowStatus, strAddressToSend, strSubject, strMessage, strHTMLFilePath, IsCustomizable) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.CreditNote

                    If SetEmail_CreditNote(dsData, strFileAttachment, ShowStatus, strAddressToSend, strSubject, strMessage, IsCustomizable) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.RemittenceAdvice

                    If SetEmail_RemittenceAdvice(dsData, strFileAttachment, ShowStatus, strAddressToSend, strFileAttachmentArr, strSubject, strMessage) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.CommissionDisputeNetworkEnquiry

                    ' ShowStatus is passed as True here rather than the caller's flag, so this
                    ' builder's error box appears even when the caller asked for a silent send.
                    If SetMail_CommissionDisputeNetworkEnquiry(strFileAttachment, strAddressToSend, True) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.SelfBills
                    If SetEmail_SelfBill(dsData, strFileAttachment, ShowStatus, strAddressToSend, strFileAttachmentArr, strSubject, strMessage, IsCustomizable) = False Then
                        Send = False
                        Exit Function
                    End If
                Case enumMailType.PurchaseOrder

                    If SetEmail_PurchaseOrder(dsData, strFileAttachment, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If

                Case enumMailType.PurchaseOrderForSO

                    If SetEmail_PurchaseOrderForSO(dsData, strFileAttachment, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If

                ' When this builder returns True, every header row except the last has already
                ' been sent. The fields now hold the last row's mail, which Send delivers below.
                Case enumMailType.FulfilmentDespatchImportMail

                    If SetEmail_FulfilmentDespatchImportMail(dsData, ShowStatus, bAttachFile, bFromLablePrint) = False Then
                        Send = False
                        Exit Function
                    End If
                Case enumMailType.Reciept
                    If SetEmail_Receiept(dsData, strFileAttachment, ShowStatus, strAddressToSend) = False Then
                        Send = False
                        Exit Function
                    End If

                ' The passcode, privacy-policy and dealer-login builders do not touch mIsBodyHtml,
                ' so their bodies are sent flagged as HTML from the reset above.
                Case enumMailType.TwoFactorAuthenticateExportPerData
                    If SetEmail_TwoFactorAuthenticateExportPersonalData(dsData, strFileAttachment, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If
                Case enumMailType.SendPrivacyPolicyPDF
                    If SetEmail_SendEmailPrivacyPolicy(dsData, strFileAttachment, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If
                Case enumMailType.SendEmailContractAgreement
                    If SetEmail_ContractAgreement(dsData, strFileAttachment, ShowStatus, strAddressToSend, strSubject, strMessage, strHTMLFilePath, IsCustomizable) = False Then
                        Send = False
                        Exit Function
                    End If
                Case enumMailType.SendEmailDealerLoginPassword
                    If SetEmail_SendEmailDealerLoginPassword(dsData, strFileAttachment, ShowStatus) = False Then
                        Send = False
                        Exit Function
                    End If

                ' None, and any value not listed, returns False before any connection is attempted
                ' or any field is copied back.
                Case Else
                    Send = False
                    Exit Function

            End Select

            'start SMTP Services

            StartEmailService(ShowStatus)

            ' Copies the values actually used back to the caller through the ByRef arguments. For
            ' example, a caller that passed an empty address gets back the customer's stored
            ' address that the builder resolved.
            strAddressToSend = strCurrentAddressToSend
            strSubject = strCurrentSubject

            ' With bAttachFile True the caller keeps its own path, and that path is the one sent.
            ' Otherwise the caller gets the builder's path, which is empty for the order and
            ' despatch builders unless they were asked to attach.
            If bAttachFile = False Then
                strFileAttachment = strCurrentAttachmentFilePath
            End If

            'returned filled attachment,fill the content

            strMessage = strCurrentContent
            'send email 

            Send = SendEmail(strCurrentAddressToSend, strCurrentSubject, strCurrentContent, IIf(bAttachFile = True, strFileAttachment, strCurrentAttachmentFilePath), ShowStatus, strHTMLFilePath:=strHTMLFilePath)

            ' Runs only after a successful send with IsInvoiceEmail set. The body is stored as
            ' UTF-16 bytes, two per character, so a 500-character body becomes 1,000 bytes. The
            ' contact is the first row of the Contact table returned for mCustomerID. Send already
            ' holds True here, so if this lookup or the save throws, the Catch shows the error but
            ' the call still returns True.
            If Send AndAlso bInvoiceEmail Then
                fileData = System.Text.Encoding.Unicode.GetBytes(strMessage)
                strEmailSender = cSession.CompanyData.Tables(0).Rows(0)("EmailSender").ToString
                Dim dsCustomerList As DataSet = New DataSet
                dsCustomerList = oWS.CustomerList(mCustomerID, cSession.DealerCode)
                Dim intContact As Integer = CInt(dsCustomerList.Tables("Contact").Rows(0)("ContactID"))
                SaveEmailToCommunicationHistory(mCustomerID, 1, strSubject, fileData, strEmailSender, Date.Now, cSession.LogedInEmployeeID, 4, intContact)
            End If

        Catch ex As Exception
            ' The message box appears only when ShowStatus is set. Batch callers that pass False
            ' see nothing but the returned value.
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        Finally
            Cursor.Current = cSession.NormalMousePointer
        End Try

    End Function

#Region "General Email Settings"
    ''' <summary>
    ''' Sends a free-form mail without a builder or attachment. The body is plain text unless
    ''' bIsBodyHtml is True. strMailCCList and strReplyTo may hold several addresses separated by
    ''' commas or semicolons. A non-empty strFrom replaces the company sender for this call only,
    ''' because the next call reloads the settings. Returns False on missing settings, on a failed
    ''' send, or when an exception is caught.
    ''' </summary>
    Public Function SendGeneralEmail(ByVal ShowStatus As Boolean, Optional ByRef strAddressToSend As String = "", Optional ByRef strSubject As String = "", Optional ByRef strMailCCList As String = "", Optional ByRef strMessage As String = "", Optional ByVal strReplyTo As String = "", Optional ByVal bIsBodyHtml As Boolean = False, Optional ByVal strFrom As String = "") As Boolean

        Try

            Cursor.Current = cSession.BusyMousePointer
            ' Unlike Send, this does not reset mIsBodyHtml or strCurrentContent here. Both are
            ' assigned from the arguments further down, before sending.
            strCurrentAddressToSend = ""
            strBcc = ""
            mstrFileAttachmentArr = Nothing

            If InitializeApplicationEmailSettings(ShowStatus) = False Then
                SendGeneralEmail = False
                Exit Function
            End If

            strCurrentAddressToSend = strAddressToSend
            strCurrentSubject = strSubject
            Dim strMailingListArr() As String = Nothing

            ' The CC text becomes an array. With no separator it is a one-element array; otherwise
            ' it is split on commas, or on semicolons only when it contains no comma. For example,
            ' "a;b" becomes two entries, and an empty CC text becomes one empty entry that
            ' SendEmail skips.
            If InStr(strMailCCList, ",") = 0 And InStr(strMailCCList, ";") = 0 Then
                Dim strArr(0) As String
                strArr(0) = strMailCCList
                strMailingListArr = strArr

            Else
                If InStr(strMailCCList, ",") > 0 Then
                    strMailingListArr = strMailCCList.Split(",")

                ElseIf InStr(strMailCCList, ";") > 0 Then
                    strMailingListArr = strMailCCList.Split(";")
                End If
            End If

            ' Every branch above produces at least one element, so this replaces any CC list left
            ' on the instance by an earlier Send.
            If Not strMailingListArr Is Nothing Then
                If strMailingListArr.Length > 0 Then
                    mstrFileCCArr = strMailingListArr
                End If
            End If
            'returned filled attachment,fill the content
            strCurrentContent = strMessage
            mStrReplyTo = strReplyTo
            mIsBodyHtml = bIsBodyHtml

            ' Applied after InitializeApplicationEmailSettings so it wins over the company sender.
            ' The SMTP credentials are also built from strEmailSender, so the login user changes
            ' with it.
            If Not String.IsNullOrEmpty(strFrom) Then strEmailSender = strFrom

            'start SMTP Services

            StartEmailService(ShowStatus)

            'send email 

            SendGeneralEmail = SendEmail(strCurrentAddressToSend, strCurrentSubject, strCurrentContent, String.Empty, ShowStatus)


        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        Finally
            Cursor.Current = cSession.NormalMousePointer
        End Try

    End Function
#End Region

#Region "Before Send Email"
    ''' <summary>
    ''' Loads every connection setting from the first row of the first table in
    ''' cSession.CompanyData, then checks that a server and a sender are present. Returns False when
    ''' either is blank, or when reading the row throws, for example because a listed column is
    ''' missing. The Catch never assigns the result, so it stays False.
    ''' </summary>
    Private Function InitializeApplicationEmailSettings(ByVal ShowStatus As Boolean) As Boolean
        Try

            strOutgoingServer = cSession.CompanyData.Tables(0).Rows(0)("OutgoingServer").ToString
            strEmailSender = cSession.CompanyData.Tables(0).Rows(0)("EmailSender").ToString
            strPassWord = cSession.CompanyData.Tables(0).Rows(0)("PassWord").ToString
            strDomain = cSession.CompanyData.Tables(0).Rows(0)("Domain").ToString
            strBcc = cSession.CompanyData.Tables(0).Rows(0)("BccEmailAddress").ToString
            ' A DBNull port becomes 0, which SendEmail reads as "use SmtpClient's default port". A
            ' non-null value is converted from the column's type to Integer when assigned.
            intPort = IIf(IsDBNull(cSession.CompanyData.Tables(0).Rows(0)("Port")), 0, cSession.CompanyData.Tables(0).Rows(0)("Port"))
            bSSL = IIf(IsDBNull(cSession.CompanyData.Tables(0).Rows(0)("bSSL")), False, cSession.CompanyData.Tables(0).Rows(0)("bSSL"))
            bUseModernAuth = IIf(IsDBNull(cSession.CompanyData.Tables(0).Rows(0)("bUseModernAuth")), False, cSession.CompanyData.Tables(0).Rows(0)("bUseModernAuth"))

            ' check for outgoing mail server.
            If strOutgoingServer.Trim = "" Then
                Cursor.Current = cSession.NormalMousePointer
                If ShowStatus Then MsgBox("Outgoing mail server is not provided.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "calritro connect")
                InitializeApplicationEmailSettings = False
                Exit Function
            End If

            ' check for E-Mail Sender address.
            If strEmailSender.Trim = "" Then
                Cursor.Current = cSession.NormalMousePointer
                If ShowStatus Then MsgBox("E-Mail sender is not Provided.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "calritro connect")
                InitializeApplicationEmailSettings = False
                Exit Function
            End If

            InitializeApplicationEmailSettings = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Looks for a local Windows service named smtpsvc, comparing names case-insensitively, and
    ''' starts it when it is not running. Both callers ignore the result. A missing service or a
    ''' failed start therefore only produces a message when ShowStatus is set, and the send still
    ''' goes ahead.
    ''' </summary>
    Private Function StartEmailService(ByVal ShowStatus As Boolean) As Boolean

        Try

            Dim sclService As ServiceProcess.ServiceController
            Dim arrService() As ServiceProcess.ServiceController = ServiceProcess.ServiceController.GetServices
            Dim boolSMTPServiceOK As Boolean = False

            ' After Exit For, sclService keeps the matched controller, and that is the instance
            ' whose Status is read below. If no name matches, the method returns before that read.
            For Each sclService In arrService
                If sclService.ServiceName.ToLower = "smtpsvc" Then
                    boolSMTPServiceOK = True
                    Exit For
                End If
            Next

            If boolSMTPServiceOK = False Then    ' SMTP Service is not available in this system
                Cursor.Current = cSession.NormalMousePointer
                If ShowStatus Then MsgBox("You do not have SMTP Service installed on this machine. Please check the Readme file for information on how to install SMTP Service.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "calritro connect")
                StartEmailService = False
                Exit Function
            End If

            If sclService.Status <> ServiceProcess.ServiceControllerStatus.Running Then  ' Service is not Running. Need to start the service.
                Try
                    ' Start only issues the request and does not wait for the service to reach
                    ' Running. The send that follows may begin while the service is still
                    ' starting.
                    sclService.Start()
                    StartEmailService = True
                    Exit Function

                Catch ex As Exception
                    'If it dont have permission to start the mail service. 

                    Cursor.Current = cSession.NormalMousePointer
                    If ShowStatus Then MsgBox("There was an error when attempting to start SMTP Service. Please consult the Readme file for more information.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "calritro connect")
                    StartEmailService = False
                    Exit Function
                End Try
            End If

            StartEmailService = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Delivers one mail and returns True on success. With bUseModernAuth it passes sender,
    ''' receiver, subject, body, the CC array and one Base64 attachment to oWS.ModerAuthSendEmail.
    ''' Otherwise it builds a MailMessage with To, CC, BCC, reply-to and attachments, and sends it
    ''' through SmtpClient. The method is public, but it relies on
    ''' InitializeApplicationEmailSettings having loaded the connection fields first.
    ''' </summary>
    Public Function SendEmail(ByVal strReceiver As String, ByVal strcurrentSubject As String, ByVal strcurrentContent As String, ByVal strAttachmentPath As String, ByVal ShowStatus As Boolean, Optional ByVal Priority As Integer = 2, Optional ByVal strHTMLFilePath As String = "") As Boolean

        Dim msg As System.Net.Mail.MailMessage = Nothing

        Try

            ' A DBNull in the company row reads as False here, so SmtpClient is the default path.
            If bUseModernAuth Then
                ' The client id, secret and tenant come from the first row of the dealer's
                ' configuration, with null columns becoming empty strings. If there is no row at
                ' all, the method returns False without sending and without deleting the
                ' attachment.
                Dim dsAuthenticationConfig As DataSet = oWS.CompanyModernAuthConfigurationList(cSession.DealerCode)
                Dim sClientId, sClientSecret, sTenant As String
                If dsAuthenticationConfig.Tables(0).Rows.Count > 0 Then
                    Dim dr As DataRow = dsAuthenticationConfig.Tables(0).Rows(0)
                    sClientId = IIf(IsDBNull(dr.Item("ClientId")), "", dr.Item("ClientId"))
                    sClientSecret = IIf(IsDBNull(dr.Item("ClientSecret")), "", dr.Item("ClientSecret"))
                    sTenant = IIf(IsDBNull(dr.Item("Tenant")), "", dr.Item("Tenant"))
                Else
                    Return False
                End If

                ' An empty path (a mail with no attachment) sends an empty Base64 text and
                ' file name.
                ' InsertLineBreaks wraps the Base64 text every 76 characters. Every 3 bytes
                ' become 4 characters, so a 30,000-byte file becomes 40,000 characters plus
                ' line breaks.
                Dim bytes() As Byte = If(strAttachmentPath.Length > 0, File.ReadAllBytes(strAttachmentPath), New Byte() {})

                ' Perform the Base64 Encoding
                Dim base64Cont As String = Convert.ToBase64String(bytes, Base64FormattingOptions.InsertLineBreaks)

                Dim strFileName = Path.GetFileName(strAttachmentPath)
                ' The HTML flag is passed as True whatever mIsBodyHtml holds. strHTMLFilePath, the
                ' BCC, the reply-to list and the extra attachment array are not passed on this
                ' path.
                Dim Result As Boolean = oWS.ModerAuthSendEmail(strEmailSender, strReceiver, strcurrentSubject, strcurrentContent, sClientId, sClientSecret, sTenant, mstrFileCCArr, base64Cont, True, strFileName)
                If Result = True Then
                    ' The attachment file is deleted after the call whether the service reports
                    ' success or failure, so the caller must not need the file afterwards. With an
                    ' empty path nothing is deleted.
                    If strAttachmentPath.Length > 0 Then System.IO.File.Delete(strAttachmentPath)
                    SendEmail = True
                    Exit Function
                Else
                    If strAttachmentPath.Length > 0 Then System.IO.File.Delete(strAttachmentPath)
                    SendEmail = False
                    Exit Function
                End If
            Else

                msg = New System.Net.Mail.MailMessage

                'assign message properties
                msg.From = New MailAddress(strEmailSender)
                msg.Subject = strcurrentSubject

                ' A non-blank strHTMLFilePath replaces the body with the file's whole text, read
                ' with Encoding.Default, so strcurrentContent is ignored in that case.
                If strHTMLFilePath.Trim.Equals("") Then
                    msg.Body = strcurrentContent

                Else
                    msg.Body = File.ReadAllText(strHTMLFilePath, System.Text.Encoding.Default)
                End If

                ' The Integer is converted to MailPriority. The default 2 is MailPriority.High, 0
                ' is Normal and 1 is Low.
                msg.Priority = Priority

                ' mIsBodyHtml is an instance field. Send resets it to True, so builders that
                ' do not assign it send as HTML.
                msg.IsBodyHtml = mIsBodyHtml

                Dim mailingListArr() As String = Nothing

                ' Receivers follow the same separator rule as the CC text in SendGeneralEmail: a
                ' single address goes straight in, otherwise the text is split on commas, or on
                ' semicolons only when there is no comma. Empty pieces, such as the one after the
                ' trailing comma in "a,", are skipped. In "a,b;c" the piece "b;c" is passed to
                ' MailAddress whole.
                If InStr(strReceiver, ",") = 0 And InStr(strReceiver, ";") = 0 Then
                    msg.To.Add(strReceiver)

                Else
                    If InStr(strReceiver, ",") > 0 Then
                        mailingListArr = strReceiver.Split(",")

                    ElseIf InStr(strReceiver, ";") > 0 Then
                        mailingListArr = strReceiver.Split(";")
                    End If

                    If Not mailingListArr Is Nothing Then
                        If mailingListArr.Length > 0 Then

                            Dim strToAddress As String
                            For Each strToAddress In mailingListArr
                                If Not strToAddress Is Nothing And Not strToAddress.Equals("") Then
                                    msg.To.Add(New MailAddress(strToAddress))
                                End If
                            Next strToAddress
                        End If
                    End If

                End If

                'Email Attachment
                If strAttachmentPath.Length > 0 Then
                    ' The main attachment opens the file at strAttachmentPath. If the file does
                    ' not exist, the constructor throws here, the outer Catch reports it, and the
                    ' result stays False.
                    msg.Attachments.Add(New Attachment(strAttachmentPath))
                End If

                'Added Purcahse Order Email 2011-04-27
                If mstrFileAttachmentArr IsNot Nothing Then
                    ' Extra attachments come from SetEmail_SelfBill. Send and SendGeneralEmail
                    ' clear them at the start of each call. Nothing entries are skipped.
                    If mstrFileAttachmentArr.Length > 0 Then
                        Dim strAttachment As String
                        For Each strAttachment In mstrFileAttachmentArr
                            If Not strAttachment Is Nothing Then
                                msg.Attachments.Add(New Attachment(strAttachment))
                            End If
                        Next strAttachment
                    End If
                End If

                ' Each non-empty CC entry is parsed by MailAddress. A malformed entry throws
                ' before anything is sent and ends in the outer Catch.
                If Not mstrFileCCArr Is Nothing Then
                    If mstrFileCCArr.Length > 0 Then

                        Dim strCC As String
                        For Each strCC In mstrFileCCArr
                            If Not strCC Is Nothing AndAlso Not strCC.Equals("") Then
                                msg.CC.Add(New MailAddress(strCC))
                            End If

                        Next strCC
                    End If
                End If

                'Email Bcc
                If Not String.IsNullOrEmpty(strBcc) Then
                    ' The BCC text is handed to the collection's Add as one string, which parses
                    ' it into addresses.
                    msg.Bcc.Add(strBcc)
                End If

                ' Reply-to text uses the same comma-then-semicolon rule as the receivers. Unlike
                ' the To and CC lists, pieces are not checked for empty text before MailAddress
                ' parses them.
                If Not String.IsNullOrEmpty(mStrReplyTo) Then
                    Dim strReplyToListArr As String() = Nothing

                    If InStr(mStrReplyTo, ",") = 0 And InStr(mStrReplyTo, ";") = 0 Then
                        Dim strArr() As String = {mStrReplyTo}
                        strReplyToListArr = strArr
                    Else
                        If InStr(mStrReplyTo, ",") > 0 Then
                            strReplyToListArr = mStrReplyTo.Split(",")
                        ElseIf InStr(mStrReplyTo, ";") > 0 Then
                            strReplyToListArr = mStrReplyTo.Split(";")
                        End If
                    End If
                    If strReplyToListArr IsNot Nothing AndAlso strReplyToListArr.Length > 0 Then
                        For Each strItem As String In strReplyToListArr
                            msg.ReplyToList.Add(New MailAddress(strItem))
                        Next
                    End If
                End If

                ' The login user is the sender address itself. Password and domain are set only
                ' when non-blank, so blank settings leave NetworkCredential's empty defaults.
                Dim netCredentials As New System.Net.NetworkCredential
                netCredentials.UserName = strEmailSender

                If strPassWord.Trim.Length > 0 Then
                    netCredentials.Password = strPassWord
                End If

                If strDomain.Trim.Length > 0 Then
                    netCredentials.Domain = strDomain    'special domain for user authentication (windows NT network)
                End If

                'SMTP Mail Client
                Dim strservice As String = ""
                ' A non-empty securityprotocol column is converted to an integer and assigned to
                ' ServicePointManager.SecurityProtocol. That setting is process-wide, so it
                ' affects every later connection the application opens, not just this mail.
                Dim securityProtocol As String = IIf(IsDBNull(cSession.CompanyData.Tables(0).Rows(0)("securityprotocol")), "", cSession.CompanyData.Tables(0).Rows(0)("securityprotocol"))
                If securityProtocol IsNot Nothing AndAlso Not securityProtocol = "" Then
                    System.Net.ServicePointManager.SecurityProtocol = Convert.ToInt32(securityProtocol)
                End If
                Dim client As SmtpClient
                ' A port of 0 from the settings selects the SmtpClient constructor without a port,
                ' which leaves the client's default port.
                If intPort = 0 Then
                    client = New SmtpClient(strOutgoingServer)
                Else
                    client = New SmtpClient(strOutgoingServer, intPort)
                End If

                client.Credentials = netCredentials

                ' Timeout is in milliseconds, so 1000 * 60 is 60,000. A synchronous send that has
                ' not finished after one minute throws and is handled by the inner Catch.
                client.Timeout = 1000 * 60 'comment out to use default value

                If bSSL Then
                    client.EnableSsl = True
                End If

                Try
                    ' On success the message is disposed, which also releases the attachment files
                    ' it opened. Unlike the modern path, the SMTP path leaves the attachment file
                    ' on disk.
                    client.Send(msg)
                    'Allways show this message only to manual sending.
                    If ShowStatus Then MsgBox("E-mail has been successfully sent!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "calritro connect")

                    msg.Dispose()
                    msg = Nothing

                    client = Nothing

                    SendEmail = True
                    Exit Function

                Catch ae As Exception
                    ' A failed send is cleaned up the same way, its error is shown when ShowStatus
                    ' is set, and control falls through to return False.
                    msg.Dispose()
                    msg = Nothing

                    client = Nothing

                    If ShowStatus Then MsgBox(ae.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
                End Try

                SendEmail = False
                Exit Function
            End If

        Catch ex As Exception
            ' Exceptions raised while building the message land here, such as a bad address or an
            ' unreadable attachment or HTML file. The message is disposed if it was created, and
            ' the result stays False.
            If msg IsNot Nothing Then msg.Dispose()
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Fills the three ByRef strings with the trading name, full address and registered name from
    ''' the first company row. It uses the session's company data when that has a row; otherwise it
    ''' asks oWS.CompanyList for the dealer. DBNull columns and an empty result give empty strings.
    ''' On an exception, the arguments keep whatever the caller put in them.
    ''' </summary>
    Private Sub GetCompanyDetails(ByRef CompanyName As String, ByRef CompanyAddress As String, ByRef Registration As String, ByVal ShowStatus As Boolean)
        Try
            Dim dsCompany As DataSet = cSession.CompanyData
            If (dsCompany Is Nothing OrElse dsCompany.Tables(0) Is Nothing OrElse dsCompany.Tables(0).Rows.Count <= 0) Then
                dsCompany = oWS.CompanyList(cSession.DealerCode)
            End If
            If dsCompany.Tables(0).Rows.Count > 0 Then
                Dim dr As DataRow = dsCompany.Tables(0).Rows(0)
                CompanyName = IIf(IsDBNull(dr("TradingName")), "", dr("TradingName"))
                CompanyAddress = IIf(IsDBNull(dr("FullAddress")), "", dr("FullAddress"))
                Registration = IIf(IsDBNull(dr("RegisteredName")), "", dr("RegisteredName"))
            Else
                CompanyName = ""
                CompanyAddress = ""
                Registration = ""
            End If
        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Encodes database values before they are placed in the HTML bodies. Convert.ToString turns
    ''' Nothing and DBNull into an empty string, and "A &amp; B" becomes "A &amp;amp; B".
    ''' </summary>
    Private Function HtmlEncodeText(ByVal value As Object) As String
        Return System.Net.WebUtility.HtmlEncode(Convert.ToString(value))
    End Function

    ''' <summary>
    ''' Turns multi-line text into an array of lines, using strSplitChar as a temporary separator.
    ''' For example, with "!" the text "1 High St" CRLF "Leeds!North" becomes "1 High St!Leeds
    ''' North" and then the two lines "1 High St" and "Leeds North". If any step throws, the empty
    ''' Catch leaves the result as Nothing, which callers test with IsNothing before looping.
    ''' </summary>
    Private Function SplitRichText(ByVal strRichText As String, ByVal strSplitChar As String) As String()

        Try

            ' Any separator characters already in the text become spaces first, so only line
            ' breaks end up as split points. Otherwise a "!" typed inside an address line would
            ' cut that line in two.
            strRichText = strRichText.Replace(strSplitChar, " ")

            ' CRLF is replaced before lone LF, so a Windows line break yields one separator rather
            ' than an empty extra piece. A lone CR stays in the text.
            strRichText = strRichText.Replace(Chr(13).ToString & Chr(10).ToString, strSplitChar)
            strRichText = strRichText.Replace(Chr(10).ToString, strSplitChar)

            ' CChar uses only the first character of strSplitChar. Empty input text gives one
            ' empty line, which callers still print as a bare <br>.
            Dim strArr As String() = strRichText.Split(CChar(strSplitChar))

            SplitRichText = strArr

        Catch ex As Exception

        End Try

    End Function
#End Region

#Region "Send Email"

    ''' <summary>
    ''' Builds the HTML order-approval mail for the first row of tblSaleOrder. It lists one table
    ''' row per current tblSaleOrderDetail row, then the invoice and delivery addresses, delivery
    ''' method and delivery preference. Returns False when the sale has no rows or no customer, when
    ''' the detail table is absent, when the customer lookup finds no row, when
    ''' OrderConfirmationEmailID is null, or when the customer has no email address.
    ''' </summary>
    Private Function SetEmail_DistributionSaleAuthorized(ByRef dsData As DataSet, ByVal ShowStatus As Boolean) As Boolean

        Try

            Dim CompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strAddressLine1 As String = ""
            Dim rowCurrCustomer As DataRow = Nothing
            Dim dsCurrCustomerList As DataSet = Nothing
            Dim dsDeliveryMethodList As DataSet = Nothing

            Dim strNotApplicable As String = "N/A"
            Dim strPartialDeliveryWithBackOrdered As String = "Partial delivery accepted & remainder in the back order."
            Dim strDeliveryAvailableAndCancelled As String = "Deliver only available & cancel the remainder."
            Dim strWaitAndDeliverInFull As String = "Wait and deliver the full quantity."

            Dim dtSaleDetails As DataTable = dsData.Tables("tblSaleOrder")
            Dim dtOrderDetails As DataTable = dsData.Tables("tblSaleOrderDetail")

            ' The detail table may be empty. The mail is then built with only the header row of
            ' the product table.
            If IsNothing(dtSaleDetails) OrElse dtSaleDetails.Rows.Count = 0 Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            If IsNothing(dtOrderDetails) Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            If IsDBNull(dtSaleDetails.Rows(0).Item("CustomerID")) Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            Dim nCustomerId As Integer = CType(dtSaleDetails.Rows(0).Item("CustomerID"), Integer)
            ' The session's user name and password are attached to oWS before the lookup. Every
            ' builder that calls CustomerListForEmailing repeats this step first.
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate

            ' The customer id, mail type and dealer code go to the lookup, and the result must
            ' contain a tblCustomer table. A null OrderConfirmationEmailID in its first row stops
            ' the mail below.
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.DistributionSaleAuthorized, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0)("OrderConfirmationEmailID")) Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address
            strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            Dim strName As String = rowCurrCustomer("DisplayName").ToString

            'set all the email content information
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_DistributionSaleAuthorized = False
                Exit Function
            End If

            ' Set company details
            Call GetCompanyDetails(CompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Your Order with " & CompanyName & " Approved: " & dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString
            ' The greeting name is OrganisationName when it is non-null and not blank, otherwise
            ' DisplayName. The invoice and delivery address headings repeat the same rule.
            strCurrentContent = "<html><body><font face='Verdana'><b>Thank you for your order, <i>" & HtmlEncodeText(IIf(IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName")) OrElse dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString.Trim = "", strName, dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString)) & "</i></b>" & "<b><u><h2>Ordering Information:</h2></u></b><br>" & "<b><i>Order #:</i></b>" & HtmlEncodeText(dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString) & "<br>" & "<br>" & "<table>" & "<tr><th align=left>Product</th><th  align=right>Qty</th><th  align=right>Net (ex. VAT)</th></tr>"

            'set content,company,address,date,reference,name
            Dim strCurrencySymbol As String
            ' A null CurrencySymbol on the customer falls back to the session's symbol. The symbol
            ' is prefixed to each amount without encoding.
            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")) Then
                strCurrencySymbol = cSession.CurrencySymbol
            Else
                strCurrencySymbol = dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")
            End If

            Dim deNetPrice As Decimal

            ' Select with an empty filter and CurrentRows returns every row that is not deleted,
            ' so detail rows removed before Send are left out of the mail.
            For Each odr As DataRow In dtOrderDetails.Select("", "", DataViewRowState.CurrentRows)

                ' The amount is SellingPrice times ExchangeRate, with a null price read as 0 and a
                ' null rate as 1. Quantity is shown in its own column but is not multiplied in.
                ' For example, a price of 10.125 at rate 2 gives 20.25. Decimal.Round to two
                ' places rounds halves to even, so 2.345 shows as 2.34.
                deNetPrice = (IIf(IsDBNull(odr.Item("SellingPrice")), 0, odr.Item("SellingPrice")) * IIf(IsDBNull(odr.Item("ExchangeRate")), 1, odr.Item("ExchangeRate")))

                strCurrentContent = strCurrentContent & "<tr>" & "<td align=left>" & HtmlEncodeText(odr.Item("ProductName").ToString) & "</td><td  align=right>" & HtmlEncodeText(odr.Item("Quantity").ToString) & "</td><td  align=right>" & strCurrencySymbol & Decimal.Round(deNetPrice, 2).ToString & "</td>" & "</tr>"
            Next odr

            strCurrentContent = strCurrentContent & "</table> <br>" & "<b><i>Invoice Address:</i></b><br>" & HtmlEncodeText(IIf(IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName")) OrElse dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString.Trim = "", strName, dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString)) & "<br>"

            ' The stored address uses line breaks. SplitRichText turns each line into its own
            ' encoded line followed by <br>.
            Dim arrAddressList As String() = SplitRichText(dtSaleDetails.Rows(0).Item("InvoiceAddress").ToString, "!")
            If Not IsNothing(arrAddressList) AndAlso arrAddressList.Length > 0 Then
                For Each item As String In arrAddressList
                    strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                Next
            End If

            strCurrentContent = strCurrentContent & "<br>" & "<b><i>Delivery Address:</i></b><br>" & HtmlEncodeText(IIf(IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName")) OrElse dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString.Trim = "", strName, dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString)) & "<br>"

            arrAddressList = SplitRichText(dtSaleDetails.Rows(0).Item("DeliveryAddress").ToString, "!")
            If Not IsNothing(arrAddressList) AndAlso arrAddressList.Length > 0 Then
                For Each item As String In arrAddressList
                    strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                Next
            End If
            strCurrentContent = strCurrentContent & "<br>"

            ' A non-numeric or null DeliveryMethodID becomes 0 and skips the lookup. Only a
            ' positive id fetches the method name, and an empty result adds nothing.
            Dim nDeliveryMethodID As Integer = IIf(IsNumeric(dtSaleDetails.Rows(0)("DeliveryMethodID")), dtSaleDetails.Rows(0)("DeliveryMethodID"), 0)
            If nDeliveryMethodID > 0 Then
                dsDeliveryMethodList = oWS.DeliveryMethodsList(nDeliveryMethodID, cSession.DealerCode)
                If dsDeliveryMethodList.Tables("tblDeliverymethod").Rows.Count > 0 Then
                    strCurrentContent = strCurrentContent & "<b><i>Delivery Method:</i></b> " & HtmlEncodeText(dsDeliveryMethodList.Tables("tblDeliverymethod").Rows(0)("Name").ToString) & "<br>"
                End If
            End If
            ' The preference is chosen in this order, with null flags read as False.
            ' IsCancelRemainder wins. Otherwise, IsPartialDeliveryAccepted together with
            ' IsBackOrdered gives the partial text. Otherwise, IsBackOrdered alone gives the wait
            ' text. For example, partial accepted without back order stays "N/A", as does no flag
            ' set.
            Dim strDeliverPrefrence As String = strNotApplicable
            If CBool(IIf(IsDBNull(dtSaleDetails.Rows(0).Item("IsCancelRemainder")), False, dtSaleDetails.Rows(0).Item("IsCancelRemainder"))) Then
                strDeliverPrefrence = strDeliveryAvailableAndCancelled
            ElseIf CBool(IIf(IsDBNull(dtSaleDetails.Rows(0).Item("IsPartialDeliveryAccepted")), False, dtSaleDetails.Rows(0).Item("IsPartialDeliveryAccepted"))) Then
                If CBool(IIf(IsDBNull(dtSaleDetails.Rows(0).Item("IsBackOrdered")), False, dtSaleDetails.Rows(0).Item("IsBackOrdered"))) Then
                    strDeliverPrefrence = strPartialDeliveryWithBackOrdered
                End If
            Else
                If CBool(IIf(IsDBNull(dtSaleDetails.Rows(0).Item("IsBackOrdered")), False, dtSaleDetails.Rows(0).Item("IsBackOrdered"))) Then
                    strDeliverPrefrence = strWaitAndDeliverInFull
                Else
                    strDeliverPrefrence = strNotApplicable
                End If
            End If
            strCurrentContent = strCurrentContent & "<b><i>Delivery Preference:</i></b> " & strDeliverPrefrence & "<br>"

            strCurrentContent = strCurrentContent & "<br></font></body></HTML>"

            ' This mail has no attachment. Clearing the field stops a path from a previous call on
            ' this instance from being reused.
            strCurrentAttachmentFilePath = ""

            SetEmail_DistributionSaleAuthorized = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Builds the HTML despatch mail for a distribution sale from tblDespatch, tblDespatchDetail,
    ''' tblSaleOrder and tblSaleOrderDetail, using the first row of the despatch and sale tables. It
    ''' lists the delivery address, method, tracking reference, an optional courier link, the
    ''' despatched lines with amounts and a total, and whether the order is partly or fully
    ''' complete. Returns False when a table is missing or empty, the customer is null or not found,
    ''' DispatchConfirmationEmailID is null, or there is no email address.
    ''' </summary>
    Private Function SetEmail_DistributionSaleCollected(ByRef dsData As DataSet, ByVal ShowStatus As Boolean, Optional ByVal bAttachFiles As Boolean = False, Optional ByVal bFromLablePrint As Boolean = False) As Boolean

        Try

            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim rowOrderDetail As DataRow()
            Dim rowDespatchDetail As DataRow()
            Dim strSaleOrganisation As String = ""
            Dim strAddressLine3 As String = ""
            Dim strAddressLine4 As String = ""
            Dim strAddressLine5 As String = ""

            Dim bPartialDesptach As Boolean = False
            Dim strCurrencySymbol As String

            'Purchase
            Dim nQty As Decimal
            Dim nPrice As Decimal
            Dim strProductFullDescription As String
            Dim nQtySingle As Decimal
            Dim nPriceSingle As Decimal
            Dim strProductFullDescriptionSingle As String
            Dim nPurchaseSet As Decimal
            Dim strCCList() As String = Nothing

            Dim rowCurrCustomer As DataRow = Nothing
            Dim dsCurrCustomerList As DataSet = Nothing
            Dim strCustomerName As String = ""
            Dim strCourierUrl As String = ""
            Dim dsCourier As DataSet = Nothing
            Dim strSearchCriteria As String = ""
            Dim dsDeliveryMethodList As DataSet = Nothing

            Dim dtDespatch As DataTable = dsData.Tables("tblDespatch")
            Dim dtDespatchDetails As DataTable = dsData.Tables("tblDespatchDetail")
            Dim dtSaleDetails As DataTable = dsData.Tables("tblSaleOrder")
            Dim dtSaleDetailsDetails As DataTable = dsData.Tables("tblSaleOrderDetail")

            If IsNothing(dtDespatch) OrElse dtDespatch.Rows.Count = 0 Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtDespatchDetails) Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetails) OrElse dtSaleDetails.Rows.Count = 0 Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetailsDetails) Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            If IsDBNull(dtSaleDetails.Rows(0).Item("CustomerID")) Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            Dim nCustomerId As Integer = CType(dtSaleDetails.Rows(0).Item("CustomerID"), Integer)
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate

            ' Same customer lookup as the approval mail, but with the despatch mail type. The
            ' result must contain tblCustomer, and a null DispatchConfirmationEmailID stops the
            ' mail.
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.DistributionSaleCollected, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0)("DispatchConfirmationEmailID")) Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            'set email address
            strCurrentAddressToSend = dsCustomerList.Tables("tblCustomer").Rows(0).Item("EmailAddress").ToString

            'set all the email content information

            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_DistributionSaleCollected = False
                Exit Function
            End If

            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Your Order with " & strCompanyName & " Despatched: " & dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString & IIf(dtSaleDetails.Rows(0).Item("ChannelID").ToString.Trim = "6", " / " & dtSaleDetails.Rows(0).Item("CustomerSaleOrderRef").ToString.Trim, "")
            ' The subject set just above appends " / " and CustomerSaleOrderRef when ChannelID
            ' trims to "6"; the order line further down uses the same rule without spaces. The
            ' body uses the customer's OrganisationName, encoded, both as the greeting and as the
            ' first line of the delivery address.
            strCurrentContent = "<html><body><font face='Verdana'><b><i>" & HtmlEncodeText(dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString) & "</i></b><br><br><i>We thought you would like to know that the following items have been sent to:</i><br>" & HtmlEncodeText(dsCustomerList.Tables("tblCustomer").Rows(0).Item("OrganisationName").ToString) & "<br>"

            Dim arrAddressList As String() = SplitRichText(dtSaleDetails.Rows(0).Item("DeliveryAddress").ToString, "!")
            If Not IsNothing(arrAddressList) AndAlso arrAddressList.Length > 0 Then
                For Each item As String In arrAddressList
                    strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                Next
            End If
            strCurrentContent = strCurrentContent & "<br>"

            Dim nDeliveryMethodID As Integer = IIf(IsNumeric(dtSaleDetails.Rows(0)("DeliveryMethodID")), dtSaleDetails.Rows(0)("DeliveryMethodID"), 0)
            If nDeliveryMethodID > 0 Then
                dsDeliveryMethodList = oWS.DeliveryMethodsList(nDeliveryMethodID, cSession.DealerCode)
                If dsDeliveryMethodList.Tables("tblDeliverymethod").Rows.Count > 0 Then
                    strCurrentContent = strCurrentContent & "<b><i>Delivery Method:</i></b> " & HtmlEncodeText(dsDeliveryMethodList.Tables("tblDeliverymethod").Rows(0)("Name").ToString) & "<br>"
                End If
            End If

            strCurrentContent = strCurrentContent & "<b><i>Delivery Reference:</i></b> " & HtmlEncodeText(dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString) & "<br>"

            Dim CourierTrackingNumber As String = dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString

            ' A courier id that is neither null nor zero triggers a lookup of the courier's link.
            ' The URL is that link with the tracking number appended unchanged, so a link "L?n="
            ' and number "T1" give "L?n=T1". If no courier row comes back, the URL stays empty and
            ' no link is written.
            If Not IsDBNull(dtDespatch.Rows(0).Item("Courier")) AndAlso (dtDespatch.Rows(0).Item("Courier") <> 0) Then

                dsCourier = oWS.CourierLink(CInt(dtDespatch.Rows(0).Item("Courier")), 0, 0, cSession.DealerCode)

                If dsCourier.Tables.Count > 0 AndAlso dsCourier.Tables(0).Rows.Count > 0 Then
                    strCourierUrl = dsCourier.Tables(0).Rows(0)("CurrierLink") & CourierTrackingNumber
                End If

            End If

            If Not strCourierUrl = "" Then
                ' The URL is HTML-encoded inside the attribute, so an "&" in a query string
                ' becomes "&amp;". Mail clients decode it back when the link is followed.
                strCurrentContent = strCurrentContent & "<A HREF=""" & HtmlEncodeText(strCourierUrl) & """>Click here to view courier's site</a><br>"
            End If

            strCurrentContent = strCurrentContent & "<br><b><i>Order #:</i></b> " & HtmlEncodeText(dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString & IIf(dtSaleDetails.Rows(0).Item("ChannelID").ToString.Trim = "6", "/" & dtSaleDetails.Rows(0).Item("CustomerSaleOrderRef").ToString.Trim, "")) & " <i>(Received on " & CDate(dtSaleDetails.Rows(0).Item("SaleDate")).ToString("dd/MMM/yyyy") & ")</i><br>" & "<table>" & "<tr><th align=left>Product</th><th align=right>Qty Despatched</th><th align=right>Net (ex. VAT)</th></tr>"

            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")) Then
                strCurrencySymbol = cSession.CurrencySymbol
            Else
                strCurrencySymbol = dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")
            End If

            Dim deNetPrice As Decimal
            Dim deTotalNetPrice As Decimal = 0

            ' Only despatch lines with QtyDespatched above 0 are listed. Each is matched to its
            ' order line by SaleOrderDetailID to get the name, price and rate. A despatch line
            ' with no matching order line is skipped and is not added to the total.
            For Each odrDespatchDetails As DataRow In dtDespatchDetails.Select("QtyDespatched > 0", "", DataViewRowState.CurrentRows)

                rowOrderDetail = dtSaleDetailsDetails.Select("SaleOrderDetailID = " & odrDespatchDetails.Item("SaleOrderDetailID").ToString, "", DataViewRowState.CurrentRows)
                If rowOrderDetail.Length > 0 Then

                    ' The line amount is price × despatched quantity × rate, with nulls read as 0,
                    ' 0 and 1. For example, 9.99 × 3 × 1 gives 29.97.
                    deNetPrice = CDec(IIf(IsDBNull(rowOrderDetail(0)("SellingPrice")), 0, rowOrderDetail(0)("SellingPrice"))) * CDec(IIf(IsDBNull(odrDespatchDetails.Item("QtyDespatched")), 0, odrDespatchDetails.Item("QtyDespatched")))
                    deNetPrice = deNetPrice * (IIf(IsDBNull(rowOrderDetail(0)("ExchangeRate")), 1, rowOrderDetail(0)("ExchangeRate")))

                    strCurrentContent = strCurrentContent & "<tr>" & "<td align=left>" & HtmlEncodeText(rowOrderDetail(0).Item("ProductName").ToString) & "</td>" & "<td  align=right>" & HtmlEncodeText(odrDespatchDetails.Item("QtyDespatched").ToString) & "</td>" & "<td  align=right>" & strCurrencySymbol & Decimal.Round(deNetPrice, 2).ToString & "</td>" & "</tr>"

                    ' The total adds the unrounded line amounts and is rounded once at the end.
                    ' Two lines of 1.005 each therefore show as 1.00 but total 2.01.
                    deTotalNetPrice = deTotalNetPrice + deNetPrice

                End If
            Next odrDespatchDetails
            strCurrentContent = strCurrentContent & "<tr>" & "<td align=right><b>Total(ex. VAT)</b></td><td  align=right></td><td  align=right><b>" & strCurrencySymbol & Math.Round(deTotalNetPrice, 2).ToString & "</b></td>" & "</tr>"

            ' The closing sentence says "partially" when SaleOrderStatusID reads exactly "6", and
            ' "fully" otherwise, including when the column is null.
            strCurrentContent = strCurrentContent & "</table> <br>" & _
                                                    "<br>This " & IIf(String.Compare(dtSaleDetails.Rows(0).Item("SaleOrderStatusID").ToString, "6") = 0, "partially", "fully") & " completes your order.<br>" & _
                                                    "</font>" & _
                                                    "</body>" & _
                                                    "</HTML>"

            ' With bAttachFiles True the field is left untouched. Send then ignores it and uses
            ' the caller's path.
            If Not bAttachFiles Then
                strCurrentAttachmentFilePath = ""
            End If

            SetEmail_DistributionSaleCollected = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Builds a despatch mail only from the fulfilment import header and detail tables, one
    ''' per header row, and sends those of all rows but the last, which Send delivers. A
    ''' header row with an empty Email stops the build with False.
    ''' </summary>
    Private Function SetEmail_FulfilmentDespatchImportMail(ByRef dsData As DataSet, ByVal ShowStatus As Boolean, Optional ByVal bAttachFiles As Boolean = False, Optional ByVal bFromLablePrint As Boolean = False) As Boolean

        Try

            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim rowOrderDetail As DataRow()
            Dim rowDespatchDetail As DataRow()
            Dim strSaleOrganisation As String = ""
            Dim strAddressLine3 As String = ""
            Dim strAddressLine4 As String = ""
            Dim strAddressLine5 As String = ""

            Dim bPartialDesptach As Boolean = False
            Dim strCurrencySymbol As String

            'Purchase
            Dim nQty As Decimal
            Dim nPrice As Decimal
            Dim strProductFullDescription As String
            Dim nQtySingle As Decimal
            Dim nPriceSingle As Decimal
            Dim strProductFullDescriptionSingle As String
            Dim nPurchaseSet As Decimal
            Dim strCCList() As String = Nothing

            Dim rowCurrCustomer As DataRow = Nothing
            Dim dsCurrCustomerList As DataSet = Nothing
            Dim strCustomerName As String = ""
            Dim strCourierUrl As String = ""
            Dim dsCourier As DataSet = Nothing
            Dim strSearchCriteria As String = ""
            Dim strCompanyCity As String = ""
            Dim strCompanyRegisteredName As String = ""
            Dim dsDeliveryMethodList As DataSet = Nothing
            Dim CourierTrackingNumber As String = ""

            ' The header table supplies everything each mail needs, including customer name,
            ' address, currency, courier link and sale fields. This builder makes no customer
            ' lookup and no oWS call.
            Dim dtDespatch As DataTable = dsData.Tables("tblFulfilmentDespatchFileImportHeader")
            Dim dtDespatchDetails As DataTable = dsData.Tables("tblFulfilmentDespatchFileImportDetail")

            If IsNothing(dtDespatch) OrElse dtDespatch.Rows.Count = 0 Then
                SetEmail_FulfilmentDespatchImportMail = False
                Exit Function
            End If

            If IsNothing(dtDespatchDetails) Then
                SetEmail_FulfilmentDespatchImportMail = False
                Exit Function
            End If

            ' Each header row rebuilds the address, subject and content from scratch. Every
            ' row's mail but the last is sent at the end of its pass; the last is left for
            ' Send to deliver.
            For Each odr As DataRow In dtDespatch.Rows

                'set email address
                strCurrentAddressToSend = odr.Item("Email").ToString

                'set all the email content information
                If strCurrentAddressToSend.Length = 0 Then
                    SetEmail_FulfilmentDespatchImportMail = False
                    Exit Function
                End If

                ' Set company details

                Dim ds As DataSet = cSession.CompanyData

                ' Company name and address come from the tblCompany table of the session data
                ' rather than from GetCompanyDetails, with no fallback lookup. If that table is
                ' missing, the previous row's values are used, or empty strings for the first row.
                If Not ds Is Nothing AndAlso Not ds.Tables("tblCompany") Is Nothing AndAlso ds.Tables("tblCompany").Rows.Count > 0 Then
                    strCompanyName = ds.Tables("tblCompany").Rows(0).Item("TradingName").ToString
                    strCompanyAddress = ds.Tables("tblCompany").Rows(0).Item("FullAddress").ToString
                    strCompanyRegisteredName = ds.Tables("tblCompany").Rows(0).Item("RegisteredName").ToString
                End If

                ' set Subject
                strCurrentSubject = "Your Order with " & strCompanyName & " Despatched: " & odr.Item("SaleOrderRef").ToString & IIf(odr.Item("ChannelID").ToString.Trim = "6", " / " & odr.Item("CustomerSaleOrderRef").ToString.Trim, "")
                strCurrentContent = "<html><body><font face='Verdana'><b><i>" & HtmlEncodeText(odr.Item("OrganisationName").ToString) & "</i></b><br><br><i>We thought you would like to know that the following items have been sent to:</i><br>" & HtmlEncodeText(odr.Item("OrganisationName").ToString) & "<br>"

                Dim arrAddressList As String() = SplitRichText(odr.Item("DeliveryAddress").ToString, "!")
                If Not IsNothing(arrAddressList) AndAlso arrAddressList.Length > 0 Then
                    For Each item As String In arrAddressList
                        strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                    Next
                End If
                strCurrentContent = strCurrentContent & "<br>"

                ' The header carries the delivery method name as text. An empty value adds no
                ' line.
                If Not odr.Item("Deliverymethod").ToString = "" Then
                    strCurrentContent = strCurrentContent & "<b><i>Delivery Method:</i></b> " & HtmlEncodeText(odr.Item("Deliverymethod").ToString) & "<br>"
                End If

                strCurrentContent = strCurrentContent & "<b><i>Delivery Reference:</i></b> " & HtmlEncodeText(odr.Item("CourierTrackingNumber").ToString) & "<br>"

                CourierTrackingNumber = odr.Item("CourierTrackingNumber").ToString
                ' The URL is reset on each row so one header's courier link does not appear in the
                ' next header's mail. The link comes from the header's own CurrierLink column,
                ' with the tracking number appended.
                strCourierUrl = ""

                If Not IsDBNull(odr.Item("Courier")) AndAlso (odr.Item("Courier") <> 0) Then
                    strCourierUrl = odr.Item("CurrierLink") & CourierTrackingNumber
                End If

                If Not strCourierUrl = "" Then
                    strCurrentContent = strCurrentContent & "<A HREF=""" & HtmlEncodeText(strCourierUrl) & """>Click here to view courier's site</a><br>"
                End If

                strCurrentContent = strCurrentContent & "<br><b><i>Order #:</i></b> " & HtmlEncodeText(odr.Item("SaleOrderRef").ToString & IIf(odr.Item("ChannelID").ToString.Trim = "6", "/" & odr.Item("CustomerSaleOrderRef").ToString.Trim, "")) & " <i>(Received on " & CDate(odr.Item("SaleDate")).ToString("dd/MMM/yyyy") & ")</i><br>" & "<table>" & "<tr><th align=left>Product</th><th align=right>Qty Despatched</th><th align=right>Net (ex. VAT)</th></tr>"


                ' The currency symbol is chosen per header. A null value falls back to the
                ' session's symbol.
                If IsDBNull(odr.Item("CurrencySymbol")) Then
                    strCurrencySymbol = cSession.CurrencySymbol
                Else
                    strCurrencySymbol = odr.Item("CurrencySymbol")
                End If

                Dim deNetPrice As Decimal
                Dim deTotalNetPrice As Decimal = 0

                ' Detail lines are picked per header by DespatchID, keeping only those with
                ' QtyDespatched above 0. The price row is then looked up again in the same detail
                ' table by SaleOrderDetailID, and the first match supplies the name, price and
                ' rate.
                For Each OdrDetImporDetaill As DataRow In dtDespatchDetails.Select("QtyDespatched > 0 AND DespatchID=" & odr.Item("DespatchID").ToString, "", DataViewRowState.CurrentRows)

                    rowOrderDetail = dtDespatchDetails.Select("SaleOrderDetailID = " & OdrDetImporDetaill.Item("SaleOrderDetailID").ToString, "", DataViewRowState.CurrentRows)
                    If rowOrderDetail.Length > 0 Then

                        deNetPrice = CDec(IIf(IsDBNull(rowOrderDetail(0)("SellingPrice")), 0, rowOrderDetail(0)("SellingPrice"))) * CDec(IIf(IsDBNull(OdrDetImporDetaill.Item("QtyDespatched")), 0, OdrDetImporDetaill.Item("QtyDespatched")))
                        deNetPrice = deNetPrice * (IIf(IsDBNull(rowOrderDetail(0)("ExchangeRate")), 1, rowOrderDetail(0)("ExchangeRate")))

                        strCurrentContent = strCurrentContent & "<tr>" & "<td align=left>" & HtmlEncodeText(rowOrderDetail(0).Item("ProductName").ToString) & "</td>" & "<td  align=right>" & HtmlEncodeText(OdrDetImporDetaill.Item("QtyDespatched").ToString) & "</td>" & "<td  align=right>" & strCurrencySymbol & Decimal.Round(deNetPrice, 2).ToString & "</td>" & "</tr>"

                        deTotalNetPrice = deTotalNetPrice + deNetPrice
                    End If

                Next OdrDetImporDetaill
                ' As in the distribution despatch mail, the total adds unrounded amounts and is
                ' rounded once. It restarts at 0 for each header.
                strCurrentContent = strCurrentContent & "<tr>" & "<td align=right><b>Total(ex. VAT)</b></td><td  align=right></td><td  align=right><b>" & strCurrencySymbol & Math.Round(deTotalNetPrice, 2).ToString & "</b></td>" & "</tr>"


                strCurrentContent = strCurrentContent & "</table> <br>" & _
                                                         "<br>This " & IIf(String.Compare(odr.Item("SaleOrderStatusID").ToString, "6") = 0, "partially", "fully") & " completes your order.<br>" & _
                                                         "</font>" & _
                                                         "</body>" & _
                                                         "</HTML>"


                If Not bAttachFiles Then
                    strCurrentAttachmentFilePath = ""
                End If

                ' IsNot compares row references, so only the table's last row object is held back.
                ' With three headers, the first two are sent here without an attachment and the
                ' third is left in the fields for Send; with one header nothing is sent here. A
                ' failed send stops the loop and returns False, so Send sends nothing further, but
                ' mails already sent stay sent.
                If odr IsNot dtDespatch.Rows(dtDespatch.Rows.Count - 1) AndAlso SendEmail(strCurrentAddressToSend, strCurrentSubject, strCurrentContent, "", ShowStatus) = False Then
                    SetEmail_FulfilmentDespatchImportMail = False
                    Exit Function
                End If

            Next

            SetEmail_FulfilmentDespatchImportMail = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Builds the despatch mail for a stock transfer, addressed to the receiving site rather than
    ''' to a customer. It needs the Stocktransfer header with a ReceivingSiteID, the
    ''' Stocktransferdetail and despatch tables, and a site row with an email address. The product
    ''' table lists description and despatched quantity only, without prices or a total.
    ''' </summary>
    Private Function SetEmail_StockTransferSaleCollected(ByRef dsData As DataSet, ByVal ShowStatus As Boolean, Optional ByVal bAttachFiles As Boolean = False) As Boolean

        Try
            Dim strAddressLine2 As String = ""
            Dim strAddressLine3 As String = ""
            Dim strAddressLine4 As String = ""
            Dim strAddressLine5 As String = ""
            Dim bPartialDesptact As Boolean = False
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim rowOrderDetail As DataRow()
            Dim rowDespatchDetail As DataRow()

            Dim rowCurrCustomer As DataRow = Nothing
            Dim dsCurrCustomerList As DataSet = Nothing
            Dim strCustomerName As String = ""
            Dim strCourierUrl As String = ""
            Dim dsCourier As DataSet = Nothing
            Dim strSearchCriteria As String = ""
            Dim nSiteID As Integer = 0
            Dim dsDeliveryMethodList As DataSet = Nothing
            Dim strSiteName As String = ""
            Dim bSingleSiteIDCheck As Boolean = True
            Dim nStartSiteID As Double = 0
            Dim strAddressLine1 As String
            Dim strlineItem As String()
            Dim dtDespatch As DataTable = dsData.Tables("tblDespatch")
            Dim dtDespatchDetails As DataTable = dsData.Tables("tblDespatchDetail")
            Dim dtSaleDetails As DataTable = dsData.Tables("Stocktransfer")
            Dim dtSaleDetailsDetails As DataTable = dsData.Tables("Stocktransferdetail")
            Dim CourierTrackingNumber As String = ""
            If IsNothing(dtDespatch) OrElse dtDespatch.Rows.Count = 0 Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtDespatchDetails) Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetails) OrElse dtSaleDetails.Rows.Count = 0 Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetailsDetails) Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            ' A null ReceivingSiteID returns False before any lookup. The id is converted with
            ' CInt for the site query.
            If IsDBNull(dtSaleDetails.Rows(0).Item("ReceivingSiteID")) Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            nSiteID = CInt(dtSaleDetails.Rows(0).Item("ReceivingSiteID"))

            ' The site lookup must return rows in tblsite. The email address and site name are
            ' then read from the first table of the result.
            Dim dssiteCustomerList As DataSet = oWS.SiteList(nSiteID, cSession.DealerCode)

            If dssiteCustomerList.Tables("tblsite").Rows.Count = 0 Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If

            'set email address
            strCurrentAddressToSend = dssiteCustomerList.Tables(0).Rows(0).Item("Email").ToString
            strSiteName = dssiteCustomerList.Tables(0).Rows(0).Item("Name").ToString

            'set all the email content information
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_StockTransferSaleCollected = False
                Exit Function
            End If
            ' set Subject
            Call GetCompanyDetails(strCustomerName, strAddressLine1, strSearchCriteria, ShowStatus)
            ' GetCompanyDetails filled strCustomerName with the company's trading name, which this
            ' subject uses, together with the transfer's Reference.
            strCurrentSubject = "Your Order with " & strCustomerName & " Despatched: " & dtSaleDetails.Rows(0).Item("Reference").ToString
            strCurrentContent = "<html><body><font face='Verdana'><b><i>" & HtmlEncodeText(strSiteName) & "</i></b><br><br><i>We thought you would like to know that the following items have been sent to:</i><br>" & HtmlEncodeText(strSiteName) & "<br>"

            ' The delivery address comes from oWS.AddressList for ReceivingAddressID and is split
            ' into lines by SplitRichText, with "," as the temporary separator.
            Dim dsSiteAddress As DataSet = oWS.AddressList(CInt(dtSaleDetails.Rows(0).Item("ReceivingAddressID")), cSession.DealerCode)
            strlineItem = SplitRichText(dsSiteAddress.Tables(0).Rows(0).Item("FullAddress").ToString, ",")

            If Not IsNothing(strlineItem) AndAlso strlineItem.Length > 0 Then
                For Each item As String In strlineItem
                    strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                Next
            End If
            strCurrentContent = strCurrentContent & "<br>"

            ' Here the delivery method id is read from the despatch's Courier column, the same
            ' value used for the courier link below.
            Dim nDeliveryMethodID As Integer = IIf(IsNumeric(dtDespatch.Rows(0)("Courier")), dtDespatch.Rows(0)("Courier"), 0)
            If nDeliveryMethodID > 0 Then
                dsDeliveryMethodList = oWS.DeliveryMethodsList(nDeliveryMethodID, cSession.DealerCode)
                If dsDeliveryMethodList.Tables("tblDeliverymethod").Rows.Count > 0 Then
                    strCurrentContent = strCurrentContent & "<b><i>Delivery Method:</i></b> " & HtmlEncodeText(dsDeliveryMethodList.Tables("tblDeliverymethod").Rows(0)("Name").ToString) & "<br>"
                End If
            End If
            strCurrentContent = strCurrentContent & "<b><i>Delivery Reference:</i></b> " & HtmlEncodeText(dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString) & "<br>"
            CourierTrackingNumber = dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString
            If Not IsDBNull(dtDespatch.Rows(0).Item("Courier")) AndAlso (dtDespatch.Rows(0).Item("Courier") <> 0) Then

                dsCourier = oWS.CourierLink(CInt(dtDespatch.Rows(0).Item("Courier")), 0, 0, cSession.DealerCode)

                If dsCourier.Tables.Count > 0 AndAlso dsCourier.Tables(0).Rows.Count > 0 Then
                    strCourierUrl = dsCourier.Tables(0).Rows(0)("CurrierLink") & CourierTrackingNumber
                End If
            End If

            If Not strCourierUrl = "" Then
                strCurrentContent = strCurrentContent & "<A HREF=""" & HtmlEncodeText(strCourierUrl) & """>Click here to view courier's site</a><br>"
            End If
            strCurrentContent = strCurrentContent & "<br><b><i>Order #:</i></b> " & HtmlEncodeText(dtSaleDetails.Rows(0).Item("Reference").ToString) & " <i>(Received on " & CDate(dtSaleDetails.Rows(0).Item("OrderDate")).ToString("dd/MMM/yyyy") & ")</i><br>" & "<table>" & "<tr><th align=left>Product</th><th align=right>Qty Despatched</th></tr>"

            Dim deProductPrice As Decimal
            Dim deTotalProductPrice As Decimal = 0

            For Each OdrDespatchDetails As DataRow In dtDespatchDetails.Select("QtyDespatched > 0", "", DataViewRowState.CurrentRows)

                ' Despatch lines are matched to transfer lines by StockTransferDetailID. A
                ' despatch line without a match is left out.
                rowOrderDetail = dtSaleDetailsDetails.Select("StockTransferDetailID = " & OdrDespatchDetails.Item("StockTransferDetailID").ToString, "", DataViewRowState.CurrentRows)
                If rowOrderDetail.Length > 0 Then

                    strCurrentContent = strCurrentContent & "<tr>" & "<td align=left>" & HtmlEncodeText(rowOrderDetail(0).Item("DesCription").ToString) & "</td>" & "<td  align=right>" & HtmlEncodeText(OdrDespatchDetails.Item("QtyDespatched").ToString) & "</td>" & "</tr>"

                    deTotalProductPrice = deTotalProductPrice + deProductPrice
                End If

            Next OdrDespatchDetails

            If Not bAttachFiles Then
                strCurrentAttachmentFilePath = ""
            End If

            SetEmail_StockTransferSaleCollected = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Builds the despatch mail for a consumer sale from the same four tables and with the same
    ''' checks as SetEmail_DistributionSaleCollected. The greeting and first address line use the
    ''' customer's DisplayName instead of OrganisationName. The lookup passes the
    ''' DistributionSaleCollected type and requires DispatchConfirmationEmailID, so both despatch
    ''' mails follow the same customer setting. Amounts, total and closing sentence are computed the
    ''' same way.
    ''' </summary>
    Private Function SetEmail_ConsumerSaleCollected(ByRef dsData As DataSet, ByVal ShowStatus As Boolean, Optional ByVal bAttachFiles As Boolean = False) As Boolean

        Try
            Dim strAddressLine2 As String = ""
            Dim strAddressLine3 As String = ""
            Dim strAddressLine4 As String = ""
            Dim strAddressLine5 As String = ""
            Dim bPartialDesptact As Boolean = False
            Dim rowCurrCustomer As DataRow = Nothing
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim rowOrderDetail As DataRow()
            Dim rowDespatchDetail As DataRow()

            Dim dsCurrCustomerList As DataSet = Nothing
            Dim strCustomerName As String = ""
            Dim strCourierUrl As String = ""
            Dim dsCourier As DataSet = Nothing
            Dim strSearchCriteria As String = ""
            Dim nCustomerId As Integer = 0
            Dim dsDeliveryMethodList As DataSet = Nothing
            Dim strCurrencySymbol As String

            Dim dtDespatch As DataTable = dsData.Tables("tblDespatch")
            Dim dtDespatchDetails As DataTable = dsData.Tables("tblDespatchDetail")
            Dim dtSaleDetails As DataTable = dsData.Tables("tblSaleOrder")
            Dim dtSaleDetailsDetails As DataTable = dsData.Tables("tblSaleOrderDetail")
            Dim CourierTrackingNumber As String = ""
            If IsNothing(dtDespatch) OrElse dtDespatch.Rows.Count = 0 Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtDespatchDetails) Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetails) OrElse dtSaleDetails.Rows.Count = 0 Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            If IsNothing(dtSaleDetailsDetails) Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            If IsDBNull(dtSaleDetails.Rows(0).Item("CustomerID")) Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            nCustomerId = CInt(dtSaleDetails.Rows(0).Item("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.DistributionSaleCollected, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0)("DispatchConfirmationEmailID")) Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            'set email address
            strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            Dim strName As String = rowCurrCustomer("DisplayName").ToString

            'set all the email content information
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_ConsumerSaleCollected = False
                Exit Function
            End If

            ' Set company details

            Call GetCompanyDetails(strCustomerName, strAddressLine2, strSearchCriteria, ShowStatus)

            ' set Subject
            strCurrentSubject = "Your Order with " & strCustomerName & " Despatched: " & dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString & IIf(dtSaleDetails.Rows(0).Item("ChannelID").ToString.Trim = "6", " / " & dtSaleDetails.Rows(0).Item("CustomerSaleOrderRef").ToString.Trim, "")

            strCurrentContent = "<html><body><font face='Verdana'><b><i>" & HtmlEncodeText(strName) & "</i></b><br><br><i>We thought you would like to know that the following items have been sent to:</i><br>" & HtmlEncodeText(strName) & "<br>"

            Dim arrAddressList As String() = SplitRichText(dtSaleDetails.Rows(0).Item("DeliveryAddress").ToString, "!")
            If Not IsNothing(arrAddressList) AndAlso arrAddressList.Length > 0 Then
                For Each item As String In arrAddressList
                    strCurrentContent = strCurrentContent & HtmlEncodeText(item) & "<br>"
                Next
            End If
            strCurrentContent = strCurrentContent & "<br>"

            Dim nDeliveryMethodID As Integer = IIf(IsNumeric(dtSaleDetails.Rows(0)("DeliveryMethodID")), dtSaleDetails.Rows(0)("DeliveryMethodID"), 0)
            If nDeliveryMethodID > 0 Then
                dsDeliveryMethodList = oWS.DeliveryMethodsList(nDeliveryMethodID, cSession.DealerCode)
                If dsDeliveryMethodList.Tables("tblDeliverymethod").Rows.Count > 0 Then
                    strCurrentContent = strCurrentContent & "<b><i>Delivery Method:</i></b> " & HtmlEncodeText(dsDeliveryMethodList.Tables("tblDeliverymethod").Rows(0)("Name").ToString) & "<br>"
                End If
            End If

            strCurrentContent = strCurrentContent & "<b><i>Delivery Reference:</i></b> " & HtmlEncodeText(dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString) & "<br>"

            CourierTrackingNumber = dtDespatch.Rows(0).Item("CourierTrackingNumber").ToString

            If Not IsDBNull(dtDespatch.Rows(0).Item("Courier")) AndAlso (dtDespatch.Rows(0).Item("Courier") <> 0) Then

                dsCourier = oWS.CourierLink(CInt(dtDespatch.Rows(0).Item("Courier")), 0, 0, cSession.DealerCode)

                If dsCourier.Tables.Count > 0 AndAlso dsCourier.Tables(0).Rows.Count > 0 Then
                    strCourierUrl = dsCourier.Tables(0).Rows(0)("CurrierLink") & CourierTrackingNumber
                End If

            End If

            If Not strCourierUrl = "" Then
                strCurrentContent = strCurrentContent & "<A HREF=""" & HtmlEncodeText(strCourierUrl) & """>Click here to view courier's site</a><br>"
            End If
            ' The order line repeats the ChannelID "6" rule: CustomerSaleOrderRef is appended
            ' after a "/" only in that case.
            strCurrentContent = strCurrentContent & "<br><b><i>Order #:</i></b> " & HtmlEncodeText(dtSaleDetails.Rows(0).Item("SaleOrderRef").ToString & IIf(dtSaleDetails.Rows(0).Item("ChannelID").ToString.Trim = "6", "/" & dtSaleDetails.Rows(0).Item("CustomerSaleOrderRef").ToString.Trim, "")) & " <i>(Received on " & CDate(dtSaleDetails.Rows(0).Item("SaleDate")).ToString("dd/MMM/yyyy") & ")</i><br>" & "<table>" & "<tr><th align=left>Product</th><th align=right>Qty Despatched</th><th align=right>Net (ex. VAT)</th></tr>"

            If IsDBNull(dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")) Then
                strCurrencySymbol = cSession.CurrencySymbol
            Else
                strCurrencySymbol = dsCustomerList.Tables("tblCustomer").Rows(0).Item("CurrencySymbol")
            End If

            Dim deProductPrice As Decimal
            Dim deTotalProductPrice As Decimal = 0

            For Each OdrDespatchDetails As DataRow In dtDespatchDetails.Select("QtyDespatched > 0", "", DataViewRowState.CurrentRows)

                rowOrderDetail = dtSaleDetailsDetails.Select("SaleOrderDetailID = " & OdrDespatchDetails.Item("SaleOrderDetailID").ToString, "", DataViewRowState.CurrentRows)
                If rowOrderDetail.Length > 0 Then

                    deProductPrice = CDec(IIf(IsDBNull(rowOrderDetail(0)("SellingPrice")), 0, rowOrderDetail(0)("SellingPrice"))) * CDec(IIf(IsDBNull(OdrDespatchDetails.Item("QtyDespatched")), 0, OdrDespatchDetails.Item("QtyDespatched")))
                    deProductPrice = deProductPrice * (IIf(IsDBNull(rowOrderDetail(0)("ExchangeRate")), 1, rowOrderDetail(0)("ExchangeRate")))


                    strCurrentContent = strCurrentContent & "<tr>" & "<td align=left>" & HtmlEncodeText(rowOrderDetail(0).Item("ProductName").ToString) & "</td>" & "<td  align=right>" & HtmlEncodeText(OdrDespatchDetails.Item("QtyDespatched").ToString) & "</td>" & "<td  align=right>" & strCurrencySymbol & Decimal.Round(deProductPrice, 2).ToString & "</td>" & "</tr>"

                    deTotalProductPrice = deTotalProductPrice + deProductPrice
                End If

            Next OdrDespatchDetails
            ' The total is the unrounded sum of the listed line amounts, rounded once to two
            ' places.
            strCurrentContent = strCurrentContent & "<tr>" & "<td align=right><b>Total(ex. VAT)</b></td><td  align=right></td><td  align=right><b>" & strCurrencySymbol & Math.Round(deTotalProductPrice, 2).ToString & "</b></td>" & "</tr>"

            strCurrentContent = strCurrentContent & "</table> <br>" & _
                                                    "<br>This " & IIf(String.Compare(dtSaleDetails.Rows(0).Item("SaleOrderStatusID").ToString, "6") = 0, "partially", "fully") & " completes your order.<br>" & _
                                                    "</font>" & _
                                                    "</body>" & _
                                                    "</HTML>"

            If Not bAttachFiles Then
                strCurrentAttachmentFilePath = ""
            End If

            SetEmail_ConsumerSaleCollected = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a statement mail that carries the caller's file as its attachment and sets no body,
    ''' so the mail is the attachment plus the empty body left by Send. The address is SendAddress
    ''' when non-blank, otherwise the customer's stored email. The subject names the company and
    ''' adds the customer reference in square brackets when there is one, for example "Account
    ''' Statement with X [R1]".
    ''' </summary>
    Private Function SetEmail_AccountStatement(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal SendAddress As String = "") As Boolean
        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            'Get Data for Site
            Dim dtCurrDatatable As DataTable

            dtCurrDatatable = dsData.Tables("tblCustomer")
            strCurrentAddressToSend = SendAddress
            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_AccountStatement = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_AccountStatement = False
                Exit Function
            End If

            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            ' The lookup passes None, and no confirmation setting is checked afterwards. Any
            ' customer with a row and an address can receive a statement.
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_AccountStatement = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            ' The method fails here only when neither the argument nor the customer record
            ' supplies an address.
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_AccountStatement = False
                Exit Function
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If dtCurrDatatable.Rows(0)("CustomerReference").ToString = "" Then
                strCurrentSubject = "Account Statement with " & strCompanyName
            Else
                strCurrentSubject = "Account Statement with " & strCompanyName & " [" & dtCurrDatatable.Rows(0)("CustomerReference").ToString & "]"
            End If

            strCurrentAttachmentFilePath = strAttachmentFile

            SetEmail_AccountStatement = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares an invoice mail whose body is the caller's Message and whose attachment is the
    ''' caller's file. It requires rows in tblCustomer and tblInvoice and a non-null CustomerID. The
    ''' address is EmailAddress when non-blank, otherwise the customer's.
    ''' </summary>
    Private Function SetEmail_Invoice(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal EmailAddress As String = "", Optional ByVal Subject As String = "", Optional ByVal Message As String = "", Optional ByVal strHTMLFilePath As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean
        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            Dim dtCurrDatatable As DataTable = dsData.Tables("tblCustomer")
            Dim dtInvoice As DataTable = dsData.Tables("tblInvoice")

            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_Invoice = False
                Exit Function
            End If

            If IsNothing(dtInvoice) OrElse dtInvoice.Rows.Count = 0 Then
                SetEmail_Invoice = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_Invoice = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_Invoice = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            strCurrentAddressToSend = EmailAddress
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_Invoice = False
                Exit Function
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                ' The default subject uses the first invoice row, for example "Invoice with X
                ' [INV1]".
                strCurrentSubject = "Invoice with " & strCompanyName & " [" & dtInvoice.Rows(0).Item("InvoiceReference").ToString & "]"
            Else
                strCurrentSubject = Subject
            End If

            strCurrentContent = Message

            ' The body is plain text only when there is no HTML file and the mail is not
            ' customizable. A customizable mail without a file is HTML. Any HTML file makes it
            ' HTML, which matches SendEmail putting the file's text into the body.
            If strHTMLFilePath.Trim.Equals("") AndAlso Not IsCustomizable Then
                mIsBodyHtml = False
            Else
                mIsBodyHtml = True
            End If

            strCurrentAttachmentFilePath = strAttachmentFile

            SetEmail_Invoice = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a receipt mail. tblInvoice is optional.
    ''' </summary>
    Private Function SetEmail_Receiept(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal EmailAddress As String = "", Optional ByVal Subject As String = "", Optional ByVal Message As String = "", Optional ByVal strHTMLFilePath As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean
        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            Dim dtCurrDatatable As DataTable = dsData.Tables("tblCustomer")
            Dim dtInvoice As DataTable

            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_Receiept = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_Receiept = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_Receiept = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            strCurrentAddressToSend = EmailAddress
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            ' tblInvoice is read only when the data set contains it. Without it, the default
            ' subject names the company. With it, the subject names SaleNo and InvoiceReference
            ' from the first row, which must then exist or the Catch returns False.
            If dsData.Tables.Contains("tblInvoice") Then
                dtInvoice = dsData.Tables("tblInvoice")
            End If
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_Receiept = False
                Exit Function
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                If dtInvoice Is Nothing Then
                    strCurrentSubject = "Receipt with " & strCompanyName
                Else
                    strCurrentSubject = "Receipt for your payment for " & dtInvoice.Rows(0).Item("SaleNo").ToString & " [" & dtInvoice.Rows(0).Item("InvoiceReference").ToString & "]"
                End If
            Else
                strCurrentSubject = Subject
            End If

            strCurrentContent = Message

            ' Send passes only the first four arguments. Through Send this flag is therefore set
            ' False and Message is empty, unless Send's strHTMLFilePath later supplies a body in
            ' SendEmail.
            If strHTMLFilePath.Trim.Equals("") AndAlso Not IsCustomizable Then
                mIsBodyHtml = False
            Else
                mIsBodyHtml = True
            End If

            strCurrentAttachmentFilePath = strAttachmentFile

            SetEmail_Receiept = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a credit-note mail in the same way as the invoice mail: same required tables and
    ''' address fallback, the caller's Message as body and file as attachment. The default subject
    ''' is "Credit Note with &lt;company&gt; [&lt;InvoiceReference&gt;]". Unlike the invoice, the
    ''' body is HTML only when IsCustomizable is True, with no HTML-file condition.
    ''' </summary>
    Private Function SetEmail_CreditNote(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal EmailAddress As String = "", Optional ByVal Subject As String = "", Optional ByVal Message As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean

        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            'Get Data for Site
            Dim dtCurrDatatable As DataTable
            Dim dtInvoice As DataTable

            dtCurrDatatable = dsData.Tables("tblCustomer")
            dtInvoice = dsData.Tables("tblInvoice")
            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_CreditNote = False
                Exit Function
            End If

            If IsNothing(dtInvoice) OrElse dtInvoice.Rows.Count = 0 Then
                SetEmail_CreditNote = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_CreditNote = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_CreditNote = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            strCurrentAddressToSend = EmailAddress
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_CreditNote = False
                Exit Function
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                strCurrentSubject = "Credit Note with " & strCompanyName & " [" & dtInvoice.Rows(0).Item("InvoiceReference").ToString & "]"
            Else
                strCurrentSubject = Subject
            End If
            strCurrentContent = Message

            ' The flag is set explicitly in both cases, so the True left by Send does not apply
            ' here.
            mIsBodyHtml = False
            If IsCustomizable Then
                mIsBodyHtml = True
            End If


            strCurrentAttachmentFilePath = strAttachmentFile

            SetEmail_CreditNote = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a remittance-advice mail with the caller's Message as a plain-text body and the
    ''' caller's file as the attachment. The address is Email when non-blank, otherwise the
    ''' customer's. The default subject names the company.
    ''' </summary>
    Private Function SetEmail_RemittenceAdvice(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal Email As String = "", Optional ByVal strFileAttachmentArr As String() = Nothing, Optional ByVal Subject As String = "", Optional ByVal Message As String = "") As Boolean

        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            'Get Data for Site
            Dim dtCurrDatatable As DataTable

            dtCurrDatatable = dsData.Tables("tblCustomer")

            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_RemittenceAdvice = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_RemittenceAdvice = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_RemittenceAdvice = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            strCurrentAddressToSend = Email
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            ' The method fails only when both the resolved address and the Email argument are
            ' empty.
            If strCurrentAddressToSend.Length = 0 And Email.Length = 0 Then
                SetEmail_RemittenceAdvice = False
                Exit Function
            End If

            If strCurrentAddressToSend.Length = 0 Then
                strCurrentAddressToSend = Email
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                strCurrentSubject = "Remittance Advice with " & strCompanyName
            Else
                strCurrentSubject = Subject
            End If

            strCurrentAttachmentFilePath = strAttachmentFile

            strCurrentContent = Message
            mIsBodyHtml = False

            SetEmail_RemittenceAdvice = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a mail with the company name in the subject, the caller's address and file, and no
    ''' body. It needs no data set, customer lookup or address check, so the address reaches
    ''' SendEmail exactly as given.
    ''' </summary>
    Private Function SetMail_CommissionDisputeNetworkEnquiry(ByVal strAttachmentFile As String, ByVal strAdressToSend As String, ByVal ShowStatus As Boolean) As Boolean

        Try
            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Commission Dispute Network Enquiry with " & strCompanyName

            strCurrentAddressToSend = strAdressToSend
            strCurrentAttachmentFilePath = strAttachmentFile
            SetMail_CommissionDisputeNetworkEnquiry = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a self-bill mail in the same way as the remittance advice. Differences: the body
    ''' becomes HTML when IsCustomizable is True, and the file paths in strFileAttachmentArr are
    ''' kept for SendEmail. The default subject is "SelfBill with &lt;company&gt;".
    ''' </summary>
    Private Function SetEmail_SelfBill(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal Email As String = "", Optional ByVal strFileAttachmentArr As String() = Nothing, Optional ByVal Subject As String = "", Optional ByVal Message As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean
        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            'Get Data for Site
            Dim dtCurrDatatable As DataTable

            dtCurrDatatable = dsData.Tables("tblCustomer")

            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_SelfBill = False
                Exit Function
            End If

            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_SelfBill = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)

            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_SelfBill = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            strCurrentAddressToSend = Email
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            If strCurrentAddressToSend.Length = 0 And Email.Length = 0 Then
                SetEmail_SelfBill = False
                Exit Function
            End If

            If strCurrentAddressToSend.Length = 0 Then
                strCurrentAddressToSend = Email
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                strCurrentSubject = "SelfBill with " & strCompanyName
            Else
                strCurrentSubject = Subject
            End If

            strCurrentContent = Message


            mIsBodyHtml = False
            If IsCustomizable Then
                mIsBodyHtml = True
            End If

            strCurrentAttachmentFilePath = strAttachmentFile
            ' The SMTP path attaches these files in addition to the main one. Send clears
            ' them before the next mail.
            mstrFileAttachmentArr = strFileAttachmentArr

            SetEmail_SelfBill = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares a purchase-order mail to the supplier named in the first PurchaseOrder row, with
    ''' the caller's file attached and no body. The supplier must be in tblSupplier with a non-null
    ''' PurchaseOrderEmail. The subject carries the order's Reference in brackets. A missing
    ''' PurchaseOrder table or row throws, and the Catch reports it and returns False.
    ''' </summary>
    Private Function SetEmail_PurchaseOrder(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean) As Boolean
        Try
            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strComRegistration As String = ""
            Dim rowCurrSupplier As DataRow()

            Dim dtSupplier As DataTable = dsData.Tables("tblSupplier")
            Dim dtPurchaseOrder As DataTable = dsData.Tables("PurchaseOrder")

            If IsNothing(dtSupplier) OrElse dtSupplier.Rows.Count = 0 Then
                SetEmail_PurchaseOrder = False
                Exit Function
            End If

            ' The id is formatted into the filter text, so 42 gives "SupplierID=42". Select
            ' returns every matching row, and only the first is used.
            Dim intSuppID As Integer = CInt(dtPurchaseOrder.Rows(0).Item("SupplierID"))
            rowCurrSupplier = dtSupplier.Select("SupplierID=" & intSuppID)

            If rowCurrSupplier.Length <= 0 Then
                SetEmail_PurchaseOrder = False
                Exit Function
            End If
            If IsDBNull(rowCurrSupplier(0)("PurchaseOrderEmail")) Then
                SetEmail_PurchaseOrder = False
                Exit Function
            End If
            strCurrentAddressToSend = rowCurrSupplier(0)("PurchaseOrderEmail").ToString

            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strComRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Purchase Order with " & strCompanyName & " [" & dtPurchaseOrder.Rows(0).Item("Reference").ToString & "]"

            ' add filled information 
            strCurrentAttachmentFilePath = strAttachmentFile
            SetEmail_PurchaseOrder = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Function

    ''' <summary>
    ''' Runs the same steps as SetEmail_PurchaseOrder on the same tables and builds the same subject
    ''' and attachment. Send reaches it through its own mail type.
    ''' </summary>
    Private Function SetEmail_PurchaseOrderForSO(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean) As Boolean
        Try
            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strComRegistration As String = ""
            Dim rowCurrSupplier As DataRow()

            Dim dtSupplier As DataTable = dsData.Tables("tblSupplier")
            Dim dtPurchaseOrder As DataTable = dsData.Tables("PurchaseOrder")

            If IsNothing(dtSupplier) OrElse dtSupplier.Rows.Count = 0 Then
                SetEmail_PurchaseOrderForSO = False
                Exit Function
            End If

            Dim intSuppID As Integer = CInt(dtPurchaseOrder.Rows(0).Item("SupplierID"))
            rowCurrSupplier = dtSupplier.Select("SupplierID=" & intSuppID)

            If rowCurrSupplier.Length <= 0 Then
                SetEmail_PurchaseOrderForSO = False
                Exit Function
            End If
            If IsDBNull(rowCurrSupplier(0)("PurchaseOrderEmail")) Then
                SetEmail_PurchaseOrderForSO = False
                Exit Function
            End If
            strCurrentAddressToSend = rowCurrSupplier(0)("PurchaseOrderEmail").ToString

            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strComRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Purchase Order with " & strCompanyName & " [" & dtPurchaseOrder.Rows(0).Item("Reference").ToString & "]"

            ' add filled information 
            strCurrentAttachmentFilePath = strAttachmentFile
            SetEmail_PurchaseOrderForSO = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Function

    ''' <summary>
    ''' Prepares a one-line mail carrying the passcode from the first tblEmployee row to that row's
    ''' Email address. This builder leaves mIsBodyHtml as Send set it, so the plain sentence is sent
    ''' flagged as HTML. A missing table, no rows or a null Email returns False.
    ''' </summary>
    Private Function SetEmail_TwoFactorAuthenticateExportPersonalData(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean) As Boolean
        Try

            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strComRegistration As String = ""
            Dim dtempolyee As DataTable = dsData.Tables("tblEmployee")
            Dim OTP As String
            If IsNothing(dtempolyee) OrElse dtempolyee.Rows.Count = 0 Then
                SetEmail_TwoFactorAuthenticateExportPersonalData = False
                Exit Function
            ElseIf IsDBNull(dtempolyee.Rows(0)("Email")) Then
                SetEmail_TwoFactorAuthenticateExportPersonalData = False
                Exit Function
            End If

            'set email address
            strCurrentAddressToSend = dtempolyee.Rows(0)("Email").ToString

            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strComRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "One Time Passcode(OTP) Authentication For Exporting Personal Information"
            ' The passcode is read as text, so a DBNull OTP becomes an empty string in the body.
            OTP = dtempolyee.Rows(0)("OTP").ToString
            strCurrentContent = "One time passcode(OTP) of data exporting: " & OTP
            ' add filled information 
            strCurrentAttachmentFilePath = strAttachmentFile
            SetEmail_TwoFactorAuthenticateExportPersonalData = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Function

    ''' <summary>
    ''' Prepares a mail to the CustomerEmail of the first tblPrivacyPolicy row with the caller's
    ''' file attached. The subject names the company, and the body's only line is the customer's
    ''' name, shown as four asterisks when the name is null.
    ''' </summary>
    Private Function SetEmail_SendEmailPrivacyPolicy(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean) As Boolean
        Try

            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strComRegistration As String = ""
            Dim dtPrivacyPolicy As DataTable = dsData.Tables("tblPrivacyPolicy")
            Dim CustomerName As String
            If IsNothing(dtPrivacyPolicy) OrElse dtPrivacyPolicy.Rows.Count = 0 Then
                SetEmail_SendEmailPrivacyPolicy = False
                Exit Function
            ElseIf IsDBNull(dtPrivacyPolicy.Rows(0)("CustomerEmail")) Then
                SetEmail_SendEmailPrivacyPolicy = False
                Exit Function
            End If
            'set email address
            strCurrentAddressToSend = dtPrivacyPolicy.Rows(0)("CustomerEmail").ToString
            ' Set customer name
            If Not IsDBNull(dtPrivacyPolicy.Rows(0)("CustomerFullName")) Then
                CustomerName = dtPrivacyPolicy.Rows(0)("CustomerFullName").ToString
            Else
                CustomerName = "****"
            End If
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strComRegistration, ShowStatus)
            ' set Subject
            strCurrentSubject = "Privacy policy of " & strCompanyName
            strCurrentContent = "Customer Name: " & CustomerName
            ' add filled information 
            strCurrentAttachmentFilePath = strAttachmentFile
            SetEmail_SendEmailPrivacyPolicy = True
        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Function

    ''' <summary>
    ''' Prepares a contract-agreement mail with the same checks and address fallback as the invoice
    ''' mail. The body is two lines, company name and company address, joined by a line feed. When
    ''' the mail is sent as HTML that line feed renders as a space. When strHTMLFilePath is set,
    ''' SendEmail replaces the body with the file's text.
    ''' </summary>
    Private Function SetEmail_ContractAgreement(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean, Optional ByVal EmailAddress As String = "", Optional ByVal Subject As String = "", Optional ByVal Message As String = "", Optional ByVal strHTMLFilePath As String = "", Optional ByVal IsCustomizable As Boolean = False) As Boolean
        Try
            'Declare Site Propertises
            Dim strCompanyAddress As String = ""
            Dim strCompanyRegistration As String = ""
            Dim strCompanyName As String = ""
            Dim rowCurrCustomer As DataRow
            Dim dsCurrCustomerList As DataSet

            'Get Data for Site
            Dim dtCurrDatatable As DataTable


            dtCurrDatatable = dsData.Tables("tblCustomer")

            If IsNothing(dtCurrDatatable) OrElse dtCurrDatatable.Rows.Count = 0 Then
                SetEmail_ContractAgreement = False
                Exit Function
            End If


            If IsDBNull(dtCurrDatatable.Rows(0)("CustomerID")) Then
                SetEmail_ContractAgreement = False
                Exit Function
            End If
            Dim nCustomerId As Integer = CInt(dtCurrDatatable.Rows(0)("CustomerID"))
            Dim oAuthenticate As New ws.cCalritroAuthentication
            oAuthenticate.UserName = cSession.UserName
            oAuthenticate.Password = cSession.Password
            oWS.cCalritroAuthenticationValue = oAuthenticate
            Dim dsCustomerList As DataSet = oWS.CustomerListForEmailing(nCustomerId, enumMailType.None, cSession.DealerCode)
            If dsCustomerList.Tables("tblCustomer").Rows.Count = 0 Then
                SetEmail_ContractAgreement = False
                Exit Function
            End If

            rowCurrCustomer = dsCustomerList.Tables("tblCustomer").Rows(0)

            'set email address

            strCurrentAddressToSend = EmailAddress
            If strCurrentAddressToSend.Trim = "" Then strCurrentAddressToSend = rowCurrCustomer("EmailAddress").ToString
            'set all the email content information
            Dim strName As String = rowCurrCustomer("DisplayName").ToString
            If strCurrentAddressToSend.Length = 0 Then
                SetEmail_ContractAgreement = False
                Exit Function
            End If
            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strCompanyRegistration, ShowStatus)

            ' set Subject
            If Subject.Trim.Equals("") Then
                strCurrentSubject = "Contract Agreement with " & strCompanyName
            Else
                strCurrentSubject = Subject
            End If

            ' The company details come from GetCompanyDetails above; empty values still produce
            ' both labels.
            strCurrentContent = "Company Name   :" & strCompanyName & vbLf & "Company Address  :" & strCompanyAddress


            ' Same plain-text rule as the invoice: only no HTML file together with not
            ' customizable gives a plain-text body.
            If strHTMLFilePath.Trim.Equals("") AndAlso Not IsCustomizable Then
                mIsBodyHtml = False
            Else
                mIsBodyHtml = True
            End If

            strCurrentAttachmentFilePath = strAttachmentFile

            SetEmail_ContractAgreement = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try

    End Function

    ''' <summary>
    ''' Prepares an HTML mail to the ToEmailAddress of the first tblEmployee row. The body contains
    ''' that row's DealerLoginUsername and DealerLoginPassword, followed by the company name,
    ''' address and registered name. A missing table, no rows or a null address returns False.
    ''' </summary>
    Private Function SetEmail_SendEmailDealerLoginPassword(ByRef dsData As DataSet, ByVal strAttachmentFile As String, ByVal ShowStatus As Boolean) As Boolean
        Try

            Dim strCompanyName As String = ""
            Dim strCompanyAddress As String = ""
            Dim strComRegistration As String = ""
            Dim dtSendEmail As DataTable = dsData.Tables("tblEmployee")
            Dim strUsername As String
            Dim strPassword As String
            If IsNothing(dtSendEmail) OrElse dtSendEmail.Rows.Count = 0 Then
                SetEmail_SendEmailDealerLoginPassword = False
                Exit Function
            ElseIf IsDBNull(dtSendEmail.Rows(0)("ToEmailAddress")) Then
                SetEmail_SendEmailDealerLoginPassword = False
                Exit Function
            End If

            'set email address
            strCurrentAddressToSend = dtSendEmail.Rows(0)("ToEmailAddress").ToString

            ' Set company details
            Call GetCompanyDetails(strCompanyName, strCompanyAddress, strComRegistration, ShowStatus)

            ' set Subject
            strCurrentSubject = "Dealer login information from " & strCompanyName
            strUsername = dtSendEmail.Rows(0)("DealerLoginUsername").ToString
            strPassword = dtSendEmail.Rows(0)("DealerLoginPassword").ToString
            ' Every value placed in the markup is HTML-encoded, so a password containing "<" or
            ' "&" appears exactly as stored.
            strCurrentContent = "<html><body><font face='Verdana'><b>This is first login password</b><br><br>User Name:- " & HtmlEncodeText(strUsername) & "<br>Password:- " & HtmlEncodeText(strPassword) & "<br><i>You must change the password when first login.</i><br><br>" & HtmlEncodeText(strCompanyName) & "<br>" & HtmlEncodeText(strCompanyAddress) & "<br>" & HtmlEncodeText(strComRegistration) & "</body></HTML>"

            ' add filled information 
            strCurrentAttachmentFilePath = strAttachmentFile
            SetEmail_SendEmailDealerLoginPassword = True

        Catch ex As Exception
            Cursor.Current = cSession.NormalMousePointer
            If ShowStatus Then MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Function

#End Region

End Class
