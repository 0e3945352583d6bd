' Loads rows of check counts and sums for a date range from the acc_ManageCheck procedure into a
' grid, totals the rows whose Date is blank into four text boxes, and can print the same result as
' a report or open a detail dialog for the selected row. Load binds the grid to a read-only
' DataView over dtCbtCheck, and each refresh then refills that table. Refresh and the print path
' run the same query separately, and both replace a partly typed date with sysLogin.DateF or
' DateE. The indxRpt field is shared by the print click and ShowCheck and marks a report still
' being built.
Imports Class_Library.Functions
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس

Public Class misManageCheck

    ''' <summary>
    ''' Refresh empties and refills this table in place, so the DataView and grid bound to it in
    ''' SetDataTable keep their binding.
    ''' </summary>
    Dim dtCbtCheck As New DataTable("dtCbtCheck")
    Dim dvCbtCheck As New DataView
    Dim cm As CurrencyManager
    Dim formLoading As Boolean = True
    ''' <summary>
    ''' Both brushes are created once on load and reused by the cell formatter for every cell it
    ''' paints.
    ''' </summary>
    Dim disabledBackBrush As Brush
    Dim currentRowBackBrush As Brush
    ''' <summary>
    ''' Overwritten by each refresh or print run with the range that run actually queried.
    ''' </summary>
    Dim FromDate, ToDate As String
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

#Region "Form Methods"

    ''' <summary>
    ''' The table style's MappingName must match the table name "dtCbtCheck", or the grid will not
    ''' apply the style's columns; the view blocks adding and deleting rows.
    ''' </summary>
    Private Sub SetDataTable()
        dvCbtCheck.Table = dtCbtCheck

        dvCbtCheck.AllowDelete = False
        dvCbtCheck.AllowNew = False
        Me.grdCbtCheck.DataSource = dvCbtCheck
        Me.grdCbtCheck.TableStyles(0).MappingName = dvCbtCheck.Table.TableName
        Me.grdCbtCheck.SetColumnSize = 0
        Me.grdCbtCheck.ColumnResize = -1
        Me.btnRefreshEnabled = True
        cm = BindingContext(dvCbtCheck)
    End Sub

    ''' <summary>
    ''' SetDataTable runs before the brushes are made, and the current-row brush copies the grid's
    ''' selection color as it is when the form loads.
    ''' </summary>
    Private Sub misManageCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        formLoading = False
        Me.WindowState = FormWindowState.Maximized
        SetDataTable()
        grdCbtCheck.Tip = Tip
        disabledBackBrush = New SolidBrush(System.Drawing.Color.Wheat)
        currentRowBackBrush = New SolidBrush(grdCbtCheck.SelectionBackColor)
    End Sub

    Public Overrides Sub btnRefresh_Click()
        Try

            ' A mask underscore means the date was not fully entered, so the range falls back to
            ' sysLogin.DateF or DateE.
            FromDate = IIf(InStr(txtDateFrom.Text, "_") >= 1, sysLogin.DateF, txtDateFrom.Text)
            ToDate = IIf(InStr(txtDateTo.Text, "_") >= 1, sysLogin.DateE, txtDateTo.Text)

            ' The procedure call is plain command text with named parameters on the DBYear
            ' connection; the adapter opens and closes that connection itself during Fill.
            Dim DAdapter As New SqlClient.SqlDataAdapter(" acc_ManageCheck @DateFrom, @DateTo, @DaySt", DBYear)
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateFrom", CStr(Class_Library.clsDate.ShToMi(FromDate)))
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateTo", CStr(Class_Library.clsDate.ShToMi(ToDate)))
            ' @DaySt comes from the weekday of the converted start date through GetDayShSt;
            ' concatenating "" turns a Nothing result into an empty string.
            DAdapter.SelectCommand.Parameters.AddWithValue("@DaySt", GetDayShSt(Class_Library.clsDate.ShToMi(FromDate).DayOfWeek) & "")

            Dim row1 As DataRow
            Dim ChV As Double = 0
            Dim SumChV As Double = 0
            Dim ChP As Double = 0
            Dim SumChP As Double = 0

            ' Fill only appends to a table without a key, so without this Clear the previous
            ' range's rows would stay beside the new ones.
            dtCbtCheck.Clear()
            DAdapter.Fill(dtCbtCheck)
            ' Only rows with a blank Date add to the totals; for example, two such rows with
            ' CountChV 3 and 4 give ChV = 7, and an empty SumChV counts as 0.
            For Each row1 In dtCbtCheck.Rows
                If Trim(row1.Item("Date")) = "" Then
                    ChV += row1.Item("CountChV")
                    SumChV += IIf(row1.Item("SumChV").ToString = "", 0, row1.Item("SumChV"))

                    ChP += row1.Item("CountChP")
                    SumChP += IIf(row1.Item("SumChP").ToString = "", 0, row1.Item("SumChP"))
                End If
            Next
            ' All four boxes, including the two count totals, are formatted through Float2Money.
            txtNumChV.Text = Class_Library.Functions.Float2Money(ChV)
            txtSumMabV.Text = Class_Library.Functions.Float2Money(SumChV)
            txtSumChP.Text = Class_Library.Functions.Float2Money(ChP)
            txtSumMabP.Text = Class_Library.Functions.Float2Money(SumChP)

        Catch Exp As Exception
            ' Any failure in conversion, query or totalling shows the message and leaves the grid
            ' and boxes as the failed step left them.
            Class_Library.MessageBox.ShowMessage(Exp.Message, Class_Library.MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        btnRefresh_Click()
    End Sub

    Private Sub col_SetCellFormat(ByVal sender As Object, _
        ByVal e As Component_Library.DataGridFormatCellEventArgs) _
        Handles colWeek.SetCellFormat, colDate.SetCellFormat, colCnt.SetCellFormat, colSum.SetCellFormat, colCnt1.SetCellFormat, colSum1.SetCellFormat
        ' The current row keeps the selection color; rows whose second column is blank get the
        ' wheat brush, and all other cells keep the grid's default background.
        If e.Row = grdCbtCheck.CurrentRowIndex Then
            e.BackBrush = currentRowBackBrush
        ElseIf Trim(grdCbtCheck(e.Row, 1).ToString) = "" Then
            e.BackBrush = disabledBackBrush
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A non-Nothing indxRpt means a report is still being built, so further clicks are
        ' ignored; ShowCheck sets it back to Nothing on the no-data, success and error paths.
        If Not indxRpt Is Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport("گزارش مدیریت چکها")
        ShowCheck()
    End Sub

    Private Sub ShowCheck()
        Try
            FromDate = IIf(InStr(txtDateFrom.Text, "_") >= 1, sysLogin.DateF, txtDateFrom.Text)
            ToDate = IIf(InStr(txtDateTo.Text, "_") >= 1, sysLogin.DateE, txtDateTo.Text)
            Dim DAdapter As New SqlClient.SqlDataAdapter(" acc_ManageCheck @DateFrom, @DateTo, @DaySt", DBYear)
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateFrom", CStr(Class_Library.clsDate.ShToMi(FromDate)))
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateTo", CStr(Class_Library.clsDate.ShToMi(ToDate)))
            DAdapter.SelectCommand.Parameters.AddWithValue("@DaySt", GetDayShSt(Class_Library.clsDate.ShToMi(FromDate).DayOfWeek) & "")
            Dim ds As New DataSet
            DAdapter.Fill(ds)
            ' A result with exactly one row is treated as no data: a notice is shown, and the load
            ' indicator is ended and cleared so printing can be started again.
            If ds.Tables(0).Rows.Count = 1 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Exit Sub
            End If

            Dim paramFields As New CrystalDecisions.Shared.ParameterValues
            Dim dicParamFromField As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim rep As New rptsysMangeCheck
            ' The report reads the first table of the freshly filled DataSet, not the grid's
            ' table, so it reflects the database at print time.
            rep.Database.Tables(0).SetDataSource(ds.Tables(0))

            dicParamFromField.Value = KindVahed.K_Float
            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(paramFields)

            ' Unlike the query, the printed range shows the typed text only when it has no mask
            ' underscore, and is blank otherwise.
            dicParamFromField.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(paramFields)

            dicParamFromField.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(paramFields)

            ' Flags in Prn_Msg.rowAcc decide whether the company name, header text and footer text
            ' are printed; when a flag is off, a single space is passed instead.
            If Prn_Msg.rowAcc("PM_Title") = True Then
                dicParamFromField.Value = sysLogin.CompanyName
            Else
                dicParamFromField.Value = " "
            End If

            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(paramFields)

            If Prn_Msg.rowAcc("PM_up_Yes") = True Then
                dicParamFromField.Value = Prn_Msg.rowAcc("PM_up_txt")
            Else
                dicParamFromField.Value = " "
            End If
            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(paramFields)

            If Prn_Msg.rowAcc("PM_dn_Yes") = True Then
                dicParamFromField.Value = Prn_Msg.rowAcc("PM_dn_txt")
            Else
                dicParamFromField.Value = " "
            End If
            paramFields.Add(dicParamFromField)
            rep.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(paramFields)

            Dim frm As New sysViewReport("")
            frm.CrView.ReportSource = rep
            ' The load indicator is ended before the viewer is shown without blocking, so another
            ' print can start while this report is open.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frm.Text = "مدیریت چکها"
            frm.Show()
            frm = Nothing
            rep = Nothing

        Catch ex As System.Exception
            ' The error path also ends and clears the indicator, so a failed print does not leave
            ' the print button ignoring clicks.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

    Private Sub btnRiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRiz.Click
        Try
            Dim frm As New dlgManageCheck
            ' DayCheck joins the trimmed first and second columns of the current row with three
            ' spaces, and DateCheck takes the second column unchanged; any exception is caught and
            ' ignored, and then no dialog opens.
            frm.DayCheck = Trim(grdCbtCheck.Item(grdCbtCheck.CurrentRowIndex, 0)) & "   " & Trim(grdCbtCheck.Item(grdCbtCheck.CurrentRowIndex, 1))
            frm.DateCheck = grdCbtCheck.Item(grdCbtCheck.CurrentRowIndex, 1)
            frm.Show()
            frm = Nothing
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub grdCbtCheck_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCbtCheck.DoubleClick
        ' btnRiz_Click does not read its arguments, so passing Nothing for both is enough.
        btnRiz_Click(Nothing, Nothing)
    End Sub

#End Region

    Private Sub txtDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.TextChanged, txtDateTo.TextChanged

        If formLoading Then Exit Sub
    End Sub

    Private Sub txtDateFrom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load

    End Sub

    Private Sub txtDateTo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub
End Class
