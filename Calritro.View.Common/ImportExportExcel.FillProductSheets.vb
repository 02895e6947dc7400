' Fills the product, product category and product class worksheets of an Excel workbook from a
' ProductTemplate. Each filler reads the sheet's header row into ColumnNames through
' GetColumnNamesList. It writes data from row 2 down, either cell by cell with columns found by
' header text, or by building a 2D object array and assigning it to one range whose letters come
' from GetColumnLetter. Only after the values and the column lock flags are set does it hide the
' ID column and call ProtectSheet, because Excel enforces Locked only on a protected sheet.
#Region "Import"
Imports Calritro.View.Common.wsStockAPI
Imports Excel = Microsoft.Office.Interop.Excel

#End Region

Partial Public Class ImportExportExcel

#Region "Fill Product Sheets"

    ''' <summary>
    ''' Writes one row per product, with slots 0 to 50 of the columns index array covering the
    ''' product fields, up to five barcodes and four additional suppliers. It then unlocks the
    ''' editable columns, hides ID and protects the sheet.
    ''' </summary>
    Private Sub FillProductsSheetWithArray(ByVal pProductTemplate As ProductTemplate, ByVal sheet As Excel.Worksheet)
        Try
            Dim ColumnCount As Integer
            Dim ColumnNames As List(Of String)
            ' ColumnCount and ColumnNames are filled here, and every column position and lock
            ' decision below is derived from them.
            GetColumnNamesList(sheet, ColumnCount, ColumnNames)
            ' When ProductList is Nothing no data is written, but the locking, AutoFit, ID hiding
            ' and protection after this block still run.
            If Not IsNothing(pProductTemplate.ProductList) Then
                Dim k As Integer = 2
                Dim rowcount As Integer = 0
                ' Visual Basic array bounds are upper bounds, so the array has Length+1 rows and
                ' ColumnCount+1 columns. For example, 3 products and 51 headers give a 4 by 52
                ' array whose last row and column stay empty and fall outside the target range.
                Dim pMultiArray(pProductTemplate.ProductList.Length(), ColumnCount) As Object
                ' columns(n) is the array column for field slot n, and every write below goes
                ' through it rather than through a literal position.
                Dim columns() As Integer = GetProductColumnIndexArray(ColumnNames, 0)

                For Each pProduct As ProductTemplateProduct In pProductTemplate.ProductList
                    ' These lists are created fresh for each product, so the supplier counts
                    ' tested further down refer only to the current product.
                    Dim AddtionalcProductSupplierName As New List(Of String)
                    Dim AddtionalSupplierProductCodeName As New List(Of String)
                    pMultiArray(rowcount, columns(0)) = pProduct.ObjectID 'ID
                    pMultiArray(rowcount, columns(1)) = pProduct.ProductCode 'Product Code
                    pMultiArray(rowcount, columns(2)) = pProduct.ProductName 'Full Description
                    pMultiArray(rowcount, columns(3)) = pProduct.ProductDescription 'Description
                    ' Barcodes arrive as one comma separated string and use slots 4 to 8.
                    If Not String.IsNullOrEmpty(pProduct.Barcodes) Then
                        Dim arr As List(Of String) = pProduct.Barcodes.Split(",").OfType(Of String)().ToList()
                        Dim barcodeIndex As Integer = 1
                        For Each barcode As String In arr
                            ' The first barcode goes to columns(4) and the fifth to columns(8).
                            ' With "a,b,c,d,e,f" the index reaches 6 at "f" and the loop exits, so
                            ' the sixth barcode is dropped.
                            If barcodeIndex <= 5 Then ' 5 because only 5 barcodes are allowed, this code will need to change if the number of barcodes will change
                                pMultiArray(rowcount, columns(3 + barcodeIndex)) = barcode
                                barcodeIndex += 1
                            Else
                                Exit For
                            End If
                        Next
                    End If
                    pMultiArray(rowcount, columns(9)) = pProduct.SalesAccountCodeName 'Sales Type
                    pMultiArray(rowcount, columns(10)) = pProduct.CostAccountCodeName 'Cost Type
                    pMultiArray(rowcount, columns(11)) = pProduct.ProductCategory.Name 'Product Category / Department
                    pMultiArray(rowcount, columns(12)) = pProduct.ProductClass.Name ' Product Class
                    pMultiArray(rowcount, columns(13)) = pProduct.HandsetOptionValue ' Handset
                    pMultiArray(rowcount, columns(14)) = pProduct.IsActive ' Active
                    pMultiArray(rowcount, columns(15)) = pProduct.IsSharerTariff 'Sharer Tariff
                    pMultiArray(rowcount, columns(16)) = pProduct.Manufacturer.Name ' Manufacturer
                    pMultiArray(rowcount, columns(17)) = pProduct.Make ' Make
                    pMultiArray(rowcount, columns(18)) = pProduct.Model ' Model
                    pMultiArray(rowcount, columns(19)) = pProduct.ReplenishingFormula.Name ' Replenishing Formula
                    pMultiArray(rowcount, columns(20)) = pProduct.ExcludeFromForecast ' Exclude From Forcast(Y / N)
                    pMultiArray(rowcount, columns(21)) = pProduct.ExcludeFromKeyIndicator ' Exclude From Key Indicator
                    pMultiArray(rowcount, columns(22)) = pProduct.ReorderQuantity 'Reorder Quantity
                    pMultiArray(rowcount, columns(23)) = pProduct.MinimumQuantity 'Minimum Quantity
                    pMultiArray(rowcount, columns(24)) = pProduct.MaximumQuantity ' Maximum Quantity
                    ' Money is written as text: the currency symbol followed by the value
                    ' formatted "###0.00". For example, 7.5 becomes the symbol plus 7.50, and 1234
                    ' becomes the symbol plus 1234.00, with no thousands separator.
                    pMultiArray(rowcount, columns(25)) = cSession.CurrencySymbol & Format(pProduct.MonthlyCharge, "###0.00").ToString() 'Monthly Charge
                    pMultiArray(rowcount, columns(26)) = pProduct.AssessmentCode 'Assessment Code
                    pMultiArray(rowcount, columns(27)) = pProduct.AssessmentRating 'Confidence Level
                    pMultiArray(rowcount, columns(28)) = pProduct.TariffProfitability.Name 'Profitability
                    pMultiArray(rowcount, columns(29)) = pProduct.BonusBand.Name ' Bonus Band
                    pMultiArray(rowcount, columns(30)) = pProduct.IsOwnProduct 'Own Product(Y / N)
                    ' Consumer price appears only when financial details are shown; otherwise the
                    ' slot is written as an empty string.
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        pMultiArray(rowcount, columns(31)) = cSession.CurrencySymbol & Format(pProduct.SellingPrice, "###0.00").ToString() 'Consumer Price(Only when %display on financial details% is yes)
                    Else
                        pMultiArray(rowcount, columns(31)) = "" 'Consumer Price(Only when %display on financial details% is yes)
                    End If
                    pMultiArray(rowcount, columns(32)) = pProduct.DefaultSupplier.SupplierName 'Supplier
                    pMultiArray(rowcount, columns(33)) = pProduct.DefaultSupplierProductCode 'Supplier Product Code
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        ' The purchase price also needs a default supplier with a non-blank name
                        ' after trimming. Otherwise the cell is left blank even when financial
                        ' details are shown.
                        If Not pProduct.DefaultSupplier Is Nothing AndAlso pProduct.DefaultSupplier.SupplierName.Trim() <> "" Then
                            pMultiArray(rowcount, columns(34)) = cSession.CurrencySymbol & Format(pProduct.DefaultProductSupplierPurchasePrice, "###0.00").ToString() 'Purchase Price(Only when %display on financial details% is yes)
                        Else
                            pMultiArray(rowcount, columns(34)) = "" 'Purchase Price(Only when %display on financial details% is yes)
                        End If
                    Else
                        pMultiArray(rowcount, columns(34)) = "" 'Purchase Price(Only when %display on financial details% is yes)
                    End If
                    'Additional Supplier
                    '--------------------
                    'Only display if the product has additional Supplier
                    'Will have comma separated Data
                    If Not String.IsNullOrEmpty(pProduct.AdditionalProductSuppliers) Then
                        AddtionalcProductSupplierName = pProduct.AdditionalProductSuppliers.Split(",").OfType(Of String)().ToList()
                        ' Each additional supplier occupies four consecutive slots: name, product
                        ' code, active flag and purchase price.
                        Dim supplierIndex As Integer = 1
                        For Each strSupplier As String In AddtionalcProductSupplierName
                            ' supplierIndex steps 1, 5, 9, 13, so the names land in columns(35),
                            ' (39), (43) and (47). A fifth name would need index 17, which ends
                            ' the loop.
                            If supplierIndex <= 13 Then ' 13 because only 4 additional Suppliers are allowed, this code will need to change if the number of Supplier will change
                                pMultiArray(rowcount, columns(34 + supplierIndex)) = strSupplier
                                supplierIndex += 4
                            Else
                                Exit For
                            End If
                        Next
                    End If

                    If Not String.IsNullOrEmpty(pProduct.AdditionalSupplierProductCodes) Then
                        AddtionalSupplierProductCodeName = pProduct.AdditionalSupplierProductCodes.Split(",").OfType(Of String)().ToList()
                        ' Codes use the same 1, 5, 9, 13 steps offset by one slot, landing in
                        ' columns(36), (40), (44) and (48). They are matched to suppliers by
                        ' position in the list only.
                        Dim supplierProductIndex As Integer = 1
                        For Each strSupplier As String In AddtionalSupplierProductCodeName
                            If supplierProductIndex <= 13 Then ' 13 because only 4 additional Suppliers are allowed, this code will need to change if the number of Supplier will change
                                pMultiArray(rowcount, columns(35 + supplierProductIndex)) = strSupplier
                                supplierProductIndex += 4
                            Else
                                Exit For
                            End If
                        Next
                    End If
                    'Is Active Additional Product Supplier1
                    'Mandatory Field: True or False
                    If pProduct.IsActiveAdditionalProductSupplier1 Then
                        ' The active flag for additional supplier n sits in slot 37, 41, 45 or 49.
                        ' It is TRUE when the product's flag is set, FALSE when at least n
                        ' supplier names were listed, and blank otherwise.
                        pMultiArray(rowcount, columns(37)) = "TRUE"
                    Else
                        ' The count comes from the supplier name list, not the code list, so a
                        ' product with two names gets FALSE here and at slot 41, but blank at 45
                        ' and 49 unless their flags are set.
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 0 Then
                            pMultiArray(rowcount, columns(37)) = "FALSE"
                        Else
                            pMultiArray(rowcount, columns(37)) = ""
                        End If
                    End If
                    ' The purchase price of additional supplier 1 needs both the financial details
                    ' switch and at least one listed name. Otherwise slot 38 is blank.
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 0 Then
                            pMultiArray(rowcount, columns(38)) = cSession.CurrencySymbol & Format(pProduct.ProductSupplierPurchasePrice1, "###0.00").ToString()
                        Else
                            pMultiArray(rowcount, columns(38)) = ""
                        End If
                    Else
                        pMultiArray(rowcount, columns(38)) = ""
                    End If
                    'Is Active Additional Product Supplier2
                    'Mandatory Field: True or False
                    If pProduct.IsActiveAdditionalProductSupplier2 Then
                        pMultiArray(rowcount, columns(41)) = "TRUE"
                    Else
                        ' Count > 1 means a second supplier name was listed; the same rule repeats
                        ' with Count > 2 and Count > 3 for suppliers three and four.
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 1 Then
                            pMultiArray(rowcount, columns(41)) = "FALSE"
                        Else
                            pMultiArray(rowcount, columns(41)) = ""
                        End If
                    End If
                    ' This is slot 42 for supplier two's price, with the same conditions as slot
                    ' 38.
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 1 Then
                            pMultiArray(rowcount, columns(42)) = cSession.CurrencySymbol & Format(pProduct.ProductSupplierPurchasePrice2, "###0.00").ToString()
                        Else
                            pMultiArray(rowcount, columns(42)) = ""
                        End If
                    Else
                        pMultiArray(rowcount, columns(42)) = ""
                    End If
                    'Is Active Additional Product Supplier3
                    'Mandatory Field: True or False
                    If pProduct.IsActiveAdditionalProductSupplier3 Then
                        pMultiArray(rowcount, columns(45)) = "TRUE"
                    Else
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 2 Then
                            pMultiArray(rowcount, columns(45)) = "FALSE"
                        Else
                            pMultiArray(rowcount, columns(45)) = ""
                        End If
                    End If
                    ' This is slot 46 for supplier three's price, with the same conditions as slot
                    ' 38.
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 2 Then
                            pMultiArray(rowcount, columns(46)) = cSession.CurrencySymbol & Format(pProduct.ProductSupplierPurchasePrice3, "###0.00").ToString()
                        Else
                            pMultiArray(rowcount, columns(46)) = ""
                        End If
                    Else
                        pMultiArray(rowcount, columns(46)) = ""
                    End If
                    'Is Active Additional Product Supplier4
                    'Mandatory Field: True or False
                    If pProduct.IsActiveAdditionalProductSupplier4 Then
                        pMultiArray(rowcount, columns(49)) = "TRUE"
                    Else
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 3 Then
                            pMultiArray(rowcount, columns(49)) = "FALSE"
                        Else
                            pMultiArray(rowcount, columns(49)) = ""
                        End If
                    End If
                    ' This is slot 50 for supplier four's price, the last slot in the columns
                    ' array used here.
                    If pProductTemplate.DisplayProductFinancialDetails Then
                        If AddtionalcProductSupplierName IsNot Nothing AndAlso AddtionalcProductSupplierName.Count > 3 Then
                            pMultiArray(rowcount, columns(50)) = cSession.CurrencySymbol & Format(pProduct.ProductSupplierPurchasePrice4, "###0.00").ToString()
                        Else
                            pMultiArray(rowcount, columns(50)) = ""
                        End If
                    Else
                        pMultiArray(rowcount, columns(50)) = ""
                    End If
                    ' rowcount advances only here, so each product fills exactly the next array
                    ' row.
                    rowcount += 1
                Next
                ' An empty product list skips the range write; the allocated one-row array is
                ' simply discarded.
                If pProductTemplate.ProductList.Length() > 0 Then
                    ' The range runs from column A at row 2, below the header row, to the last
                    ' header column at row Length+1. For example, 3 products and 51 headers give
                    ' A2 to AY4, since GetColumnLetter(50) yields "AY".
                    Dim Range As Excel.Range = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(ColumnCount - 1) & "" & (pProductTemplate.ProductList.Length() + 1).ToString())
                    ' A single Value2 assignment writes the whole block in one interop call,
                    ' instead of one call per cell as the cell-by-cell fillers make.
                    Range.Value2 = pMultiArray
                End If
            End If
            ' With financial details shown, every column except ID is unlocked. Otherwise ID and
            ' the six price headers stay locked. Headers are matched by exact text, and IndexOf
            ' returns the first match, so duplicated header names all act on the first such
            ' column.
            For Each ColumnName As String In ColumnNames
                If pProductTemplate.DisplayProductFinancialDetails Then
                    If ColumnName <> "ID" Then
                        sheet.Columns(ColumnNames.IndexOf(ColumnName) + 1).Locked = False
                    Else
                        sheet.Columns(ColumnNames.IndexOf(ColumnName) + 1).Locked = True
                    End If
                Else
                    If ColumnName <> "ID" AndAlso ColumnName <> "Consumer Price" AndAlso ColumnName <> "Purchase Price" AndAlso ColumnName <> "Purchase Price of Additional Supplier1" AndAlso ColumnName <> "Purchase Price of Additional Supplier2" AndAlso ColumnName <> "Purchase Price of Additional Supplier3" AndAlso ColumnName <> "Purchase Price of Additional Supplier4" Then
                        sheet.Columns(ColumnNames.IndexOf(ColumnName) + 1).Locked = False
                    Else
                        sheet.Columns(ColumnNames.IndexOf(ColumnName) + 1).Locked = True
                    End If
                End If
            Next
            ' AutoFit runs before ID is hidden, and protection comes last so the lock flags set
            ' above take effect.
            sheet.Columns.AutoFit()
            sheet.Columns(ColumnNames.IndexOf("ID") + 1).Hidden = True
            ProtectSheet(sheet.Name) 'making sheet protected
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Gets the letter from the passed column index
    Private Function GetColumnLetter(ByVal intCol As Integer) As String
        ' Converts a zero-based column index into up to three letters. Each unused leading
        ' position becomes a space that Trim removes at the end.
        Dim Ch1 As Char
        ' The first letter is 64 plus the index divided by 676. For any index below 338 this
        ' rounds to 64 and becomes a space.
        Dim c1 As Integer = CInt(intCol / (26 * 26) + 64)
        ' The second letter is 64 plus whole multiples of 26 within the remainder. For example, 27
        ' gives 65, which is "A".
        Dim c2 As Integer = CInt(Fix((intCol Mod (26 * 26)) / 26) + 64)
        ' The last letter is 65 plus the index mod 26, so 0 gives "A" and 27 gives "B", making
        ' "AB" for index 27.
        Dim c3 As Integer = intCol Mod 26 + 65

        Ch1 = If(c1 > 64, ChrW(c1), " "c)
        Dim Ch2 As Char = If(c2 > 64, ChrW(c2), " "c)
        Dim Ch3 As Char = ChrW(c3)
        ' Trim drops the leading spaces, so index 0 returns "A" rather than "  A".
        Return (CStr(Ch1) & CStr(Ch2) & CStr(Ch3)).Trim
    End Function

    ''' <summary>
    ''' This cell-by-cell category filler locates each column by header text and starts writing at
    ''' row 2.
    ''' </summary>
    Private Sub FillProductCategorySheet(ByVal pProductTemplate As ProductTemplate, ByVal sheet As Excel.Worksheet)
        Try
            Dim ColumnCount As Integer
            Dim ColumnNames As List(Of String)
            GetColumnNamesList(sheet, ColumnCount, ColumnNames)
            If Not IsNothing(pProductTemplate.ProductCategoryList) Then
                Dim k As Integer = 2
                For Each pProductCategory As ProductCategory In pProductTemplate.ProductCategoryList
                    ' IndexOf is zero-based and Cells is 1-based, hence the +1. A header missing
                    ' from the sheet yields column 0, which is not a valid cell.
                    Dim col As Object = CType(sheet.Cells(k, ColumnNames.IndexOf("ID") + 1), Excel.Range)
                    ' A value reported empty by IsNullOrEmpty leaves its cell untouched instead of
                    ' writing an empty string.
                    If Not IsNullOrEmpty(pProductCategory.ObjectID) Then
                        col.Value2 = pProductCategory.ObjectID.ToString()
                    End If
                    col = CType(sheet.Cells(k, ColumnNames.IndexOf("Department") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductCategory.ProductDepartment.Name) Then
                        col.Value2 = pProductCategory.ProductDepartment.Name.ToString()
                    End If
                    col = CType(sheet.Cells(k, ColumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductCategory.Name) Then
                        col.Value2 = pProductCategory.Name.ToString()
                    End If
                    col = CType(sheet.Cells(k, ColumnNames.IndexOf("Description") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductCategory.Description) Then
                        col.Value2 = pProductCategory.Description.ToString()
                    End If
                    col = CType(sheet.Cells(k, ColumnNames.IndexOf("Active") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductCategory.IsActive) Then
                        col.Value2 = pProductCategory.IsActive.ToString()
                    End If
                    k = k + 1
                Next
            End If
            ' Category sheets filled this way always end editable, with ID hidden and every other
            ' column unlocked.
            ProtectEditableSheet(sheet, ColumnNames) 'making sheet protected, and locking columns
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This is the array-based category filler. It decides editability and visibility from
    ''' DisplayProductCategory.
    ''' </summary>
    Private Sub FillProductCategorySheetWithArray(ByVal pProductTemplate As ProductTemplate, ByVal sheet As Excel.Worksheet)
        Try
            Dim ColumnCount As Integer
            Dim ColumnNames As List(Of String)
            GetColumnNamesList(sheet, ColumnCount, ColumnNames)
            ' Nothing or an empty list skips the write entirely, but AutoFit, protection and
            ' hiding still run.
            If Not IsNothing(pProductTemplate.ProductCategoryList) AndAlso pProductTemplate.ProductCategoryList.Length() > 0 Then
                Dim rowcount As Integer = 0
                Dim pMultiArray(pProductTemplate.ProductCategoryList.Length(), ColumnCount) As Object
                ' Slots 0 to 4 hold ID, department name, name, description and active flag.
                Dim columns() As Integer = GetProductCategoryColumnIndexArray(ColumnNames, 0)

                For Each pProductCategory As ProductCategory In pProductTemplate.ProductCategoryList
                    pMultiArray(rowcount, columns(0)) = pProductCategory.ObjectID
                    pMultiArray(rowcount, columns(1)) = pProductCategory.ProductDepartment.Name
                    pMultiArray(rowcount, columns(2)) = pProductCategory.Name
                    pMultiArray(rowcount, columns(3)) = pProductCategory.Description
                    pMultiArray(rowcount, columns(4)) = pProductCategory.IsActive
                    rowcount += 1
                Next
                ' The range spans row 2 to row Length+1 and columns A to the last header, so the
                ' array's spare row and column are not written.
                Dim Range As Excel.Range = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(ColumnCount - 1) & "" & (pProductTemplate.ProductCategoryList.Length() + 1).ToString())
                Range.Value2 = pMultiArray
            End If
            sheet.Columns.AutoFit()

            ' When categories are not displayed, no column is unlocked and the sheet is also
            ' hidden below. When they are displayed, all but ID become editable.
            If Not pProductTemplate.DisplayProductCategory Then
                ProtectNonEditableSheet(sheet, ColumnNames) 'making sheet protected
            Else
                ProtectEditableSheet(sheet, ColumnNames) 'making sheet protected, and locking columns
            End If
            HideUnhideSheet(sheet, Not pProductTemplate.DisplayProductCategory) 'Hide sheet if Display is false
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks every column except ID, then hides ID and protects the sheet. Columns left untouched
    ''' keep their existing Locked setting.
    ''' </summary>
    Private Sub ProtectEditableSheet(ByVal sheet As Excel.Worksheet, ByVal columnNames As List(Of String))
        Try
            For Each ColumnName As String In columnNames
                If ColumnName <> "ID" Then
                    sheet.Columns(columnNames.IndexOf(ColumnName) + 1).Locked = False
                End If
            Next
            ' The sheet must have an "ID" header. Otherwise IndexOf returns -1, Columns(0) is not
            ' a valid column, and the resulting exception is rethrown to the caller.
            sheet.Columns(columnNames.IndexOf("ID") + 1).Hidden = True
            ProtectSheet(sheet.Name) 'making sheet protected
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This is the read-only counterpart of ProtectEditableSheet. It changes no lock flags, so
    ''' every column keeps its current state once protection applies.
    ''' </summary>
    Private Sub ProtectNonEditableSheet(ByVal sheet As Excel.Worksheet, ByVal columnNames As List(Of String))
        Try
            sheet.Columns(columnNames.IndexOf("ID") + 1).Hidden = True
            ProtectSheet(sheet.Name) 'making sheet protected
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This cell-by-cell class filler writes only ID and Name, then leaves the sheet non-editable.
    ''' </summary>
    Private Sub FillProductClassSheet(ByVal pProductTemplate As ProductTemplate, ByVal sheet As Excel.Worksheet)
        Try
            Dim ColumnCount As Integer
            Dim ColumnNames As List(Of String)
            GetColumnNamesList(sheet, ColumnCount, ColumnNames)
            If Not IsNothing(pProductTemplate.ProductClassList) Then
                Dim k As Integer = 2
                ' Classes are ReferenceData items, so the key is read from ID rather than
                ' ObjectID.
                For Each pProductClass As ReferenceData In pProductTemplate.ProductClassList
                    Dim col As Object = CType(sheet.Cells(k, ColumnNames.IndexOf("ID") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductClass.ID) Then
                        col.Value2 = pProductClass.ID.ToString()
                    End If
                    col = CType(sheet.Cells(k, ColumnNames.IndexOf("Name") + 1), Excel.Range)
                    If Not IsNullOrEmpty(pProductClass.Name) Then
                        col.Value2 = pProductClass.Name.ToString()
                    End If
                    k = k + 1
                Next
            End If
            ' Class sheets filled this way are never made editable, whatever the template's
            ' display settings.
            ProtectNonEditableSheet(sheet, ColumnNames) 'making sheet protected
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This is the array-based class filler. Unlike the category version, it has no display switch.
    ''' </summary>
    Private Sub FillProductClassSheetWithArray(ByVal pProductTemplate As ProductTemplate, ByVal sheet As Excel.Worksheet)
        Try
            Dim ColumnCount As Integer
            Dim ColumnNames As List(Of String)
            GetColumnNamesList(sheet, ColumnCount, ColumnNames)
            If Not IsNothing(pProductTemplate.ProductClassList) AndAlso pProductTemplate.ProductClassList.Length() > 0 Then
                Dim rowcount As Integer = 0
                Dim pMultiArray(pProductTemplate.ProductClassList.Length(), ColumnCount) As Object
                ' Slot 0 is ID and slot 1 is Name.
                Dim columns() As Integer = GetProductClassColumnIndexArray(ColumnNames, 0)

                For Each pProductClass As ReferenceData In pProductTemplate.ProductClassList
                    pMultiArray(rowcount, columns(0)) = pProductClass.ID
                    pMultiArray(rowcount, columns(1)) = pProductClass.Name
                    rowcount += 1
                Next
                Dim Range As Excel.Range = sheet.Range(GetColumnLetter(0) & "" & 2, GetColumnLetter(ColumnCount - 1) & "" & (pProductTemplate.ProductClassList.Length() + 1).ToString())
                Range.Value2 = pMultiArray
            End If
            ProtectNonEditableSheet(sheet, ColumnNames) 'making sheet protected
            ' Class sheets are hidden whatever the template says, so users never see them; their
            ' values stay in the workbook.
            HideUnhideSheet(sheet, True) 'always hidden
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
