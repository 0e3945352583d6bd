' This part of strKala holds the form's event handlers. A dialog edits twelve monthly values kept
' in the fMonth1–fMonth12 fields. Handlers switch the keyboard layout around barcode entry and cap
' two percentage boxes at 100. Two buttons set or clear the Maliat and Avarez values on every Kala
' row through the DBYear connection. Another exports the rows of dvKala to a new Excel worksheet.
' The status field blocks monthly editing in Show mode, and dvKala is shared by the export and the
' filter checkbox.
Imports DSBarCode
Imports الماس.clsGeneralModule
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Globalization
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class strKala
    Inherits clsForm

#Region " enum Type "
    ''' <summary>
    ''' The form mode held in status; only Show is tested in this part, and it makes the monthly
    ''' dialog unavailable.
    ''' </summary>
    Public Enum Type
        [New] = 0
        [Edit] = 1
        [Show] = 2
    End Enum
#End Region

    Private Sub btnFMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFMonth.Click
        ' In Show mode the dialog never opens, so the twelve values cannot change.
        If status = Type.Show Then Exit Sub

        Dim strFMonth As New dlgStrGetFMonth
        With strFMonth
            ' A stored 0 appears as an empty box, so months with no value look blank; for example,
            ' fMonth1 = 0 shows "" while 5 shows "5".
            .txtFMonth1.Text = IIf(fMonth1 = 0, "", fMonth1)
            .txtFMonth2.Text = IIf(fMonth2 = 0, "", fMonth2)
            .txtFMonth3.Text = IIf(fMonth3 = 0, "", fMonth3)
            .txtFMonth4.Text = IIf(fMonth4 = 0, "", fMonth4)
            .txtFMonth5.Text = IIf(fMonth5 = 0, "", fMonth5)
            .txtFMonth6.Text = IIf(fMonth6 = 0, "", fMonth6)
            .txtFMonth7.Text = IIf(fMonth7 = 0, "", fMonth7)
            .txtFMonth8.Text = IIf(fMonth8 = 0, "", fMonth8)
            .txtFMonth9.Text = IIf(fMonth9 = 0, "", fMonth9)
            .txtFMonth10.Text = IIf(fMonth10 = 0, "", fMonth10)
            .txtFMonth11.Text = IIf(fMonth11 = 0, "", fMonth11)
            .txtFMonth12.Text = IIf(fMonth12 = 0, "", fMonth12)

            ' If the dialog is cancelled, all twelve fields keep their previous values.
            If .ShowDialog = DialogResult.OK Then
                ' Each box is read with Val, so a blank box, or one holding only "-" or ".",
                ' gives 0 instead of raising an error here.
                fMonth1 = Val(.txtFMonth1.Text)
                fMonth2 = Val(.txtFMonth2.Text)
                fMonth3 = Val(.txtFMonth3.Text)
                fMonth4 = Val(.txtFMonth4.Text)
                fMonth5 = Val(.txtFMonth5.Text)
                fMonth6 = Val(.txtFMonth6.Text)
                fMonth7 = Val(.txtFMonth7.Text)
                fMonth8 = Val(.txtFMonth8.Text)
                fMonth9 = Val(.txtFMonth9.Text)
                fMonth10 = Val(.txtFMonth10.Text)
                fMonth11 = Val(.txtFMonth11.Text)
                fMonth12 = Val(.txtFMonth12.Text)
            End If
        End With
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after its boxes have been read.
        strFMonth.Dispose()
    End Sub

    Private Sub txtBarcode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBarcode.Enter
        Dim strCode As String = "00000409"
        ' Focusing the barcode box loads the layout with this code, so the barcode is typed with
        ' that layout rather than the Farsi one.
        LoadKeyboardLayout(strCode, 1)
    End Sub

    Private Sub txtBarcode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBarcode.Leave
        Dim strCode As String = "00000429" ' Farsi
        LoadKeyboardLayout(strCode, 1)

        ' The barcode control is updated only when the box loses focus; the empty TextChanged
        ' handler does nothing per keystroke.
        BarCodeCtrl1.BarCode = txtBarcode.Text
    End Sub

    Private Sub txtDarsad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDarsad.Leave
        ' Only values above 100 are changed; for example, "150" becomes 100, while 40 or a
        ' negative number is left as typed.
        If CInt(Class_Library.Functions.Money2Int(txtDarsad.Text)) > 100 Then txtDarsad.Text = 100
    End Sub

    Private Sub txtPorsant_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPorsant.Leave
        If CInt(Class_Library.Functions.Money2Int(txtPorsant.Text)) > 100 Then txtPorsant.Text = 100
    End Sub


    Private Sub chkAvarez_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAvarez.CheckedChanged

    End Sub

    Private Sub chkMaliat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMaliat.CheckedChanged

    End Sub

    Private Sub btnMaliat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaliat.Click
        ' Any answer other than OK ends the handler before the value dialog opens.
        If Class_Library.MessageBox.ShowMessage("آیا مایل به انتخاب عوارض و مالیات برای کلیه کالاها می باشید؟", Class_Library.MessageBox.MessageDlgType.Question) <> DialogResult.OK Then Exit Sub

        Dim dlg As New dlgStrAvarezMaliat

        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub

        Try

            ' The batch runs two statements: the first writes both values to the sysYear row of
            ' the current Daftar and Year, and the second, having no Where clause, sets the flags
            ' and values on every Kala row. DBYear must already be open, since the command does
            ' not open it.
            Dim cmd As New SqlClient.SqlCommand("Update FentedorMain..sysYear Set Y_Maliat = @Maliat" & _
                                         ", Y_Avarez = @Avarez" & " Where Y_Daftar = @Daftar" & _
                                           " and Y_Year = @Year" & _
                            ";Update Kala Set K_MaliatIs = 1, K_Maliat = @Maliat" & _
                                         ", K_AvarezIs = 1, K_Avarez = @Avarez", DBYear)
            ' The dialog's text is passed as it stands, so SQL Server converts it to the column
            ' types when the statement runs.
            cmd.Parameters.AddWithValue("@Maliat", dlg.txtMaliat.Text)
            cmd.Parameters.AddWithValue("@Avarez", dlg.txtAvarez.Text)
            cmd.Parameters.AddWithValue("@Daftar", sysLogin.DaftarCode)
            cmd.Parameters.AddWithValue("@Year", sysLogin.YearMali)
            cmd.ExecuteNonQuery()

            ' The form boxes are updated only after the update succeeds; if it fails, the message
            ' is shown and the boxes keep their old text.
            txtAvarez.Text = dlg.txtAvarez.Text
            txtMaliat.Text = dlg.txtMaliat.Text

        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.OK)
        End Try
    End Sub

    Private Sub btnMaliatNot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaliatNot.Click
        If Class_Library.MessageBox.ShowMessage("آیا مایل به حذف عوارض و مالیات از کلیه کالاها می باشید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            ' Every Kala row gets its flags set to 0 and its values set to null; the sysYear
            ' defaults written by btnMaliat are left untouched.
            Dim cmd As New SqlClient.SqlCommand("Update Kala Set K_MaliatIs = 0, K_Maliat = null, K_AvarezIs = 0, K_Avarez = null ", DBYear)
            cmd.ExecuteNonQuery()
        End If
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Try
            Dim excel_app As New Excel.Application 'CREATING AN INSTANCE OF THE EXCEL APPLICATION
            Dim excel_workbook As Excel.Workbook
            Dim excel_worksheet As Excel.Worksheet

            Dim currentCulture = Thread.CurrentThread.CurrentCulture
            Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")

            ' The workbook is shown so the user can watch it fill and then keep or save it.
            excel_app.Visible = True 'EXCEL APPLICATION ISN'T VISIBLE BY DEFAULT.
            excel_workbook = excel_app.Workbooks.Add
            excel_worksheet = excel_workbook.Worksheets.Add
            ' Start row 2 leaves row 1 for the headers, and start column 0 makes nStartCol + 1
            ' fall on column A; the first record therefore lands in cells (2,1) through (2,15).
            DataTableToExcelSheet(dvKala, excel_worksheet, 2, 0)

            Thread.CurrentThread.CurrentCulture = currentCulture

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, _
                   "Error populating workbook")
        End Try

    End Sub

    ' take a dataview and send it to an
    ' Excel Worksheet object starting at
    ' the row and column specifed here
    Sub DataTableToExcelSheet(ByVal dv As DataView, ByVal objSheet As Excel.Worksheet, ByVal nStartRow As Integer, ByVal nStartCol As Integer)
        ' The header cells are fixed at row 1, columns 1 to 15, whatever start row and column are
        ' passed in.
        objSheet.Cells(1, 1) = "گروه کالا"
        objSheet.Cells(1, 2) = "کد کالا"
        objSheet.Cells(1, 3) = "نام کالا"
        objSheet.Cells(1, 4) = "شماره فنی"
        objSheet.Cells(1, 5) = "واحد"
        objSheet.Cells(1, 6) = "قیمت فروش"
        objSheet.Cells(1, 7) = "قیمت همکار"
        objSheet.Cells(1, 8) = "قیمت عمده"
        objSheet.Cells(1, 9) = "قیمت نقدی"
        objSheet.Cells(1, 10) = "قیمت مدت"
        objSheet.Cells(1, 11) = "قیمت مصرف کننده"
        objSheet.Cells(1, 12) = "وزن کالا"
        objSheet.Cells(1, 13) = "درصد تخفیف"
        objSheet.Cells(1, 14) = "درصد پورسانت"
        objSheet.Cells(1, 15) = "بارکد"

        ' then the data
        Dim row As Integer = 0
        ' The loop walks the view in its current order with its current RowFilter applied; an
        ' empty view leaves a sheet with headers only.
        For i As Integer = 0 To dv.Count - 1
            ' The first four columns are written through ToString, so a DBNull becomes an empty
            ' string; the other columns pass the raw field value to the cell.
            objSheet.Cells(nStartRow + row, nStartCol + 1) = dv.Item(i)("GK_Name").ToString
            objSheet.Cells(nStartRow + row, nStartCol + 2) = dv.Item(i)("K_Code").ToString
            objSheet.Cells(nStartRow + row, nStartCol + 3) = dv.Item(i)("K_Name").ToString
            objSheet.Cells(nStartRow + row, nStartCol + 4) = dv.Item(i)("K_Fani").ToString
            objSheet.Cells(nStartRow + row, nStartCol + 5) = dv.Item(i)("K_Vahed")
            objSheet.Cells(nStartRow + row, nStartCol + 6) = dv.Item(i)("K_ForoshM")
            objSheet.Cells(nStartRow + row, nStartCol + 7) = dv.Item(i)("K_ForoshH")
            objSheet.Cells(nStartRow + row, nStartCol + 8) = dv.Item(i)("K_Omde")
            objSheet.Cells(nStartRow + row, nStartCol + 9) = dv.Item(i)("K_ForoshN")
            objSheet.Cells(nStartRow + row, nStartCol + 10) = dv.Item(i)("K_ForoshMd")
            objSheet.Cells(nStartRow + row, nStartCol + 11) = dv.Item(i)("K_ForoshMsrf")
            objSheet.Cells(nStartRow + row, nStartCol + 12) = dv.Item(i)("K_Vazn")
            objSheet.Cells(nStartRow + row, nStartCol + 13) = dv.Item(i)("K_Darsad")
            objSheet.Cells(nStartRow + row, nStartCol + 14) = dv.Item(i)("K_Porsant")
            objSheet.Cells(nStartRow + row, nStartCol + 15) = dv.Item(i)("K_Barcode")
            row += 1
        Next


    End Sub

    Private Sub chlFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chlFilter.CheckedChanged
        ' The checked state is saved with SaveSetting under ProgramRegEdit, section "InTxT", key
        ' "2". Unchecking also clears dvKala's RowFilter, while checking applies no filter here.
        SaveSetting(ProgramRegEdit, "InTxT", "2", chlFilter.Checked)

        If chlFilter.Checked = False Then
            dvKala.RowFilter = ""
        End If
    End Sub

    Private Sub txtBarcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBarcode.TextChanged

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub

    Private Sub MaskButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MaskButton1.Click
        ' The ChangePrice dialog receives the group combo's current text in its lbl_code label and
        ' is shown modally.
        Dim m As New ChangePrice()
        m.lbl_code.Text = cmbtp1GrpKala.Text
        m.ShowDialog()
    End Sub

End Class
