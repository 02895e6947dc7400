' Fills Excel workbook templates through Office interop for three exports: a commission matrix of
' tariff and handset rows, per-product commissions, and a multi-sheet product template. Each
' public export calls Initialize, opens a workbook into the shared XlWorkBook through XlApp, walks
' the sheets by index, and hands each sheet to a fill routine chosen by its name. It then saves
' and calls Clear(True, fileName). The commission fillers get the column names and count from
' GetColumnNamesList, write all rows in one Value2 assignment, hide or lock columns by header,
' then protect the sheet. On failure the commission exports call Clear(False, "") and rethrow,
' while the product export returns False.
Imports Microsoft.Office.Interop
Imports Calritro.View.Common.wsUtilityAPI
Imports Calritro.View.Common.wsPriceBookAPI
Imports Calritro.View.Common.wsStockAPI
Imports Calritro.View.Common.wsInvoiceAPI
Imports System.Drawing
Imports System.IO
Imports Calritro.View.Components
Imports Calritro.View.Common.wsSarService

Partial Public Class ImportExportExcel

#Region "Property Declarations"
    ''' <summary>
    ''' Shared by every export in the class; Workbooks.Open is called on it right after Initialize,
    ''' so it must be set by then.
    ''' </summary>
    Private Property XlApp As Microsoft.Office.Interop.Excel.Application

    ''' <summary>
    ''' Each export overwrites this, so two exports running on one instance at the same time would
    ''' work on the same workbook reference.
    ''' </summary>
    Private Property XlWorkBook As Microsoft.Office.Interop.Excel.Workbook
#End Region

#Region "Private Vars"


