''' <summary>
''' Builds an email preview and collects the send details for it. Before showing the form, the
''' caller sets properties such as EmailType, EmailData, MainPerson, Company, Reference,
''' ApplicationID, Site and LanguageCode. On load, Initialize picks a template and fills in
''' defaults. GetXML then builds an XML document from the supplied data, Transform applies the
''' template to it as XSLT, and the resulting HTML is written into the browser control in design
''' mode. After the form closes, the caller reads IsComplete, EmailSendAdd, EmailSendAddCC, Subject
''' and Message, which OK fills from the controls. Initialize must run before GetXML because it may
''' set Company and always sets the template that Transform needs.
''' </summary>
Public Class frmCustomizableEmailSend

#Region "property variables"
    ''' <summary>
    ''' Holds the data read by GetInvoiceXML, which looks for the tables "tblInvoice" and
    ''' "tblInvoiceDetail" in it.
    ''' </summary>
    Private mds As DataSet
    Private mEType As Integer
    Private mMainPerson As String
    Private mCompanyName As String
    Private mApplicationID As Integer
    Private mLanguageCode As String
    Private mSiteID As Integer
    ''' <summary>
    ''' XSLT text of the chosen template. Only Initialize sets it, and only when a matching template
    ''' is found. If it stays Nothing, the StringReader in Transform throws, and the load handler
    ''' shows that message.
    ''' </summary>
    Private mTemplate As String
    Private mReference As String
    Private mEmailSendAdd As String
    Private mEmailSendAddCC() As String
    Private mSubject As String
    Private mMessage As String
    ''' <summary>
    ''' Initialize resets this to False, and only a successful OK sets it to True, so the caller can
    ''' tell a confirmed send from a cancel or a closed window.
    ''' </summary>
    Private mIsComplete As Boolean
    Private mEffectiveDate As DateTime
    Private mCustomerID As Integer
    Private mInvoiceID As Integer
    Private mPaymentID As Integer
    Private fileData As Byte()
#End Region

#Region "properties"
    Public Property IsComplete() As Boolean
        Get
            Return mIsComplete
        End Get
        Set(value As Boolean)
            mIsComplete = value
        End Set
    End Property
    Public Property Message() As String
        Get
            Return mMessage
        End Get
        Set(value As String)
            mMessage = value
        End Set
    End Property
    Public Property Subject() As String
        Get
            Return mSubject
        End Get
        Set(value As String)
            mSubject = value
        End Set
    End Property
    Public Property EmailSendAddCC() As String()
        Get
            Return mEmailSendAddCC
        End Get
        Set(value As String())
            mEmailSendAddCC = value
        End Set
    End Property
    Public Property EmailSendAdd() As String
        Get
            Return mEmailSendAdd
        End Get
        Set(value As String)
            mEmailSendAdd = value
        End Set
    End Property
    Public Property Reference() As String
        Get
            Return mReference
        End Get
        Set(value As String)
            mReference = value
        End Set
    End Property
    Public Property Site() As Integer
        Get
            Return mSiteID
        End Get
        Set(value As Integer)
            mSiteID = value
        End Set
    End Property
    Public Property LanguageCode() As String
        Get
            Return mLanguageCode
        End Get
        Set(value As String)
            mLanguageCode = value
        End Set
    End Property
    Public Property ApplicationID() As Integer
        Get
            Return mApplicationID
        End Get
        Set(value As Integer)
            mApplicationID = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the text box directly, whereas EmailSendAdd is only filled from it when OK
    ''' is pressed.
    ''' </summary>
    Public Property SendAddress() As String
        Get
            Return txtEmail.Text
        End Get
        Set(value As String)
            txtEmail.Text = value
        End Set
    End Property
    Public Property EmailData() As DataSet
        Get
            Return mds
        End Get
        Set(value As DataSet)
            mds = value
        End Set
    End Property
    Public Property MainPerson() As String
        Get
            Return mMainPerson
        End Get
        Set(value As String)
            mMainPerson = value
        End Set
    End Property
    Public Property Company() As String
        Get
            Return mCompanyName
        End Get
        Set(value As String)
            mCompanyName = value
        End Set
    End Property
    Public Property EffectiveDate() As DateTime
        Get
            Return mEffectiveDate
        End Get
        Set(value As DateTime)
            mEffectiveDate = value
        End Set
    End Property
    Public Property EmailType() As Integer
        Get
            Return mEType
        End Get
        Set(value As Integer)
            mEType = value
        End Set
    End Property
    Public Property CustomerID() As Integer
        Get
            Return mCustomerID
        End Get
        Set(value As Integer)
            mCustomerID = value
        End Set
    End Property
    Public Property InvoiceID() As Integer
        Get
            Return mInvoiceID
        End Get
        Set(value As Integer)
            mInvoiceID = value
        End Set
    End Property
    Public Property PaymentID() As Integer
        Get
            Return mPaymentID
        End Get
        Set(value As Integer)
            mPaymentID = value
        End Set
    End Property
#End Region

#Region "private function"
    Private Sub frmCustomizableEmailSend_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' The blank page gives the control a Document to write into, and DoEvents pumps
            ' messages so that navigation can finish before Document is used below.
            wbCustomizedEmail.Navigate("about:blank")
            Application.DoEvents()
            ' Initialize must run first: it sets mTemplate and may set Company, and both are
            ' needed by GetXML and Transform.
            Initialize()
            Dim _xmlString = GetXML()
            Dim _htmlContent = Transform(_xmlString, mTemplate)
            wbCustomizedEmail.Document.OpenNew(False).Write(_htmlContent)
            ' Only elements present right after the HTML is written get these attributes; elements
            ' added later in design mode do not.
            For Each _elem As HtmlElement In wbCustomizedEmail.Document.All
                _elem.SetAttribute("unselectable", "on")
                _elem.SetAttribute("contenteditable", "false")
            Next
            wbCustomizedEmail.Document.Body.ScrollIntoView(True)
            ' Design mode is switched on through the underlying ActiveX document object, and the
            ' browser context menu is turned off.
            wbCustomizedEmail.ActiveXInstance.Document.DesignMode = "On"
            wbCustomizedEmail.IsWebBrowserContextMenuEnabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' A confirmation is asked for only when the browser holds text; an empty preview
            ' closes at once.
            If Trim(wbCustomizedEmail.DocumentText) <> "" Then
                If MsgBox(mCommon.TranslateText("Do you want to cancel the email", "") & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "calritro connect") = MsgBoxResult.Yes Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Try
            ' An empty or blank recipient stops the send here, and IsComplete stays False.
            If txtEmail.Text.Trim = "" Then
                MsgBox("Please enter E-mail. ", MsgBoxStyle.Information, "calritro connect")
                Exit Sub
            End If

            Dim _strCCs As String() = Nothing
            If InStr(txtCc.Text, ",") = 0 And InStr(txtCc.Text, ";") = 0 Then
                _strCCs = txtCc.Text.Split(" ")
            ElseIf (InStr(txtCc.Text, ",") > 0) Then  'for the case of comma separated addresses.
                _strCCs = txtCc.Text.Split(",")
            ElseIf (InStr(txtCc.Text, ";") > 0) Then  'for the case of semicolon separated addresses.
                _strCCs = txtCc.Text.Split(";")
            End If
            EmailSendAdd = txtEmail.Text.Trim()
            EmailSendAddCC = _strCCs
            Subject = txtsubject.Text.Trim()
            ' Message is the full HTML of the browser document, including any edits made in design
            ' mode.
            Message = wbCustomizedEmail.DocumentText
            IsComplete = True
            Me.Close()
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

#End Region

#Region "private functions"

    ''' <summary>
    ''' Email types 7 and 9 share the invoice XML, and type 6 uses the self-bill XML. Any other type
    ''' yields an empty string, which the transform then fails to parse; the load handler reports
    ''' that error.
    ''' </summary>
    Private Function GetXML() As String
        Try
            Select Case EmailType
                Case 7
                    Return GetInvoiceXML()
                Case 9
                    Return GetInvoiceXML()
                Case 6
                    Return GetSelfBillXML()
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Produces EmailContent with one EmailDetail (contact person and company) followed by
    ''' DetailInfo elements that each carry SaleOrderDate and SaleOrderReference. A text invoice
    ''' gives one DetailInfo taken from the invoice header. Otherwise there is one DetailInfo for
    ''' each distinct pair of order reference and short date in the detail rows. For example, two
    ''' detail rows with "SO1" on the same day give one element.
    ''' </summary>
    Private Function GetInvoiceXML() As String
        Try
            Dim _ds As String = String.Empty
            Dim _dt As New DataTable("DetailInfo")
            _dt.Columns.Add("SaleOrderDate")
            _dt.Columns.Add("SaleOrderReference")
            Dim _blnisTextInvoice As Boolean = False
            ' Only the first row of tblInvoice is consulted, and a DBNull IsTextInvoice counts as
            ' not a text invoice.
            If Not EmailData Is Nothing AndAlso Not EmailData.Tables("tblInvoice") Is Nothing Then
                _blnisTextInvoice = IIf(IsDBNull(EmailData.Tables("tblInvoice")(0).Item("IsTextInvoice")), False, EmailData.Tables("tblInvoice")(0).Item("IsTextInvoice"))
            End If

            If _blnisTextInvoice = True Then
                Dim _dr As DataRow = _dt.NewRow
                _dr("SaleOrderReference") = IIf(IsDBNull(EmailData.Tables("tblInvoice")(0).Item("InvoiceReference")), String.Empty, EmailData.Tables("tblInvoice")(0).Item("InvoiceReference"))
                _dr("SaleOrderDate") = IIf(IsDBNull(EmailData.Tables("tblInvoice")(0).Item("InvoiceDate")), String.Empty, EmailData.Tables("tblInvoice")(0).Item("InvoiceDate"))
                _dt.Rows.Add(_dr)
            Else
                If Not EmailData Is Nothing AndAlso Not EmailData.Tables("tblInvoiceDetail") Is Nothing Then
                    ' Because both anonymous-type fields are Key fields, Distinct compares
                    ' reference and formatted date together. The date is taken through Field(Of
                    ' DateTime), so a DBNull SaleOrderDate in any detail row throws, and the error
                    ' reaches the load handler.
                    Dim _lstInfo = (From row In EmailData.Tables("tblInvoiceDetail") Select New With {Key .ref = row.Field(Of String)("SaleOrderReference"), Key .saleDate = Convert.ToString(row.Field(Of DateTime)("SaleOrderDate").ToShortDateString())}).Distinct().ToList()
                    For Each _info In _lstInfo
                        Dim _dr As DataRow = _dt.NewRow
                        _dr("SaleOrderReference") = _info.ref
                        _dr("SaleOrderDate") = _info.saleDate
                        _dt.Rows.Add(_dr)
                    Next
                End If
            End If

            Using _sw As New IO.MemoryStream
                ' Without a DataSet parent, the table is written under a "DocumentElement" root
                ' with one "DetailInfo" element per row and no schema, which is the shape that
                ' SelectNodes expects below.
                _dt.WriteXml(_sw, XmlWriteMode.IgnoreSchema, True)
                _ds = System.Text.Encoding.UTF8.GetString(_sw.ToArray)
            End Using

            Dim _elem = XElement.Parse("<EmailContent></EmailContent>")
            _elem.Add(New XElement("EmailDetail",
                                       New XElement("ContactPerson", MainPerson),
                                       New XElement("CompanyName", Company)))

            Dim _contactXml As New Xml.XmlDocument
            Dim _xmlDoc As New Xml.XmlDocument
            _contactXml.LoadXml(_ds)
            _xmlDoc.LoadXml(_elem.ToString)
            Dim _detailInfoNodes As Xml.XmlNodeList = _contactXml.DocumentElement.SelectNodes("DetailInfo")
            For Each _detailInfo As Xml.XmlNode In _detailInfoNodes
                ' The nodes belong to another XmlDocument, so they must be imported before they
                ' can be appended to this one.
                Dim _node As Xml.XmlNode = _xmlDoc.ImportNode(_detailInfo, True)
                _xmlDoc.DocumentElement.AppendChild(_node)
            Next

            Return _xmlDoc.InnerXml
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gives only the EmailDetail block, with the cut-off date formatted as a short date in the
    ''' current culture. No DetailInfo elements are added.
    ''' </summary>
    Private Function GetSelfBillXML() As String
        Try
            Dim _elem = XElement.Parse("<EmailContent></EmailContent>")
            _elem.Add(New XElement("EmailDetail",
                                       New XElement("ContactPerson", MainPerson),
                                       New XElement("CompanyName", Company),
                                       New XElement("CutOffDate", EffectiveDate.ToShortDateString())))
            Return _elem.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Compiles the XSLT text and applies it to the XML string with no argument list. The output
    ''' string, which is HTML for the preview, is returned. Load or parse errors propagate to the
    ''' caller.
    ''' </summary>
    Private Function Transform(ByVal xml As String, ByVal xsltContent As String) As String
        Dim _cTransform As New Xml.Xsl.XslCompiledTransform
        Try
            Using _xslContent As New System.IO.StringReader(xsltContent)
                Using _xslReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(_xslContent)
                    _cTransform.Load(_xslReader)
                End Using
            End Using
            Dim _xmlOutput As New System.IO.StringWriter
            Using _textReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(New System.IO.StringReader(xml))
                _cTransform.Transform(_textReader, Nothing, _xmlOutput)
            End Using
            Return _xmlOutput.ToString()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub Initialize()
        Try
            IsComplete = False
            ' Company falls back to the TradingName in the first row of the session company table.
            ' In VB a Nothing string equals String.Empty, so an unset Company also triggers this,
            ' and so does an unset LanguageCode below.
            If Not cSession.CompanyData Is Nothing AndAlso Not cSession.CompanyData.Tables(0) Is Nothing AndAlso Company = String.Empty Then
                Company = cSession.CompanyData.Tables(0).Rows(0)("TradingName").ToString
            End If

            If LanguageCode = String.Empty Then
                LanguageCode = "en"
            End If

            Dim _emailTemplates As List(Of wsExternalUtilityServiceAPI.EmailTemplate) = mCommon.GetEmailTemplateList()
            If Not _emailTemplates Is Nothing AndAlso _emailTemplates.Count > 0 Then
                ' Find returns the first match in list order. An ApplicationID or SiteID of 0
                ' matches any value, so a generic template listed before a specific one is chosen
                ' over it. The language code must match exactly, and templates with empty content
                ' are skipped.
                Dim _emailTemplate As wsExternalUtilityServiceAPI.EmailTemplate = _emailTemplates.Find(Function(x) (x.EmailTypeID = EmailType AndAlso x.TemplateContent <> String.Empty AndAlso (x.ApplicationID = 0 OrElse x.ApplicationID = ApplicationID) AndAlso x.LangCode = LanguageCode AndAlso (x.SiteID = 0 OrElse x.SiteID = Site)))
                If Not _emailTemplate Is Nothing Then
                    mTemplate = _emailTemplate.TemplateContent
                    ' The subject is set only when a template is found; otherwise the text box
                    ' keeps whatever it held.
                    txtsubject.Text = GetSubject(_emailTemplate.EmailSubject)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Replaces every #COMPANY# and #REF# placeholder. For example, "Invoice #REF# for #COMPANY#"
    ''' with Reference "INV1" and Company "ABC" becomes "Invoice INV1 for ABC". A Nothing value
    ''' removes the placeholder, and a Nothing subject throws.
    ''' </summary>
    Private Function GetSubject(ByVal strSubj As String) As String
        Try
            strSubj = strSubj.Replace("#COMPANY#", Company)
            strSubj = strSubj.Replace("#REF#", Reference)
            Return strSubj
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
