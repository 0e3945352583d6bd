' Lets the user enter dated pairs of amounts in a grid and derives, for each of two amount
' columns, a weighted average number of days and a resulting date counted from a base date typed
' in txtDate. Rows live in the form's DataTable dt, which the grid shows through a DataView that
' forbids direct adds and deletes, so rows change only through btnRowNew_Click and
' btnRowDel_Click. colMab_txtLeave recalculates running totals, per-row day counts and the result
' labels, and runs after leaving an amount or date cell, on row change and before printing.
' Printing feeds dt and those labels into a Crystal report that is shown in a sysViewReport
' window.
Imports System.Threading
Imports Class_Library
Imports Component_Library
Imports الماس
Public Class sysRaas
    Inherits clsForm
    ''' <summary>
    ''' Backing table for the grid; its column order must match the column constants below.
    ''' </summary>
    Dim dt As New DataTable("dtRaas")
    Dim dv As New DataView
    ''' <summary>
    ''' Progress item returned by StartLoadReport; while it is set, a report is being built and
    ''' further print requests are ignored.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

    ''' <summary>
    ''' Grid column indexes into dt; column 0 is Radif, the 1-based row number.
    ''' </summary>
    Private Const nDate As Short = 1
    Private Const nRoz As Short = 2
    Private Const nMab1 As Short = 3
    Private Const nMab2 As Short = 4
    Private Const nSum1 As Short = 5
    Private Const nSum2 As Short = 6
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub dlgRaas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Form-level shortcuts act only while the matching button is visible; F2 moves focus back
        ' into the grid.
        If e.KeyCode = Keys.Insert And btnRowNew.Visible Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            grd.Focus()
        End If
    End Sub
    Private Sub dlgRaas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dt.Columns.Add("Radif")
        dt.Columns.Add("Date")
        dt.Columns.Add("Roz")
        dt.Columns.Add("Mab1")
        dt.Columns.Add("Mab2")
        dt.Columns.Add("Sum1")
        dt.Columns.Add("Sum2")

        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        grd.DataSource = dv

        ' Binding the designer's table style to "dtRaas" makes the grid use its styled columns
        ' (colDate, colMab1, and so on) for this table.
        grd.TableStyles(0).MappingName = dv.Table.TableName

        ' Called on an empty table, this only appends the first blank row, so the form never opens
        ' with an empty grid.
        btnRowNew_Click(Nothing, Nothing)
        txtDate.Focus()

        btnPrintEnabled = True

        ' A nonzero K_Float switches both amount columns to decimal input with that many
        ' fractional digits.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            colMab1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
            colMab2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
            colMab1.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            colMab2.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If

        grd.Tip = الماس.clsGeneralModule.Tip
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub btnRowNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowNew.Click
        Dim row As DataRow

        If dt.Rows.Count > 0 Then
            ' Copies the text still in the active editor into the grid cell, so the date check
            ' below sees what the user typed.
            If grd.CurrentCell.ColumnNumber = nDate Then
                grd(grd.CurrentRowIndex, nDate) = colDate.txt
            ElseIf grd.CurrentCell.ColumnNumber = nMab1 Then
                grd(grd.CurrentRowIndex, nMab1) = colMab1.txt
            ElseIf grd.CurrentCell.ColumnNumber = nMab2 Then
                grd(grd.CurrentRowIndex, nMab2) = colMab2.txt
            End If

            ' A new row is refused while any row has an unfinished date (null or still holding "_"
            ' mask characters); focus jumps to the first such cell.
            For xx As Integer = 0 To dt.Rows.Count - 1
                If grd(xx, nDate) Is DBNull.Value Then
                    grd(xx, nDate) = "____/__/__"
                End If
                If InStr(grd(xx, nDate).ToString, "_") > 0 Then
                    grd.Focus()
                    grd.FocusCell(xx, nDate)
                    Exit Sub
                End If
            Next
        End If

        row = dt.NewRow()

        ' Radif follows the row count, so rows numbered 1..3 give the new row 4; the same number
        ' minus one is its index for FocusCell.
        row("Radif") = dt.Rows.Count + 1
        row("Date") = "____/__/__"
        row("Roz") = 0
        row("Mab1") = 0
        row("Mab2") = 0
        row("Sum1") = 0
        row("Sum2") = 0

        dt.Rows.Add(row)
        grd.Focus()
        grd.FocusCell(row("Radif") - 1, nDate)
        colDate.TextBox.Focus()
    End Sub
    Private Sub btnRowDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        If dt.Rows.Count = 0 Then Exit Sub
        ' The last remaining row is reset to blanks instead of deleted, so the grid always keeps
        ' one row.
        If dt.Rows.Count = 1 Then
            With dt
                .Rows(0)(0) = 1
                .Rows(0)("Date") = "____/__/__"
                .Rows(0)("Roz") = 0
                .Rows(0)("Mab1") = 0
                .Rows(0)("Mab2") = 0
                .Rows(0)("Sum1") = 0
                .Rows(0)("Sum2") = 0

            End With
            lblDays1.Text = "0"
        Else
            Dim indx As Integer = grd.CurrentCell.RowNumber
            ' AcceptChanges removes the deleted row at once, shifting later rows up; only those
            ' are renumbered, e.g. deleting index 1 of four rows gives indexes 1 and 2 the Radif
            ' values 2 and 3.
            dt.Rows(indx).Delete()
            dt.AcceptChanges()
            For Index As Integer = indx To dt.Rows.Count - 1
                dt.Rows(Index)(0) = Index + 1
            Next
        End If
    End Sub
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles colDate.txtKeyDown, colRadif.txtKeyDown, colRoz.txtKeyDown, colSum1.txtKeyDown, colSum2.txtKeyDown, colMab1.txtKeyDown, colMab2.txtKeyDown
        ' Editor-level shortcuts: Insert adds a row without checking the button's visibility,
        ' Ctrl+Delete deletes, F4 closes the form.
        If e.KeyCode = Keys.Insert Then
            btnRowNew_Click(Nothing, Nothing)
            Exit Sub
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F4 Then
            Close()
        End If
    End Sub
    Private Sub grd_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grd.EnterKeyPressed
        ' Enter on an empty date cell opens the calendar; Enter on the last amount or sum column
        ' starts a new row; otherwise focus moves one column right.
        If grd.CurrentCell.ColumnNumber = nDate And colDate.txt = "____/__/__" Then
            grd.FocusCell(grd.CurrentRowIndex, nDate)
            colDate.TextBox.Focus()
            colDate.DropDownCalendar()
        ElseIf grd.CurrentCell.ColumnNumber = nSum2 Or grd.CurrentCell.ColumnNumber = nMab2 Then
            btnRowNew_Click(Nothing, Nothing)
        Else
            grd.FocusCell(grd.CurrentRowIndex, grd.CurrentCell.ColumnNumber + 1)
        End If
    End Sub
    Private Sub colDate_cmbDateTextChanged(ByVal text As String) Handles colDate.cmbDateTextChanged
        colDate.txt = text
        ' Writes the picked date straight into dt so the next recalculation sees it without
        ' waiting for the cell to be committed.
        dt.Rows(grd.CurrentRowIndex)("Date") = text
    End Sub

    Private Sub grd_CurrentRowChange(ByVal e As System.EventArgs) Handles grd.CurrentRowChange
        ' Index -1 means no current row, so there is nothing to recalculate.
        If grd.CurrentRowIndex = -1 Then Exit Sub
        colMab_txtLeave(Nothing, Nothing)
    End Sub
    Private Sub colMab_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colDate.txtLeave, colMab1.txtLeave, colMab2.txtLeave

        Dim rozCount As Integer
        Dim moghayeseDate As Date
        Dim masir As DateTime
        Dim x As Integer
        Dim sum1, sum2 As Long 'jam
        Dim hamDar1, hamDar2 As Double
        Try

            hamDar1 = 0
            hamDar2 = 0
            ' Base date converted by clsDate.ShToMi; an unfinished mask makes the conversion fail
            ' and the catch below ends the whole calculation.
            masir = clsDate.ShToMi(txtDate.Text)
            For x = 0 To dt.Rows.Count - 1
                If grd(x, nMab1) Is DBNull.Value Then
                    grd(x, nMab1) = 0
                End If

                If grd(x, nMab2) Is DBNull.Value Then
                    grd(x, nMab2) = 0
                End If

                ' Null or empty amounts are stored as 0 so the additions below do not fail.
                If grd(x, nMab1) = "" Then
                    grd(x, nMab1) = 0
                End If

                If grd(x, nMab2) = "" Then
                    grd(x, nMab2) = 0
                End If

                hamDar1 += grd(x, nMab1)
                hamDar2 += grd(x, nMab2)

                ' Sum columns hold cumulative totals: amounts 100 and 300 give 100 on the first
                ' row and 400 on the second.
                dt.Rows(x)(nSum1) = Class_Library.Functions.Float2Money(hamDar1)
                dt.Rows(x)(nSum2) = Class_Library.Functions.Float2Money(hamDar2)

                ' Only rows whose date and the base date are both complete get a day count and
                ' enter the weighted sums; other rows still count toward the totals.
                If InStr(txtDate.Text, "_") = 0 And InStr(dt.Rows(x)(nDate), "_") = 0 Then

                    moghayeseDate = clsDate.ShToMi(dt.Rows(x)(nDate))
                    rozCount = DateDiff(DateInterval.Day, masir, moghayeseDate)
                    ' Dates on or before the base date count as one day.
                    If rozCount <= 0 Then rozCount = 1
                    dt.Rows(x)(nRoz) = rozCount
                    sum1 = sum1 + (grd(x, nMab1) * dt.Rows(x)(nRoz))
                    sum2 = sum2 + (grd(x, nMab2) * dt.Rows(x)(nRoz))
                End If
            Next

            lblSum1.Text = Class_Library.Functions.Float2Money(hamDar1)
            lblSum2.Text = Class_Library.Functions.Float2Money(hamDar2)

            ' Weighted average days, truncated: base D, 100 at D+10 and 300 at D+30 give (1000 +
            ' 9000) / 400 = 25; a total shown as "0" gives 0 and avoids dividing by zero.
            lblDays1.Text = IIf(lblSum1.Text = "0", "0", Int(sum1 / Class_Library.Functions.Money2Float(lblSum1.Text)))
            lblDays2.Text = IIf(lblSum2.Text = "0", "0", Int(sum2 / Class_Library.Functions.Money2Float(lblSum2.Text)))


            ' The second date must be taken from the base before masir is moved by the first day
            ' count; swapping these lines would offset it from the first result.
            moghayeseDate = DateAdd(DateInterval.Day, Int(lblDays2.Text), masir)
            masir = DateAdd(DateInterval.Day, Int(lblDays1.Text), masir)
            lblDate1.Text = clsDate.MiToSh(masir.Year, masir.Month, masir.Day)
            lblDate2.Text = clsDate.MiToSh(moghayeseDate.Year, moghayeseDate.Month, moghayeseDate.Day)

        Catch eror As Exception
        End Try
    End Sub

    Public Overrides Sub btnPrint_Click()
        If dt.Rows.Count = 0 Then Exit Sub
        ' Prevents a second report from starting while one is still loading.
        If Not indxRpt Is Nothing Then Exit Sub
        If Not الماس.clsGeneralModule.sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        ' Refreshes the labels so the report parameters match the current rows.
        colMab_txtLeave(Nothing, Nothing)

        indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("رأس گیری")
        OpenReport()
    End Sub

    Public Sub OpenReport()
        Try

            Dim crPVS As New CrystalDecisions.Shared.ParameterValues
            Dim discretPV As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim r As New rptSysRaas
            Dim frmReport As sysViewReport
            Dim indx As Integer

            indx = dt.Rows.Count - 1
            ' A trailing row whose day count is empty or 0 is dropped, unless it is the only row;
            ' AcceptChanges makes the removal permanent, so it also disappears from the grid.
            If indx > 0 AndAlso (grd(indx, nRoz) = "" Or grd(indx, nRoz) = "0") Then
                dt.Rows(indx).Delete()
            End If
            dt.AcceptChanges()

            r.Database.Tables(0).SetDataSource(dt)

            ''------parameter for Company Name----
            discretPV.Value = IIf(الماس.clsGeneralModule.Prn_Msg.rowAcc.Item("PM_Title"), الماس.clsGeneralModule.sysLogin.CompanyName, "")
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crPVS)

            ''------parameter for K_float----
            discretPV.Value = الماس.clsGeneralModule.KindVahed.K_Float
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crPVS)

            ''------parameter for InputDate----
            discretPV.Value = txtDate.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crPVS)

            ''------parameter for pvdateR1----
            discretPV.Value = lblDate1.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvDateR").ApplyCurrentValues(crPVS)

            ''------parameter for pvRoz1----
            discretPV.Value = lblDays1.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvRoz").ApplyCurrentValues(crPVS)

            ''------parameter for pvdaR2----
            discretPV.Value = lblDate2.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvDateR2").ApplyCurrentValues(crPVS)

            ''------parameter for pvRoz2----
            discretPV.Value = lblDays2.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvRoz2").ApplyCurrentValues(crPVS)

            ''------parameter for pvSum1----
            discretPV.Value = lblSum1.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvSum1").ApplyCurrentValues(crPVS)

            ''------parameter for pvSum2----
            discretPV.Value = lblSum2.Text
            crPVS.Add(discretPV)
            r.DataDefinition.ParameterFields("pvSum2").ApplyCurrentValues(crPVS)

            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            frmReport = New sysViewReport("")
            frmReport.CrView.ReportSource = r
            frmReport.Text = "رأس گیری"
            frmReport.Show()

            frmReport = Nothing
        Catch eror As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(eror.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

End Class
