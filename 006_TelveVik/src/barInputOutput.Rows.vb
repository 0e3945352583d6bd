' Handles row editing and totals for a form that pairs a one-row input table (dtInput, shown in
' grdInput) with a multi-row output table (dtOutput, shown in grdOutput). Adding and deleting
' output rows keep column 0 as a 1-based sequence number. Adding a row first requires every
' existing row to have Mshtri text and nonzero Num, Num2 and Mab. Column-editor leave events
' recompute each row's Num2 and Sum, and CalcSum totals the output rows into labels and a net
' figure in lblSafi. CalcSum and CalInputSafi derive lblMab from input row 0: when its Mab is 0 or
' empty, lblMab is worked back from lblSafi plus commission, divided by Num2.
Partial Public Class barInputOutput
    Inherits clsForm

    ''' <summary>
    ''' Copies the current column editor's value into the current cell first, so the checks below
    ''' see the latest edit. For Mshtri the value is taken from CurrentItem instead.
    ''' </summary>
    Private Sub btnRowNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowNew.Click
        If dtOutput.Rows.Count > 0 Then
            If grdOutput.CurrentCell.ColumnNumber = n2Mshtri Then
                grdOutput.Item(grdOutput.CurrentRowIndex, n2Mshtri) = grdOutput.CurrentItem(n2Mshtri)
            ElseIf grdOutput.CurrentCell.ColumnNumber = n2Num Then
                grdOutput.Item(grdOutput.CurrentRowIndex, n2Num) = col2Num.txt
            ElseIf grdOutput.CurrentCell.ColumnNumber = n2Num2 Then
                grdOutput.Item(grdOutput.CurrentRowIndex, n2Num2) = col2Num2.txt
            ElseIf grdOutput.CurrentCell.ColumnNumber = n2Discount Then
                grdOutput.Item(grdOutput.CurrentRowIndex, n2Discount) = col2Discount.txt
            ElseIf grdOutput.CurrentCell.ColumnNumber = n2Mab Then
                grdOutput.Item(grdOutput.CurrentRowIndex, n2Mab) = col2Mab.txt
            End If

            ' Blank or null numeric cells become 0, so blank and zero are rejected alike. At the
            ' first row that fails, the checks run in the order Mshtri, Num, Num2, Mab. The grid
            ' focuses that cell and no row is added. Discount may stay 0.
            For i As Integer = 0 To dtOutput.Rows.Count - 1
                If grdOutput.Item(i, n2Mshtri) Is DBNull.Value Then grdOutput.Item(i, n2Mshtri) = ""
                If grdOutput.Item(i, n2Num) Is DBNull.Value Then grdOutput.Item(i, n2Num) = 0
                If grdOutput.Item(i, n2Num2) Is DBNull.Value Then grdOutput.Item(i, n2Num2) = 0
                If grdOutput.Item(i, n2Discount) Is DBNull.Value Then grdOutput.Item(i, n2Discount) = 0
                If grdOutput.Item(i, n2Mab) Is DBNull.Value Then grdOutput.Item(i, n2Mab) = 0

                If grdOutput.Item(i, n2Num) = "" Then grdOutput.Item(i, n2Num) = 0
                If grdOutput.Item(i, n2Num2) = "" Then grdOutput.Item(i, n2Num2) = 0
                If grdOutput.Item(i, n2Discount) = "" Then grdOutput.Item(i, n2Discount) = 0
                If grdOutput.Item(i, n2Mab) = "" Then grdOutput.Item(i, n2Mab) = 0

                If grdOutput.Item(i, n2Mshtri) = "" Then grdOutput.Focus() : grdOutput.FocusCell(i, n2Mshtri) : Exit Sub
                If grdOutput.Item(i, n2Num) = 0 Then grdOutput.Focus() : grdOutput.FocusCell(i, n2Num) : Exit Sub
                If grdOutput.Item(i, n2Num2) = 0 Then grdOutput.Focus() : grdOutput.FocusCell(i, n2Num2) : Exit Sub
                If grdOutput.Item(i, n2Mab) = 0 Then grdOutput.Focus() : grdOutput.FocusCell(i, n2Mab) : Exit Sub
            Next i
        End If

        ' The new row takes Vahed from input row 0 and DateF from the first 10 characters of
        ' sysInfo.today. Column 0 gets Count+1: with 3 rows it is numbered 4, and focus goes to
        ' grid row 3, column 1.
        Dim er2 As DataRow = dtOutput.NewRow
        er2("Vahed") = dtInput.Rows(0).Item("Vahed")
        er2("DateF") = الماس.clsGeneralModule.sysInfo.today.Substring(0, 10)
        er2(0) = dtOutput.Rows.Count + 1
        dtOutput.Rows.Add(er2)
        grdOutput.Focus() : grdOutput.FocusCell(er2(0) - 1, 1)
        col2Moshtari.TextBox.Focus()
    End Sub

    Private Sub btnRowDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        ' Exits when the button is disabled or hidden, so a direct call does nothing in that
        ' state.
        If Not btnRowDel.Enabled Or Not btnRowDel.Visible Then Exit Sub
        If dtOutput.Rows.Count = 0 Then Exit Sub
        ' swDelRow stays True for the whole delete and is reset before totals are recalculated.
        swDelRow = True

        ' Deleting the only row would leave the grid empty, so it is replaced with a fresh row
        ' numbered 1 (Count is 0 after AcceptChanges), with Moshtari blank and codeM cleared.
        If dtOutput.Rows.Count = 1 Then
            dtOutput.Rows(0).Delete()
            ' AcceptChanges physically removes the deleted row. Without it, Count would still
            ' include the row and the new number would be 2.
            dtOutput.AcceptChanges()
            Dim denew As DataRow = dtOutput.NewRow
            denew(0) = dtOutput.Rows.Count + 1

            codeM = ""

            denew("Moshtari") = ""
            dtOutput.Rows.Add(denew)
            grdOutput.Focus() : grdOutput.FocusCell(denew(0) - 1, 1)
            col2Moshtari.TextBox.Focus()
        Else
            ' Deletes the grid's current row, then renumbers from that index on. Deleting index 1
            ' of 4 rows leaves 3 rows, and indices 1 and 2 become 2 and 3.
            Dim i As Integer = grdOutput.CurrentCell.RowNumber
            dtOutput.Rows(i).Delete()
            dtOutput.AcceptChanges()

            For i = i To dtOutput.Rows.Count - 1
                dtOutput.Rows(i).Item(0) = i + 1
            Next i

            ' A different row now sits at the cursor, so the active column editor is reloaded with
            ' that row's value.
            If dtOutput.Rows.Count > 0 Then
                Select Case grdOutput.CurrentCell.ColumnNumber
                    Case n2Mshtri : col2Moshtari.txt = grdOutput.Item(grdOutput.CurrentRowIndex, n2Mshtri).ToString
                    Case n2Num : col2Num.txt = grdOutput.Item(grdOutput.CurrentRowIndex, n2Num).ToString
                    Case n2Num2 : col2Num2.txt = grdOutput.Item(grdOutput.CurrentRowIndex, n2Num2).ToString
                    Case n2Discount : col2Discount.txt = grdOutput.Item(grdOutput.CurrentRowIndex, n2Discount).ToString
                    Case n2Mab : col2Mab.txt = grdOutput.Item(grdOutput.CurrentRowIndex, n2Mab).ToString
                End Select
            End If
            grdOutput.Focus() : grdOutput.FocusCell(grdOutput.CurrentRowIndex, grdOutput.CurrentCell.ColumnNumber)
        End If
        swDelRow = False
        ' Recalculates after the removal so the totals no longer include the deleted row.
        Call colKala_txtLeave(Nothing, Nothing)
        CalcSum(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Enter saves the text into the current row's Shrh. On the last row it then goes through
    ''' btnRowNew_Click, with its validation; otherwise it moves to the next row's Mshtri cell.
    ''' </summary>
    Private Sub txtSharh2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShrh2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call txtSharh2_Leave(Nothing, Nothing)
            If grdOutput.CurrentRowIndex = dtOutput.Rows.Count - 1 Then
                Call btnRowNew_Click(Nothing, Nothing)
            Else
                grdOutput.FocusCell(grdOutput.CurrentRowIndex + 1, n2Mshtri)
            End If
        End If
    End Sub

    Private Sub txtSharh2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShrh2.Leave
        ' Indexes dtOutput by the grid's row index, so grid order and table order must match.
        dtOutput.Rows(grdOutput.CurrentRowIndex).Item("Shrh") = txtShrh2.Text
    End Sub
    ''' <summary>
    ''' The six charge text boxes are locked in Show mode and unlocked in Edit or New mode. Any
    ''' other status leaves them as they are.
    ''' </summary>
    Private Sub EnableHazine()
        If status = Type.Show Then
            txtBar.Enabled = False
            txtBarGry.Enabled = False
            txtHazine.Enabled = False
            txtKsrBar.Enabled = False
            txtEzfBar.Enabled = False
            txtKomiceon.Enabled = False
        ElseIf status = Type.Edit Or status = Type.New Then
            txtBar.Enabled = True
            txtBarGry.Enabled = True
            txtHazine.Enabled = True
            txtKsrBar.Enabled = True
            txtEzfBar.Enabled = True
            txtKomiceon.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Input row Sum is Mab times Num2, rounded to a whole number and formatted by Int2Money: Mab
    ''' 1500 and Num2 12.4 give 18600. Nulls are set to 0 first. Any exception is swallowed, leaving
    ''' Sum and the enabled state unchanged.
    ''' </summary>
    Private Sub colNum_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colMab.txtLeave, colNum2.txtLeave
        Try
            If grdInput.Item(0, nMab) Is DBNull.Value Then grdInput.Item(0, nMab) = 0
            If grdInput.Item(0, nNum2) Is DBNull.Value Then grdInput.Item(0, nNum2) = 0

            dtInput.Rows(0).Item("Sum") = Class_Library.Functions.Int2Money(Math.Round(dtInput.Rows(0).Item("Mab") * dtInput.Rows(0).Item("Num2"), 0))
            EnableHazine()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Num2 = Num - NumKoli * txtVznZrf, but only when txtVznZrf is neither empty nor "0" and
    ''' NumKoli and Num are not "0". Num 1000, NumKoli 40 and txtVznZrf 2 give 920. Otherwise Num2
    ''' keeps its entered value.
    ''' </summary>
    Private Sub colNumKoli_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colNum.txtLeave, colNumKoli.txtLeave
        If grdInput.Item(0, nNumKoli) Is DBNull.Value Then grdInput.Item(0, nNumKoli) = 0
        If grdInput.Item(0, nNum) Is DBNull.Value Then grdInput.Item(0, nNum) = 0

        If (txtVznZrf.Text.ToString <> "" And txtVznZrf.Text.ToString <> "0") And dtInput.Rows(0).Item("NumKoli") <> "0" And dtInput.Rows(0).Item("Num") <> "0" Then
            dtInput.Rows(0).Item("Num2") = dtInput.Rows(0).Item("Num") - (dtInput.Rows(0).Item("NumKoli") * txtVznZrf.ValueOfMoney())
        End If
    End Sub
    ''' <summary>
    ''' Same Num2 rule as colNumKoli_txtLeave, applied to the current output row.
    ''' </summary>
    Private Sub col2NumKoli_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles col2NumKoli.txtLeave, col2Num.txtLeave
        Dim i As Integer = grdOutput.CurrentRowIndex
        If grdOutput.Item(i, n2NumKoli) Is DBNull.Value Then grdOutput.Item(i, n2NumKoli) = 0
        If grdOutput.Item(i, n2Num) Is DBNull.Value Then grdOutput.Item(i, n2Num) = 0

        If (txtVznZrf.Text.ToString <> "" And txtVznZrf.Text.ToString <> "0") And dtOutput.Rows(i).Item("NumKoli") <> "0" And dtOutput.Rows(i).Item("Num") <> "0" Then
            dtOutput.Rows(i).Item("Num2") = dtOutput.Rows(i).Item("Num") - (dtOutput.Rows(i).Item("NumKoli") * txtVznZrf.ValueOfMoney())
        End If
    End Sub

    ''' <summary>
    ''' Each row's Sum is round(Mab * Num2 - Discount): Mab 200, Num2 50 and Discount 300 give 9700.
    ''' Totals of NumKoli, Num, Num2 and Sum are accumulated at the same time. With no output rows,
    ''' every total stays 0.
    ''' </summary>
    Private Sub CalcSum(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles col2Mab.txtLeave, col2NumKoli.txtLeave, col2Num.txtLeave, col2Num2.txtLeave, col2Discount.txtLeave, txtBar.Leave, txtBarGry.Leave, txtEzfBar.Leave, txtHazine.Leave, txtKsrBar.Leave
        Dim sumNumKoli, sumNum, sumNum2, fnlSum As Double
        If dtOutput.Rows.Count > 0 Then
            If grdOutput.Item(0, 5) Is DBNull.Value Then grdOutput.Item(0, 5) = 0
            If grdOutput.Item(0, n2Num) Is DBNull.Value Then grdOutput.Item(0, n2Num) = 0
            For i As Integer = 0 To dtOutput.Rows.Count - 1
                If grdOutput.Item(i, n2Mab) Is DBNull.Value Then grdOutput.Item(i, n2Mab) = 0
                If grdOutput.Item(i, n2NumKoli) Is DBNull.Value Then grdOutput.Item(i, n2NumKoli) = 0
                If grdOutput.Item(i, n2Num) Is DBNull.Value Then grdOutput.Item(i, n2Num) = 0
                If grdOutput.Item(i, n2Num2) Is DBNull.Value Then grdOutput.Item(i, n2Num2) = 0
                If grdOutput.Item(i, n2Discount) Is DBNull.Value Then grdOutput.Item(i, n2Discount) = 0
                If grdOutput.Item(i, n2Sum) Is DBNull.Value Then grdOutput.Item(i, n2Sum) = 0
                dtOutput.Rows(i).Item("Sum") = Class_Library.Functions.Int2Money(Math.Round((dtOutput.Rows(i).Item("Mab") * dtOutput.Rows(i).Item("Num2")) - dtOutput.Rows(i).Item("Discount"), 0))
                sumNumKoli += dtOutput.Rows(i).Item("NumKoli")
                sumNum += dtOutput.Rows(i).Item("Num")
                sumNum2 += dtOutput.Rows(i).Item("Num2")
                fnlSum += dtOutput.Rows(i).Item("Sum")
            Next i
        End If

        lblSumNumKoli.Text = sumNumKoli
        txtSumZ.Text = txtZNumKoli.Text
        lblSumNum.Text = sumNum
        lblSumNum2.Text = sumNum2
        lblSumMab.Text = Class_Library.Functions.Int2Money(Math.Round(fnlSum, 0))

        ' A truthy txtKomiceon.Tag acts as a percentage rate. The commission is truncated by Int:
        ' Tag 3 on a total of 9750 gives 292.
        If txtKomiceon.Tag Then txtKomiceon.Text = Class_Library.Functions.Int2Money(Int(txtKomiceon.Tag * lblSumMab.Text / 100))

        ' Net = row total + txtEzfBar - commission - txtBar - txtBarGry - txtHazine - txtKsrBar.
        ' For example, 9750 + 500 - 292 - 1000 - 0 - 0 - 0 = 8958.
        lblSafi.Text = Class_Library.Functions.Int2Money(fnlSum + txtEzfBar.ValueOfMoney - txtKomiceon.ValueOfMoney - txtBar.ValueOfMoney - txtBarGry.ValueOfMoney - txtHazine.ValueOfMoney - txtKsrBar.ValueOfMoney)
        Try
            ' When input Mab is "0" or empty, lblMab becomes (net + commission) / input Num2,
            ' rounded. Otherwise it copies input Mab. Errors such as a zero Num2 are swallowed,
            ' leaving lblMab unchanged.
            If dtInput.Rows(0).Item("Mab").ToString = "0" Or (dtInput.Rows(0).Item("Mab").ToString = "" AndAlso (dtInput.Rows(0).Item("Num2").ToString <> "0" Or dtInput.Rows(0).Item("Num2") <> "")) Then
                lblMab.Text = Class_Library.Functions.Int2Money(Math.Round((Class_Library.Functions.Money2Int(lblSafi.Text) + Class_Library.Functions.Money2Int(txtKomiceon.ValueOfMoney)) / dtInput.Rows(0).Item("Num2")))
            Else
                lblMab.Text = dtInput.Rows(0).Item("Mab")
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Uses the same Mab test as CalcSum to set lblMab and the input net. This handler also runs on
    ''' lblMab.TextChanged, so assigning lblMab.Text here can raise it again.
    ''' </summary>
    Private Sub CalInputSafi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInputBar.Leave, lblInputBarGry.Leave, colMab.txtLeave, colNum.txtLeave, lblMab.TextChanged

        Dim mab As Double
        Try
            If dtInput.Rows(0).Item("Mab").ToString = "0" Or (dtInput.Rows(0).Item("Mab").ToString = "" AndAlso (dtInput.Rows(0).Item("Num2").ToString <> "0" Or dtInput.Rows(0).Item("Num2") <> "")) Then
                ' A zero Num2 yields a derived Mab of 0 instead of dividing.
                If dtInput.Rows(0).Item("Num2") <> 0 Then
                    mab = Math.Round((Class_Library.Functions.Money2Int(lblSafi.Text) + Class_Library.Functions.Money2Int(txtKomiceon.ValueOfMoney)) / dtInput.Rows(0).Item("Num2"))
                Else
                    mab = "0"
                End If
                lblMab.Text = Class_Library.Functions.Int2Money(mab)
                ' The input net is the derived Mab times Num2, minus lblInputBar and
                ' lblInputBarGry.
                lblInputSafi.Text = Class_Library.Functions.Int2Money((mab * dtInput.Rows(0).Item("Num2")) - Class_Library.Functions.Money2Int(lblInputBar.Text) - Class_Library.Functions.Money2Int(lblInputBarGry.Text))
            Else
                ' Recomputes input Sum first, so the net below uses the current Mab * Num2.
                Call colNum_txtLeave(Nothing, Nothing)
                lblMab.Text = dtInput.Rows(0).Item("Mab")
                lblInputSafi.Text = Class_Library.Functions.Int2Money(Class_Library.Functions.Money2Int(dtInput.Rows(0).Item("Sum")) - Class_Library.Functions.Money2Int(lblInputBar.Text) - Class_Library.Functions.Money2Int(lblInputBarGry.Text))
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors txtZNumKoli into txtSumZ as it is typed. CalcSum repeats the same copy.
    ''' </summary>
    Private Sub txtZNumKoli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZNumKoli.TextChanged
        txtSumZ.Text = txtZNumKoli.Text
    End Sub

End Class
