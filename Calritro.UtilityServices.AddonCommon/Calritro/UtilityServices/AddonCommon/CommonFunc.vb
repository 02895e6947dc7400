' Fills report templates from a DataSet and sends the result to a printer or a PDF, either through
' Open Office or through Microsoft Word, and resizes the logo objects of a Crystal Reports
' document. For OpenDocument templates, OpenOfficePrint reads content.xml from the template zip
' and expands repeating table rows from Tables(1) onward. It then fills single values from the
' first row of Tables(0), writes a temporary INV.odt beside the template, and prints it with
' soffice.exe or converts it to PDF. GetOOInstallationPath must find soffice in the registry
' before any template work starts. MSWordPrint does the same single-value filling through Word
' automation, while SetImageSize works on its own on an already loaded report.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.Office.Interop.Word
Imports System.Data.OleDb


Namespace Calritro.UtilityServices.AddonCommon
''' <summary>
''' Holds no state between calls, so one instance can serve any number of reports; the only thing
''' calls share is the fixed INV.odt and INV.pdf names in the template's folder, so two calls on
''' templates in the same folder write over each other's output.
''' </summary>
Public Class CommonFunc

#Region "Open Office Print"

    'Open Office Report printing
    Public Function OpenOfficePrint(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "", Optional ByVal ReportPrinter As String = "") As Boolean
        ' Every failure, including a missing installation, leaves as an exception through the
        ' Catch, so the function never returns False; True means every step below finished.
        Try
            Dim sOpenOfficeInstalledPath As String = GetOOInstallationPath()
            'If Open Office is not installed on the machine, EXIT
            If sOpenOfficeInstalledPath = "" Then
                Throw New Exception("Open Office is not installed")
            End If
            'Read Template content.xml
            Dim szipEntry As ZipEntry
            Dim contentXml As String = ""
            ' Only content.xml is read in this first pass and reading stops at the first entry
            ' with that name; if the archive has none, contentXml stays empty and LoadXml below
            ' throws.
            Using zipread As New ZipInputStream(File.OpenRead(TemplateFileName))
                While (InlineAssignHelper(szipEntry, zipread.GetNextEntry()) IsNot Nothing)
                    If szipEntry.Name = "content.xml" Then
                        Dim Reader As New StreamReader(zipread, Encoding.UTF8)
                        contentXml = Reader.ReadToEnd()
                        Exit While
                    End If
                End While
            End Using

            ' Placeholders typed as <Name> are stored escaped in content.xml, so this turns them
            ' into @Name#, which the pattern "@[^@#<]+#" can find. Any other escaped angle bracket
            ' in the text becomes @ or # as well.
            Dim szContentXml As String = contentXml.Replace("&lt;", "@").Replace("&gt;", "#")
            Dim xDoc As New XmlDocument()
            ' Keeping whitespace nodes lets spaces between text runs survive the round trip back
            ' to text through OuterXml after the table pass.
            xDoc.PreserveWhitespace = True
            xDoc.LoadXml(szContentXml)
            Dim xTableNs As New XmlNamespaceManager(xDoc.NameTable)
            ' The "table" prefix lets the XPath queries below match OpenDocument table elements by
            ' their namespace URI rather than by whatever prefix the file itself uses.
            xTableNs.AddNamespace("table", "urn:oasis:names:tc:opendocument:xmlns:table:1.0")
            Dim listTableElements As New List(Of String)()
            Dim collectionObjectMatches As MatchCollection
            ' A match is an @, then one or more characters that are none of @, # or <, then #;
            ' "@Total|C#" matches, but a placeholder split by formatting markup (a < inside it) is
            ' not found and stays as typed.
            collectionObjectMatches = Regex.Matches(szContentXml, "@[^@#<]+#")

            Dim listColumnElements As New List(Of String)()
            For Each singleMatch As Match In collectionObjectMatches
                ' listTableElements is still empty at this point, so every match goes into the
                ' master list, repeats and table placeholders included; those already replaced by
                ' the table pass are simply not found when the master pass runs.
                If Not listTableElements.Contains(singleMatch.Value.ToString()) Then
                    listColumnElements.Add(singleMatch.Value.ToString())
                End If
            Next
            Dim iTableLength As Integer = 0
            ' Tables(0) is the master record; tables 1 to Count-1 each feed one document table, so
            ' a DataSet with a single table skips the loop entirely.
            iTableLength = dsReportData.Tables.Count - 1

            '*********************************************
            '**** TABLES and ITEM ROWS Binding
            '*********************************************
            For k As Integer = 1 To iTableLength
                ' Data table k fills the document table named "Table" when k is 1 and "Table"
                ' followed by k-1 otherwise: Tables(2) fills "Table1" and Tables(3) fills
                ' "Table2".
                Dim strTabName As String = "Table"

                If k <> 1 Then
                    strTabName = "Table" + (k - 1).ToString()
                End If
                Dim objODCTable As XmlNode = xDoc.SelectSingleNode("//table:table[@table:name=""" & strTabName & """]", xTableNs)
                ' Only table-row elements that are direct children of the table are returned, so
                ' rows wrapped in other table elements are not counted here.
                Dim odTableItemRowNodes As XmlNodeList = xDoc.SelectNodes("//table:table[@table:name=""" & strTabName & """]/table:table-row", xTableNs)
                ' The list is rebuilt from the whole table's XML for each table, header rows
                ' included, so a table only substitutes the tags that appear inside it.
                listTableElements.Clear()
                If objODCTable IsNot Nothing Then

                    Dim collectionColRowObjectMatches As MatchCollection
                    collectionColRowObjectMatches = Regex.Matches(objODCTable.InnerXml, "@[^@#<]+#")
                    For Each singleMatch As Match In collectionColRowObjectMatches
                        listTableElements.Add(singleMatch.Value.ToString())
                    Next
                End If
                If odTableItemRowNodes IsNot Nothing Then
                    ' The second direct row (index 1) is the item template and the first is kept
                    ' as it stands; a missing table or one with fewer than two rows is left
                    ' untouched.
                    If odTableItemRowNodes.Count > 1 Then
                        Dim itemNodeTemplate As XmlNode = odTableItemRowNodes.Item(1)
                        Dim strTemplate As String = itemNodeTemplate.OuterXml.ToString()
                        Dim combinedItemRows As String = ""
                        Dim str As String = ""
                        ' For each data row, a copy of the template row's XML text gets every
                        ' placeholder substituted by plain string replacement, and the rows are
                        ' joined in DataTable order.
                        For Each dr As DataRow In dsReportData.Tables(k).Rows
                            Dim newInnerXml As String = strTemplate
                            For Each szColumn As String In listTableElements
                                ' A tag "@Qty|D#" gives column Qty with conversion D; without a
                                ' "|" the whole text is the column name, and anything after a
                                ' second "|" is ignored.
                                Dim sColumnName As String = szColumn.Replace("@", "").Replace("#", "")
                                Dim sConvType As String = ""
                                Dim colval() As String = szColumn.Replace("@", "").Replace("#", "").Split("|")
                                If colval.Length > 1 Then
                                    sColumnName = colval(0)
                                    sConvType = colval(1)
                                End If
                                ' Placeholders whose column is not in this data table stay in the
                                ' row text until the final cleanup turns them into a space.
                                If dsReportData.Tables(k).Columns.Contains(sColumnName) Then
                                    Dim replaceValue As String = dr(sColumnName).ToString()
                                    ' A value that parses as a date is rewritten in the current
                                    ' culture's short date pattern, which also drops any time
                                    ' part; unparseable values are inserted unchanged.
                                    If sConvType = "D" Then
                                        Dim dDate As Date
                                        If Date.TryParse(replaceValue, dDate) Then
                                            Dim dateInfo = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                                            replaceValue = dDate.ToString(dateInfo.ShortDatePattern)
                                        End If

                                    End If
                                    ' Amounts are rounded to two places with banker's rounding and
                                    ' prefixed with CurrencySymbol: 12.345 with "$" becomes
                                    ' "$12.34", while 12.5 stays "$12.5", since the decimal's own
                                    ' scale is kept and the current culture sets the separator.
                                    If sConvType = "C" Then
                                        Dim dAmount As Decimal
                                        If Decimal.TryParse(replaceValue, dAmount) Then
                                            If CurrencySymbol = "" Then
                                                replaceValue = CurrencySymbol & Math.Round(dAmount, 2).ToString()
                                            Else
                                                replaceValue = CurrencySymbol & Math.Round(dAmount, 2).ToString()
                                            End If

                                    End If
                                    End If
                                    ' Escape turns &, <, >, quotes and apostrophes into entities,
                                    ' so data text cannot break the XML when the rows are parsed
                                    ' back into the document.
                                    newInnerXml = newInnerXml.Replace(szColumn, System.Security.SecurityElement.Escape(replaceValue))

                                End If
                            Next
                            combinedItemRows += newInnerXml
                        Next

                        'Create a new Document Fragment
                        Dim documentFragment As XmlDocumentFragment = xDoc.CreateDocumentFragment()
                        ' The joined rows are parsed as a fragment and take the template row's
                        ' place, so the new rows are real nodes of xDoc before it is written out
                        ' again.
                        documentFragment.InnerXml = combinedItemRows
                        'Replace the template row with the newly generated document fragment
                        itemNodeTemplate.ParentNode.ReplaceChild(documentFragment, itemNodeTemplate)
                    End If
                End If
            Next
            ' The DOM is turned back into text so the master placeholders can be replaced by
            ' string operations across the whole content, table header rows included.
            szContentXml = xDoc.OuterXml

            '*********************************************
            '**** MASTER Binding
            '*********************************************
            For Each szColumn As String In listColumnElements
                Dim sConvType As String = ""
                Dim sColumnName As String = szColumn.Replace("@", "").Replace("#", "")
                Dim colval() As String = sColumnName.Split("|")
                If colval.Length > 1 Then
                    sColumnName = colval(0)
                    sConvType = colval(1)
                End If
                If dsReportData.Tables(0).Columns.Contains(sColumnName) Then
                    ' Master values always come from the first row of Tables(0); a master table
                    ' with no rows makes this lookup throw and fails the whole call.
                    Dim replaceValue As String = dsReportData.Tables(0).Rows(0)(sColumnName).ToString()
                    If sConvType = "D" Then
                        Dim dataDate As Date
                        If Date.TryParse(replaceValue, dataDate) Then
                            Dim dateInfo = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                            replaceValue = dataDate.ToString(dateInfo.ShortDatePattern)
                        End If
                    End If

                    If sConvType = "C" Then
                        Dim AmountCurr As Decimal
                        If Decimal.TryParse(replaceValue, AmountCurr) Then
                            replaceValue = CurrencySymbol & Math.Round(AmountCurr, 2).ToString()

                        End If
                    End If
                    ' Replace changes every occurrence at once, so a tag listed several times is
                    ' already gone on its later turns and nothing more happens.
                    szContentXml = szContentXml.Replace(szColumn, System.Security.SecurityElement.Escape(replaceValue))
                End If
            Next
            Dim chunk As Integer
            Dim buffer(4095) As Byte
            Dim timeStampEntries As DateTime = DateTime.Now
            ' Any placeholder text left after both passes, such as tags for missing columns or for
            ' tables not in the DataSet, becomes a single space.
            collectionObjectMatches = Regex.Matches(szContentXml, "@[^@#<]+#")
            For Each singleMatch As Match In collectionObjectMatches
                szContentXml = szContentXml.Replace(singleMatch.Value.ToString(), " ")
            Next

            ' The filled document always goes to INV.odt in the template's folder, replacing any
            ' earlier file there; it is deleted again once printing or conversion ends.
            Dim ReportFileName As String = Path.Combine(Path.GetDirectoryName(TemplateFileName), "INV.odt")
            ' The template is read a second time and each entry is copied under its own name, with
            ' content.xml swapped for the filled text encoded as UTF-8.
            Using zipRead As New ZipInputStream(File.OpenRead(TemplateFileName))
                Using zipOutput As New ZipOutputStream(File.Create(ReportFileName))
                    ' Zip64 entries make the document unreadable to LibreOffice.
                    zipOutput.UseZip64 = UseZip64.Off
                    While (InlineAssignHelper(szipEntry, zipRead.GetNextEntry()) IsNot Nothing)
                        Dim toAdd As New ZipEntry(szipEntry.Name)
                        ' All entries get the one timestamp taken before the loop instead of their
                        ' original times.
                        toAdd.DateTime = timeStampEntries
                        zipOutput.PutNextEntry(toAdd)
                        If szipEntry.Name = "content.xml" Then
                            Dim ConvertData As Byte() = Encoding.UTF8.GetBytes(szContentXml)
                            zipOutput.Write(ConvertData, 0, ConvertData.Length)
                        Else
                            ' Other entries are copied through the 4096-byte buffer until Read
                            ' returns 0.
                            While ((InlineAssignHelper(chunk, zipRead.Read(buffer, 0, buffer.Length))) > 0)
                                zipOutput.Write(buffer, 0, chunk)
                            End While
                        End If
                    End While
                    ' Finish writes the zip's central directory before the Using blocks close both
                    ' streams.
                    zipOutput.Finish()
                End Using
            End Using
            '****START FOR PRINT OPTION****
            If bPDFGenerate = False Then
                ' One soffice process is started per copy and each is awaited before the next;
                ' with the default of 0 copies nothing is printed, and the file is only created
                ' and deleted.
                For I = 1 To iNumberofCopies
                    Dim sOfficeExePath As String = Path.Combine(sOpenOfficeInstalledPath, "program\soffice.exe")
                    Using printProcess As New Process()

                        printProcess.StartInfo.FileName = sOfficeExePath
                        printProcess.StartInfo.WorkingDirectory = Path.GetDirectoryName(sOfficeExePath)
                        ' -pt prints straight to the named printer; a double quote inside the
                        ' printer name gets a backslash in front so the quoted argument stays one
                        ' argument.
                        printProcess.StartInfo.Arguments = "-writer -pt """ & Replace(ReportPrinter, """", "\""") & """ """ & ReportFileName & """"
                        printProcess.Start()
                        printProcess.WaitForExit()
                    End Using
                Next
            Else    'If the user doesn't need to generate the report but PDF file is to be generated
                ' PDFFilePath is handed back ByRef as INV.pdf in the template's folder; unlike the
                ' .odt, this file is not deleted here.
                PDFFilePath = ReportFileName.Replace(".odt", ".pdf")
                Dim PDFConverter As New ExportToPdf
                PDFConverter.ConvertToPdf(ReportFileName, PDFFilePath)
            End If
            '****END FOR PRINT OPTION****
            File.Delete(ReportFileName)
        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Sets target to value and returns the same value, so a While condition can fetch the next zip
    ''' entry or chunk and test it in one expression.
    ''' </summary>
    Private Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

    ''' <summary>
    '''This function clear the existing width and height of logo1 image in subreports and set the width and Height as per image type
    ''' </summary>
    ''' <param name="oReportObject"></param>
    ''' <param name="dsCompany"></param>
    ''' <remarks></remarks>
    Public Function SetImageSize(ByRef oReportObject As Object, ByVal dsCompany As DataSet) As Object
        ' Exceptions are swallowed, so the report keeps whatever changes were made before a
        ' failure; the result is always Nothing, and callers see the effect only through the
        ' report object.
        Try
            Dim blnShowEmailPhoneIcon As Boolean = False
            Dim blnPreprinted As Boolean = False
            ' Only a ReportDocument with at least one subreport is changed; any other object
            ' passes through untouched.
            If TypeOf oReportObject Is CrystalDecisions.CrystalReports.Engine.ReportDocument Then
                'Get the subreport
                If CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports.Count > 0 Then
                    For Each subReport As CrystalDecisions.CrystalReports.Engine.ReportDocument In CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports
                        ' Only the first subreport with one of these two names is adjusted,
                        ' because Exit For ends the loop after it.
                        If subReport.Name = "crptInvoiceCompanyLogoSub.rpt" Or subReport.Name = "crptInvoiceCompanyLogoSubDefault.rpt" Then
                            Dim logowidth As Decimal = 0
                            Dim logoheight As Decimal = 0
                            Dim ReportSection As CrystalDecisions.CrystalReports.Engine.Section
                            ' Positions are measured against the first section of the main report,
                            ' not of the subreport.
                            ReportSection = CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections(0)
                            Dim reportObject As CrystalDecisions.CrystalReports.Engine.ReportObject
                            ' logoType is the right-hand reference for placing both logos: it
                            ' starts at 6000, is replaced by Subreport1's width, and then by
                            ' InvoicePreprintedSubReport's width when that object exists.
                            Dim logoType As Decimal = 6000
                            If (Not ReportSection Is Nothing) Then
                                reportObject = ReportSection.ReportObjects("Subreport1")
                                If (Not reportObject Is Nothing = True) Then
                                    logoType = reportObject.Width
                                End If

                                ' Only this lookup is wrapped, so a report without that object
                                ' keeps the width from Subreport1; finding it also sets
                                ' blnPreprinted.
                                Try
                                    reportObject = ReportSection.ReportObjects("InvoicePreprintedSubReport")
                                    If (Not reportObject Is Nothing = True) Then
                                        logoType = reportObject.Width
                                        blnPreprinted = True
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                            If Not dsCompany Is Nothing Then
                                ' Needs at least one row in dsCompany.Tables(0); the icon flag is
                                ' set only when SiteLogo holds a value and bUseSiteLogo is true.
                                If Not IsDBNull(dsCompany.Tables(0).Rows(0)("SiteLogo")) AndAlso CBool(dsCompany.Tables(0).Rows(0)("bUseSiteLogo")) Then
                                    blnShowEmailPhoneIcon = True
                                End If
                                If Not dsCompany.Tables(0) Is Nothing Then
                                    ' A DBNull size becomes 0, which below means the designer's
                                    ' size is kept.
                                    logoheight = IIf(IsDBNull(dsCompany.Tables(0).Rows(0)("ImageHeight")), 0, dsCompany.Tables(0).Rows(0)("ImageHeight"))
                                    logowidth = IIf(IsDBNull(dsCompany.Tables(0).Rows(0)("ImageWidth")), 0, dsCompany.Tables(0).Rows(0)("ImageWidth"))
                                    ' bLogoinActualSize lets Logo1 grow, but when a width is also
                                    ' given, the branch below turns CanGrow off again.
                                    Dim blnLogoinactualsize As Boolean = IIf(IsDBNull(dsCompany.Tables(0).Rows(0)("bLogoinActualSize")), False, dsCompany.Tables(0).Rows(0)("bLogoinActualSize"))
                                    If blnLogoinactualsize = True Then
                                        CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").ObjectFormat.EnableCanGrow = True
                                    End If

                                End If
                            End If
                            ''This condition is appllied because there is no image width and height set in reports only show email and phone number 
                            If logowidth = 0D Then
                                ' With no width in the data, Logo1's designer width and height
                                ' drive the placement below.
                                logowidth = CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Width
                                logoheight = CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Height
                            Else
                                ' With a width given but no objects in Section3, the function
                                ' exits at once and changes nothing further.
                                If CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects.Count = 0 Then
                                    Exit Function
                                Else
                                    'We need to set the canGrow = False and create enough room for the logo to expand in the designer.  Adjust to an optimal width, applicable for your images.
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").ObjectFormat.EnableCanGrow = False
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Width = logowidth
                                End If
                            End If
                            ' The height is applied whenever it is nonzero, so a height taken from
                            ' the designer is written back unchanged with CanGrow off.
                            If logoheight <> 0D Then
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").ObjectFormat.EnableCanGrow = False
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Height = logoheight
                            End If
                            If Not CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1") Is Nothing Then
                                ' SiteLogo1 copies Logo1's current height and is given the same
                                ' width as Logo1.
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Height = CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Height
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Width = logowidth
                                If blnShowEmailPhoneIcon Then
                                    ' Both logos sit side by side at the right: with logoType 6000
                                    ' and logowidth 1500, SiteLogo1.Left is 6000 - 3050 = 2950 and
                                    ' Logo1.Left is 4470.
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Left = logoType - ((logowidth * 2) + 50)
                                Else
                                    ' Without the icon flag, SiteLogo1 is moved onto Logo1's spot
                                    ' and shrunk to zero size, which hides it.
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Left = logoType - (logowidth + 30)
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Width = 0
                                    CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("SiteLogo1").Height = 0
                                End If
                            End If
                            ' A preprinted layout without the site logo pins Logo1 at Left 120;
                            ' otherwise Logo1's right edge ends 30 units short of logoType.
                            If blnPreprinted = True AndAlso blnShowEmailPhoneIcon = False Then
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Left = 120
                            Else
                                CType(oReportObject, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports(subReport.Name).ReportDefinition.Sections("Section3").ReportObjects("Logo1").Left = logoType - (logowidth + 30)
                            End If
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
    End Function
#End Region

#Region "MS Word Print"

    'MS Word Report printing: the Word template's <Name>, <Name|D> and <Name|C> tags take the first row of Tables(0)
    Public Function MSWordPrint(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean
        ' Word is started hidden for each call and quit in the Finally block even when filling or
        ' printing fails; there is no Catch, so errors reach the caller after cleanup.
        Dim wordApp As New Microsoft.Office.Interop.Word.Application
        Dim wordDoc As Document = Nothing
        Try
            wordApp.Visible = False
            wordDoc = wordApp.Documents.Open(TemplateFileName)
            ' The pattern runs once over the document's plain text; a tag that occurs several
            ' times is replaced everywhere on its first turn, and later Find calls find nothing.
            For Each tag As Match In Regex.Matches(wordDoc.Content.Text, "<[^<]+>")
                Dim colval() As String = tag.Value.Replace("<", "").Replace(">", "").Split("|")
                ' Tags whose name is not a column of Tables(0) are left for the wildcard cleanup
                ' below.
                If dsReportData.Tables(0).Columns.Contains(colval(0)) Then
                    Dim replaceValue As String = dsReportData.Tables(0).Rows(0)(colval(0)).ToString()
                    Dim dDate As Date
                    Dim dAmount As Decimal
                    ' Date and currency conversion follow the same D and C rules as the Open
                    ' Office path; values that fail to parse are inserted unchanged.
                    If colval.Length > 1 AndAlso colval(1) = "D" AndAlso Date.TryParse(replaceValue, dDate) Then
                        replaceValue = dDate.ToString(System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern)
                    ElseIf colval.Length > 1 AndAlso colval(1) = "C" AndAlso Decimal.TryParse(replaceValue, dAmount) Then
                        replaceValue = CurrencySymbol & Math.Round(dAmount, 2).ToString()
                    End If
                    ' ReplaceAll over the whole content changes every occurrence of the exact tag
                    ' text.
                    wordDoc.Content.Find.Execute(FindText:=tag.Value, ReplaceWith:=replaceValue, Replace:=WdReplace.wdReplaceAll)
                End If
            Next
            'Clear all the unused custom tags from the template
            wordDoc.Content.Find.Execute(FindText:="\<([!\<]@)\>", MatchWildcards:=True, ReplaceWith:="", Replace:=WdReplace.wdReplaceAll)
            If bPDFGenerate Then
                ' The PDF always goes to INV.pdf in the template's folder and its path is returned
                ' through PDFFilePath.
                PDFFilePath = Path.Combine(Path.GetDirectoryName(TemplateFileName), "INV.pdf")
                wordDoc.ExportAsFixedFormat(PDFFilePath, WdExportFormat.wdExportFormatPDF)
            Else
                For I = 1 To iNumberofCopies
                    ' Background:=False keeps each PrintOut call in the foreground, and each copy
                    ' is a separate one-copy job.
                    wordDoc.PrintOut(Background:=False, Copies:=1)
                Next
            End If
        Finally
            ' Closing with False discards the edits, so the template file on disk is left
            ' unchanged.
            If wordDoc IsNot Nothing Then wordDoc.Close(False)
            wordApp.Quit()
        End Try
        Return True
    End Function

#End Region

    ''' <summary>
    ''' Gets the Open Office Installation path
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetOOInstallationPath() As String

        Dim oDtOODetails As New DataTable
        Dim regKeyLocation As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths"
        ' OpenSubKey opens the key read-only and returns Nothing when it does not exist.
        Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(regKeyLocation)

        Try
            ' An absent App Paths key (nothing registered) lists no subkeys, so "" is returned below.
            For Each subKeyName In If(regKey?.GetSubKeyNames(), {})
                ' Each subkey is opened and disposed in turn until the soffice.exe entry is met,
                ' comparing full key names.
                Dim regSubKey As RegistryKey = regKey.OpenSubKey(subKeyName)

                Try
                    ' Registry key names are case-insensitive (Mono's emulated registry gives them in lower case).
                    If String.Equals(regSubKey.Name, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\soffice.exe", StringComparison.OrdinalIgnoreCase) Then
                        ' A missing Path value comes back as Nothing, which VB's = treats as equal
                        ' to "", so OpenOfficePrint still reports no installation; returning here
                        ' still runs both Finally blocks.
                        Return regSubKey.GetValue("Path")
                    End If

                Finally
                    If regSubKey IsNot Nothing Then
                        regSubKey.Dispose()
                    End If
                End Try
            Next

        Finally
            If regKey IsNot Nothing Then
                regKey.Dispose()
            End If
        End Try

        ' Reached only when no App Paths subkey is named soffice.exe.
        Return ""

    End Function

End Class

End Namespace
