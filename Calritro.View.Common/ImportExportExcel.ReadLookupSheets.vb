' Reads the lookup worksheets of an Excel workbook into reference-data arrays on a
' wsStockAPI.ProductTemplate, and maps product header names to column positions. Each
' Get...FromSheet routine follows the same path: it reads the header names, clears its target list
' on the template, loads every cell below the header row in one interop call, and turns each row
' into a ReferenceData or AccountCodes object. A matching Get...ColumnIndexArray function turns
' header text into 1-based column numbers, so columns may appear in any order. Each routine writes
' only its own template property, so they can run in any order against the same template.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Transactions

Partial Public Class ImportExportExcel


    ''' <summary>
    ''' Builds a fixed-order table of 51 column positions for the product sheet, where each slot
    ''' always means the same field. Callers read a field by slot number, so inserting or reordering
    ''' lines here shifts every later slot.
    ''' </summary>
    Private Function GetProductColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            ' Dim x(50) declares the upper bound, not the length, so the array has 51 elements,
            ' indexed 0 to 50, matching the assignments below.
            Dim returnColIndexArray(50) As Integer
            ' List.IndexOf is zero-based and returns -1 when the translated header is absent. With
            ' adjustment 1 a found header becomes its 1-based Excel column, and a missing one
            ' becomes 0.
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Product Code", String.Empty)) + adjustment
            returnColIndexArray(2) = columnNames.IndexOf(TranslateText("Product Name", String.Empty)) + adjustment
            returnColIndexArray(3) = columnNames.IndexOf(TranslateText("Product Description", String.Empty)) + adjustment
            returnColIndexArray(4) = columnNames.IndexOf(TranslateText("Product Bar Code 1", String.Empty)) + adjustment
            returnColIndexArray(5) = columnNames.IndexOf(TranslateText("Product Bar Code 2", String.Empty)) + adjustment
            returnColIndexArray(6) = columnNames.IndexOf(TranslateText("Product Bar Code 3", String.Empty)) + adjustment
            returnColIndexArray(7) = columnNames.IndexOf(TranslateText("Product Bar Code 4", String.Empty)) + adjustment
            returnColIndexArray(8) = columnNames.IndexOf(TranslateText("Product Bar Code 5", String.Empty)) + adjustment
            returnColIndexArray(9) = columnNames.IndexOf(TranslateText("Sale Account Code", String.Empty)) + adjustment
            returnColIndexArray(10) = columnNames.IndexOf(TranslateText("Cost Account Code", String.Empty)) + adjustment
            returnColIndexArray(11) = columnNames.IndexOf(TranslateText("Product Category", String.Empty)) + adjustment
            returnColIndexArray(12) = columnNames.IndexOf(TranslateText("Product Class", String.Empty)) + adjustment
            returnColIndexArray(13) = columnNames.IndexOf(TranslateText("Handset Option", String.Empty)) + adjustment
            returnColIndexArray(14) = columnNames.IndexOf(TranslateText("Active", String.Empty)) + adjustment
            returnColIndexArray(15) = columnNames.IndexOf(TranslateText("Sharer Tariff", String.Empty)) + adjustment
            returnColIndexArray(16) = columnNames.IndexOf(TranslateText("Manufacturer", String.Empty)) + adjustment
            returnColIndexArray(17) = columnNames.IndexOf(TranslateText("Make", String.Empty)) + adjustment
            returnColIndexArray(18) = columnNames.IndexOf(TranslateText("Model", String.Empty)) + adjustment
            returnColIndexArray(19) = columnNames.IndexOf(TranslateText("Replenishing Formula", String.Empty)) + adjustment
            ' Headers are matched character for character against the TranslateText result of the
            ' label exactly as written here. A sheet whose header is spelt differently gets -1
            ' plus adjustment in that slot.
            returnColIndexArray(20) = columnNames.IndexOf(TranslateText("Exclude From Forcast Report", String.Empty)) + adjustment
            returnColIndexArray(21) = columnNames.IndexOf(TranslateText("Exclude From Key Indicaters", String.Empty)) + adjustment
            returnColIndexArray(22) = columnNames.IndexOf(TranslateText("Minimum Re-Order Qty", String.Empty)) + adjustment
            returnColIndexArray(23) = columnNames.IndexOf(TranslateText("Minimum Qty", String.Empty)) + adjustment
            returnColIndexArray(24) = columnNames.IndexOf(TranslateText("Maximum Qty", String.Empty)) + adjustment
            returnColIndexArray(25) = columnNames.IndexOf(TranslateText("Monthly Charge", String.Empty)) + adjustment
            returnColIndexArray(26) = columnNames.IndexOf(TranslateText("Assesment Code", String.Empty)) + adjustment
            returnColIndexArray(27) = columnNames.IndexOf(TranslateText("Assesment Rating", String.Empty)) + adjustment
            returnColIndexArray(28) = columnNames.IndexOf(TranslateText("Tariff Profitability", String.Empty)) + adjustment
            returnColIndexArray(29) = columnNames.IndexOf(TranslateText("Bonus Band", String.Empty)) + adjustment
            returnColIndexArray(30) = columnNames.IndexOf(TranslateText("Own Product", String.Empty)) + adjustment
            returnColIndexArray(31) = columnNames.IndexOf(TranslateText("Consumer Price", String.Empty)) + adjustment
            returnColIndexArray(32) = columnNames.IndexOf(TranslateText("Default Supplier", String.Empty)) + adjustment
            returnColIndexArray(33) = columnNames.IndexOf(TranslateText("Default Supplier Product Code", String.Empty)) + adjustment
            returnColIndexArray(34) = columnNames.IndexOf(TranslateText("Purchase Price", String.Empty)) + adjustment
            ' Each additional supplier fills four consecutive slots: supplier, product code,
            ' active flag, purchase price. Supplier n starts at slot 31 + 4n, so supplier 2 starts
            ' at 39 and supplier 4 at 47.
            returnColIndexArray(35) = columnNames.IndexOf(TranslateText("Additional Supplier1", String.Empty)) + adjustment
            returnColIndexArray(36) = columnNames.IndexOf(TranslateText("Additional Supplier1 Product Code", String.Empty)) + adjustment
            returnColIndexArray(37) = columnNames.IndexOf(TranslateText("Additional Supplier1 Active", String.Empty)) + adjustment
            returnColIndexArray(38) = columnNames.IndexOf(TranslateText("Purchase Price of Additional Supplier1", String.Empty)) + adjustment
            returnColIndexArray(39) = columnNames.IndexOf(TranslateText("Additional Supplier2", String.Empty)) + adjustment
            returnColIndexArray(40) = columnNames.IndexOf(TranslateText("Additional Supplier2 Product Code", String.Empty)) + adjustment
            returnColIndexArray(41) = columnNames.IndexOf(TranslateText("Additional Supplier2 Active", String.Empty)) + adjustment
            returnColIndexArray(42) = columnNames.IndexOf(TranslateText("Purchase Price of Additional Supplier2", String.Empty)) + adjustment
            returnColIndexArray(43) = columnNames.IndexOf(TranslateText("Additional Supplier3", String.Empty)) + adjustment
            returnColIndexArray(44) = columnNames.IndexOf(TranslateText("Additional Supplier3 Product Code", String.Empty)) + adjustment
            returnColIndexArray(45) = columnNames.IndexOf(TranslateText("Additional Supplier3 Active", String.Empty)) + adjustment
            returnColIndexArray(46) = columnNames.IndexOf(TranslateText("Purchase Price of Additional Supplier3", String.Empty)) + adjustment
            returnColIndexArray(47) = columnNames.IndexOf(TranslateText("Additional Supplier4", String.Empty)) + adjustment
            returnColIndexArray(48) = columnNames.IndexOf(TranslateText("Additional Supplier4 Product Code", String.Empty)) + adjustment
            returnColIndexArray(49) = columnNames.IndexOf(TranslateText("Additional Supplier4 Active", String.Empty)) + adjustment
            returnColIndexArray(50) = columnNames.IndexOf(TranslateText("Purchase Price of Additional Supplier4", String.Empty)) + adjustment

            ' The array is returned even when some headers were not found. Callers must treat slot
            ' values of adjustment - 1 as absent columns.
            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#Region "ProductClass"
    ''' <summary>
    ''' Fills pProductTemplate.ProductClassList with one ReferenceData per data row, taking ID and
    ''' Name from columns located by header text.
    ''' </summary>
    Private Sub GetProductClassFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            ' columnNames and columnCount come back through this call. The same columnCount later
            ' divides the value array, so it has to match the width of the sheet's used range.
            GetColumnNamesList(sheet, columnCount, columnNames)
            ' Cleared before reading, so a sheet with no data rows leaves the list as Nothing
            ' rather than keeping data from an earlier call on the same template.
            pProductTemplate.ProductClassList = Nothing
            Dim productClassList As New List(Of wsStockAPI.ReferenceData)
            ' Offsetting the used range down one row skips the header row but keeps the same
            ' height, so the range also takes in one empty row below the used area.
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            ' A multi-cell interop Value is a 1-based two-dimensional array, and empty cells come
            ' back as Nothing.
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            ' OfType(Of Object) drops Nothing entries, so this test passes only when at least one
            ' cell below the header holds a value.
            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                ' values.Length is rows times columns, and subtracting 1 drops the extra row
                ' pulled in by the offset. For a header plus 4 data rows over 2 columns, Length is
                ' 5 × 2 = 10, and 10 / 2 - 1 gives 4 rows.
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                ' Adjustment 1 turns zero-based header positions into the 1-based column indexes
                ' the value array needs. A missing header yields column 0, and reading values(i,
                ' 0) then throws IndexOutOfRangeException.
                Dim returnColIndexArray() As Integer = GetProductClassColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pProductClass As New wsStockAPI.ReferenceData
                    With pProductClass
                        ' IIf evaluates both branches before choosing, so the cell is always read.
                        ' An empty cell gives ID 0, and otherwise the raw cell value is converted
                        ' to the ID's type at assignment.
                        .ID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        ' An empty Name cell becomes String.Empty instead of Nothing.
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                    End With

                    productClassList.Add(pProductClass)
                Next

                ' The array is assigned only when at least one row was read. Otherwise the
                ' property stays Nothing from the reset above.
                If productClassList IsNot Nothing AndAlso productClassList.Count > 0 Then
                    pProductTemplate.ProductClassList = productClassList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Maps the ID and Name headers to column positions. Slot 0 is ID and slot 1 is Name, the order
    ''' GetProductClassFromSheet reads them in.
    ''' </summary>
    Private Function GetProductClassColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(1) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "SaleAccountCode"
    ''' <summary>
    ''' Fills SalesAccountCodesList with AccountCodes objects, one per data row, reading ID, account
    ''' code and name. Sheet loading and row counting work as in GetProductClassFromSheet.
    ''' </summary>
    Private Sub GetSaleAccountCodeFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            GetColumnNamesList(sheet, columnCount, columnNames)
            ' Reset first for the same reason as the product-class list: an empty sheet must leave
            ' Nothing, not stale codes.
            pProductTemplate.SalesAccountCodesList = Nothing
            Dim saleAccountCodeList As New List(Of wsStockAPI.AccountCodes)
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                ' Slots 0, 1 and 2 of the returned array give the ID, Account Code and Name
                ' columns for the row loop below.
                Dim returnColIndexArray() As Integer = GetSaleAccountCodeColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pSaleAccountCode As New wsStockAPI.AccountCodes
                    With pSaleAccountCode
                        ' The ID column fills ObjectID here, not ID as in the reference-data
                        ' sheets. An empty cell gives 0.
                        .ObjectID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        .AccountCode = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(2))), String.Empty, values(i, returnColIndexArray(2)))
                    End With

                    saleAccountCodeList.Add(pSaleAccountCode)
                Next

                If saleAccountCodeList IsNot Nothing AndAlso saleAccountCodeList.Count > 0 Then
                    ' Set only when rows were produced, so a header-only sheet leaves
                    ' SalesAccountCodesList as Nothing.
                    pProductTemplate.SalesAccountCodesList = saleAccountCodeList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns four slots: ID, Account Code, Name, Account Type ID, each 1-based when adjustment is
    ''' 1.
    ''' </summary>
    Private Function GetSaleAccountCodeColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(3) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Account Code", String.Empty)) + adjustment
            returnColIndexArray(2) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment
            ' Slot 3 holds the Account Type ID column position. A sheet without that header gets
            ' adjustment - 1 here, the same as any other missing header.
            returnColIndexArray(3) = columnNames.IndexOf(TranslateText("Account Type ID", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "CostAccountCode"
    ''' <summary>
    ''' Same row-to-AccountCodes mapping as the sale account routine, but the result goes to
    ''' CostAccountCodesList. Changing the column layout therefore means editing both routines and
    ''' both index functions.
    ''' </summary>
    Private Sub GetCostAccountCodeFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            GetColumnNamesList(sheet, columnCount, columnNames)
            pProductTemplate.CostAccountCodesList = Nothing
            Dim costAccountCodeList As New List(Of wsStockAPI.AccountCodes)
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                ' Uses its own index function, whose slot order matches the sale account one: 0
                ' ID, 1 Account Code, 2 Name.
                Dim returnColIndexArray() As Integer = GetCostAccountCodeColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pCostAccountCode As New wsStockAPI.AccountCodes
                    With pCostAccountCode
                        .ObjectID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        .AccountCode = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(2))), String.Empty, values(i, returnColIndexArray(2)))
                    End With

                    costAccountCodeList.Add(pCostAccountCode)
                Next

                If costAccountCodeList IsNot Nothing AndAlso costAccountCodeList.Count > 0 Then
                    pProductTemplate.CostAccountCodesList = costAccountCodeList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Header-to-column mapping for the cost account sheet, with the same four labels and slot
    ''' order as GetSaleAccountCodeColumnIndexArray.
    ''' </summary>
    Private Function GetCostAccountCodeColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(3) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Account Code", String.Empty)) + adjustment
            returnColIndexArray(2) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment
            returnColIndexArray(3) = columnNames.IndexOf(TranslateText("Account Type ID", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region


#Region "ReplenishingFormula"
    ''' <summary>
    ''' Loads ReplenishingFormulaList as ID and Name pairs, using the same header lookup, offset
    ''' range and row count as the product-class routine.
    ''' </summary>
    Private Sub GetReplenishingFormulaFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            GetColumnNamesList(sheet, columnCount, columnNames)
            pProductTemplate.ReplenishingFormulaList = Nothing
            Dim replenishingFormulaList As New List(Of wsStockAPI.ReferenceData)
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                ' The result must hold ID in slot 0 and Name in slot 1, because the loop reads
                ' those two slots.
                Dim returnColIndexArray() As Integer = GetReplenishingFormulaColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pReplenishingFormula As New wsStockAPI.ReferenceData
                    With pReplenishingFormula
                        .ID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                    End With

                    replenishingFormulaList.Add(pReplenishingFormula)
                Next

                If replenishingFormulaList IsNot Nothing AndAlso replenishingFormulaList.Count > 0 Then
                    ' Assigned only for a non-empty result, so a sheet without data rows leaves
                    ' ReplenishingFormulaList as Nothing.
                    pProductTemplate.ReplenishingFormulaList = replenishingFormulaList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Locates the ID and Name headers for the replenishing formula sheet and returns them in that
    ''' order.
    ''' </summary>
    Private Function GetReplenishingFormulaColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(1) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "TariffProfitability"
    ''' <summary>
    ''' Loads TariffProfitabilityList from ID and Name columns. An empty ID cell becomes 0 and an
    ''' empty Name becomes String.Empty.
    ''' </summary>
    Private Sub GetTariffProfitabilityFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            GetColumnNamesList(sheet, columnCount, columnNames)
            ' Clearing first means a header-only sheet ends with Nothing in this property.
            pProductTemplate.TariffProfitabilityList = Nothing
            Dim tariffProfitabilityList As New List(Of wsStockAPI.ReferenceData)
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                Dim returnColIndexArray() As Integer = GetTariffProfitabilityColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pTariffProfitability As New wsStockAPI.ReferenceData
                    With pTariffProfitability
                        .ID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                    End With

                    tariffProfitabilityList.Add(pTariffProfitability)
                Next

                If tariffProfitabilityList IsNot Nothing AndAlso tariffProfitabilityList.Count > 0 Then
                    pProductTemplate.TariffProfitabilityList = tariffProfitabilityList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Two-slot ID and Name mapping, the same labels as the other reference-data sheets, so those
    ''' sheets share one header format.
    ''' </summary>
    Private Function GetTariffProfitabilityColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(1) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "BonusBand"
    ''' <summary>
    ''' Loads BonusBandList with one ReferenceData per row below the header, following the same
    ''' steps as the other reference-data readers.
    ''' </summary>
    Private Sub GetBonusBandFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Worksheet)
        Try
            Dim columnCount As Integer
            Dim columnNames As List(Of String)
            GetColumnNamesList(sheet, columnCount, columnNames)
            pProductTemplate.BonusBandList = Nothing
            Dim bonusBandList As New List(Of wsStockAPI.ReferenceData)
            Dim range As Range = sheet.UsedRange.Offset(RowOffset:=1)
            Dim values As Object(,) = range.Value(XlRangeValueDataType.xlRangeValueDefault)

            If values IsNot Nothing AndAlso values.OfType(Of Object).ToList().Count > 0 Then
                Dim rowCount As Integer = CInt(values.Length / columnCount) - 1
                ' With adjustment 1, a sheet whose ID header is in the first column gets 1 in slot
                ' 0, the first column of the value array.
                Dim returnColIndexArray() As Integer = GetBonusBandColumnIndexArray(columnNames, 1)

                For i As Integer = 1 To rowCount
                    Dim pBonusBand As New wsStockAPI.ReferenceData
                    With pBonusBand
                        .ID = IIf(IsNullOrEmpty(values(i, returnColIndexArray(0))), 0, values(i, returnColIndexArray(0)))
                        .Name = IIf(IsNullOrEmpty(values(i, returnColIndexArray(1))), String.Empty, values(i, returnColIndexArray(1)))
                    End With

                    bonusBandList.Add(pBonusBand)
                Next

                If bonusBandList IsNot Nothing AndAlso bonusBandList.Count > 0 Then
                    ' The list is copied to an array and stored only when rows exist. Otherwise
                    ' BonusBandList stays Nothing.
                    pProductTemplate.BonusBandList = bonusBandList.ToArray
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns the 1-based ID and Name column positions for the bonus band sheet, or adjustment - 1
    ''' for a header that is not found.
    ''' </summary>
    Private Function GetBonusBandColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim returnColIndexArray(1) As Integer
            returnColIndexArray(0) = columnNames.IndexOf(TranslateText("ID", String.Empty)) + adjustment
            returnColIndexArray(1) = columnNames.IndexOf(TranslateText("Name", String.Empty)) + adjustment

            Return returnColIndexArray

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

End Class
