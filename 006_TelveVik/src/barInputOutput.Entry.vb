' Edits and browses one record numbered by B_No in Bar1 across two grids: grdInput, whose Kala
' line is always row 0 of dtInput, and grdOutput, whose Moshtari rows live in dtOutput. Codes
' reach the grids from the PopupKala and PopupMoshtari pickers or by typing. Keystrokes in a code
' cell build codeK or codeM, and when focus leaves the cell a non-empty buffer triggers a lookup
' that fills the name, unit and account columns, then clears the buffer. Each change to the Kala
' unit is copied to every output row by VahedChanged. Keyboard shortcuts call the same button
' handlers as the toolbar, so those handlers recheck button state and user rights themselves.
Imports Class_Library
Imports Fentedor_COI
Imports Fentedor_CLL
Imports الماس
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class barInputOutput
    Inherits clsForm


#Region "Kala search"
    ''' <summary>
    ''' Runs after the Kala picker closes. An empty returnTitle means nothing was picked, so the row
    ''' is left alone and only the popup is disposed.
    ''' </summary>
    Private Sub PopupKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKala.Closed

        If PopupKala.returnTitle <> "" Then

            dtInput.Rows(grdInput.CurrentRowIndex).Item("Kala") = PopupKala.returnCode
            dtInput.Rows(grdInput.CurrentRowIndex).Item("KalaName") = PopupKala.returnTitle
            ' Looks up the unit of the picked code by K_Code alone, unlike colKala_txtLeave, which
            ' also accepts a barcode.
            Dim cmd As New SqlClient.SqlCommand("Select K_Vahed From Kala Where K_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", PopupKala.returnCode)
            Dim svKala As SqlClient.SqlDataReader = cmd.ExecuteReader

            Try
                ' If no row matches, Read returns False and reading K_Vahed throws. The Catch then
                ' blanks Vahed, and VahedChanged is skipped, so output rows keep their previous
                ' unit.
                svKala.Read()
                ' Puts the picked code into the cell editor so the visible text matches the row.
                colKala.txt = PopupKala.returnCode
                dtInput.Rows(grdInput.CurrentRowIndex).Item("Vahed") = svKala!K_Vahed
                VahedChanged()
                svKala.Close()

            Catch ex As Exception

                dtInput.Rows(grdInput.CurrentRowIndex).Item("Vahed") = ""

            Finally
                svKala.Close()

            End Try

            ' Clearing codeK stops colKala_txtLeave from running its own lookup when focus leaves
            ' the cell, which would overwrite the picked values.
            codeK = ""
        End If

        PopupKala.Dispose()
    End Sub
#End Region


