' Marks and clears row-level validation errors on the import worksheets for manufacturers, product
' departments, product categories, products and suppliers. Each List method reads the header row
' through GetColumnNamesList and asks a per-sheet index helper for the template columns. It uses
' the number of those columns as the column index that receives error text. The matching Clear
' method resets the fill over the template columns from row 2 down and wipes that error column.
' Both kinds of method lift sheet protection only around their edits and protect the sheet again
' afterwards.
Imports Calritro.View.Resources
Imports Microsoft.Office.Interop
Imports Calritro.View.Common.wsPackageAPI
Imports Calritro.View.Common.wsPriceBookAPI
Imports Calritro.View.Common.wsStockAPI
Imports Calritro.View.Common.wsServiceAPI
Imports Calritro.View.Common.wsAccountAPI
Imports Calritro.View.Common.wsUtilityAPI
Imports Calritro.Global
Imports Calritro.View.Common.wsSalesOrderAPI
Imports Calritro.View.Common.wsPaymentRequestAPI
Imports Calritro.View.Common.wsPurchaseOrderAPI
Imports Calritro.PDFGenarator
Imports System.Web.Services.Protocols
Imports Calritro.View.Common.wsMobileViewAPI
Imports System.Media
Imports eWorld.UI.CalendarDateTimePicker
Imports Calritro.View.Common.wsAccountPackageAPI
Imports System.ComponentModel.Container
Imports Microsoft.Office.Interop.Excel

