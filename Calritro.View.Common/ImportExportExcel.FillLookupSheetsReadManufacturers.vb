' Writes lookup lists from a product template into Excel worksheets, and reads manufacturer rows
' back from a worksheet. Each export list has two fillers. One writes cell by cell and finds each
' column by its header text. The other builds a two-dimensional array and assigns it to a range in
' one call. Both kinds get the column names and count from GetColumnNamesList, write data from row
' 2 downward and end with ProtectNonEditableSheet, and the array kind also calls HideUnhideSheet.
' The import clears the template's manufacturer list, reads the rows below the first used row into
' an array, rebuilds the list and then unprotects the sheet.
Imports Microsoft.Office.Interop
Imports System.Security
Imports Calritro.View.Resources.mResources
Imports System.Web
Imports System.ComponentModel
Imports Calritro.View.Common.wsStockApi

Partial Public Class ImportExportExcel

#Region "Methods"

#Region "Export"

#Region "Export: Fill SaleAccountCodeSheet"
    ''' <summary>
    ''' Writes each sales account code to its own row from row 2, with one COM write per non-empty
    ''' field. Empty or missing fields leave the cell as it was, and written values go in as text
    ''' through ToString.
    ''' </summary>
    Private Sub FillSaleAccountCodeSheet(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            ' lcolumnCount and lcolumnNames are filled ByRef; every column lookup below searches
            ' lcolumnNames by header text.
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module SalesAccountCodes
            If Not pProductTemplate.SalesAccountCodesList Is Nothing Then
                Dim lcurrentRowCount As Integer = 2

                For Each product In pProductTemplate.SalesAccountCodesList
                    Dim lCell As Object

                    ' IndexOf is zero-based and Excel columns are one-based, hence the +1. If "ID"
                    ' is second in lcolumnNames, IndexOf gives 1 and the value goes to column 2.
                    ' The sheet must have a column named exactly "ID".
                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("ID") + 1), Excel.Range)
                    ' ObjectID is boxed to Object so the same IsNullOrEmpty check used for the
                    ' string fields applies to it.
                    If Not IsNullOrEmpty((CType(product.ObjectID, Object))) Then lCell.Value2 = product.ObjectID.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Account Code") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.AccountCode) Then lCell.Value2 = product.AccountCode.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.Name) Then lCell.Value2 = product.Name.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Account Type ID") + 1), Excel.Range)
                    If Not IsNullOrEmpty((CType(product.AccountTypeID, Object))) Then lCell.Value2 = product.AccountTypeID.ToString

                    lcurrentRowCount = lcurrentRowCount + 1
                Next
            End If

            ' Called only after every cell is written, so the writes are not made against a
            ' protected sheet. It runs even when the list was Nothing.
            ProtectNonEditableSheet(sheet, lcolumnNames)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill SaleAccountCodeSheetWithArray"
    ''' <summary>
    ''' Writes the same data as FillSaleAccountCodeSheet, but collects it in memory and sends it to
    ''' Excel in one Range.Value2 assignment instead of one call per cell. Values keep their own
    ''' types instead of becoming ToString text, and a Nothing field gives an empty cell.
    ''' </summary>
    Private Sub FillSaleAccountCodeSheetWithArray(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module Sale AccountCodes
            If Not pProductTemplate.SalesAccountCodesList Is Nothing AndAlso pProductTemplate.SalesAccountCodesList.Length > 0 Then
                Dim rangeProducts As Excel.Range
                Dim lcurrentRowCount As Integer = 0
                ' VB array bounds are upper bounds, so this is (Length + 1) rows by (lcolumnCount
                ' + 1) columns. With 3 codes and 4 columns the array is 4 by 5, while the range
                ' covers 3 rows by 4 columns, so the extra last row and column fall outside it.
                Dim lDataArrayForSheet(pProductTemplate.SalesAccountCodesList.Length, lcolumnCount) As Object 'define array size and populate the array
                ' Slots 0 to 3 of the returned array are used as the columns for ObjectID,
                ' AccountCode, Name and AccountTypeID. The 0 pairs with this zero-based array,
                ' while the import passes 1 where it indexes Excel's one-based value array.
                Dim lcolumnIndexArray() As Integer = GetSaleAccountCodeColumnIndexArray(lcolumnNames, 0)

                For Each product In pProductTemplate.SalesAccountCodesList
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(0)) = product.ObjectID
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(1)) = product.AccountCode
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(2)) = product.Name
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(3)) = product.AccountTypeID

                    lcurrentRowCount = lcurrentRowCount + 1
                Next

                ' GetColumnLetter is called with zero-based positions, so the range spans columns
                ' 0 to lcolumnCount - 1. It runs from row 2 to row Length + 1, so 3 codes fill
                ' rows 2, 3 and 4.
                rangeProducts = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(lcolumnCount - 1) & "" & (pProductTemplate.SalesAccountCodesList.Length + 1).ToString)
                ' One assignment writes the whole block, so the array layout must line up with the
                ' range's rows and columns.
                rangeProducts.Value2 = lDataArrayForSheet
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)
            ' Only the array variants make this call; the cell-by-cell variants leave the sheet's
            ' visibility alone.
            HideUnhideSheet(sheet, True)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill CostAccountCodeSheet"
    ''' <summary>
    ''' Cost-code counterpart of FillSaleAccountCodeSheet. It reads CostAccountCodesList with the
    ''' same four header names and the same start at row 2.
    ''' </summary>
    Private Sub FillCostAccountCodeSheet(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module CostAccountCodes
            If Not pProductTemplate.CostAccountCodesList Is Nothing Then
                Dim lcurrentRowCount As Integer = 2

                For Each product In pProductTemplate.CostAccountCodesList
                    Dim lCell As Object

                    ' Column positions are looked up again for every row. A header must be present
                    ' exactly as written for its column to be found.
                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("ID") + 1), Excel.Range)
                    If Not IsNullOrEmpty((CType(product.ObjectID, Object))) Then lCell.Value2 = product.ObjectID.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Account Code") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.AccountCode) Then lCell.Value2 = product.AccountCode.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.Name) Then lCell.Value2 = product.Name.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Account Type ID") + 1), Excel.Range)
                    If Not IsNullOrEmpty((CType(product.AccountTypeID, Object))) Then lCell.Value2 = product.AccountTypeID.ToString

                    lcurrentRowCount = lcurrentRowCount + 1
                Next
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill CostAccountCodeSheetWithArray"
    ''' <summary>
    ''' Cost-code counterpart of FillSaleAccountCodeSheetWithArray. Slots 0 to 3 of the index array
    ''' are used for ObjectID, AccountCode, Name and AccountTypeID.
    ''' </summary>
    Private Sub FillCostAccountCodeSheetWithArray(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module Cost AccountCodes
            If Not pProductTemplate.CostAccountCodesList Is Nothing AndAlso pProductTemplate.CostAccountCodesList.Length > 0 Then
                Dim rangeProducts As Excel.Range
                Dim lcurrentRowCount As Integer = 0
                ' Sized one row and one column larger than the target range, the same as in the
                ' sales variant.
                Dim lDataArrayForSheet(pProductTemplate.CostAccountCodesList.Length, lcolumnCount) As Object 'define array size and populate the array
                Dim lcolumnIndexArray() As Integer = GetCostAccountCodeColumnIndexArray(lcolumnNames, 0)

                For Each product In pProductTemplate.CostAccountCodesList
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(0)) = product.ObjectID
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(1)) = product.AccountCode
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(2)) = product.Name
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(3)) = product.AccountTypeID

                    lcurrentRowCount = lcurrentRowCount + 1
                Next

                ' Covers rows 2 to Length + 1. For example, 10 cost codes give rows 2 to 11.
                rangeProducts = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(lcolumnCount - 1) & "" & (pProductTemplate.CostAccountCodesList.Length + 1).ToString)
                rangeProducts.Value2 = lDataArrayForSheet
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)
            ' The cost sheet gets the same hide call as the other array-filled lookup sheets.
            HideUnhideSheet(sheet, True)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill ReplenishingFormulaSheet"
    ''' <summary>
    ''' Writes only ID and Name per formula, each found by header name, and leaves the other columns
    ''' of each row untouched.
    ''' </summary>
    Private Sub FillReplenishingFormulaSheet(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module ReplenishingFormula
            If Not pProductTemplate.ReplenishingFormulaList Is Nothing Then
                Dim lcurrentRowCount As Integer = 2

                For Each product In pProductTemplate.ReplenishingFormulaList
                    Dim lCell As Object

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("ID") + 1), Excel.Range)
                    ' The ID is boxed so the shared IsNullOrEmpty check can test it like the
                    ' string fields.
                    If Not IsNullOrEmpty((CType(product.ID, Object))) Then lCell.Value2 = product.ID.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.Name) Then lCell.Value2 = product.Name.ToString

                    lcurrentRowCount = lcurrentRowCount + 1
                Next
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill ReplenishingFormulaSheetWithArray"
    ''' <summary>
    ''' Only slots 0 and 1 of the index array are used. Every other column in the range gets Nothing
    ''' from the array and so is written empty.
    ''' </summary>
    Private Sub FillReplenishingFormulaSheetWithArray(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module ReplenishingFormula
            If Not pProductTemplate.ReplenishingFormulaList Is Nothing AndAlso pProductTemplate.ReplenishingFormulaList.Length > 0 Then
                Dim rangeProducts As Excel.Range
                Dim lcurrentRowCount As Integer = 0
                ' Upper bounds again: Length + 1 rows by lcolumnCount + 1 columns, one more of
                ' each than the range holds.
                Dim lDataArrayForSheet(pProductTemplate.ReplenishingFormulaList.Length, lcolumnCount) As Object 'define array size and populate the array
                Dim lcolumnIndexArray() As Integer = GetReplenishingFormulaColumnIndexArray(lcolumnNames, 0)

                For Each product In pProductTemplate.ReplenishingFormulaList
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(0)) = product.ID
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(1)) = product.Name

                    lcurrentRowCount = lcurrentRowCount + 1
                Next

                ' With 5 formulas the block covers rows 2 to 6 across all lcolumnCount columns.
                rangeProducts = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(lcolumnCount - 1) & "" & (pProductTemplate.ReplenishingFormulaList.Length + 1).ToString)
                rangeProducts.Value2 = lDataArrayForSheet
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)
            HideUnhideSheet(sheet, True)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill TariffProfitabilitySheet"
    ''' <summary>
    ''' Same two-field, cell-by-cell pattern as FillReplenishingFormulaSheet, applied to
    ''' TariffProfitabilityList.
    ''' </summary>
    Private Sub FillTariffProfitabilitySheet(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module TariffProfitabilityList
            If Not pProductTemplate.TariffProfitabilityList Is Nothing Then
                Dim lcurrentRowCount As Integer = 2

                For Each product In pProductTemplate.TariffProfitabilityList
                    Dim lCell As Object

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("ID") + 1), Excel.Range)
                    ' A cell is written only when the ID passes the IsNullOrEmpty check, so an
                    ' earlier value stays in place otherwise.
                    If Not IsNullOrEmpty((CType(product.ID, Object))) Then lCell.Value2 = product.ID.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.Name) Then lCell.Value2 = product.Name.ToString

                    lcurrentRowCount = lcurrentRowCount + 1
                Next
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill TariffProfitabilitySheetWithArray"
    ''' <summary>
    ''' Array variant for TariffProfitabilityList. Slot 0 of the index array gets ID and slot 1 gets
    ''' Name, and the other columns are written empty.
    ''' </summary>
    Private Sub FillTariffProfitabilitySheetWithArray(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module TariffProfitabilityList
            If Not pProductTemplate.TariffProfitabilityList Is Nothing AndAlso pProductTemplate.TariffProfitabilityList.Length > 0 Then
                Dim rangeSupplier As Excel.Range
                Dim lcurrentRowCount As Integer = 0
                Dim lDataArrayForSheet(pProductTemplate.TariffProfitabilityList.Length, lcolumnCount) As Object 'define array size and populate the array
                Dim lcolumnIndexArray() As Integer = GetTariffProfitabilityColumnIndexArray(lcolumnNames, 0)

                For Each product In pProductTemplate.TariffProfitabilityList
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(0)) = product.ID
                    lDataArrayForSheet(lcurrentRowCount, lcolumnIndexArray(1)) = product.Name

                    lcurrentRowCount = lcurrentRowCount + 1
                Next

                ' Rows 2 to Length + 1. A single tariff entry gives a range of row 2 only.
                rangeSupplier = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(lcolumnCount - 1) & "" & (pProductTemplate.TariffProfitabilityList.Length + 1).ToString)
                rangeSupplier.Value2 = lDataArrayForSheet
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)
            HideUnhideSheet(sheet, True)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill BonusBandSheet"
    ''' <summary>
    ''' Same two-field, cell-by-cell pattern, applied to BonusBandList with the untranslated headers
    ''' "ID" and "Name".
    ''' </summary>
    Private Sub FillBonusBandSheet(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module BonusBandList
            If Not pProductTemplate.BonusBandList Is Nothing Then
                Dim lcurrentRowCount As Integer = 2

                For Each product In pProductTemplate.BonusBandList
                    Dim lCell As Object

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("ID") + 1), Excel.Range)
                    If Not IsNullOrEmpty((CType(product.ID, Object))) Then lCell.Value2 = product.ID.ToString

                    lCell = CType(sheet.Cells(lcurrentRowCount, lcolumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(product.Name) Then lCell.Value2 = product.Name.ToString

                    lcurrentRowCount = lcurrentRowCount + 1
                Next
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Export: Fill BonusBandSheetWithArray"
    ''' <summary>
    ''' Unlike the other array fillers, this one uses no index-array helper and finds each column by
    ''' searching lcolumnNames for the translated header text.
    ''' </summary>
    Private Sub FillBonusBandSheetWithArray(ByVal pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            'Fill Module BonusBandList
            If Not pProductTemplate.BonusBandList Is Nothing AndAlso pProductTemplate.BonusBandList.Length > 0 Then
                Dim rangeSupplier As Excel.Range
                Dim lcurrentRowCount As Integer = 0
                Dim lDataArrayForSheet(pProductTemplate.BonusBandList.Length, lcolumnCount) As Object 'define array size and populate the array

                For Each product In pProductTemplate.BonusBandList
                    ' IndexOf is used without +1 because the array is zero-based. The header must
                    ' match TranslateText of "ID", whereas FillBonusBandSheet matches the
                    ' untranslated "ID".
                    lDataArrayForSheet(lcurrentRowCount, lcolumnNames.IndexOf(TranslateText("ID", String.Empty))) = product.ID
                    lDataArrayForSheet(lcurrentRowCount, lcolumnNames.IndexOf(TranslateText("Name", String.Empty))) = product.Name

                    lcurrentRowCount = lcurrentRowCount + 1
                Next

                ' The same row span as the other array fillers: row 2 to BonusBandList.Length + 1.
                rangeSupplier = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(lcolumnCount - 1) & "" & (pProductTemplate.BonusBandList.Length + 1).ToString)
                rangeSupplier.Value2 = lDataArrayForSheet
            End If

            ProtectNonEditableSheet(sheet, lcolumnNames)
            HideUnhideSheet(sheet, True)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#End Region

#Region "Import"

#Region "Import: Get manufacturer"
    ''' <summary>
    ''' Rebuilds pProductTemplate.ManufactureList from the sheet rows. When no rows are read the
    ''' list is left as Nothing, not as an empty array.
    ''' </summary>
    Private Sub GetManufacturerFromSheet(ByRef pProductTemplate As Calritro.View.Common.wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            'Get sheet Columns
            Dim lcolumnCount As Integer
            Dim lcolumnNames As List(Of String)
            GetColumnNamesList(sheet, lcolumnCount, lcolumnNames)

            ' Cleared first so that a sheet without data does not leave earlier manufacturers on
            ' the template.
            pProductTemplate.ManufactureList = Nothing

            Dim lmanufacturerList As List(Of wsStockAPI.Manufacturer) = New List(Of wsStockAPI.Manufacturer)

            'Update in sheet that data is replaced.
            ClearManufacturerSheetErrors(sheet)

            Dim lrangeSheet As Excel.Range
            ' Offset(1) moves the used range down one row to skip its first row. The range keeps
            ' its size, so it also takes in one row below the used data.
            lrangeSheet = sheet.UsedRange.Offset(1)
            ' For a multi-cell range Value returns a one-based two-dimensional array, so index 1
            ' is the first row below the first used row.
            Dim lrangeValuesArray(,) As Object = lrangeSheet.Value(Excel.XlRangeValueDataType.xlRangeValueDefault)

            ' The loop is bounded by ActualRowCount, not by the array's size. Every counted row
            ' becomes a manufacturer, even one whose cells are all empty.
            Dim lrowCount As Integer = ActualRowCount(sheet)

            ' OfType(Of Object) drops Nothing elements, so this check passes only when at least
            ' one cell in the range holds a value.
            If Not lrangeValuesArray Is Nothing AndAlso lrangeValuesArray.OfType(Of Object).ToList().Count > 0 Then
                ' Base 1 matches the one-based value array. Slots 0, 1 and 2 are used as the
                ' columns for ObjectID, Name and Description.
                Dim lcolumnIndexArray() As Integer = GetManufacturerColumnIndexArray(lcolumnNames, 1)

                For i As Integer = 1 To lrowCount
                    Dim lmanufacturer As New wsStockAPI.Manufacturer()
                    With lmanufacturer
                        ' An empty ID cell becomes 0. Excel returns numbers as Double, so a cell
                        ' holding 42 comes back as 42.0 and CLng gives 42. A non-numeric text ID
                        ' makes CLng throw, and the Catch rethrows that exception.
                        .ObjectID = CLng(IIf(IsNullOrEmpty(lrangeValuesArray(i, lcolumnIndexArray(0))), 0, lrangeValuesArray(i, lcolumnIndexArray(0))))
                        ' Empty cells become String.Empty, so Name and Description are never
                        ' Nothing after import.
                        .Name = CStr(IIf(IsNullOrEmpty(lrangeValuesArray(i, lcolumnIndexArray(1))), String.Empty, lrangeValuesArray(i, lcolumnIndexArray(1))))
                        .Description = CStr(IIf(IsNullOrEmpty(lrangeValuesArray(i, lcolumnIndexArray(2))), String.Empty, lrangeValuesArray(i, lcolumnIndexArray(2))))

                    End With
                    lmanufacturerList.Add(lmanufacturer)
                Next

                ' The Count test keeps ManufactureList as Nothing when lrowCount is 0, even though
                ' the sheet held values.
                If Not lmanufacturerList Is Nothing AndAlso lmanufacturerList.Count > 0 Then pProductTemplate.ManufactureList = lmanufacturerList.ToArray()
            End If

            ' Runs on every path that does not throw, including when no manufacturers were read.
            UnProtectSheet(sheet.Name)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#End Region

#End Region

End Class