#Region "Code & Name Moshtari"

    ''' <summary>
    ''' Same flow as PopupKala_Closed, but for the current output row, storing the account in MAcc.
    ''' </summary>
    Private Sub PopupMoshtari_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMoshtari.Closed

        If PopupMoshtari.returnTitle <> "" Then

            dtOutput.Rows(grdOutput.CurrentRowIndex).Item("Moshtari") = PopupMoshtari.returnCode
            dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MName") = PopupMoshtari.returnTitle
            Dim cmd As New SqlClient.SqlCommand("Select M_Acc From Moshtari Where M_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", PopupMoshtari.returnCode)
            Dim svMoshtari As SqlClient.SqlDataReader = cmd.ExecuteReader

            Try
                svMoshtari.Read()
                col2Moshtari.txt = PopupMoshtari.returnCode
                ' ToString turns a DBNull account into an empty string.
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MAcc") = svMoshtari!M_Acc.ToString
                svMoshtari.Close()

            Catch ex As SqlException
                MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.OK)

            Finally
                svMoshtari.Close()

            End Try
            ' Cleared for the same reason as codeK: the leave handler must not look the code up
            ' again.
            codeM = ""
        End If

        PopupMoshtari.Dispose()
    End Sub
#End Region

#Region "txtLeave"


    ''' <summary>
    ''' Fills txtAnbarName from Anbar for the typed code, counting only rows with A_Flag = 1.
    ''' </summary>
    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave

        If txtAnbar.Text = "" Then
            txtAnbarName.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and A_code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtAnbar.Text)
        Dim Rdr As SqlClient.SqlDataReader = cmd.ExecuteReader

        Try
            ' The name is cleared before Read, so an unknown code leaves it blank instead of
            ' showing the previous name. The empty Catch swallows the failed read.
            txtAnbarName.Text = ""
            Rdr.Read()
            txtAnbarName.Text = Rdr(0)
        Catch
        End Try
        Rdr.Close()

    End Sub
    Private Sub txtprsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrsn.Leave

        If txtPrsn.Text = "" Then
            txtPrsnName.Text = ""
            Exit Sub
        End If

        ' In Edit status the query requires M_Log = 1; otherwise any M_Code matches. For Edit the
        ' text becomes "... WHERE M_Log = 1 and M_Code = @Code".
        Dim cmd As New SqlClient.SqlCommand("SELECT M_Acc, M_Name FROM Moshtari WHERE " & IIf(status = Type.Edit, "M_Log = 1 and ", "") & "M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtPrsn.Text)
        Dim Rdr As SqlClient.SqlDataReader = cmd.ExecuteReader

        Try
            txtPrsnName.Text = ""
            txtPrsnName.Tag = ""
            Rdr.Read()
            txtPrsnName.Text = Trim(Rdr("M_Name"))
            ' M_Acc is kept in both Tag properties for code elsewhere in the form to read.
            txtPrsn.Tag = Rdr("M_Acc").ToString
            txtPrsnName.Tag = Rdr("M_Acc").ToString
        Catch ex As Exception
            txtPrsnName.Text = ""
        Finally : Rdr.Close()
        End Try

    End Sub
    ''' <summary>
    ''' A non-empty codeK means keys were typed in the Kala cell since the last lookup. The query
    ''' itself uses the cell text colKala.txt, not the buffer.
    ''' </summary>
    Private Sub colKala_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colKala.txtLeave

        If Not codeK = "" Then
            ' Matches either the code as text or the barcode, limited to K_Log = 1 and groups with
            ' GK_inKharid = 1. STR pads to ten characters and LTRIM removes the padding, so K_Code
            ' 123 becomes "       123" and then "123", comparable with the typed text.
            Dim cmd As New SqlClient.SqlCommand("Select K_Code, K_Barcode, K_Name, K_Vahed, K_Zarib, K_Vazn " _
                                                 & " From Kala Join GorohK on K_Goroh= GK_Code" _
                                                 & " Where GK_inKharid = 1 and  K_Log = 1 and ( Ltrim(str(K_Code)) = @Code" _
                                                 & " Or K_Barcode = @Code)", DBYear)
            cmd.Parameters.AddWithValue("@Code", colKala.txt)
            Dim svKala As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try

                svKala.Read()
                dtInput.Rows(grdInput.CurrentRowIndex).Item("Kala") = svKala!K_Code
                dtInput.Rows(grdInput.CurrentRowIndex).Item("KalaName") = svKala!K_Name
                dtInput.Rows(grdInput.CurrentRowIndex).Item("Vahed") = svKala!K_Vahed

            Catch ex As Exception
                ' For an unmatched code, the name and unit are blanked while the Kala cell keeps
                ' what was typed.
                dtInput.Rows(grdInput.CurrentRowIndex).Item("KalaName") = ""
                dtInput.Rows(grdInput.CurrentRowIndex).Item("Vahed") = ""

            Finally : svKala.Close()

            End Try
            ' The buffer reset and unit sync run whether or not the lookup succeeded, so a blank
            ' Vahed is also copied to the output rows.
            codeK = ""
            VahedChanged()
        End If

    End Sub
    Private Sub colMoshtari_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles col2Moshtari.txtLeave


        ' While swDelRow is True the lookup is skipped entirely and codeM keeps its content.
        If swDelRow = True Then Exit Sub
        If Not codeM = "" Then

            ' Matches the Moshtari by M_Code text only, with no barcode alternative, among rows
            ' with M_Log = 1.
            Dim cmd As New SqlClient.SqlCommand("Select M_Code, M_Name, M_Acc From Moshtari Where M_Log = 1 and ( Ltrim(str(M_Code)) = @Code)", DBYear)
            cmd.Parameters.AddWithValue("@Code", col2Moshtari.txt)
            Dim svKala As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try

                svKala.Read()
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("Moshtari") = svKala!M_Code
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MName") = svKala!M_Name
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MACC") = svKala!M_Acc

            Catch ex As Exception

                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MName") = ""
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("MACC") = ""

            Finally : svKala.Close()

            End Try
            codeM = ""
        End If
    End Sub

    ''' <summary>
    ''' Copies the Vahed of dtInput's first row into every dtOutput row. dtInput needs at least one
    ''' row or Rows(0) throws; an empty dtOutput is simply left unchanged.
    ''' </summary>
    Private Sub VahedChanged()
        Dim R As DataRow
        For Each R In dtOutput.Rows
            R.Item("Vahed") = dtInput.Rows(0).Item("Vahed")
        Next R
    End Sub
    Private Sub grdOutput_CurrentRowChange(ByVal e As System.EventArgs) Handles grdOutput.CurrentRowChange

        ' An index of -1 means there is no current row, and indexing dtOutput with it would fail.
        If grdOutput.CurrentRowIndex = -1 Then Exit Sub
        ' Shows the current row's Shrh in txtShrh2. ToString turns DBNull into "".
        txtShrh2.Text = dtOutput.Rows(grdOutput.CurrentRowIndex).Item("Shrh").ToString

    End Sub

#End Region

#Region "cell dateF"

    ''' <summary>
    ''' Keeps the cell text and the DateF column equal each time the calendar text changes.
    ''' </summary>
    Private Sub col2DateF_cmbDateTextChanged(ByVal text As String) Handles col2DateF.cmbDateTextChanged

        col2DateF.txt = text
        dtOutput.Rows(grdOutput.CurrentRowIndex).Item("DateF") = text
    End Sub
#End Region

    ''' <summary>
    ''' Enter on the output grid: an empty Moshtari cell opens the picker, and a date still showing
    ''' the empty mask opens the calendar. Otherwise focus moves one column right, and from the
    ''' Discount column onward the grid is left for txtShrh2.
    ''' </summary>
    Private Sub grdOutput_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grdOutput.EnterKeyPressed
        If grdOutput.CurrentCell.ColumnNumber = n2Mshtri And col2Moshtari.txt = "" Then
            grdOutput.FocusCell(grdOutput.CurrentRowIndex, n2Mshtri)
            col2Moshtari.TextBox.Focus()
            colMoshtari_btnClick(Nothing, Nothing)
        ElseIf grdOutput.CurrentCell.ColumnNumber = n2Date And col2DateF.txt = "____/__/__" Then
            grdOutput.FocusCell(grdOutput.CurrentRowIndex, n2Date)
            col2DateF.TextBox.Focus()
            col2DateF.DropDownCalendar()

        Else
            If grdOutput.CurrentCell.ColumnNumber >= n2Discount Then

                ' The discount text is written into the row before focus leaves the grid.
                dtOutput.Rows(grdOutput.CurrentRowIndex).Item("Discount") = col2Discount.txt
                txtShrh2.Focus()

            Else
                grdOutput.FocusCell(grdOutput.CurrentRowIndex, grdOutput.CurrentCell.ColumnNumber + 1)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for the input grid, except the row index is always 0, treating the grid as a
    ''' single row.
    ''' </summary>
    Private Sub grdInput_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grdInput.EnterKeyPressed
        If grdInput.CurrentCell.ColumnNumber = nKala And colKala.txt = "" Then
            grdInput.FocusCell(0, nKala)
            colKala.TextBox.Focus()
            colKala_btnClick(Nothing, Nothing)

        Else
            If grdInput.CurrentCell.ColumnNumber >= nMab Then

                dtInput.Rows(grdInput.CurrentRowIndex).Item("Mab") = colMab.txt
                txtShrh.Focus()

            Else
                grdInput.FocusCell(0, grdInput.CurrentCell.ColumnNumber + 1)

            End If
        End If
    End Sub

#Region "KeyDown"
    ''' <summary>
    ''' Shared key handler for the input-grid columns. Shortcuts are tried first in the order shown;
    ''' only other keys in the Kala cell, when it is editable, reach the code buffer.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles colKala.txtKeyDown, colName.txtKeyDown, colNum.txtKeyDown, colNum2.txtKeyDown, _
            colMab.txtKeyDown, colSum.txtKeyDown, colNumKoli.txtKeyDown, colVahed.txtKeyDown

        ' Handlers are called with Nothing, which is why btnEdit_Click and btnDelete_Click recheck
        ' Enabled and Visible themselves.
        If e.KeyCode = Keys.Insert And btnNew.Visible And btnNew.Enabled Then
            Call btnNew_Click(Nothing, Nothing)

        ElseIf (e.KeyCode = Keys.F10 Or e.KeyCode = Keys.Space) And Not grdInput.ReadOnly Then
            If grdInput.CurrentCell.ColumnNumber = nKala Then
                Call colKala_btnClick(Nothing, Nothing)
            End If
        ElseIf e.Control And e.KeyCode = Keys.E And btnEdit.Visible Then
            Call btnEdit_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.S Then
            Call btnSave_Click(Nothing, Nothing)

        ElseIf e.Control And (e.KeyCode = Keys.N) Then
            ' Ctrl+N saves the current record, then starts a new one.
            Call btnSave_Click(Nothing, Nothing)
            Call btnNew_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            Call btnDelete_Click(Nothing, Nothing)

        Else

            If Not colKala.ReadOnly Then

                ' Key values 8, 13 and 46 are Backspace, Enter and Delete. Only these and keys
                ' accepted by KeyIsNumber can change codeK.
                If grdInput.CurrentCell.ColumnNumber = nKala AndAlso (Functions.KeyIsNumber(e.KeyValue) Or e.KeyValue = 8 Or e.KeyValue = 13 Or e.KeyValue = 46) Then
                    Select Case e.KeyCode

                        Case Keys.OemMinus : codeK = codeK & "-"
                        ' Numpad keys are mapped explicitly because their KeyValue of 96 to 105
                        ' would become "`" and "a" to "i" through ChrW; NumPad5, value 101, would
                        ' give "e".
                        Case Keys.NumPad0 : codeK = codeK & "0"
                        Case Keys.NumPad1 : codeK = codeK & "1"
                        Case Keys.NumPad2 : codeK = codeK & "2"
                        Case Keys.NumPad3 : codeK = codeK & "3"
                        Case Keys.NumPad4 : codeK = codeK & "4"
                        Case Keys.NumPad5 : codeK = codeK & "5"
                        Case Keys.NumPad6 : codeK = codeK & "6"
                        Case Keys.NumPad7 : codeK = codeK & "7"
                        Case Keys.NumPad8 : codeK = codeK & "8"
                        Case Keys.NumPad9 : codeK = codeK & "9"
                        ' Shift, Delete and Backspace add nothing. The buffer only signals that
                        ' typing happened, while the cell text holds the code.
                        Case Keys.ShiftKey, Keys.Delete, Keys.Back
                        ' Top-row digits have a KeyValue equal to their character code, so D7,
                        ' value 55, appends "7".
                        Case Else : codeK = codeK & ChrW(e.KeyValue)

                    End Select
                Else
                    ' Outside the code cell: Ctrl+P prints, F4 closes the form and F1 opens help.
                    If e.KeyCode = Keys.P And e.Control Then
                        btnPrint_Click()
                    ElseIf e.KeyCode = Keys.F4 Then
                        Me.Close()
                    ElseIf e.KeyCode = Keys.F1 Then
                        btnHelp_Click()
                    End If
                End If
            Else
                If e.KeyCode = Keys.P And e.Control Then
                    btnPrint_Click()
                ElseIf e.KeyCode = Keys.F4 Then
                    Me.Close()
                ElseIf e.KeyCode = Keys.F1 Then
                    btnHelp_Click()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Output-grid counterpart. Insert and Ctrl+Delete go first to adding or deleting a row when
    ''' those buttons are visible, and fall back to btnNew and btnDelete only otherwise.
    ''' </summary>
    Private Sub column2_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles col2Radif.txtKeyDown, col2MName.txtKeyDown, col2Num.txtKeyDown, col2Num2.txtKeyDown, _
            col2Mab.txtKeyDown, col2Sum.txtKeyDown, col2Vahed.txtKeyDown, col2Moshtari.txtKeyDown, col2DateF.txtKeyDown, col2Discount.txtKeyDown


        If e.KeyCode = Keys.Insert And btnRowNew.Visible Then
            Call btnRowNew_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible Then
            Call btnRowDel_Click(Nothing, Nothing)

        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible And btnNew.Enabled Then
            Call btnNew_Click(Nothing, Nothing)

        ElseIf (e.KeyCode = Keys.F10 Or e.KeyCode = Keys.Space) And Not grdOutput.ReadOnly Then
            If grdOutput.CurrentCell.ColumnNumber = n2Mshtri Then
                Call colMoshtari_btnClick(Nothing, Nothing)
            End If
        ElseIf e.Control And e.KeyCode = Keys.E And btnEdit.Visible Then
            Call btnEdit_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.S Then
            Call btnSave_Click(Nothing, Nothing)

        ElseIf e.Control And (e.KeyCode = Keys.N) Then
            Call btnSave_Click(Nothing, Nothing)
            Call btnNew_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            Call btnDelete_Click(Nothing, Nothing)

        Else

            If Not colKala.ReadOnly Then

                ' Builds codeM from the Moshtari cell using the same key mapping as codeK.
                If grdOutput.CurrentCell.ColumnNumber = n2Mshtri AndAlso (Functions.KeyIsNumber(e.KeyValue) Or e.KeyValue = 8 Or e.KeyValue = 13 Or e.KeyValue = 46) Then
                    Select Case e.KeyCode

                        Case Keys.OemMinus : codeM = codeM & "-"
                        Case Keys.NumPad0 : codeM = codeM & "0"
                        Case Keys.NumPad1 : codeM = codeM & "1"
                        Case Keys.NumPad2 : codeM = codeM & "2"
                        Case Keys.NumPad3 : codeM = codeM & "3"
                        Case Keys.NumPad4 : codeM = codeM & "4"
                        Case Keys.NumPad5 : codeM = codeM & "5"
                        Case Keys.NumPad6 : codeM = codeM & "6"
                        Case Keys.NumPad7 : codeM = codeM & "7"
                        Case Keys.NumPad8 : codeM = codeM & "8"
                        Case Keys.NumPad9 : codeM = codeM & "9"
                        Case Keys.ShiftKey, Keys.Delete, Keys.Back
                        Case Else : codeM = codeM & ChrW(e.KeyValue)

                    End Select

                Else
                    If e.KeyCode = Keys.P And e.Control Then
                        btnPrint_Click()
                    ElseIf e.KeyCode = Keys.F4 Then
                        Me.Close()
                    ElseIf e.KeyCode = Keys.F1 Then
                        btnHelp_Click()
                    End If
                End If
            Else
                If e.KeyCode = Keys.P And e.Control Then
                    btnPrint_Click()
                ElseIf e.KeyCode = Keys.F4 Then
                    Me.Close()
                ElseIf e.KeyCode = Keys.F1 Then
                    btnHelp_Click()
                End If
            End If
        End If
    End Sub
#End Region


#Region "Navigation"
    ''' <summary>
    ''' Steps to the largest B_No below the current one, starting from txtNo.Tag when txtNo is
    ''' empty. With numbers 5, 8 and 12, pressing this from 8 shows 5.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click

        If txtNo.Text = "" And txtNo.Tag = "" Then Exit Sub
        If txtNo.Text = "" Then txtNo.Text = txtNo.Tag
        Dim cmd As New SqlClient.SqlCommand("Select Max(B_No) From Bar1 Where B_No < @No", DBYear)
        cmd.Parameters.AddWithValue("@No", txtNo.Text)
        Dim svMovaghat As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try

            svMovaghat.Read()
            ' At the lowest number MAX returns NULL, so assigning it throws. The Catch only closes
            ' the reader, and the form stays as it was.
            txtNo.Text = svMovaghat(0)
            svMovaghat.Close()
            ' Status is set to Show before ShowBar and EnabledForm, which run in that order.
            status = Type.Show
            ShowBar(CInt(txtNo.Text))
            EnabledForm()

        Catch
            svMovaghat.Close()

        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If txtNo.Text = "" And txtNo.Tag = "" Then Exit Sub
        If txtNo.Text = "" Then txtNo.Text = txtNo.Tag

        ' The smallest B_No above the current one: from 8 it goes to 12. From 12, MIN returns NULL
        ' and the same Catch leaves the form unchanged.
        Dim cmd As New SqlClient.SqlCommand("Select Min(B_No) From Bar1 Where B_No > @No", DBYear)
        cmd.Parameters.AddWithValue("@No", txtNo.Text)
        Dim svMovaghat As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try

            svMovaghat.Read()
            txtNo.Text = svMovaghat(0)
            svMovaghat.Close()
            status = Type.Show
            ShowBar(CInt(txtNo.Text))
            EnabledForm()

        Catch
            svMovaghat.Close()

        End Try

    End Sub
#End Region

#Region "Button"


    ''' <summary>
    ''' Checks run in this order: closed year, button state, the U_Edit right, then
    ''' AccessToEditLastSanads for the record's date. Only after all pass does status become Edit.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        If IsClosedYear() Then Exit Sub
        If Not btnEdit.Enabled Or Not btnEdit.Visible Then Exit Sub

        If sysAccess.U_Edit = False Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        If IsClosedYear() Then Exit Sub
        If AccessToEditLastSanads(txtDate.Text) = False Then Exit Sub

        status = Type.Edit
        EnabledForm()

        ' The window title carries the record number while editing.
        Me.Text = " ویرایش بارنامه - شماره " & txtNo.Text
        txtNo.Focus()
    End Sub

    ''' <summary>
    ''' After the closed-year, button-state and U_Del checks and a confirmation, cmdDelBar runs
    ''' inside a transaction. NewBar resets the form only after a commit.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim trnDel As SqlTransaction
        If IsClosedYear() Then Exit Sub
        If Not btnDelete.Enabled Or Not btnDelete.Visible Then Exit Sub

        If sysAccess.U_Del = False Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        If IsClosedYear() Then Exit Sub

        If MessageBox.ShowMessage(clsMessages.Question_DelPayment(txtNo.Text), MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then


            trnDel = DBYear.BeginTransaction
            ' A command run on a connection with an open local transaction must have its
            ' Transaction set, or ADO.NET refuses to execute it.
            cmdDelBar.Transaction = trnDel
            Try
                ' Deletes by the record number in txtNo and passes the logged-in user ID.
                cmdDelBar.Parameters("@B_Bar").Value = txtNo.Text
                cmdDelBar.Parameters("@B_User").Value = sysLogin.UserID

                cmdDelBar.ExecuteNonQuery()

                trnDel.Commit()

                NewBar()

            Catch sqlErr As SqlException
                ' Error 547 is SQL Server's constraint conflict and gets a fixed message. 50000 is
                ' the number used by RAISERROR with message text, which is shown as sent. Any
                ' other error is shown with its number in front.
                Select Case sqlErr.Number
                    Case 547
                        MessageBox.ShowMessage("!این فاکتور در حال ویرایش توسط کاربری دیگر می باشد", MessageBox.MessageDlgType.OK)
                    Case 50000
                        MessageBox.ShowMessage(sqlErr.Message, MessageBox.MessageDlgType.OK)

                    Case Else
                        MessageBox.ShowMessage(sqlErr.Number & sqlErr.Message, MessageBox.MessageDlgType.OK)
                End Select

                ' Rolls back after the message for any SqlException. Other exceptions are not
                ' caught here, though Finally still disposes the transaction.
                trnDel.Rollback()

            Finally
                trnDel.Dispose()

            End Try
        End If


    End Sub


#End Region

End Class