#End Region

    ''' <summary>
    ''' Returns True after a successful save; any failure is rethrown after cleanup, so callers
    ''' never get False from here. Sheets are matched on translated names, so the template's tab
    ''' names must equal the TranslateText output for "Price Book Data" and "Price Book". Other
    ''' sheets are left as they are.
    ''' </summary>
    Public Function ExportCommissionMatrixTemplate(ByVal fileName As String, ByVal pPriceBookCombinationCommissionList As List(Of PriceBookCommission), ByVal pProductCategryList As List(Of ReferenceData), ByVal pPriceBookID As Integer, ByVal pPriceBookName As String, pPriceBookCategory As String, ByVal pEffectiveDate As Date, ByVal pNetwork As String) As Boolean
        Try

            Initialize()

            XlWorkBook = XlApp.Workbooks.Open(fileName)

            Dim count As Integer = XlWorkBook.Sheets.Count

            ' Interop sheet collections are 1-based, hence 1 To count.
            For idx As Integer = 1 To count
                Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = XlWorkBook.Sheets(idx)

                If xlWorkSheet.Name = TranslateText("Price Book Data", String.Empty) Then
                    FillCommissionMatrixDetails(pPriceBookCombinationCommissionList, pProductCategryList, pPriceBookID, xlWorkSheet)
                ElseIf xlWorkSheet.Name = TranslateText("Price Book", String.Empty) Then
                    FillPriceBookCommissionHeader(pPriceBookName, pPriceBookCategory, pEffectiveDate, pNetwork, xlWorkSheet)
                End If
            Next

            ' Saves in place, so the file at fileName itself receives the filled data.
            XlWorkBook.Save()
            Clear(True, fileName)
        Catch ex As Exception
            ' The failure path passes False and no file name, unlike the True and fileName passed
            ' after a successful save.
            Clear(False, "")
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' idx and columnNamesList start unset and must come back filled from GetColumnNamesList; idx
    ''' then serves as the column count for both the array and the written range.
    ''' </summary>
    Private Sub FillCommissionMatrixDetails(ByVal pPriceBookCombinationCommissionList As List(Of PriceBookCommission), ByVal pProductCategryList As List(Of ReferenceData), ByVal pPriceBookID As Integer, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim idx As Integer
            Dim columnNamesList As List(Of String)

            GetColumnNamesList(sheet, idx, columnNamesList)

            ' A null or empty list skips only the data write; the column hiding, locking and
            ' protection below still run, so an empty sheet is still protected.
            If pPriceBookCombinationCommissionList IsNot Nothing AndAlso pPriceBookCombinationCommissionList.Count > 0 Then
                Dim rowIdx As Integer = 0
                'Declare Array with RowCount and ColumnCount
                Dim arrayData(pPriceBookCombinationCommissionList.Count, idx) As Object
                Dim columnIndexList As Integer() = GetCommissionMatrixColumnIndexArray(columnNamesList, 0)

                ' Rows are sorted by price book category, then tariff category, and rowIdx follows
                ' that sorted order, so row 0 of arrayData holds the first sorted item.
                pPriceBookCombinationCommissionList.OrderBy(Function(p) p.PriceBookCategory).ThenBy(Function(p) p.TariffCategory).ToList().ForEach(
                    Sub(prohibitedElement)
                        FillArrayData(columnNamesList, arrayData, rowIdx, prohibitedElement)
                        rowIdx += 1
                    End Sub)

                ' Writes all data in one assignment, starting at row 2 below the header row. For
                ' example, 3 commissions and idx = 5 fill the range from the column for index 0 to
                ' the one for index 4, rows 2 to 4.
                sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(idx - 1) & "" & (pPriceBookCombinationCommissionList.Count + 1).ToString()).Value2 = arrayData

            End If

            ' ID columns are hidden, only the translated Value column is left editable, and every
            ' other column is locked. IndexOf returns the first match, so a duplicated header name
            ' always acts on its first column; the +1 turns the 0-based list position into Excel's
            ' 1-based column number.
            For Each header As String In columnNamesList
                If header = "PriceBookCommissionID" OrElse header = "Tariff ID" OrElse header = "Handset ID" OrElse header = "Commission Element ID" OrElse
                        header = "Price Book ID" Then
                    'Hide Column
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Hidden = True
                ElseIf header = TranslateText("Value", String.Empty) Then
                    'Unlock Column
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Locked = False
                Else
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Locked = True
                End If
            Next

            ' Protection must come after the Locked settings, because Excel only enforces Locked
            ' on a protected sheet.
            ProtectSheet(sheet.Name)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same open, fill, save and cleanup flow as ExportCommissionMatrixTemplate, but
    ''' fills per-product commission rows; it also rethrows rather than returning False.
    ''' </summary>
    Public Function ExportProductCommissionTemplate(ByVal fileName As String, ByVal pPriceBookCommissionList As List(Of PriceBookCommission), ByVal pProductDepartmentList As List(Of ReferenceData), ByVal pProductCategryList As List(Of ReferenceData), ByVal pPriceBookID As Integer, ByVal pPriceBookName As String, pPriceBookCategory As String, ByVal pEffectiveDate As Date, ByVal pNetwork As String) As Boolean
        Try

            Initialize()

            XlWorkBook = XlApp.Workbooks.Open(fileName)

            Dim count As Integer = XlWorkBook.Sheets.Count

            For idx As Integer = 1 To count
                Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = XlWorkBook.Sheets(idx)

                If xlWorkSheet.Name = TranslateText("Price Book Data", String.Empty) Then
                    FillProductCommissionDetails(pPriceBookCommissionList, pProductDepartmentList, pProductCategryList, pPriceBookID, xlWorkSheet)
                ElseIf xlWorkSheet.Name = TranslateText("Price Book", String.Empty) Then
                    FillPriceBookCommissionHeader(pPriceBookName, pPriceBookCategory, pEffectiveDate, pNetwork, xlWorkSheet)
                End If
            Next

            XlWorkBook.Save()
            Clear(True, fileName)
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Works like FillCommissionMatrixDetails, but sorts on a single key and hides product IDs
    ''' instead of tariff and handset IDs.
    ''' </summary>
    Private Sub FillProductCommissionDetails(ByVal pPriceBookCommissionList As List(Of PriceBookCommission), ByVal pProductDepartmentList As List(Of ReferenceData), ByVal pProductCategryList As List(Of ReferenceData), ByVal pPriceBookID As Integer, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim idx As Integer
            Dim columnNamesList As List(Of String)

            GetColumnNamesList(sheet, idx, columnNamesList)

            If pPriceBookCommissionList IsNot Nothing AndAlso pPriceBookCommissionList.Count > 0 Then
                Dim rowIdx As Integer = 0
                'Declare Array with RowCount and ColumnCount
                Dim arrayData(pPriceBookCommissionList.Count, idx) As Object
                Dim columnIndexList As Integer() = GetPriceBookCommissionColumnIndexArray(columnNamesList, 0)

                ' OrderBy is stable, so items in the same product category keep their original
                ' list order.
                pPriceBookCommissionList.OrderBy(Function(p) p.ProductCategory).ToList().ForEach(
                    Sub(prohibitedElement)
                        FillArrayData(columnNamesList, arrayData, rowIdx, prohibitedElement)
                        rowIdx += 1
                    End Sub)

                sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(idx - 1) & "" & (pPriceBookCommissionList.Count + 1).ToString()).Value2 = arrayData

            End If

            For Each header As String In columnNamesList
                If header = "PriceBookCommissionID" OrElse header = "Product ID" OrElse header = "Commission Element ID" OrElse
                        header = "Price Book ID" Then
                    'Hide Column
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Hidden = True
                ElseIf header = TranslateText("Value", String.Empty) Then
                    'Unlock Column
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Locked = False
                Else
                    sheet.Columns(columnNamesList.IndexOf(header) + 1).Locked = True
                End If
            Next

            ProtectSheet(sheet.Name)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Writes six header values down one column, rows 1 to 6, in the column returned by
    ''' GetColumnLetter(1). fields always equals lhdr, so item n lands in row n+1: name, category,
    ''' network, effective date, export time, then cSession.UserFullName.
    ''' </summary>
    Private Sub FillPriceBookCommissionHeader(ByVal pPriceBookName As String, ByVal pPriceBookCategory As String, ByVal pEffectiveDate As Date, ByVal pNetwork As String, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim fields As Integer = 0
            ' VB bounds are upper bounds, so this is 7 by 2. The range below takes only 6 rows and
            ' 1 column, so Excel uses only the top-left part of the array.
            Dim headerArr(6, 1) As Object

            For lhdr As Integer = 0 To 5 Step 1
                Select Case lhdr
                    Case 0
                        headerArr(fields, 0) = pPriceBookName
                    Case 1
                        headerArr(fields, 0) = pPriceBookCategory
                    Case 2
                        headerArr(fields, 0) = pNetwork
                    Case 3
                        ' Both dates use ToString() with the current culture, so the text in the
                        ' sheet follows the user's regional format.
                        headerArr(fields, 0) = pEffectiveDate.ToString()
                    Case 4
                        headerArr(fields, 0) = Date.Now.ToString()
                    Case 5
                        headerArr(fields, 0) = cSession.UserFullName
                    Case Else
                        headerArr(fields, 0) = String.Empty
                End Select
                fields += 1
            Next

            Dim rng As Microsoft.Office.Interop.Excel.Range
            rng = sheet.Range(GetColumnLetter(1) & "" & 1, GetColumnLetter(1) & "" & 6.ToString())
            rng.Value2 = headerArr

            ProtectSheet(sheet.Name)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Maps each expected product commission header, after translation, to its list position plus
    ''' adjustment; a missing header gives -1 + adjustment. For example, with "Value" ninth in the
    ''' list and adjustment 1, slot 8 becomes 9, which fits Excel's 1-based columns. The ten slots
    ''' always follow this fixed order.
    ''' </summary>
    Private Function GetPriceBookCommissionColumnIndexArray(columnNames As List(Of String), Optional adjustment As Integer = 0) As Integer()
        Try
            Dim columnIndexList(9) As Integer
            columnIndexList(0) = columnNames.IndexOf(TranslateText("PriceBookCommissionID", String.Empty)) + adjustment
            columnIndexList(1) = columnNames.IndexOf(TranslateText("Product Department", String.Empty)) + adjustment
            columnIndexList(2) = columnNames.IndexOf(TranslateText("Product Category", String.Empty)) + adjustment
            columnIndexList(3) = columnNames.IndexOf(TranslateText("Product ID", String.Empty)) + adjustment
            columnIndexList(4) = columnNames.IndexOf(TranslateText("Product Code", String.Empty)) + adjustment
            columnIndexList(5) = columnNames.IndexOf(TranslateText("Product", String.Empty)) + adjustment
            columnIndexList(6) = columnNames.IndexOf(TranslateText("Commission Element ID", String.Empty)) + adjustment
            columnIndexList(7) = columnNames.IndexOf(TranslateText("Commission Element", String.Empty)) + adjustment
            columnIndexList(8) = columnNames.IndexOf(TranslateText("Value", String.Empty)) + adjustment
            columnIndexList(9) = columnNames.IndexOf(TranslateText("Price Book ID", String.Empty)) + adjustment

            Return columnIndexList
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same mapping as GetPriceBookCommissionColumnIndexArray for the matrix layout, with thirteen
    ''' slots covering tariff, handset and commission columns.
    ''' </summary>
    Private Function GetCommissionMatrixColumnIndexArray(columnNames As List(Of String), Optional adjustment As Integer = 0) As Integer()
        Try
            Dim columnIndexList(12) As Integer
            columnIndexList(0) = columnNames.IndexOf(TranslateText("PriceBookCommissionID", String.Empty)) + adjustment
            columnIndexList(1) = columnNames.IndexOf(TranslateText("Tariff Category", String.Empty)) + adjustment
            columnIndexList(2) = columnNames.IndexOf(TranslateText("Tariff ID", String.Empty)) + adjustment
            columnIndexList(3) = columnNames.IndexOf(TranslateText("Tariff Code", String.Empty)) + adjustment
            columnIndexList(4) = columnNames.IndexOf(TranslateText("Tariff", String.Empty)) + adjustment
            columnIndexList(5) = columnNames.IndexOf(TranslateText("Handset Category", String.Empty)) + adjustment
            columnIndexList(6) = columnNames.IndexOf(TranslateText("Handset ID", String.Empty)) + adjustment
            columnIndexList(7) = columnNames.IndexOf(TranslateText("Handset Code", String.Empty)) + adjustment
            columnIndexList(8) = columnNames.IndexOf(TranslateText("Handset", String.Empty)) + adjustment
            columnIndexList(9) = columnNames.IndexOf(TranslateText("Commission Element ID", String.Empty)) + adjustment
            columnIndexList(10) = columnNames.IndexOf(TranslateText("Commission Element", String.Empty)) + adjustment
            columnIndexList(11) = columnNames.IndexOf(TranslateText("Value", String.Empty)) + adjustment
            columnIndexList(12) = columnNames.IndexOf(TranslateText("Price Book ID", String.Empty)) + adjustment

            Return columnIndexList
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns False instead of throwing on any error. With a tempFileName, that prefilled workbook
    ''' is opened, saved, then saved again as fileName; without one, fileName is opened and saved in
    ''' place.
    ''' </summary>
    Public Function ExportProductTemplate(ByVal fileName As String, pProductTemplate As ProductTemplate, Optional tempFileName As String = "") As Boolean

        Try
            Dim idx As Integer

            Initialize()

            If Not String.IsNullOrEmpty(tempFileName) Then
                'Open file with product details from db
                XlWorkBook = XlApp.Workbooks.Open(tempFileName)
            Else
                'Open empty file with headers
                XlWorkBook = XlApp.Workbooks.Open(fileName)
            End If

            ' The Temp sheet is protected by name before the loop, and the loop then hides it
            ' through HideUnhideSheet.
            ProtectSheet("Temp")

            Dim count As Integer = XlWorkBook.Sheets.Count

            For idx = 1 To count
                Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = XlWorkBook.Sheets(idx)

                ' Sheet names are compared as literal strings here, not through TranslateText as
                ' in the commission exports.
                If xlWorkSheet.Name = "Manufacturer" Then
                    FillManufacturerSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Product Department" Then
                    FillProductDepartmentSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Product Category" Then
                    FillProductCategorySheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Product" Then
                    FillProductsSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Temp" Then
                    HideUnhideSheet(xlWorkSheet, True)
                ElseIf xlWorkSheet.Name = "Product Class" Then
                    FillProductClassSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Sale Account Code" Then
                    FillSaleAccountCodeSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Cost Account Code" Then
                    FillCostAccountCodeSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Replenishing Formula" Then
                    FillReplenishingFormulaSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Tariff Profitability" Then
                    FillTariffProfitabilitySheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Bonus Band" Then
                    FillBonusBandSheetWithArray(pProductTemplate, xlWorkSheet)
                ElseIf xlWorkSheet.Name = "Supplier" Then
                    FillSupplierSheetWithArray(pProductTemplate, xlWorkSheet)
                End If

            Next

            ' When a temp file was opened, this saves the temp file first; the SaveAs below then
            ' writes the result to fileName.
            XlWorkBook.Save()

            If Not String.IsNullOrEmpty(tempFileName) Then
                Dim missingValue As Object = Type.Missing
                ' Writes fileName as an xlOpenXMLWorkbook with no read-only recommendation and no
                ' backup, keeps the access mode, and sets AddToMru to True.
                XlWorkBook.SaveAs(fileName, Excel.XlFileFormat.xlOpenXMLWorkbook, missingValue, missingValue, False, False, Excel.XlSaveAsAccessMode.xlNoChange, Excel.XlSaveConflictResolution.xlUserResolution, True, missingValue, , missingValue)
            End If

            Clear(True, fileName)

        Catch ex As Exception
            ' Errors raised during cleanup are ignored, so the method still returns False and the
            ' Finally block still runs.
            Try
                Clear(False, "")
            Catch
            End Try
            Return False
        Finally
            ' File.Exists returns False for an empty path, so nothing is deleted when no temp file
            ' was given; a temp file that was given is deleted after both success and failure.
            If System.IO.File.Exists(tempFileName) Then
                System.IO.File.Delete(tempFileName)
            End If
        End Try

        Return True

    End Function


End Class
