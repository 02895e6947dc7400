' Turns the data rows of a product worksheet into a list of wsStockAPI.ProductTemplate objects and
' stores that list on the template passed in by reference. GetProductFromSheet first gets the
' header names through GetColumnNamesList and clears earlier error marks with
' ClearProductSheetErrors. It then pulls the used range below the first row into one
' two-dimensional array with a single Value call. GetProductColumnIndexArray maps each fixed field
' position to an array column, and every row is translated cell by cell, with reference values
' resolved against lookup lists carried on the incoming template. UnProtectSheet runs only after
' every row is read without an exception.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports Calritro.View.Common.wsStockAPI
Imports System.ComponentModel
Imports Calritro.Classes

Partial Public Class ImportExportExcel

#Region "Functions"
    ''' <summary>
    ''' pProductTemplate is both input and output. Its lookup lists, EffectiveDate, CountryID,
    ''' SiteID and IsImportProductFinancialDetails feed every row, and its ProductList is replaced
    ''' with the rows read. ProductList is left as Nothing when the sheet has no data cells.
    ''' </summary>
    Private Sub GetProductFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim headerRowIndex, rowEnd As Integer
            Dim columnNamesList As List(Of String)
            Dim dataArray As Object(,)
            ' columnNamesList must come back filled from this call, because it is read below both
            ' for the locked-column test and to build the position map.
            GetColumnNamesList(sheet, headerRowIndex, columnNamesList)
            ' Cleared first, so an empty sheet or an exception part way through leaves no list
            ' from an earlier read on the template.
            pProductTemplate.ProductList = Nothing

            ' Collects one product per data row. It is assigned to the template only after the
            ' loop ends.
            Dim Products As New List(Of wsStockAPI.ProductTemplate)

            'Clear Sheet error Rows or Comments.
            ClearProductSheetErrors(sheet)
            ' Offset(1) moves the used range down one row, so the first used row, the header, is
            ' left out. The moved range keeps the same size, so it also takes in one row below the
            ' used area.
            Dim usedRange As Microsoft.Office.Interop.Excel.Range = sheet.UsedRange.Offset(1)
            ' Value returns a one-based two-dimensional array, so dataArray(1, c) is the first row
            ' under the header.
            dataArray = usedRange.Value(XlRangeValueDataType.xlRangeValueDefault)

            ' The loop below runs to rowEnd, taken from ActualRowCount, rather than to the array's
            ' length.
            rowEnd = ActualRowCount(sheet)
            Dim importProductFinancialDetails As Boolean = False
            ' List.IndexOf is zero-based, so adding 1 gives Excel's one-based column number. On
            ' the sheet named Product, a locked Consumer Price column forces financial details off
            ' for every row, whatever the template asks for.
            If sheet.Name = "Product" AndAlso sheet.Columns(columnNamesList.IndexOf("Consumer Price") + 1, System.Reflection.Missing.Value).Locked = True Then
                importProductFinancialDetails = False
            Else
                ' Otherwise the choice is left to the flag on the caller's template.
                importProductFinancialDetails = pProductTemplate.IsImportProductFinancialDetails
            End If

            'If There are no rows.
            If Not dataArray Is Nothing AndAlso dataArray.OfType(Of Object)().ToList().Count > 0 Then
                'Get the Array of the columns indexes from the data array.
                Dim productColumnIndexArray = GetProductColumnIndexArray(columnNamesList, 1)

                ' Each lookup list is copied into a List so that List.Find can be used per row. A
                ' Nothing source leaves the copy Nothing, and the matching field then falls back
                ' to an empty value.
                Dim PopulatedSalesAccountCodesList As List(Of AccountCodes) = Nothing
                If Not pProductTemplate.SalesAccountCodesList Is Nothing Then
                    PopulatedSalesAccountCodesList = pProductTemplate.SalesAccountCodesList.ToList()
                End If
                Dim PopulatedCostAccountCodesList As List(Of AccountCodes) = Nothing
                If Not pProductTemplate.CostAccountCodesList Is Nothing Then
                    PopulatedCostAccountCodesList = pProductTemplate.CostAccountCodesList.ToList()
                End If
                Dim PopulatedProductCategoryList As List(Of ProductCategory) = Nothing
                If Not pProductTemplate.ProductCategoryList Is Nothing Then
                    PopulatedProductCategoryList = pProductTemplate.ProductCategoryList.ToList()
                End If
                Dim PopulatedProductClassList As List(Of ReferenceData) = Nothing
                If Not pProductTemplate.ProductClassList Is Nothing Then
                    PopulatedProductClassList = pProductTemplate.ProductClassList.ToList()
                End If
                ' Handset options are fixed here rather than taken from the template. The sheet
                ' text Optional, Sim Only or Handset Required maps to ID 0, 1 or 2.
                Dim popHandsetOption As New List(Of ReferenceData)
                popHandsetOption.Add(New ReferenceData() With {.ID = 0, .Name = "Optional"})
                popHandsetOption.Add(New ReferenceData() With {.ID = 1, .Name = "Sim Only"})
                popHandsetOption.Add(New ReferenceData() With {.ID = 2, .Name = "Handset Required"})
                Dim PopulatedManufacturerList As List(Of Manufacturer) = Nothing
                If Not pProductTemplate.ManufactureList Is Nothing Then
                    PopulatedManufacturerList = pProductTemplate.ManufactureList.ToList()
                End If
                Dim populatedReplenishingFormulaList As List(Of ReferenceData) = Nothing
                If Not pProductTemplate.ReplenishingFormulaList Is Nothing Then
                    populatedReplenishingFormulaList = pProductTemplate.ReplenishingFormulaList.ToList()
                End If
                Dim populatedTariffProfitabilityList As List(Of ReferenceData) = Nothing
                If Not pProductTemplate.TariffProfitabilityList Is Nothing Then
                    populatedTariffProfitabilityList = pProductTemplate.TariffProfitabilityList.ToList()
                End If
                Dim populatedBonusBandList As List(Of ReferenceData) = Nothing
                If Not pProductTemplate.BonusBandList Is Nothing Then
                    populatedBonusBandList = pProductTemplate.BonusBandList.ToList()
                End If
                Dim PopulatedSupplierList As List(Of Supplier) = Nothing
                If Not pProductTemplate.SupplierList Is Nothing Then
                    PopulatedSupplierList = pProductTemplate.SupplierList.ToList()
                End If
                ' Every row from 1 to rowEnd produces one product, including rows whose cells are
                ' all blank.
                For index As Integer = 1 To rowEnd
                    Dim Product As New wsStockAPI.ProductTemplate
                    With Product

                        ' IIf evaluates both branches before choosing, so the cell is always read.
                        ' It returns Object, which is converted late-bound to the property's type.
                        ' A blank cell gives 0 here; the other plain fields follow the same
                        ' pattern with 0, False or String.Empty as the default.
                        .ObjectID = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(0))) = True, 0, dataArray(index, productColumnIndexArray(0)))
                        ' Code, name and description at positions 1 to 3 default to String.Empty
                        ' when blank.
                        .ProductCode = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(1))) = True, String.Empty, dataArray(index, productColumnIndexArray(1)))
                        .ProductName = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(2))) = True, String.Empty, dataArray(index, productColumnIndexArray(2)))
                        .ProductDescription = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(3))) = True, String.Empty, dataArray(index, productColumnIndexArray(3)))
                        Dim barcodes As String = String.Empty
                        ' Positions 4 to 8 hold five barcode cells joined with commas. A comma
                        ' goes before a value only once the text so far is non-empty, so leading
                        ' blanks vanish while later blanks keep their place. Cells A, blank, B,
                        ' blank, blank give A,,B,, and cells blank, X, blank, blank, blank give
                        ' X,,,.
                        For n As Integer = 1 To 1 + 4
                            barcodes = barcodes & IIf(Not String.IsNullOrEmpty(barcodes), ",", String.Empty) & IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(3 + n))) = True, String.Empty, dataArray(index, productColumnIndexArray(3 + n)))
                        Next
                        .Barcodes = barcodes
                        Dim SalesAccountCodes As AccountCodes = Nothing
                        If Not PopulatedSalesAccountCodesList Is Nothing Then
                            ' A cell matches an account either by its AccountCode or by its
                            ' Description, but the value stored is the matched AccountCode. A
                            ' description typed in the sheet is therefore stored as its code. No
                            ' match, or a match with an empty code, gives String.Empty.
                            SalesAccountCodes = PopulatedSalesAccountCodesList.Find(Function(item) (item.AccountCode = Convert.ToString(dataArray(index, productColumnIndexArray(9)))) OrElse (item.Description = Convert.ToString(dataArray(index, productColumnIndexArray(9)))))
                        End If
                        If Not SalesAccountCodes Is Nothing AndAlso Not String.IsNullOrEmpty(SalesAccountCodes.AccountCode) Then
                            .SalesAccountCodeName = SalesAccountCodes.AccountCode
                        Else
                            .SalesAccountCodeName = String.Empty
                        End If

                        ' Same rule as the sales account, using position 10.
                        Dim costAccountCodes As AccountCodes = Nothing
                        If Not PopulatedCostAccountCodesList Is Nothing Then
                            costAccountCodes = PopulatedCostAccountCodesList.Find(Function(item) (item.AccountCode = Convert.ToString(dataArray(index, productColumnIndexArray(10)))) OrElse (item.Description = Convert.ToString(dataArray(index, productColumnIndexArray(10)))))
                        End If
                        If Not costAccountCodes Is Nothing AndAlso Not String.IsNullOrEmpty(costAccountCodes.AccountCode) Then
                            .CostAccountCodeName = costAccountCodes.AccountCode
                        Else
                            .CostAccountCodeName = String.Empty
                        End If
                        Dim foundProductCategory As ProductCategory = Nothing
                        If Not PopulatedProductCategoryList Is Nothing Then
                            ' Category is matched by Name only. The product gets a new
                            ' ReferenceData holding the ID and Name copied from the found
                            ' category, or an empty ReferenceData when nothing matches.
                            foundProductCategory = PopulatedProductCategoryList.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(11))))
                        End If
                        .ProductCategory = New ReferenceData
                        If Not foundProductCategory Is Nothing Then
                            .ProductCategory.ID = foundProductCategory.ObjectID
                            .ProductCategory.Name = foundProductCategory.Name
                        End If
                        Dim productClass As ReferenceData = Nothing
                        If Not PopulatedProductClassList Is Nothing Then
                            productClass = PopulatedProductClassList.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(12))))
                        End If
                        .ProductClass = New ReferenceData
                        If Not productClass Is Nothing Then
                            ' Product class, replenishing formula, tariff profitability and bonus
                            ' band assign the found list element itself, not a copy. The product
                            ' therefore shares that object with the template's lookup array.
                            .ProductClass = productClass
                        End If
                        Dim HandsetOption As ReferenceData = Nothing
                        If Not popHandsetOption Is Nothing Then
                            HandsetOption = popHandsetOption.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(13))))
                        End If
                        ' With no match, HandsetOption is not assigned and keeps the default of
                        ' the new ProductTemplate.
                        If Not HandsetOption Is Nothing Then
                            .HandsetOption = HandsetOption.ID
                        End If
                        ' Boolean fields default to False when blank. A filled cell must convert
                        ' late-bound to Boolean, and any text that cannot convert raises an
                        ' exception that the catch below rethrows.
                        .IsActive = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(14))) = True, False, dataArray(index, productColumnIndexArray(14)))
                        .IsSharerTariff = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(15))) = True, False, dataArray(index, productColumnIndexArray(15)))
                        Dim foundManufacturer As Manufacturer = Nothing
                        If Not PopulatedManufacturerList Is Nothing Then
                            ' Manufacturer follows the category rule: matched by Name, with ID and
                            ' Name copied into a fresh ReferenceData.
                            foundManufacturer = PopulatedManufacturerList.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(16))))
                        End If
                        .Manufacturer = New ReferenceData
                        If Not foundManufacturer Is Nothing Then
                            .Manufacturer.ID = foundManufacturer.ObjectID
                            .Manufacturer.Name = foundManufacturer.Name
                        End If
                        ' Make and model are taken as text, with blank giving String.Empty.
                        .Make = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(17))) = True, String.Empty, dataArray(index, productColumnIndexArray(17)))
                        .Model = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(18))) = True, String.Empty, dataArray(index, productColumnIndexArray(18)))
                        Dim ReplenishingFormula As ReferenceData = Nothing
                        If Not populatedReplenishingFormulaList Is Nothing Then
                            ' The replenishing formula is looked up by ID, not by name, so this
                            ' column is matched against numeric IDs.
                            ReplenishingFormula = populatedReplenishingFormulaList.Find(Function(item) (item.ID = dataArray(index, productColumnIndexArray(19))))
                        End If
                        .ReplenishingFormula = New ReferenceData
                        If Not ReplenishingFormula Is Nothing Then
                            .ReplenishingFormula = ReplenishingFormula
                        End If
                        .ExcludeFromForecast = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(20))) = True, False, dataArray(index, productColumnIndexArray(20)))
                        .ExcludeFromKeyIndicator = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(21))) = True, False, dataArray(index, productColumnIndexArray(21)))
                        ' Quantities default to 0 when blank. Any other value goes through the
                        ' same late-bound conversion to the property type.
                        .ReorderQuantity = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(22))) = True, 0, dataArray(index, productColumnIndexArray(22)))
                        .MinimumQuantity = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(23))) = True, 0, dataArray(index, productColumnIndexArray(23)))
                        .MaximumQuantity = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(24))) = True, 0, dataArray(index, productColumnIndexArray(24)))
                        If Not dataArray(index, productColumnIndexArray(25)) Is Nothing Then
                            ' When the text contains the session currency symbol, Substring(1)
                            ' drops only the first character, so the symbol is expected as one
                            ' leading character. With symbol $, the text $12.50 becomes 12.50
                            ' before conversion. An empty-string cell does not contain the symbol
                            ' and gets 0 in the branch below.
                            If dataArray(index, productColumnIndexArray(25)).ToString().Contains(cSession.CurrencySymbol) Then
                                .MonthlyCharge = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(25))) = True, 0, dataArray(index, productColumnIndexArray(25)).ToString().Substring(1))
                            Else
                                .MonthlyCharge = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(25))) = True, 0, dataArray(index, productColumnIndexArray(25)))
                            End If
                        Else
                            ' A Nothing cell gives 0.
                            .MonthlyCharge = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(25))) = True, 0, dataArray(index, productColumnIndexArray(25)))
                        End If
                        .AssessmentCode = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(26))) = True, String.Empty, dataArray(index, productColumnIndexArray(26)))
                        .AssessmentRating = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(27))) = True, String.Empty, dataArray(index, productColumnIndexArray(27)))
                        Dim TariffProfitability As ReferenceData = Nothing
                        If Not populatedTariffProfitabilityList Is Nothing Then
                            TariffProfitability = populatedTariffProfitabilityList.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(28))))
                        End If
                        .TariffProfitability = New ReferenceData
                        If Not TariffProfitability Is Nothing Then
                            .TariffProfitability = TariffProfitability
                        End If
                        Dim bonusBand As ReferenceData = Nothing
                        If Not populatedBonusBandList Is Nothing Then
                            bonusBand = populatedBonusBandList.Find(Function(item) (item.Name = dataArray(index, productColumnIndexArray(29))))
                        End If
                        .BonusBand = New ReferenceData
                        If Not bonusBand Is Nothing Then
                            .BonusBand = bonusBand
                        End If
                        .IsOwnProduct = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(30))) = True, False, dataArray(index, productColumnIndexArray(30)))
                        ' The creating user comes from the session for every row, not from the
                        ' sheet.
                        .CreatedUserID = cSession.LogedInEmployeeID
                        If Not dataArray(index, productColumnIndexArray(31)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(31)).ToString().Contains(cSession.CurrencySymbol) Then
                                ' Same currency handling as the monthly charge.
                                .SellingPrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(31))) = True, 0, dataArray(index, productColumnIndexArray(31)).ToString().Substring(1))
                            Else
                                .SellingPrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(31))) = True, 0, dataArray(index, productColumnIndexArray(31)))
                            End If
                        Else
                            .SellingPrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(31))) = True, 0, dataArray(index, productColumnIndexArray(31)))
                        End If
                        Dim defaultsupplier As Supplier = Nothing
                        If Not PopulatedSupplierList Is Nothing Then
                            ' The supplier is matched by SupplierName. Only ObjectID, SupplierName
                            ' and SupplierReference are copied into a fresh Supplier, and an
                            ' unmatched name leaves an empty Supplier.
                            defaultsupplier = PopulatedSupplierList.Find(Function(item) (item.SupplierName = dataArray(index, productColumnIndexArray(32))))
                        End If
                        .DefaultSupplier = New Supplier
                        If Not defaultsupplier Is Nothing Then
                            .DefaultSupplier.ObjectID = defaultsupplier.ObjectID
                            .DefaultSupplier.SupplierName = defaultsupplier.SupplierName
                            .DefaultSupplier.SupplierReference = defaultsupplier.SupplierReference
                        End If
                        .DefaultSupplierProductCode = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(33))) = True, String.Empty, dataArray(index, productColumnIndexArray(33)))
                        If Not dataArray(index, productColumnIndexArray(34)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(34)).ToString().Contains(cSession.CurrencySymbol) Then
                                ' Same currency handling as the monthly charge.
                                .DefaultProductSupplierPurchasePrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(34))) = True, 0, dataArray(index, productColumnIndexArray(34)).ToString().Substring(1))
                            Else
                                .DefaultProductSupplierPurchasePrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(34))) = True, 0, dataArray(index, productColumnIndexArray(34)))
                            End If
                        Else
                            .DefaultProductSupplierPurchasePrice = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(34))) = True, 0, dataArray(index, productColumnIndexArray(34)))
                        End If
                        Dim strAdditionalProductSuppliers As String = String.Empty
                        ' The four additional suppliers occupy blocks of four positions: name,
                        ' product code, active flag and purchase price, starting at 35, 39, 43 and
                        ' 47. Adding 3 inside the body plus the step of 1 from Next makes i run 1,
                        ' 5, 9, 13, so the names are read from positions 35, 39, 43 and 47.
                        For i = 1 To 13 + 1
                            If i = 13 Then
                                strAdditionalProductSuppliers = strAdditionalProductSuppliers & IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(34 + i))) = True, String.Empty, dataArray(index, productColumnIndexArray(34 + i))) & IIf(Not String.IsNullOrEmpty(strAdditionalProductSuppliers), ",", String.Empty)
                            Else
                                ' Both branches of the trailing IIf yield a comma, so each of the
                                ' first three values is followed by one. At i = 13 the text
                                ' already holds commas, so the fourth value gets one too. Names
                                ' S1, blank, S3, blank give S1,,S3,, and each supplier keeps its
                                ' slot.
                                strAdditionalProductSuppliers = strAdditionalProductSuppliers & IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(34 + i))) = True, String.Empty, dataArray(index, productColumnIndexArray(34 + i))) & IIf(Not String.IsNullOrEmpty(strAdditionalProductSuppliers), ",", String.Empty & ",")
                            End If
                            i = i + 3
                        Next
                        .AdditionalProductSuppliers = strAdditionalProductSuppliers
                        Dim strAdditionalSupplierProductCodes As String = String.Empty
                        ' The same stepping reads positions 36, 40, 44 and 48 for the suppliers'
                        ' product codes, giving the same four comma-terminated slots.
                        For i = 1 To 13 + 1
                            If i = 13 Then
                                strAdditionalSupplierProductCodes = strAdditionalSupplierProductCodes & IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(35 + i))) = True, String.Empty, dataArray(index, productColumnIndexArray(35 + i))) & IIf(Not String.IsNullOrEmpty(strAdditionalSupplierProductCodes), ",", String.Empty)
                            Else
                                strAdditionalSupplierProductCodes = strAdditionalSupplierProductCodes & IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(35 + i))) = True, String.Empty, dataArray(index, productColumnIndexArray(35 + i))) & IIf(Not String.IsNullOrEmpty(strAdditionalSupplierProductCodes), ",", String.Empty & ",")
                            End If
                            i = i + 3
                        Next
                        .AdditionalSupplierProductCodes = strAdditionalSupplierProductCodes
                        ' A blank cell is treated as the text FALSE, so the flag is set only when
                        ' the cell compares equal to the string TRUE. Positions 37, 41, 45 and 49
                        ' hold the four active flags.
                        If IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(37))) = True, "FALSE", dataArray(index, productColumnIndexArray(37))) = "TRUE" Then
                            .IsActiveAdditionalProductSupplier1 = True
                        Else
                            .IsActiveAdditionalProductSupplier1 = False
                        End If
                        ' Purchase prices for the additional suppliers sit at positions 38, 42, 46
                        ' and 50 and use the same currency handling as the monthly charge.
                        If Not dataArray(index, productColumnIndexArray(38)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(38)).ToString().Contains(cSession.CurrencySymbol) Then
                                .ProductSupplierPurchasePrice1 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(38))) = True, 0, dataArray(index, productColumnIndexArray(38)).ToString().Substring(1))
                            Else
                                .ProductSupplierPurchasePrice1 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(38))) = True, 0, dataArray(index, productColumnIndexArray(38)))
                            End If
                        Else
                            .ProductSupplierPurchasePrice1 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(38))) = True, 0, dataArray(index, productColumnIndexArray(38)))
                        End If
                        If IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(41))) = True, "FALSE", dataArray(index, productColumnIndexArray(41))) = "TRUE" Then
                            .IsActiveAdditionalProductSupplier2 = True
                        Else
                            .IsActiveAdditionalProductSupplier2 = False
                        End If
                        If Not dataArray(index, productColumnIndexArray(42)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(42)).ToString().Contains(cSession.CurrencySymbol) Then
                                .ProductSupplierPurchasePrice2 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(42))) = True, 0, dataArray(index, productColumnIndexArray(42)).ToString().Substring(1))
                            Else
                                .ProductSupplierPurchasePrice2 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(42))) = True, 0, dataArray(index, productColumnIndexArray(42)))

                            End If
                        Else
                            .ProductSupplierPurchasePrice2 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(42))) = True, 0, dataArray(index, productColumnIndexArray(42)))
                        End If
                        If IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(45))) = True, "FALSE", dataArray(index, productColumnIndexArray(45))) = "TRUE" Then
                            .IsActiveAdditionalProductSupplier3 = True
                        Else
                            .IsActiveAdditionalProductSupplier3 = False
                        End If
                        If Not dataArray(index, productColumnIndexArray(46)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(46)).ToString().Contains(cSession.CurrencySymbol) Then
                                .ProductSupplierPurchasePrice3 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(46))) = True, 0, dataArray(index, productColumnIndexArray(46)).ToString().Substring(1))
                            Else
                                .ProductSupplierPurchasePrice3 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(46))) = True, 0, dataArray(index, productColumnIndexArray(46)))
                            End If
                        Else
                            .ProductSupplierPurchasePrice3 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(46))) = True, 0, dataArray(index, productColumnIndexArray(46)))
                        End If
                        If IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(49))) = True, "FALSE", dataArray(index, productColumnIndexArray(49))) = "TRUE" Then
                            .IsActiveAdditionalProductSupplier4 = True
                        Else
                            .IsActiveAdditionalProductSupplier4 = False
                        End If
                        If Not dataArray(index, productColumnIndexArray(50)) Is Nothing Then
                            If dataArray(index, productColumnIndexArray(50)).ToString().Contains(cSession.CurrencySymbol) Then
                                .ProductSupplierPurchasePrice4 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(50))) = True, 0, dataArray(index, productColumnIndexArray(50)).ToString().Substring(1))
                            Else
                                .ProductSupplierPurchasePrice4 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(50))) = True, 0, dataArray(index, productColumnIndexArray(50)))
                            End If
                        Else
                            .ProductSupplierPurchasePrice4 = IIf(IsNullOrEmpty(dataArray(index, productColumnIndexArray(50))) = True, 0, dataArray(index, productColumnIndexArray(50)))
                        End If
                        ' Effective date, the financial-details flag worked out above, country and
                        ' site are the same for every row and come from the incoming template.
                        .EffectiveDate = pProductTemplate.EffectiveDate
                        .IsImportProductFinancialDetails = importProductFinancialDetails
                        .CountryID = pProductTemplate.CountryID
                        .SiteID = pProductTemplate.SiteID
                    End With
                    ' Rows are kept in sheet order, so list position n holds array row n + 1.
                    Products.Add(Product)
                Next
                ' Products is never Nothing, so only the count matters. With no rows, ProductList
                ' stays Nothing from the reset above.
                If Not Products Is Nothing AndAlso Products.Count > 0 Then
                    pProductTemplate.ProductList = Products.ToArray()
                End If
            End If


            'UnProtect the sheet.
            UnProtectSheet(sheet.Name)



        Catch ex As Exception
            ' Any failure, including a failed conversion in a single cell, ends the whole read and
            ' passes the exception to the caller. The sheet is then not unprotected, and
            ' ProductList stays Nothing.
            Throw ex
        End Try
    End Sub

#End Region

End Class
