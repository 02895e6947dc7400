' Reads supplier, product department and product category worksheets into arrays on a
' ProductTemplate. Each reader gets the header names with GetColumnNamesList and clears the
' sheet's errors. It then takes the used range shifted one row down into a 1-based value array,
' trims trailing blank rows with ActualRowCount, and maps header text to array columns through its
' column-index helper. Every remaining row becomes one object, and the list is stored only when it
' has at least one entry. Categories look up departments by name, so GetProductDepartmentFromSheet
' must run before GetProductCategoryFromSheet on the same template.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Partial Public Class ImportExportExcel

#Region "Supplier"
    Private Sub GetSupplierFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim columnNames As List(Of String) = Nothing
            Dim startRowValue As Integer = Nothing
            ' columnNames is used below to find each field's column, so this call is expected to
            ' fill it; startRowValue is not read again in this method.
            Call GetColumnNamesList(sheet, startRowValue, columnNames)
            ' Reset first so that a sheet with no data rows leaves SupplierList as Nothing, not
            ' holding entries from an earlier read.
            pProductTemplate.SupplierList = Nothing
            Dim listOfSuplrs As New List(Of wsStockAPI.Supplier)
            ClearSupplierSheetErrors(sheet)
            ' Offset(1) moves the used range down one row to skip the header, keeping its size, so
            ' the last row of the shifted range sits below the data and is normally blank;
            ' ActualRowCount trims it off.
            Dim usedRange As Excel.Range = sheet.UsedRange.Offset(1)
            Dim arrayOfVals(,) As Object = usedRange.Value(Excel.XlRangeValueDataType.xlRangeValueDefault)
            ' Only trailing blank rows are excluded; a blank row between data rows still produces
            ' a Supplier with default values.
            Dim RowCount As Integer = ActualRowCount(sheet)

            ' OfType(Of Object) drops Nothing entries, so this passes only when at least one cell
            ' holds a value.
            If Not arrayOfVals Is Nothing AndAlso arrayOfVals.OfType(Of Object).ToList.Count > 0 Then

                ' An adjustment of 1 turns the zero-based list index into the 1-based array
                ' column, e.g. "Name" at list index 1 reads array column 2. A header that is not
                ' found gives -1 + 1 = 0.
                Dim SupplierColumnIndex() As Integer = GetSupplierColumnIndexArray(columnNames, 1)

                For countINT As Integer = 1 To RowCount
                    Dim oSupplier As New wsStockAPI.Supplier()
                    With oSupplier
                        ' IIf evaluates both branches, and with Option Strict Off the cell value
                        ' is converted late-bound to the property's type; a blank ID becomes 0.
                        .ObjectID = IIf(IsNullOrEmpty(arrayOfVals(countINT, SupplierColumnIndex(0))), CLng(0), arrayOfVals(countINT, SupplierColumnIndex(0)))
                        .SupplierName = IIf(IsNullOrEmpty(arrayOfVals(countINT, SupplierColumnIndex(1))), String.Empty, arrayOfVals(countINT, SupplierColumnIndex(1)))
                        .SupplierReference = IIf(IsNullOrEmpty(arrayOfVals(countINT, SupplierColumnIndex(2))), String.Empty, arrayOfVals(countINT, SupplierColumnIndex(2)))
                    End With
                    listOfSuplrs.Add(oSupplier)
                Next

                If Not listOfSuplrs Is Nothing AndAlso listOfSuplrs.Count > 0 Then
                    ' Assigned only when rows were read, so the list stays Nothing rather than an
                    ' empty array.
                    pProductTemplate.SupplierList = listOfSuplrs.ToArray
                End If
            End If

            ' The sheet is unprotected by name once its values have been read.
            UnProtectSheet(sheet.Name)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Scans the shifted used range from the bottom row upwards and stops at the first row with any
    ''' non-empty cell. The result is the row count minus the trailing blank rows, e.g. 6 rows with
    ''' the last 2 blank gives 4, and an all-blank range gives 0.
    ''' </summary>
    Private Function ActualRowCount(ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet) As Integer
        Dim EmptyRowCount As Integer
        Try
            Dim usedRange As Excel.Range = sheet.UsedRange.Offset(1)
            ' Re-reads the same shifted range as the caller, so the row numbers it counts line up
            ' with the caller's array.
            Dim arrayOfVals(,) As Object = usedRange.Value(Excel.XlRangeValueDataType.xlRangeValueDefault)
            Dim colCount, rowCount As Integer
            colCount = usedRange.Columns.Count
            rowCount = usedRange.Rows.Count
            EmptyRowCount = 0
            For rowLoop As Integer = rowCount To 1 Step -1
                Dim isEmpty As Boolean = True
                For colLoop As Integer = 1 To colCount
                    ' Every column is checked even after a value is found; one non-empty cell is
                    ' enough to mark the row as data.
                    If Not IsNullOrEmpty(arrayOfVals(rowLoop, colLoop)) Then
                        isEmpty = False
                    End If
                Next
                ' The first non-empty row from the bottom ends the scan, so blank rows above it
                ' are not counted.
                If isEmpty Then
                    EmptyRowCount += 1
                Else
                    Exit For
                End If
            Next
            Return rowCount - EmptyRowCount
        Catch ex As System.Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Slot order is fixed (0 ID, 1 Name, 2 Supplier Reference) and must match the indexes used by
    ''' GetSupplierFromSheet. Headers are compared after TranslateText, using IndexOf's exact,
    ''' case-sensitive match.
    ''' </summary>
    Private Function GetSupplierColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim OutputArray(2) As Integer
            OutputArray(0) = columnNames.IndexOf(TranslateText("ID")) + adjustment
            OutputArray(1) = columnNames.IndexOf(TranslateText("Name")) + adjustment
            OutputArray(2) = columnNames.IndexOf(TranslateText("Supplier Reference")) + adjustment
            Return OutputArray
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as the supplier helper, with slot 2 holding the Description column instead of
    ''' Supplier Reference.
    ''' </summary>
    Private Function GetManufacturerColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim OutputArray(2) As Integer
            OutputArray(0) = columnNames.IndexOf(TranslateText("ID")) + adjustment
            OutputArray(1) = columnNames.IndexOf(TranslateText("Name")) + adjustment
            OutputArray(2) = columnNames.IndexOf(TranslateText("Description")) + adjustment
            Return OutputArray
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Product Department"

    Private Sub GetProductDepartmentFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim columnNames As List(Of String) = Nothing
            Dim startRowValue As Integer = Nothing
            Call GetColumnNamesList(sheet, startRowValue, columnNames)
            ' Reset so that an empty sheet leaves the department list Nothing;
            ' GetProductCategoryFromSheet relies on that to fall back to an empty list.
            pProductTemplate.ProductDepartmentList = Nothing
            Dim listOfProductDepartments As New List(Of wsStockAPI.ProductDepartment)

            ClearProductDepartmentSheetErrors(sheet)
            Dim usedRange As Excel.Range = sheet.UsedRange.Offset(1)
            Dim arrayOfVals(,) As Object = usedRange.Value(Excel.XlRangeValueDataType.xlRangeValueDefault)
            Dim RowCount As Integer = ActualRowCount(sheet)

            If Not arrayOfVals Is Nothing AndAlso arrayOfVals.OfType(Of Object).ToList.Count > 0 Then

                ' Five slots, read in the order ID, Name, Description, Account Code, IsActive.
                Dim ProductDepartmentColumnIndex() As Integer = GetProductDepartmentColumnIndexArray(columnNames, 1)

                For countINT As Integer = 1 To RowCount

                    Dim OProductDepartment As New wsStockAPI.ProductDepartment()
                    With OProductDepartment
                        .ObjectID = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductDepartmentColumnIndex(0))), CLng(0), arrayOfVals(countINT, ProductDepartmentColumnIndex(0)))
                        .Name = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductDepartmentColumnIndex(1))), String.Empty, arrayOfVals(countINT, ProductDepartmentColumnIndex(1)))
                        .Description = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductDepartmentColumnIndex(2))), String.Empty, arrayOfVals(countINT, ProductDepartmentColumnIndex(2)))
                        .AccountCode = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductDepartmentColumnIndex(3))), String.Empty, arrayOfVals(countINT, ProductDepartmentColumnIndex(3)))
                        ' A blank cell gives False; otherwise the cell value is converted
                        ' late-bound to Boolean.
                        .IsActive = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductDepartmentColumnIndex(4))), False, arrayOfVals(countINT, ProductDepartmentColumnIndex(4)))
                    End With
                    listOfProductDepartments.Add(OProductDepartment)
                Next

                If Not listOfProductDepartments Is Nothing AndAlso listOfProductDepartments.Count > 0 Then
                    ' These departments are the ones category rows are matched against by name.
                    pProductTemplate.ProductDepartmentList = listOfProductDepartments.ToArray
                End If
            End If

            UnProtectSheet(sheet.Name)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Slot order must match the indexes used in GetProductDepartmentFromSheet; the active flag is
    ''' found under the header "IsActive".
    ''' </summary>
    Private Function GetProductDepartmentColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim OutputArray(4) As Integer
            OutputArray(0) = columnNames.IndexOf(TranslateText("ID")) + adjustment
            OutputArray(1) = columnNames.IndexOf(TranslateText("Name")) + adjustment
            OutputArray(2) = columnNames.IndexOf(TranslateText("Description")) + adjustment
            OutputArray(3) = columnNames.IndexOf(TranslateText("Account Code")) + adjustment
            OutputArray(4) = columnNames.IndexOf(TranslateText("IsActive")) + adjustment
            Return OutputArray
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Product Category"

    Private Sub GetProductCategoryFromSheet(ByRef pProductTemplate As wsStockAPI.ProductTemplate, ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet)
        Try
            Dim columnNames As List(Of String) = Nothing
            Dim startRowValue As Integer = Nothing
            Call GetColumnNamesList(sheet, startRowValue, columnNames)
            ' Cleared first, so a sheet without data rows leaves ProductCategoryList as Nothing.
            pProductTemplate.ProductCategoryList = Nothing
            Dim listOfProductCategories As New List(Of wsStockAPI.ProductCategory)

            ClearProductCategorySheetErrors(sheet)
            Dim usedRange As Excel.Range = sheet.UsedRange.Offset(1)
            Dim arrayOfVals(,) As Object = usedRange.Value(Excel.XlRangeValueDataType.xlRangeValueDefault)
            Dim RowCount As Integer = ActualRowCount(sheet)

            If Not arrayOfVals Is Nothing AndAlso arrayOfVals.OfType(Of Object).ToList.Count > 0 Then

                ' Slot 1 is the department column, which holds a department name, not an ID.
                Dim ProductCategoryColumnIndex() As Integer = GetProductCategoryColumnIndexArray(columnNames, 1)
                ' The department list must already be filled by GetProductDepartmentFromSheet. If
                ' no department rows were read it is Nothing, and an empty list is used instead.
                Dim pProductDepartmentList As List(Of wsStockAPI.ProductDepartment) = If(pProductTemplate.ProductDepartmentList Is Nothing, New List(Of wsStockAPI.ProductDepartment), pProductTemplate.ProductDepartmentList.ToList)

                For countINT As Integer = 1 To RowCount
                    Dim OProductCategory As New wsStockAPI.ProductCategory()
                    With OProductCategory
                        .ObjectID = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductCategoryColumnIndex(0))), CLng(0), arrayOfVals(countINT, ProductCategoryColumnIndex(0)))
                        ' Matches the department by name without regard to case. A blank cell
                        ' is treated as an empty string, so it can only match a department
                        ' whose name was also blank.
                        Dim oProductDepartment As wsStockAPI.ProductDepartment = pProductDepartmentList.Find(Function(o) (o.Name.ToUpper = If(CStr(arrayOfVals(countINT, ProductCategoryColumnIndex(1))), String.Empty).ToUpper))
                        ' A new empty department is set first so ProductDepartment is never
                        ' Nothing, even when no name matches.
                        .ProductDepartment = New wsStockAPI.ProductDepartment
                        If Not oProductDepartment Is Nothing Then
                            ' On a match the category refers to the same object held in the
                            ' template's department array.
                            .ProductDepartment = oProductDepartment
                        End If

                        .Name = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductCategoryColumnIndex(2))), String.Empty, arrayOfVals(countINT, ProductCategoryColumnIndex(2)))
                        .Description = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductCategoryColumnIndex(3))), String.Empty, arrayOfVals(countINT, ProductCategoryColumnIndex(3)))
                        .IsActive = IIf(IsNullOrEmpty(arrayOfVals(countINT, ProductCategoryColumnIndex(4))), False, arrayOfVals(countINT, ProductCategoryColumnIndex(4)))
                        ' Only categories take the creating user, from the session's logged-in
                        ' employee ID.
                        .CreatedUserID = cSession.LogedInEmployeeID
                    End With
                    listOfProductCategories.Add(OProductCategory)
                Next

                If Not listOfProductCategories Is Nothing AndAlso listOfProductCategories.Count > 0 Then
                    ' Stored only when at least one category row was built.
                    pProductTemplate.ProductCategoryList = listOfProductCategories.ToArray
                End If
            End If

            UnProtectSheet(sheet.Name)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Slot order must match GetProductCategoryColumnIndexArray's callers; the active flag is found
    ''' under "Active" here, not "IsActive" as on the department sheet.
    ''' </summary>
    Private Function GetProductCategoryColumnIndexArray(ByVal columnNames As List(Of String), Optional ByVal adjustment As Integer = 0) As Integer()
        Try
            Dim OutputArray(4) As Integer
            OutputArray(0) = columnNames.IndexOf(TranslateText("ID")) + adjustment
            OutputArray(1) = columnNames.IndexOf(TranslateText("Department")) + adjustment
            OutputArray(2) = columnNames.IndexOf(TranslateText("Name")) + adjustment
            OutputArray(3) = columnNames.IndexOf(TranslateText("Description")) + adjustment
            OutputArray(4) = columnNames.IndexOf(TranslateText("Active")) + adjustment
            Return OutputArray
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
