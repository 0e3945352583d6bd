' Drives the keyboard, list-to-detail navigation, loading, creation, editing, deletion and
' validation of Hokm decrees in the empHokm form. The form has two tabs: tab 0 lists Hokm1 header
' rows in grdHdr through dvHdr, and the cm position, and tab 1 edits one decree, with its Hokm2
' lines in dtITM shown in grdITM. Shortcut keys are turned into calls to the button handlers, so
' keyboard and mouse follow the same path. SetHokmInformation fills tab 1 from the current header
' row and reloads the lines, and CheckInformation must pass before a decree counts as valid.
Imports Class_Library.Functions
Imports MessageBox = Class_Library.MessageBox
Imports Component_Library
Imports الماس.clsGeneralModule
Partial Public Class empHokm
    Inherits clsForm

    ''' <summary>
    ''' Handles shortcut keys typed inside grid column editors; the branches are tested in order, so
    ''' Insert opens a new decree when btnNew is visible and adds a row only otherwise, and
    ''' Ctrl+Delete deletes a row before it can reach btnDelete.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles colRadif.txtKeyDown, colFilName.txtKeyDown, colMab1.txtKeyDown, colMab2.txtKeyDown, colShrh.txtKeyDown, colFilCode.txtKeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnAddRow.Visible Then
            btnAddRow_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelRow.Visible Then
            btnDelRow_Click(Nothing, Nothing)
        ElseIf (Not grdITM.ReadOnly And (e.KeyCode = Keys.F10 Or e.KeyCode = Keys.Space)) Or (e.KeyCode = Keys.Enter And colFilCode.txt = "") Then
            If grdITM.CurrentCell.ColumnNumber = 2 Then colFilCode_btnClick(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.S Then 'For Save
            btnOK_Click(Nothing, Nothing)
        ElseIf (e.Control And e.KeyCode = Keys.Delete) And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf sender Is colShrh And e.KeyCode = Keys.Enter Then
            btnAddRow_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F4 Then
            Me.Close()
        ElseIf e.KeyCode = Keys.P And e.Control Then
            btnPrint_Click()
        ElseIf e.KeyCode = Keys.F1 Then
            btnHelp_Click()
        ElseIf Not colFilCode.ReadOnly And grdITM.CurrentCell.ColumnNumber = 2 And (Class_Library.Functions.KeyIsNumber(e.KeyValue) Or e.KeyValue = 8 Or e.KeyValue = 13 Or e.KeyValue = 46) Then
            Select Case e.KeyCode
                Case Keys.NumPad0 To Keys.NumPad9
                    codeFil += e.KeyCode.ToString().Chars(e.KeyCode.ToString.Length - 1)
                Case Keys.ShiftKey, Keys.Delete : Exit Sub
                Case Keys.OemMinus
                    codeFil += "-"
                Case Keys.Back
                Case Else : codeFil += ChrW(e.KeyValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Shortcut handler for the form itself and for its header controls and buttons; as above, the
    ''' first matching branch wins.
    ''' </summary>
    Private Sub empHokm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, _
           btnEdit.KeyDown, btnDelete.KeyDown, btnNew.KeyDown, TabPage.KeyDown, txtPost.KeyDown, txtVahed.KeyDown, _
           txtMarkz.KeyDown, txtTkhsoss.KeyDown, txtMdrak.KeyDown, txtKindE.KeyDown, txtNo.KeyDown, txtDate.KeyDown, _
           txtYear2.KeyDown, txtMon2.KeyDown, txtYear1.KeyDown, txtMon1.KeyDown, btnOK.KeyDown, btnAddRow.KeyDown, _
           btnDelRow.KeyDown, txtShrh.KeyDown, txtYear3.KeyDown, txtMon3.KeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnAddRow.Visible Then
            btnAddRow_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelRow.Visible Then
            btnDelRow_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Or (sender Is txtPost And e.KeyCode = Keys.Enter) Then
            grdITM.Focus()
        ElseIf sender Is txtMon2 And e.KeyCode = Keys.Enter Then
            txtKindE.Focus()
        ElseIf sender Is txtPost And e.KeyCode = Keys.Enter Then
            grdITM.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing on an empty list; in Show status it opens the detail tab for the selected
    ''' decree.
    ''' </summary>
    Private Sub grdHdr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdHdr.DoubleClick
        If dsHdr.Tables(0).Rows.Count = 0 Then Exit Sub
        If status = Type.Show Then TabPage.SelectedIndex = 1 : Exit Sub

    End Sub

    Private Sub grdHdr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdHdr.KeyDown
        ' Enter in the list behaves like a double-click.
        If e.KeyCode = Keys.Enter Then grdHdr_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Enter in the detail grid opens the field lookup on an empty code cell, finishes the row from
    ''' column 6 on, and otherwise steps one column right (column 3 goes to 4).
    ''' </summary>
    Private Sub grdITM_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grdITM.EnterKeyPressed
        Dim intGoto As Integer = 6
        If grdITM.CurrentCell.ColumnNumber = 2 And colFilCode.txt = "" Then
            grdITM.FocusCell(0, grdITM.CurrentRowIndex, 2) : colFilCode.TextBox.Focus() : colFilCode_btnClick(Nothing, Nothing)
        ElseIf grdITM.CurrentCell.ColumnNumber >= intGoto Then 'Radif,Code,Name,Mab1,Mab2,comment,del
            ' The text still in the colMab2 editor is written into the row before a new row is
            ' added, so the typed amount is kept.
            dtITM.Rows(grdITM.CurrentRowIndex).Item("H2_Mab2") = colMab2.txt
            btnAddRow_Click(Nothing, Nothing)
        Else
            grdITM.FocusCell(0, grdITM.CurrentRowIndex, grdITM.CurrentCell.ColumnNumber + 1)
        End If
    End Sub


    ''' <summary>
    ''' Totals grid column 5 over every dtITM row into lblSum, writing 0 into any null cell first so
    ''' Money2Float gets a value and later checks see "0".
    ''' </summary>
    Private Sub CalcSum_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colMab2.txtLeave
        Dim I As Integer, S As Double
        For I = 0 To dtITM.Rows.Count - 1
            If grdITM.Item(I, 5) Is DBNull.Value Then grdITM.Item(I, 5) = 0
            S += Money2Float(grdITM.Item(I, 5))
        Next
        lblSum.Text = Float2Money(S)
    End Sub

    Private Sub colFilCode_txtEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles colFilCode.txtEnter
        codeFil = ""
    End Sub

    ''' <summary>
    ''' Copies the header row at cm.Position into the detail tab, reloads that decree's lines and
    ''' recomputes the derived displays.
    ''' </summary>
    Private Sub SetHokmInformation()
        txtNo.Text = dvHdr.Table.Rows(cm.Position)("H1_No") : txtDate.Text = dvHdr.Table.Rows(cm.Position)("H1_Date")
        txtPCode.Text = dvHdr.Table.Rows(cm.Position)("H1_Code")
        txtYear1.Text = dvHdr.Table.Rows(cm.Position)("H1_Year1") : txtMon1.Text = dvHdr.Table.Rows(cm.Position)("H1_Mon1")
        txtYear2.Text = dvHdr.Table.Rows(cm.Position)("H1_Year2") : txtMon2.Text = dvHdr.Table.Rows(cm.Position)("H1_Mon2")
        ' ToString turns a DBNull in these optional columns into an empty box.
        txtYear3.Text = dvHdr.Table.Rows(cm.Position)("H1_Year3").ToString : txtMon3.Text = dvHdr.Table.Rows(cm.Position)("H1_Mon3").ToString
        txtShrh.Text = dvHdr.Table.Rows(cm.Position)("H1_Shrh").ToString

        'اطلاعات فیلدها
        Dim sdaITM As New SqlClient.SqlDataAdapter("Select H2_Radif as Radif, Fil_Code, Fil_Name, H2_Mab1, H2_Mab2, H2_Shrh, Case H2_State When 2 Then 1 Else 0 End AS H2_Del " & _
                                     " From Hokm2 Join Filed On Fil_Code = H2_Filed and Fil_Year = H2_Year" & _
                                     " Where H2_No = @H2_No Order By H2_Radif", DBEMP)
        sdaITM.SelectCommand.Parameters.AddWithValue("@H2_No", txtNo.Text)
        ' Clearing before Fill keeps lines of the previously shown decree from piling up in dtITM.
        dtITM.Clear() : sdaITM.Fill(dtITM)
        txtPCode_Leave(Nothing, Nothing) : CalcSum_txtLeave(Nothing, Nothing)

        txtKindE.Text = dvHdr.Table.Rows(cm.Position)("H1_KindE").ToString : txtMdrak.Text = dvHdr.Table.Rows(cm.Position)("H1_Mdrak").ToString
        txtTkhsoss.Text = dvHdr.Table.Rows(cm.Position)("H1_Tkhsoss").ToString : txtMhart.Text = dvHdr.Table.Rows(cm.Position)("H1_Mhart").ToString
        txtMarkz.Text = dvHdr.Table.Rows(cm.Position)("H1_Markz").ToString : txtVahed.Text = dvHdr.Table.Rows(cm.Position)("H1_Vhed").ToString
        txtPost.Text = dvHdr.Table.Rows(cm.Position)("H1_Post").ToString
        ' Each code box's Leave handler is run as if the user had left it; CheckInformation later
        ' treats a filled code with an empty name box as invalid.
        txtKindE_Leave(Nothing, Nothing) : txtMdrak_Leave(Nothing, Nothing) : txtTkhsoss_Leave(Nothing, Nothing)
        txtMhart_Leave(Nothing, Nothing) : txtMarkz_Leave(Nothing, Nothing) : txtVahed_Leave(Nothing, Nothing) : txtPost_Leave(Nothing, Nothing)

        For Each rowITM As DataRow In dtITM.Rows
            ' Amount cells are replaced by their money-formatted text, using Float2Money or
            ' Int2Money according to KindVahed.K_Float.
            rowITM.Item("H2_Mab1") = IIf(الماس.clsGeneralModule.KindVahed.K_Float, Class_Library.Functions.Float2Money(rowITM.Item("H2_Mab1")), Class_Library.Functions.Int2Money(rowITM.Item("H2_Mab1")))
            rowITM.Item("H2_Mab2") = IIf(الماس.clsGeneralModule.KindVahed.K_Float, Class_Library.Functions.Float2Money(rowITM.Item("H2_Mab2")), Class_Library.Functions.Int2Money(rowITM.Item("H2_Mab2")))
        Next
    End Sub
    Private Sub lblTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub
    ''' <summary>
    ''' Clearing before refilling keeps the list from holding duplicate header rows.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        dsHdr.Clear() : sdaHdr.Fill(dsHdr)
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Each of New, Edit and Delete first checks the matching sysAccess permission and stops
        ' with a message when it is missing.
        If Not sysAccess.U_ADD Then MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageBox.MessageDlgType.Information) : Exit Sub

        ' A new decree starts with a cleared, enabled detail tab and one empty line, and focus
        ' goes to its number.
        ClearForm() : status = Type.[New] : EnabledForm() : TabPage.SelectedIndex = 1
        btnAddRow_Click(Nothing, Nothing) : txtNo.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not sysAccess.U_Edit Then MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Information) : Exit Sub

        status = Type.Edit : EnabledForm()
        ' When Edit is pressed from the list, the selected decree is loaded; on the detail tab the
        ' decree already shown is edited.
        If TabPage.SelectedIndex = 0 Then
            TabPage.SelectedIndex = 1 : SetHokmInformation()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dvHdr.Count = 0 Or Not btnDelete.Visible Then Exit Sub
        If Not sysAccess.U_Del Then MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.Information) : Exit Sub

        ' The list deletes its current decree, the detail tab the decree shown in txtNo. Its Hokm2
        ' lines go with the Hokm1 row (ON DELETE CASCADE).
        Dim no As String = IIf(TabPage.SelectedIndex = 0, dvHdr(cm.Position)("H1_No"), txtNo.Text)
        ' Nothing is deleted unless the user answers the question with OK.
        If MessageBox.ShowMessage(الماس.clsMessages.Question_Del("حکم کارگزینی " & no), MessageBox.MessageDlgType.Question) <> DialogResult.OK Then Exit Sub
        Dim cmd As New SqlClient.SqlCommand("Delete From Hokm1 Where H1_No = @No", DBEMP)
        cmd.Parameters.AddWithValue("@No", no)
        cmd.ExecuteNonQuery()
        ' Returns to the list and reloads it so the deleted decree disappears.
        TabPage.SelectedIndex = 0 : btnRefresh_Click()
    End Sub

    ''' <summary>
    ''' Checks the detail tab in a fixed order, shows a message and focuses the first offending
    ''' control, and returns True only when every header and line check passes.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        ' Running the total first replaces null amount cells with 0 before the line checks read
        ' them.
        CalcSum_txtLeave(Nothing, Nothing)
        If txtNo.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("شماره حکم")) : txtNo.Focus() : Return False
        ElseIf (InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "/00") > 0) Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("تاریخ")) : txtDate.Focus() : Return False
        ElseIf SetCode(txtYear1.Text, 2) & "/" & SetCode(txtMon1.Text, 2) > SetCode(txtYear2.Text, 2) & "/" & SetCode(txtMon2.Text, 2) Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("تاریخ اجراء حکم")) : txtYear2.Focus() : Return False
        ElseIf SetCode(txtYear2.Text, 2) & "/" & SetCode(txtMon2.Text, 2) < SetCode(YearEmpActive Mod 100, 2) & "/" & SetCode(MonthEmpActive + 1, 2) Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("تاریخ اجراء حکم")) : txtYear2.Focus() : Return False
        ElseIf txtPCode.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد پرسنلی")) : txtPCode.Focus() : Return False
        ElseIf txtPName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("کد پرسنلی")) : txtPCode.Focus() : Return False
        ElseIf txtYear1.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("سال صدور حکم")) : txtYear1.Focus() : Return False
        ElseIf txtMon1.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("ماه صدور حکم")) : txtMon1.Focus() : Return False
        ElseIf txtYear2.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("سال اجراء حکم")) : txtYear2.Focus() : Return False
        ElseIf txtMon2.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("ماه اجراء حکم")) : txtMon2.Focus() : Return False
        ElseIf txtKindE.Text <> "" And txtKindEName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("نوع استخدام")) : txtKindE.Focus() : Return False
        ElseIf txtMhart.Text <> "" And txtMhartName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("نوع مهارت")) : txtMhart.Focus() : Return False
        ElseIf txtMdrak.Text <> "" And txtMdrakName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("نوع مدرک تحصیلی")) : txtMdrak.Focus() : Return False
        ElseIf txtTkhsoss.Text <> "" And txtTkhsossName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("نوع تخصص")) : txtTkhsoss.Focus() : Return False
        ElseIf txtMarkz.Text <> "" And txtMarkzName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("کد مرکز")) : txtMarkz.Focus() : Return False
        ElseIf txtVahed.Text <> "" And txtVahedName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("کد واحد")) : txtVahed.Focus() : Return False
        ElseIf txtPost.Text <> "" And txtPostName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.NotValidX("کد پست سازمانی")) : txtPost.Focus() : Return False
        Else
            ' A trailing line with no field code and an amount of "0" is dropped, but only when it
            ' is not the only line.
            Dim I As Integer = dtITM.Rows.Count - 1
            If I > 0 AndAlso grdITM(I, 2).ToString = "" AndAlso grdITM(I, 5) = "0" Then
                dtITM.Rows(I).Delete()
            End If
            ' Each remaining line needs a field code, a field name found for it and a non-empty,
            ' non-zero amount; the offending cell gets focus.
            For I = 0 To dtITM.Rows.Count - 1
                If dtITM.Rows(I)("Fil_Code").ToString = "" Then
                    MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد فیلد حقوق")) : grdITM.FocusCell(0, I, 2) : Return False
                ElseIf dtITM.Rows(I)("Fil_Name").ToString = "" Then
                    MessageBox.ShowMessage(الماس.clsMessages.NotValidX("کد فیلد حقوق")) : grdITM.FocusCell(0, I, 2) : Return False
                ElseIf dtITM.Rows(I)("H2_Mab2").ToString = "" Or dtITM.Rows(I)("H2_Mab2") = "0" Then
                    MessageBox.ShowMessage(الماس.clsMessages.EnterX("مبلغ")) : grdITM.FocusCell(0, I, 5) : Return False
                End If
            Next
            Return True
        End If
        Return False
    End Function
End Class
