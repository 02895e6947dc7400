' Reads and writes Excel workbooks through Office Interop, for product imports and for B2B
' connection trees. Each public method follows the same steps: Initialize, open the file into
' XlWorkBook, walk the sheets by name, hand each recognized sheet to a helper, then save and call
' Clear. On any exception a method instead calls Clear with False and an empty name and rethrows.
' Product import fills one ProductTemplate from the lookup sheets first and the Product sheet
' last, while ListImportErrors reopens the same kind of workbook to collect error results for four
' of those sheets. B2B import turns the translated Connections sheet into a DataSet table, and B2B
' export writes a DataSet into a template's translated sheets and locks every column except the
' editable ones.
Imports Microsoft.Office.Interop

Partial Public Class ImportExportExcel

#Region "Import"

    ''' <summary>
    ''' Returns a new ProductTemplate built from the workbook. The optional productTemplate argument
    ''' only supplies four settings and is not filled itself. Sheets whose names match none of the
    ''' listed names are ignored.
    ''' </summary>
    Public Function ImportProduct(ByVal fileName As String, Optional ByVal productTemplate As wsStockAPI.ProductTemplate = Nothing) As wsStockAPI.ProductTemplate
        Dim pProductTemplate As New wsStockAPI.ProductTemplate
        Dim sheetCount As Integer
        Dim productRow As Excel.Worksheet
        Dim productRowIndex As Integer

        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName)

            'Check the sheet count
            sheetCount = XlWorkBook.Sheets.Count

            For index As Integer = 1 To sheetCount
                productRow = CType(XlWorkBook.Sheets(index), Excel.Worksheet)
                If productRow.Name = "Manufacturer" Then
                    GetManufacturerFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Product Department" Then
                    GetProductDepartmentFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Product Category" Then
                    GetProductCategoryFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Product" Then
                    ' The Product sheet is only remembered here, not read, so it can be processed
                    ' after every other sheet has filled the template.
                    productRowIndex = index
                ElseIf productRow.Name = "Product Class" Then
                    GetProductClassFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Sale Account Code" Then
                    GetSaleAccountCodeFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Cost Account Code" Then
                    GetCostAccountCodeFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Replenishing Formula" Then
                    GetReplenishingFormulaFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Tariff Profitability" Then
                    GetTariffProfitabilityFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Bonus Band" Then
                    GetBonusBandFromSheet(pProductTemplate, productRow)
                ElseIf productRow.Name = "Supplier" Then
                    GetSupplierFromSheet(pProductTemplate, productRow)
                End If
            Next

            'Get Product sheet
            productRow = CType(XlWorkBook.Sheets(productRowIndex), Excel.Worksheet)
            ' These are copied before GetProductFromSheet runs, so the product rows are read with
            ' the settings already on the template. Without an argument they keep the values of a
            ' new ProductTemplate.
            If productTemplate IsNot Nothing Then
                pProductTemplate.EffectiveDate = productTemplate.EffectiveDate
                pProductTemplate.IsImportProductFinancialDetails = productTemplate.IsImportProductFinancialDetails
                pProductTemplate.CountryID = productTemplate.CountryID
                pProductTemplate.SiteID = productTemplate.SiteID
            End If
            GetProductFromSheet(pProductTemplate, productRow)

            ' Disabling CheckCompatibility keeps Save from stopping on Excel's compatibility
            ' checker dialog, which nobody would answer in an automated session.
            XlWorkBook.CheckCompatibility = False
            XlWorkBook.Save()
            Clear(True, fileName)
        Catch ex As Exception
            ' On failure Clear gets False and an empty name instead of the file name, and the
            ' exception then propagates to the caller.
            Clear(False, "")
            Throw ex
        End Try

        Return pProductTemplate
    End Function

    ''' <summary>
    ''' Reopens an import workbook and passes the Manufacturer, Product Department, Product Category
    ''' and Product sheets to sheet-specific error listers. Each lister gets its own result list and
    ''' the template, and all other sheets are skipped. The workbook is saved afterward, and unlike
    ''' the import methods, Clear receives False together with the file name.
    ''' </summary>
    Public Sub ListImportErrors(ByVal fileName As String, ByVal manufacturerResultList As List(Of wsStockAPI.ErrorResult), ByVal productDepartmentResultList As List(Of wsStockAPI.ErrorResult), ByVal productCategoryResultList As List(Of wsStockAPI.ErrorResult), ByVal productResultList As List(Of wsStockAPI.ErrorResult), ByVal pProductTemplate As wsStockAPI.ProductTemplate)
        Dim sheetCount As Integer
        Dim currentRow As Excel.Worksheet

        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName)

            'Check the sheet count
            sheetCount = XlWorkBook.Sheets.Count

            For index As Integer = 1 To sheetCount
                currentRow = CType(XlWorkBook.Sheets(index), Excel.Worksheet)
                If currentRow.Name = "Manufacturer" Then
                    ListManufacturerSheetErrors(manufacturerResultList, currentRow, pProductTemplate)
                ElseIf currentRow.Name = "Product Department" Then
                    ListProductDepartmentSheetErrors(productDepartmentResultList, currentRow, pProductTemplate)
                ElseIf currentRow.Name = "Product Category" Then
                    ListProductCategorySheetErrors(productCategoryResultList, currentRow, pProductTemplate)
                ElseIf currentRow.Name = "Product" Then
                    ListProductSheetErrors(productResultList, currentRow, pProductTemplate)
                End If
            Next


            XlWorkBook.CheckCompatibility = False
            XlWorkBook.Save()
            Clear(False, fileName)
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a DataSet read only from the sheet whose name equals the translated word
    ''' Connections. All other sheets are ignored.
    ''' </summary>
    Public Function ImportB2BConnectTree(ByVal fileName As String) As DataSet
        Dim sheetCount As Integer
        Dim sheet As Excel.Worksheet
        Dim sheetConnIndex As Integer
        Dim b2bDS As DataSet

        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName)

            'Check the sheet count
            sheetCount = XlWorkBook.Sheets.Count

            Dim sheet2 As Excel.Worksheet
            For index As Integer = 1 To sheetCount
                sheet2 = CType(XlWorkBook.Sheets(index), Excel.Worksheet)
                If sheet2.Name = mCommon.TranslateText("Connections", String.Empty) Then
                    sheetConnIndex = index
                End If
            Next

            ' Sheet indexes start at 1, so sheetConnIndex staying 0 means no sheet name matched,
            ' and the workbook is rejected before any data is read.
            If sheetConnIndex = 0 Then Throw New Exception("Invalid File Imported")
            sheet = CType(XlWorkBook.Sheets(sheetConnIndex), Excel.Worksheet)
            b2bDS = GetB2BConnectionsFromSheet(sheet)

            XlWorkBook.Save()
            Clear(True, fileName)
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try

        Return b2bDS
    End Function

    ''' <summary>
    ''' Builds a one-table DataSet with the fixed columns declared here, then copies each sheet row
    ''' that has a numeric Connection ID. Error starts empty for every row.
    ''' </summary>
    Private Function GetB2BConnectionsFromSheet(ByVal sheet As Excel.Worksheet) As DataSet
        Dim totalColumns As Integer
        Dim columnNames As List(Of String)
        Dim totalRows As Integer
        Dim rangeF As Excel.Range
        Dim b2bDS As DataSet
        Dim data(,) As Object
        Dim columnIndex() As Integer
        Dim row As System.Data.DataRow

        Try

            b2bDS = New DataSet()
            GetColumnNamesList(sheet, totalColumns, columnNames)
            b2bDS.Tables.Add("B2BConnectImportData")

            With b2bDS.Tables("B2BConnectImportData").Columns
                .Add("ConnectionID", GetType(Integer))
                .Add("Tariff", GetType(String))
                .Add("PhoneNumber", GetType(String))
                .Add("User", GetType(String))
                .Add("PackNo", GetType(String))
                .Add("AgreementReference", GetType(String))
                .Add("UpgradeReference", GetType(String))
                .Add("Handset", GetType(String))
                .Add("SimCard", GetType(String))
                .Add("Error", GetType(String))
                .Add("ID", GetType(Integer))
                .Add("SelectedToConnect", GetType(String))
            End With

            ClearB2BConnectionSheetErrors(sheet)
            ' Offset(1) shifts the used range down one row so the header row is left out of data.
            ' Value returns a 1-based two-dimensional array, so data(1, c) is the first row under
            ' the header.
            rangeF = sheet.UsedRange.Offset(1)
            data = CType(rangeF.Value, Object(,))

            totalRows = ActualRowCount(sheet)
            ' OfType(Of Object) drops Nothing entries, so this counts non-empty cells. A sheet
            ' holding only a header yields a table with no rows.
            If Not (data Is Nothing) AndAlso data.OfType(Of Object).ToList().Count > 0 Then
                ' The base argument is 1 here and 0 in FillB2BConnectionDetails, matching the
                ' 1-based array from Range.Value and the 0-based array built there. Entries 0 to 9
                ' locate ConnectionID, Tariff, PhoneNumber, User, PackNo, AgreementReference,
                ' UpgradeReference, Handset, SimCard and SelectedToConnect, in that order.
                columnIndex = GetB2BConnectColumnIndexArray(columnNames, 1)
                For row1 As Integer = 1 To totalRows
                    ' Rows whose Connection ID cell is blank or not numeric, such as a stray note
                    ' or an empty line, are skipped silently rather than reported.
                    If Not IsNullOrEmpty(data(row1, columnIndex(0))) AndAlso IsNumeric(data(row1, columnIndex(0))) Then
                        row = b2bDS.Tables("B2BConnectImportData").NewRow()
                        row("ConnectionID") = IIf(IsNullOrEmpty(data(row1, columnIndex(0))), 0, data(row1, columnIndex(0)))
                        row("Tariff") = IIf(IsNullOrEmpty(data(row1, columnIndex(1))), String.Empty, data(row1, columnIndex(1)))
                        row("PhoneNumber") = IIf(IsNullOrEmpty(data(row1, columnIndex(2))), String.Empty, data(row1, columnIndex(2)))
                        row("User") = IIf(IsNullOrEmpty(data(row1, columnIndex(3))), String.Empty, data(row1, columnIndex(3)))
                        row("PackNo") = IIf(IsNullOrEmpty(data(row1, columnIndex(4))), String.Empty, data(row1, columnIndex(4)))
                        row("AgreementReference") = IIf(IsNullOrEmpty(data(row1, columnIndex(5))), String.Empty, data(row1, columnIndex(5)))
                        row("UpgradeReference") = IIf(IsNullOrEmpty(data(row1, columnIndex(6))), String.Empty, data(row1, columnIndex(6)))
                        row("Handset") = IIf(IsNullOrEmpty(data(row1, columnIndex(7))), String.Empty, data(row1, columnIndex(7)))
                        row("SimCard") = IIf(IsNullOrEmpty(data(row1, columnIndex(8))), String.Empty, data(row1, columnIndex(8)))
                        row("SelectedToConnect") = IIf(IsNullOrEmpty(data(row1, columnIndex(9))), String.Empty, data(row1, columnIndex(9)))
                        row("Error") = String.Empty
                        ' ID keeps the row's position in data. With a used range starting at A1,
                        ' ID 1 is sheet row 2 and ID 5 is sheet row 6, and skipped rows leave gaps
                        ' in the numbering.
                        row("ID") = row1
                        b2bDS.Tables("B2BConnectImportData").Rows.Add(row)
                    End If
                Next

            End If

            Return b2bDS

        Catch ex As Exception
            ' An out-of-range index, for example a column position or totalRows reaching past the
            ' bounds of data, is reported as an invalid file. The test matches the exception's
            ' English message text.
            If ex.Message.Contains("Index was outside the bounds of the array.") Then
                Throw New Exception("Invalid File Imported")
            Else
                Throw ex
            End If
        End Try
    End Function

#End Region

#Region "Export"

    ''' <summary>
    ''' Fills the workbook's translated Connections, Handset, SIM and Tariff sheets from the same
    ''' DataSet, saves it and returns True. Failures are thrown, so False is never returned.
    ''' </summary>
    Public Function ExportB2BConnectTreeTemplate(ByVal fileName As String, ByVal data As DataSet) As Boolean
        Dim sheetCount As Integer
        Dim sheet As Excel.Worksheet

        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName)

            'Check the sheet count
            sheetCount = XlWorkBook.Sheets.Count

            For index As Integer = 1 To sheetCount
                sheet = CType(XlWorkBook.Sheets(index), Excel.Worksheet)
                If sheet.Name = mCommon.TranslateText("Connections", String.Empty) Then
                    FillB2BConnectionDetails(data, sheet)
                ElseIf sheet.Name = mCommon.TranslateText("Handset", String.Empty) Then
                    FillB2BConnectHandsetDetails(data, sheet)
                ElseIf sheet.Name = mCommon.TranslateText("SIM", String.Empty) Then
                    FillB2BConnectSimDetails(data, sheet)
                ElseIf sheet.Name = mCommon.TranslateText("Tariff", String.Empty) Then
                    FillB2BConnectTariffDetails(data, sheet)
                End If
            Next
            XlWorkBook.Save()
            Clear(True, fileName)
            Return True

        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes the B2BConnectExportData rows below the sheet's header in one block assignment. It
    ''' then sets which columns the user may edit and protects the sheet.
    ''' </summary>
    Private Sub FillB2BConnectionDetails(ByVal data As DataSet, ByVal sheet As Excel.Worksheet)
        Dim totalColumns As Integer
        Dim columnNames As List(Of String)
        Dim row As Integer
        Dim connectionDetailsArray(,) As Object
        Dim columnIndex() As Integer
        Dim rowView As DataRowView
        Dim rangeType As Excel.Range

        Try

            GetColumnNamesList(sheet, totalColumns, columnNames)

            If Not (data Is Nothing) AndAlso Not (data.Tables("B2BConnectExportData") Is Nothing) AndAlso data.Tables("B2BConnectExportData").Rows.Count > 0 Then
                row = 0
                ' VB array bounds are upper limits, so the array has one spare row and one spare
                ' column beyond the table's row count and totalColumns. Only the part covered by
                ' the target range reaches the sheet.
                connectionDetailsArray = New Object(data.Tables("B2BConnectExportData").Rows.Count, totalColumns) {}
                columnIndex = GetB2BConnectColumnIndexArray(columnNames, 0)
                Dim view As DataView = data.Tables("B2BConnectExportData").DefaultView
                ' Sorting the table's DefaultView writes the rows in ConnectionID order. The sort
                ' stays on that DefaultView for any later user of it.
                view.Sort = "ConnectionID"

                For Each rowView In view
                    ' A row is written only when ConnectionID parses to a positive integer and
                    ' Tariff is not blank. A ConnectionID that is not an integer string makes
                    ' Integer.Parse throw. row counts the kept rows, so skipped rows leave no gap
                    ' in the array.
                    If Integer.Parse(rowView("ConnectionID").ToString) > 0 AndAlso rowView("Tariff").ToString.Trim <> "" Then
                        connectionDetailsArray(row, columnIndex(0)) = rowView("ConnectionID")
                        connectionDetailsArray(row, columnIndex(1)) = rowView("Tariff")
                        connectionDetailsArray(row, columnIndex(2)) = rowView("PhoneNumber")
                        connectionDetailsArray(row, columnIndex(3)) = rowView("User")
                        connectionDetailsArray(row, columnIndex(4)) = rowView("PackNo")
                        connectionDetailsArray(row, columnIndex(5)) = rowView("AgreementReference")
                        connectionDetailsArray(row, columnIndex(6)) = rowView("UpgradeReference")
                        connectionDetailsArray(row, columnIndex(7)) = rowView("Handset")
                        connectionDetailsArray(row, columnIndex(8)) = rowView("SimCard")
                        connectionDetailsArray(row, columnIndex(9)) = rowView("SelectedToConnect")

                        row = row + 1
                    End If
                Next
                If row > 0 Then
                    ' The range starts at row 2, under the header, and ends at row + 1. For
                    ' example, three kept rows fill rows 2 to 4 across totalColumns columns.
                    rangeType = sheet.Range(GetColumnLetter(0) & "" & CStr(2), GetColumnLetter(totalColumns - 1) & "" & (row + 1).ToString)
                    rangeType.Value2 = connectionDetailsArray
                End If
            End If

            ' Columns is 1-based, hence IndexOf + 1, and IndexOf finds the first header with that
            ' name. The Connection ID header is compared untranslated, while the editable headers
            ' are compared with their translated text.
            For Each colName As String In columnNames
                If colName = "Connection ID" Then
                    'Hide ConnectionID column
                    sheet.Columns(columnNames.IndexOf(colName) + 1).Hidden = True
                    sheet.Columns(columnNames.IndexOf(colName) + 1).Locked = True
                ElseIf colName = mCommon.TranslateText("Phone Number", String.Empty) OrElse colName = mCommon.TranslateText("User Name", String.Empty) OrElse colName = mCommon.TranslateText("PAC Number", String.Empty) OrElse colName = mCommon.TranslateText("Agreement Reference", String.Empty) OrElse colName = mCommon.TranslateText("Upgrade Reference", String.Empty) OrElse colName = mCommon.TranslateText("Handset", String.Empty) OrElse colName = mCommon.TranslateText("Selected to connect", String.Empty) OrElse colName = mCommon.TranslateText("Tariff", String.Empty) OrElse colName = mCommon.TranslateText("Sim Card", String.Empty) Then
                    ' Only these translated headers stay unlocked and every other column is
                    ' locked. The Locked flags take effect once ProtectSheet protects the sheet.
                    sheet.Columns(columnNames.IndexOf(colName) + 1).Locked = False
                Else
                    sheet.Columns(columnNames.IndexOf(colName) + 1).Locked = True
                End If
            Next

            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region


End Class
