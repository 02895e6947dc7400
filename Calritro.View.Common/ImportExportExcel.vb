' Moves data between DataTables, byte arrays and Excel workbooks through Excel COM interop, and
' reads price book commission rows back out of an imported workbook. Most public methods follow
' one sequence: Initialize, open the file into the shared XlWorkBook through the lazily created
' XlApp, work on it, then call Clear. Clear(True, fileName) follows a save, while Clear(False, "")
' follows a data check or any failure, after which the exception is rethrown. ExportToExcel
' instead uses its own local Excel instance and closes it in a Finally block.
' ImportPriceBookCommission finds the price book sheet and hands it to one of two row parsers that
' locate columns by header and build PriceBookCommission objects.
Imports System.Reflection
Imports Excel = Microsoft.Office.Interop.Excel
Imports Calritro.View.Common.wsProductAPI
Imports Calritro.View.Common.wsPriceBookAPI
Imports Calritro.View.Common.wsLookUp

Partial Public Class ImportExportExcel

    ''' <summary>
    ''' Shared by every method that opens a workbook through XlApp; it stays Nothing until XlApp is
    ''' first read.
    ''' </summary>
    Private m_xlApp As Excel.Application = Nothing
    Private Property XlApp() As Excel.Application
        Get
            ' The first read starts an Excel instance, and later reads reuse it until the field is
            ' assigned again.
            If m_xlApp Is Nothing Then
                m_xlApp = New Excel.Application()
            End If
            Return m_xlApp
        End Get
        Set(ByVal value As Excel.Application)
            m_xlApp = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the workbook opened by the current public method; each method that opens a file
    ''' through XlApp overwrites it with the result of Workbooks.Open.
    ''' </summary>
    Private m_xlWorkBook As Excel.Workbook = Nothing
    Private Property XlWorkBook() As Excel.Workbook
        Get
            If m_xlWorkBook Is Nothing Then
                m_xlWorkBook = New Excel.Workbook()
            End If
            Return m_xlWorkBook
        End Get
        Set(ByVal value As Excel.Workbook)
            m_xlWorkBook = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the table to a new workbook in a separate Excel instance. Column names go in
    ''' worksheet row 1, and data row n goes in worksheet row n + 1, because Excel cells are 1-based
    ''' and the header takes the first row.
    ''' </summary>
    Public Function ExportToExcel(ByVal dtTemp As DataTable, ByVal filepath As String)

        ' The name is the current time to the millisecond, giving 17 digits plus .xlsx, so exports
        ' made a few milliseconds apart get distinct files.
        Dim fileName As String = Date.Now.ToString("yyyyMMddHHmmssfff") + ".xlsx"

        ' This is plain concatenation, so filepath must already end with a directory separator;
        ' otherwise the timestamp is glued onto the last folder name.
        Dim filePathName As String = filepath + fileName

        Dim excelApp As Excel.Application
        Dim wkBook As Excel.Workbook
        Dim wkSheet As Excel.Worksheet

        excelApp = New Excel.Application()
        wkBook = excelApp.Workbooks.Add(Type.Missing)
        wkSheet = wkBook.ActiveSheet


        Dim table As DataTable
        table = dtTemp

        Dim col As System.Data.DataColumn
        Dim row As System.Data.DataRow
        'Call export data
        Dim nCol As Integer = 0
        Dim nRow As Integer = 0
        For Each col In table.Columns
            nCol = nCol + 1
            wkSheet.Cells(1, nCol) = col.ColumnName
        Next

        For Each row In table.Rows
            nRow = nRow + 1
            ' nCol restarts at 0 for each row, so every row fills columns 1 up to the column
            ' count, lining up with the header.
            nCol = 0
            For Each col In table.Columns
                nCol = nCol + 1
                ' For example, the first data row (nRow = 1) is written to worksheet row 2,
                ' directly under the header.
                wkSheet.Cells(nRow + 1, nCol) = row(col.ColumnName)
            Next
        Next

        ' Widths are fitted only after all values are written, so they reflect the longest content
        ' in each column.
        wkSheet.Columns.AutoFit()

        Try
            ' Only the path and the access mode are given; the other optional arguments are
            ' Type.Missing, so Excel applies its defaults.
            wkBook.SaveAs(filePathName, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Excel.XlSaveAsAccessMode.xlNoChange)
        Finally
            ' Cleanup runs whether SaveAs succeeds or throws, so the separate Excel instance is
            ' quit even on failure. The sheet is released before its workbook, and the workbook
            ' before the application.
            releaseObject(wkSheet)
            ' The workbook is closed without saving again, whether or not the save above succeeded.
            wkBook.Close(False)
            releaseObject(wkBook)
            excelApp.Quit()
            releaseObject(excelApp)
        End Try

        ' Forces a collection after Excel has quit, so interop wrappers no longer referenced here
        ' can be finalized.
        GC.Collect()

    End Function

    ''' <summary>
    ''' Opens the file, asks HasDataInWorkSheets whether any sheet holds data, and returns the
    ''' inverse, so True means empty.
    ''' </summary>
    Public Function ValidateFileForEmptyData(ByVal fileName As String) As Boolean
        Dim isEmpty As Boolean = True
        Try
            Initialize()
            ' Only the file name is supplied; every other Open argument is Type.Missing, so Excel
            ' defaults apply.
            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            isEmpty = Not HasDataInWorkSheets(XlWorkBook)

            Clear(False, "")
        Catch ex As Exception
            ' A failure runs the same Clear(False, "") call as the success path and then rethrows,
            ' so a failed check never comes back as a Boolean.
            Clear(False, "")
            Throw ex
        End Try

        Return isEmpty
    End Function

    ''' <summary>
    ''' Follows the same open, check and Clear sequence as ValidateFileForEmptyData, but the data
    ''' test is HasDataInProductTemplateWorkSheets.
    ''' </summary>
    Public Function ValidateProductTemplateForEmptyData(ByVal fileName As String) As Boolean
        Dim isEmpty As Boolean = True
        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            isEmpty = Not HasDataInProductTemplateWorkSheets(XlWorkBook)

            Clear(False, "")
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try

        Return isEmpty
    End Function

    ''' <summary>
    ''' Clears the workbook's data, saves it in place and calls Clear with True and the file name.
    ''' result is never set to anything but True, so a failure shows up only as the rethrown
    ''' exception.
    ''' </summary>
    Public Function ClearData(ByVal fileName As String) As Boolean
        Dim result As Boolean = True
        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            ClearDataInWorkSheets(XlWorkBook)
            ' The save must come before Clear so the cleared contents reach the file.
            XlWorkBook.Save()

            Clear(True, fileName)
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Product template counterpart of ClearData, using ClearDataInProductTemplateWorkSheets to
    ''' clear the sheets.
    ''' </summary>
    Public Function ClearProductTemplateData(ByVal fileName As String) As Boolean
        Dim result As Boolean = True
        Try
            Initialize()
            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            ClearDataInProductTemplateWorkSheets(XlWorkBook)
            XlWorkBook.Save()

            Clear(True, fileName)
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Reads the whole file into one array. It returns Nothing when the file does not exist, and an
    ''' empty array for a zero-length file, because ReDim with upper bound -1 creates no elements.
    ''' </summary>
    Public Function GetByteArrayFromFile(ByVal fileName As String) As Byte()
        Dim fileContent As Byte() = Nothing
        Try
            If System.IO.File.Exists(fileName) Then

                ' FileShare.ReadWrite lets the read succeed while another process still has the
                ' file open for writing.
                Using theStream As New System.IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                    Dim lTotalBytes As Int64
                    Dim nTotalBytes As Integer
                    Dim nTotalBytesRead As Integer = 0
                    Dim nBytesRead As Integer

                    lTotalBytes = theStream.Length
                    ' A single array is indexed by Integer, so files longer than Integer.MaxValue
                    ' bytes are rejected before any allocation.
                    If lTotalBytes > Integer.MaxValue Then
                        Throw New IO.IOException("File too long")
                    End If
                    nTotalBytes = CInt(lTotalBytes)
                    ReDim fileContent(nTotalBytes - 1)
                    Do While nTotalBytes > 0
                        ' Read may return fewer bytes than requested, so the loop advances the
                        ' offset and shrinks the remaining count. For example, 10,000 bytes read
                        ' as 4,096 and then 5,904 use offsets 0 and 4,096 and end with 0
                        ' remaining.
                        nBytesRead = theStream.Read(fileContent, nTotalBytesRead, nTotalBytes)
                        ' A zero-byte read means the stream ended before Length bytes arrived;
                        ' without this check the loop would never finish.
                        If nBytesRead = 0 Then
                            Throw New InvalidOperationException("End of file reached before expected")
                        End If
                        nTotalBytesRead += nBytesRead
                        nTotalBytes -= nBytesRead
                    Loop
                End Using
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return fileContent
    End Function

    ''' <summary>
    ''' Writes the bytes to fileName, creating or overwriting the file, and returns True whenever no
    ''' exception is thrown.
    ''' </summary>
    Public Function GetExcelFromByteArray(ByVal fileName As String, ByVal byteArray As Byte()) As Boolean
        Try
            System.IO.File.WriteAllBytes(fileName, byteArray)
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Opens the file, applies ProtectSheet to the sheet named Temp, and saves before calling Clear
    ''' with the file name.
    ''' </summary>
    Public Sub ProtectTempSheet(ByVal fileName As String)
        Try
            Initialize()

            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            ProtectSheet("Temp")
            XlWorkBook.Save()

            Clear(True, fileName)

        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Opens the file, finds the sheet named by the translated "Price Book Data" text, and parses
    ''' it with the matrix parser or the single-product parser according to pIsCombination. It then
    ''' saves the workbook and returns the parsed list.
    ''' </summary>
    Public Function ImportPriceBookCommission(ByVal fileName As String, ByVal pPriceBookID As Integer, ByVal pIsCombination As Boolean) As List(Of PriceBookCommission)
        Dim PriceBookDataIndex As Integer

        Try
            Initialize()

            XlWorkBook = XlApp.Workbooks.Open(fileName, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing, System.Type.Missing)

            Dim mResultSheet As Excel.Worksheet

            Dim wkSheetCount As Integer = XlWorkBook.Sheets.Count

            ' Every sheet name is compared, so if several sheets match, the last matching index
            ' wins.
            For wkSheetIndex As Integer = 1 To wkSheetCount
                Dim wkSheet As Excel.Worksheet = XlWorkBook.Sheets(wkSheetIndex)
                If wkSheet.Name = TranslateText("Price Book Data", String.Empty) Then
                    PriceBookDataIndex = wkSheetIndex
                End If
            Next

            ' If no sheet matched, PriceBookDataIndex is still 0, which the 1-based Sheets
            ' collection rejects, so the catch block runs Clear(False, "") and rethrows.
            mResultSheet = XlWorkBook.Sheets(PriceBookDataIndex)

            Dim PriceBookCommissionList As List(Of PriceBookCommission) = Nothing

            If pIsCombination Then
                PriceBookCommissionList = GetProductCommissionMatrixFromSheet(mResultSheet, pPriceBookID)
            Else
                PriceBookCommissionList = GetProductCommissionFromSheet(mResultSheet, pPriceBookID)
            End If

            'Save the Imported Data
            XlWorkBook.Save()

            Clear(True, fileName)

            Return PriceBookCommissionList
        Catch ex As Exception
            Clear(False, "")
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns each data row into a PriceBookCommission keyed by ProductID. It keeps only rows with a
    ''' positive OwnerID and requires those rows to belong to pPriceBookID.
    ''' </summary>
    Private Function GetProductCommissionFromSheet(ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal pPriceBookID As Integer) As List(Of PriceBookCommission)
        Dim ColumnCount As Integer
        Dim ColumnList As List(Of String)
        Dim RowCount As Integer
        Dim CellData As Microsoft.Office.Interop.Excel.Range
        Dim PriceBookCommissionList As New List(Of PriceBookCommission)
        Try
            ' Fills ColumnCount and ColumnList by reference from the header row, so column
            ' positions are then found by header text rather than being fixed.
            GetColumnNamesList(sheet, ColumnCount, ColumnList)

            ' Offset(1) shifts the used range down one row so the header is skipped. The resulting
            ' 2-D array is 1-based, so array row 1 holds the first data row.
            CellData = sheet.UsedRange.Offset(1)
            Dim cellArray(,) As Object = CellData.Value(Microsoft.Office.Interop.Excel.XlRangeValueDataType.xlRangeValueDefault)

            ' The loop runs up to ActualRowCount rather than the array length, so that count
            ' decides how many rows are read; a count past the array's rows ends in the index
            ' error handled below.
            RowCount = ActualRowCount(sheet)
            If cellArray IsNot Nothing Then
                ' Counts the cells that are not Nothing. An array of blank cells is treated as
                ' having no data, and an empty list is returned.
                If cellArray.OfType(Of Object).ToList().Count > 0 Then
                    'Locate the column Index
                    Dim PriceBookCommissionColumnIndexArr As Integer() = GetPriceBookCommissionColumnIndexArray(ColumnList, 1)

                    For rowIndex = 1 To RowCount
                        Dim _priceBookID As Integer = 0

                        ' Rows whose ProductID cell is blank or not numeric are skipped entirely,
                        ' without raising an error.
                        If Not IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ProductID))) _
                        AndAlso IsNumeric(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ProductID))) Then
                            Dim priceBookCommissionObj As New PriceBookCommission
                            ' Blank ObjectID, OwnerID or PriceBookID cells become 0. A cell that
                            ' is not blank but holds non-numeric text makes CLng or CInt throw,
                            ' and that exception is rethrown unchanged.
                            priceBookCommissionObj.ObjectID = CLng(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ObjectID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ObjectID))))
                            priceBookCommissionObj.ProductID = CInt(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ProductID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.ProductID))))
                            priceBookCommissionObj.OwnerID = CLng(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.OwnerID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.OwnerID))))
                            _priceBookID = CInt(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.PriceBookID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.PriceBookID))))

                            ' The commission falls back to 0.0 both when the cell is blank and
                            ' when it holds text.
                            If Not (IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.CommissionValue)))) Then
                                If (IsNumeric(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.CommissionValue)))) Then
                                    priceBookCommissionObj.CommissionValue = cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ProductColumns.CommissionValue))
                                Else
                                    priceBookCommissionObj.CommissionValue = 0.0
                                End If
                            Else
                                priceBookCommissionObj.CommissionValue = 0.0
                            End If

                            ' Example with pPriceBookID = 5: a row with OwnerID 12 and PriceBookID
                            ' 5 is added, while OwnerID 12 with PriceBookID 7 aborts the whole
                            ' import. A row with OwnerID 0 is dropped whatever its PriceBookID.
                            If priceBookCommissionObj.OwnerID > 0 Then
                                If _priceBookID <> pPriceBookID Then
                                    Throw New Exception(TranslateText("Invalid File Imported", ""))
                                End If

                                PriceBookCommissionList.Add(priceBookCommissionObj)
                            End If
                        End If
                    Next
                End If
            End If


            Return PriceBookCommissionList
        Catch ex As Exception
            ' An index outside the array's bounds, such as a column index beyond the used width,
            ' is reported as an untranslated invalid-file error. The match is made on the
            ' exception's message text.
            If ex.Message.Contains("Index was outside the bounds of the array.") Then
                Throw New Exception("Invalid File Imported")
            Else
                Throw ex
            End If
        End Try
    End Function

    ''' <summary>
    ''' Matrix variant in which each row pairs a plan product, stored in ProductID, with a handset
    ''' product. Rows are filtered on the HandsetProductID cell instead of ProductID.
    ''' </summary>
    Private Function GetProductCommissionMatrixFromSheet(ByVal sheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal pPriceBookID As Integer) As List(Of PriceBookCommission)
        Dim ColumnCount As Integer
        Dim ColumnList As List(Of String)
        Dim RowCount As Integer
        Dim CellData As Microsoft.Office.Interop.Excel.Range
        Dim PriceBookCommissionList As New List(Of PriceBookCommission)
        Try
            GetColumnNamesList(sheet, ColumnCount, ColumnList)

            CellData = sheet.UsedRange.Offset(1)
            Dim cellArray(,) As Object = CellData.Value(Microsoft.Office.Interop.Excel.XlRangeValueDataType.xlRangeValueDefault)

            RowCount = ActualRowCount(sheet)
            If cellArray IsNot Nothing Then
                If cellArray.OfType(Of Object).ToList().Count > 0 Then
                    'Locate the column Index
                    Dim PriceBookCommissionColumnIndexArr As Integer() = GetCommissionMatrixColumnIndexArray(ColumnList, 1)

                    For rowIndex = 1 To RowCount
                        Dim _priceBookID As Integer = 0

                        If Not IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.HandsetProductID))) _
                        AndAlso IsNumeric(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.HandsetProductID))) Then
                            Dim priceBookCommissionObj As New PriceBookCommission
                            priceBookCommissionObj.ObjectID = CLng(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.ObjectID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.ObjectID))))
                            priceBookCommissionObj.ProductID = CInt(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.PlanProductID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.PlanProductID))))
                            priceBookCommissionObj.OwnerID = CLng(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.OwnerID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.OwnerID))))
                            priceBookCommissionObj.HandsetProductID = CInt(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.HandsetProductID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.HandsetProductID))))

                            _priceBookID = CInt(IIf(IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.PriceBookID))), 0, cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.PriceBookID))))

                            If Not (IsNullOrEmpty(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.CommissionValue)))) Then
                                If (IsNumeric(cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.CommissionValue)))) Then
                                    priceBookCommissionObj.CommissionValue = cellArray(rowIndex, PriceBookCommissionColumnIndexArr(ComMatrixColumns.CommissionValue))
                                Else
                                    priceBookCommissionObj.CommissionValue = 0.0
                                End If
                            Else
                                priceBookCommissionObj.CommissionValue = 0.0
                            End If

                            If priceBookCommissionObj.OwnerID > 0 Then
                                If _priceBookID <> pPriceBookID Then
                                    Throw New Exception(TranslateText("Invalid File Imported", ""))
                                End If
                                ' The earlier row filter only ensures the handset cell is numeric,
                                ' so a literal 0 can reach this point, and for an owned row it
                                ' aborts the import as an invalid file.
                                If priceBookCommissionObj.HandsetProductID = 0 Then
                                    Throw New Exception(TranslateText("Invalid File Imported", ""))
                                End If
                                PriceBookCommissionList.Add(priceBookCommissionObj)
                            End If
                        End If
                    Next
                End If
            End If


            Return PriceBookCommissionList
        Catch ex As Exception
            ' Applies the same message-based mapping of array index errors as the single-product
            ' parser.
            If ex.Message.Contains("Index was outside the bounds of the array.") Then
                Throw New Exception("Invalid File Imported")
            Else
                Throw ex
            End If
        End Try
    End Function


End Class