Partial Public Class ImportExportExcel

    ''' <summary>
    ''' Fills both ByRef outputs from the sheet's first row: columnCount is the width of the used
    ''' range, and columnNames holds the trimmed, non-blank header texts found in columns 1 to
    ''' columnCount.
    ''' </summary>
    Private Shared Sub GetColumnNamesList(ByRef sheet As Excel.Worksheet, ByRef columnCount As Integer, ByRef columnNames As List(Of String))
        Try
            ' UsedRange can include blank header cells, so columnCount may be larger than the
            ' number of names collected below.
            columnCount = sheet.UsedRange.Columns.Count
            columnNames = New List(Of String)

            For columnIndex As Integer = 1 To columnCount
                Dim columnName As String = CStr(sheet.Cells(1, columnIndex).Value2)
                ' Blank header cells are skipped rather than added as empty entries, so a name's
                ' position in the list matches its column number only while no gap comes before
                ' it.
                If Not String.IsNullOrEmpty(columnName) Then columnNames.Add(columnName.Trim())
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Marks each reported row on the manufacturer sheet. For every error, the message goes in the
    ''' error column and the row is filled pink from column index 0 to that error column.
    ''' </summary>
    Private Sub ListManufacturerSheetErrors(ByVal manufacturerErrorList As List(Of wsStockAPI.ErrorResult), ByVal sheet As Excel.Worksheet, ByVal productTemplate As wsStockAPI.ProductTemplate)

        Try

            Dim worksheet_range As Excel.Range = Nothing

            Dim columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, columnNames)

            Dim ManufacturerMaxColumn As Integer
            ' Only the length of the returned index array is used. For example, 5 template columns
            ' make 5 the index of the error column.
            ManufacturerMaxColumn = GetManufacturerColumnIndexArray(columnNames, 0).Length

            'Clear previous errors if any
            ClearManufacturerSheetErrors(sheet)

            ' A null or empty list leaves the sheet with its old errors cleared and nothing new
            ' written. The sheet stays protected, because the Clear call protects it again before
            ' returning.
            If manufacturerErrorList IsNot Nothing AndAlso manufacturerErrorList.Count > 0 Then
                UnProtectSheet(sheet.Name)

                For Each errorResult As wsStockAPI.ErrorResult In manufacturerErrorList
                    ' The error ID is offset by one row to get past the header. For example, ID 3
                    ' with max column 5 writes the message into row 4 at GetColumnLetter(5).
                    worksheet_range = sheet.Range(GetColumnLetter(ManufacturerMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Value2 = errorResult.ErrorMessage
                    worksheet_range.Font.Color = Drawing.Color.DarkRed
                    ' Reuses the same variable for the whole-row span, from GetColumnLetter(0) to
                    ' the error column on the same row, so the pink fill also covers the message
                    ' cell.
                    worksheet_range = sheet.Range(GetColumnLetter(0) & "" & (errorResult.ID + 1), GetColumnLetter(ManufacturerMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Interior.Color = Drawing.Color.LightPink
                Next

                ' Protection is restored only inside this branch, because UnProtectSheet was
                ' called only when there were errors to write.
                ProtectSheet(sheet.Name)
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the manufacturer version, but uses the product department index helper and
    ''' clear method. The error column again sits at the index equal to the number of department
    ''' template columns.
    ''' </summary>
    Private Sub ListProductDepartmentSheetErrors(ByVal productDepartmentErrorList As List(Of wsStockAPI.ErrorResult), ByVal sheet As Excel.Worksheet, ByVal productTemplate As wsStockAPI.ProductTemplate)

        Try

            Dim worksheet_range As Excel.Range = Nothing

            Dim columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, columnNames)

            Dim ProductDepartmentMaxColumn As Integer
            ProductDepartmentMaxColumn = GetProductDepartmentColumnIndexArray(columnNames, 0).Length

            'Clear previous errors if any
            ClearProductDepartmentSheetErrors(sheet)

            If productDepartmentErrorList IsNot Nothing AndAlso productDepartmentErrorList.Count > 0 Then
                UnProtectSheet(sheet.Name)

                For Each errorResult As wsStockAPI.ErrorResult In productDepartmentErrorList
                    worksheet_range = sheet.Range(GetColumnLetter(ProductDepartmentMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Value2 = errorResult.ErrorMessage
                    worksheet_range.Font.Color = Drawing.Color.DarkRed
                    worksheet_range = sheet.Range(GetColumnLetter(0) & "" & (errorResult.ID + 1), GetColumnLetter(ProductDepartmentMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Interior.Color = Drawing.Color.LightPink
                Next

                ProtectSheet(sheet.Name)
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the manufacturer version for the product category sheet. The stale highlights
    ''' are cleared first, so a row that is now valid loses its pink fill even when the new error
    ''' list is empty.
    ''' </summary>
    Private Sub ListProductCategorySheetErrors(ByVal productCategoryErrorList As List(Of wsStockAPI.ErrorResult), ByVal sheet As Excel.Worksheet, ByVal productTemplate As wsStockAPI.ProductTemplate)

        Try

            Dim worksheet_range As Excel.Range = Nothing

            Dim columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, columnNames)

            Dim ProductCategoryMaxColumn As Integer
            ProductCategoryMaxColumn = GetProductCategoryColumnIndexArray(columnNames, 0).Length

            'Clear previous errors if any
            ClearProductCategorySheetErrors(sheet)

            If productCategoryErrorList IsNot Nothing AndAlso productCategoryErrorList.Count > 0 Then
                UnProtectSheet(sheet.Name)

                For Each errorResult As wsStockAPI.ErrorResult In productCategoryErrorList
                    worksheet_range = sheet.Range(GetColumnLetter(ProductCategoryMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Value2 = errorResult.ErrorMessage
                    worksheet_range.Font.Color = Drawing.Color.DarkRed
                    worksheet_range = sheet.Range(GetColumnLetter(0) & "" & (errorResult.ID + 1), GetColumnLetter(ProductCategoryMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Interior.Color = Drawing.Color.LightPink
                Next

                ProtectSheet(sheet.Name)
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Sub


    ''' <summary>
    ''' Writes product errors the same way as the manufacturer version, but calls no Clear method
    ''' first. Highlights and messages from an earlier run stay unless the caller has cleared them.
    ''' </summary>
    Private Sub ListProductSheetErrors(ByVal productErrorList As List(Of wsStockAPI.ErrorResult), ByVal sheet As Excel.Worksheet, ByVal productTemplate As wsStockAPI.ProductTemplate)

        Try

            Dim worksheet_range As Excel.Range = Nothing

            Dim columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, columnNames)

            Dim ProductMaxColumn As Integer
            ProductMaxColumn = GetProductColumnIndexArray(columnNames, 0).Length

            If productErrorList IsNot Nothing AndAlso productErrorList.Count > 0 Then
                UnProtectSheet(sheet.Name)

                For Each errorResult As wsStockAPI.ErrorResult In productErrorList
                    worksheet_range = sheet.Range(GetColumnLetter(ProductMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Value2 = errorResult.ErrorMessage
                    worksheet_range.Font.Color = Drawing.Color.DarkRed
                    worksheet_range = sheet.Range(GetColumnLetter(0) & "" & (errorResult.ID + 1), GetColumnLetter(ProductMaxColumn) & "" & (errorResult.ID + 1))
                    worksheet_range.Interior.Color = Drawing.Color.LightPink
                Next

                ProtectSheet(sheet.Name)
                ' Sets the Excel workbook's CheckCompatibility flag to False through the
                ' XlWorkBook member, but only when at least one product error was written.
                XlWorkBook.CheckCompatibility = False
            End If


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the marks written by ListManufacturerSheetErrors. It requires a non-empty index
    ''' array, because an empty one makes the element lookups below throw, and the exception is then
    ''' rethrown.
    ''' </summary>
    Private Sub ClearManufacturerSheetErrors(ByVal sheet As Excel.Worksheet)
        Try
            UnProtectSheet(sheet.Name)

            Dim worksheet_range As Excel.Range

            Dim _columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, _columnNames)

            Dim SupplierColumnIndexArray As Integer()
            Dim SupplierMaxColumn As Integer

            SupplierColumnIndexArray = GetManufacturerColumnIndexArray(_columnNames, 0)

            SupplierMaxColumn = SupplierColumnIndexArray.Length

            ' The fill reset spans from the first to the last template column index and from row 2
            ' to maxRowCount+1, leaving the header row alone. For example, maxRowCount 10 covers
            ' rows 2 to 11.
            Dim maxRowCount As Integer = ActualRowCount(sheet)
            'Clear column
            worksheet_range = sheet.Range(GetColumnLetter(SupplierColumnIndexArray(0)) & "" & 2, GetColumnLetter(SupplierColumnIndexArray(SupplierMaxColumn - 1)) & "" & maxRowCount + 1)
            ' Setting palette index 2 overwrites any pink fill left by an earlier error pass on
            ' these cells.
            worksheet_range.Interior.ColorIndex = 2
            'Clear last column for errors
            worksheet_range = sheet.Columns(GetColumnLetter(SupplierMaxColumn))
            ' Clear removes both the message text and its dark red font from the whole error
            ' column, which sits at the index equal to the number of template columns.
            worksheet_range.Clear()

            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Supplier counterpart of the clear routine. It takes its column indexes from the supplier
    ''' helper and follows the same protect, reset and clear order.
    ''' </summary>
    Private Sub ClearSupplierSheetErrors(ByVal sheet As Excel.Worksheet)
        Try
            UnProtectSheet(sheet.Name)

            Dim worksheet_range As Excel.Range

            Dim _columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, _columnNames)

            Dim SupplierColumnIndexArray As Integer()
            Dim SupplierMaxColumn As Integer

            SupplierColumnIndexArray = GetSupplierColumnIndexArray(_columnNames, 0)

            SupplierMaxColumn = SupplierColumnIndexArray.Length

            Dim maxRowCount As Integer = ActualRowCount(sheet)
            'Clear column
            worksheet_range = sheet.Range(GetColumnLetter(SupplierColumnIndexArray(0)) & "" & 2, GetColumnLetter(SupplierColumnIndexArray(SupplierMaxColumn - 1)) & "" & maxRowCount + 1)
            worksheet_range.Interior.ColorIndex = 2
            'Clear last column for errors
            worksheet_range = sheet.Columns(GetColumnLetter(SupplierMaxColumn))
            worksheet_range.Clear()

            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clears product department errors. It is called at the start of
    ''' ListProductDepartmentSheetErrors, before new errors are written.
    ''' </summary>
    Private Sub ClearProductDepartmentSheetErrors(ByVal sheet As Excel.Worksheet)
        Try
            UnProtectSheet(sheet.Name)

            Dim worksheet_range As Excel.Range

            Dim _columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, _columnNames)

            Dim ProductDepartmentColumnIndexArray As Integer()
            Dim ProductDepartmentMaxColumn As Integer

            ProductDepartmentColumnIndexArray = GetProductDepartmentColumnIndexArray(_columnNames, 0)

            ProductDepartmentMaxColumn = ProductDepartmentColumnIndexArray.Length

            Dim maxRowCount As Integer = ActualRowCount(sheet)
            'Clear column
            worksheet_range = sheet.Range(GetColumnLetter(ProductDepartmentColumnIndexArray(0)) & "" & 2, GetColumnLetter(ProductDepartmentColumnIndexArray(ProductDepartmentMaxColumn - 1)) & "" & maxRowCount + 1)
            worksheet_range.Interior.ColorIndex = 2
            'Clear last column for errors
            worksheet_range = sheet.Columns(GetColumnLetter(ProductDepartmentMaxColumn))
            worksheet_range.Clear()

            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clears product category errors in the same way. It runs before
    ''' ListProductCategorySheetErrors writes its own rows, so old highlights do not mix with new
    ''' ones.
    ''' </summary>
    Private Sub ClearProductCategorySheetErrors(ByVal sheet As Excel.Worksheet)
        Try
            UnProtectSheet(sheet.Name)

            Dim worksheet_range As Excel.Range

            Dim _columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, _columnNames)

            Dim ProductCategoryColumnIndexArray As Integer()
            Dim ProductCategoryMaxColumn As Integer

            ProductCategoryColumnIndexArray = GetProductCategoryColumnIndexArray(_columnNames, 0)

            ProductCategoryMaxColumn = ProductCategoryColumnIndexArray.Length

            Dim maxRowCount As Integer = ActualRowCount(sheet)
            'Clear column
            worksheet_range = sheet.Range(GetColumnLetter(ProductCategoryColumnIndexArray(0)) & "" & 2, GetColumnLetter(ProductCategoryColumnIndexArray(ProductCategoryMaxColumn - 1)) & "" & maxRowCount + 1)
            worksheet_range.Interior.ColorIndex = 2
            'Clear last column for errors
            worksheet_range = sheet.Columns(GetColumnLetter(ProductCategoryMaxColumn))
            worksheet_range.Clear()

            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Clears product sheet errors using the product index helper. It is not called from
    ''' ListProductSheetErrors in this class, so it has to be invoked separately to reset that
    ''' sheet.
    ''' </summary>
    Private Sub ClearProductSheetErrors(ByVal sheet As Excel.Worksheet)
        Try
            UnProtectSheet(sheet.Name)

            Dim worksheet_range As Excel.Range

            Dim _columnNames As List(Of String) = Nothing
            Dim columnCount As Integer
            GetColumnNamesList(sheet, columnCount, _columnNames)

            Dim ProductColumnIndexArray As Integer()
            Dim ProductMaxColumn As Integer

            ProductColumnIndexArray = GetProductColumnIndexArray(_columnNames, 0)

            ProductMaxColumn = ProductColumnIndexArray.Length

            Dim maxRowCount As Integer = ActualRowCount(sheet)
            'Clear column
            worksheet_range = sheet.Range(GetColumnLetter(ProductColumnIndexArray(0)) & "" & 2, GetColumnLetter(ProductColumnIndexArray(ProductMaxColumn - 1)) & "" & maxRowCount + 1)
            worksheet_range.Interior.ColorIndex = 2
            'Clear last column for errors
            worksheet_range = sheet.Columns(GetColumnLetter(ProductMaxColumn))
            worksheet_range.Clear()

            ' Protection is restored only on the success path. If an earlier step throws, the
            ' catch rethrows and the sheet is left unprotected.
            ProtectSheet(sheet.Name)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
