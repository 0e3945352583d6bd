' Drives Excel through COM interop. StartExcel creates an application instance,
' DataTableToExcelSheet copies a DataTable's values into a worksheet, and ForceExcelToQuit closes
' the instance, discarding any exception Quit raises.
Imports ExcelInterop = Microsoft.Office.Interop.Excel

Public Module Excel

    Public Function StartExcel(Optional ByVal IsVisible As Boolean = True) As ExcelInterop.Application
        Dim objExcel As ExcelInterop.Application

        objExcel = New ExcelInterop.ApplicationClass
        objExcel.Visible = IsVisible   'if False then Exel is running, but not visible.
        Return objExcel
    End Function

    Public Sub ForceExcelToQuit(ByVal objExcel As ExcelInterop.Application)
        Try
            objExcel.Quit()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub DataTableToExcelSheet(ByVal dt As DataTable, ByVal objSheet As ExcelInterop.Worksheet, _
                            ByVal nStartRow As Integer, ByVal nStartCol As Integer)
        '----------------- copy datatable to Excel file.
        For i As Integer = 0 To dt.Rows.Count - 1
            For j As Integer = 0 To dt.Columns.Count - 1
                ' Excel cell indexes are 1-based, so a start of 1,1 puts row 0, column 0 in A1.
                ' Column names are not written.
                objSheet.Cells(nStartRow + i, nStartCol + j) = dt.Rows(i).Item(j)
            Next
        Next
    End Sub


End Module
