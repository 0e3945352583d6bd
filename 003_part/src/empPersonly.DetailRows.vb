' Adds, edits and deletes rows in six in-memory DataTables of employee detail records, each shown
' in its own grid on a tab. The selected tab decides which table, grid, edit flag and entry panel
' the shared Add and Delete buttons act on. Add clears the tab's panel and sets its status to New.
' The tab's OK handler then checks the panel and either appends a row or overwrites the grid's
' current row, depending on that status, before setting the status back to Show. Append and delete
' keep the Radif column as a 1-based sequence, and both set the tab's edit flag.
Imports Class_Library.Functions
Imports الماس
Partial Public Class empPersonly
    Inherits clsForm

#Region "Grids Events"
    ''' <summary>
    ''' Deletes the current row of the selected tab's grid, renumbers the rows after it and clears
    ''' that tab's entry panel.
    ''' </summary>
    Private Sub btnDelRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelRow.Click
        ' Returns early unless the button is both enabled and visible, so a call made while row
        ' editing is off changes nothing.
        If Not btnDelRow.Enabled Or Not btnDelRow.Visible Then Exit Sub
        Dim dt As DataTable, grdSelected As Component_Library.DataGridControl
        ' Picks the table, grid and edit flag for the selected tab. The flag is set here, before
        ' the row count is checked, so it is True even when there is no row to delete.
        If TabControl1.SelectedTab Is tpTakfol Then
            dt = dtTakfol : edtTakfol = True : grdSelected = grdTakfol
        ElseIf TabControl1.SelectedTab Is tpMorkhsi Then
            dt = dtMorkhsi : edtMorkhsi = True : grdSelected = grdMorkhsi
        ElseIf TabControl1.SelectedTab Is tpMamoriat Then
            dt = dtMamoriat : edtMamoriat = True : grdSelected = grdMamoriat
        ElseIf TabControl1.SelectedTab Is tpTahsil Then
            dt = dtTahsil : edtTahsil = True : grdSelected = grdTahsil
        ElseIf TabControl1.SelectedTab Is tpAmozesh Then
            dt = dtAmozesh : edtAmozesh = True : grdSelected = grdAmozesh
        ElseIf TabControl1.SelectedTab Is tpLbaskar Then
            dt = dtLbaskar : edtLbaskar = True : grdSelected = grdLbaskar
        End If
        With dt
            ' An empty table has nothing to delete, so the panel is left as it is.
            If .Rows.Count = 0 Then Exit Sub
            ' With a single row there is only one candidate, so row 0 is deleted without reading
            ' the grid's current cell.
            If .Rows.Count = 1 Then
                .Rows(0).Delete()
                .AcceptChanges()
            Else
                ' The grid's row number is used directly as the table index, so this relies on the
                ' grid showing the table rows in their stored order.
                Dim i As Integer = grdSelected.CurrentCell.RowNumber
                .Rows(i).Delete()
                ' AcceptChanges removes the deleted row from Rows, so the rows after it shift down
                ' one index and the loop below never reads a row in the Deleted state.
                .AcceptChanges()
                ' Column 0 is renumbered from the removed position. For example, with rows
                ' numbered 1 to 4 and index 1 deleted, indexes 1 and 2 now hold the old rows 3 and
                ' 4 and get 2 and 3.
                For i = i To .Rows.Count - 1
                    .Rows(i).Item(0) = i + 1
                Next i
            End If
        End With
        ' The panel may still show the deleted row's values, so it is cleared for the same tab.
        If TabControl1.SelectedTab Is tpTakfol Then
            ClearTakfol()
        ElseIf TabControl1.SelectedTab Is tpMorkhsi Then
            ClearMorkhsi()
        ElseIf TabControl1.SelectedTab Is tpMamoriat Then
            ClearMamoriat()
        ElseIf TabControl1.SelectedTab Is tpTahsil Then
            ClearTahsil()
        ElseIf TabControl1.SelectedTab Is tpAmozesh Then
            ClearAmozesh()
        ElseIf TabControl1.SelectedTab Is tpLbaskar Then
            ClearLbaskar()
        End If
    End Sub

    ''' <summary>
    ''' Prepares the selected tab's panel for a new row. The row itself is only created when that
    ''' tab's OK button is pressed.
    ''' </summary>
    Private Sub btnAddRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddRow.Click
        If Not btnAddRow.Enabled Or Not btnAddRow.Visible Then Exit Sub
        If TabControl1.SelectedTab Is tpTakfol Then
            ClearTakfol()
            btnOKTakfol.Enabled = True
            txtT_NameT.Focus()
            ' The status New is what makes the OK handler append a row instead of overwriting the
            ' current one.
            stTakfol = FormStatus.New
        ElseIf TabControl1.SelectedTab Is tpMorkhsi Then
            ClearMorkhsi()
            btnOKMorkhsi.Enabled = True
            txtMo_Kind.Focus()
            stMorkhsi = FormStatus.New
        ElseIf TabControl1.SelectedTab Is tpMamoriat Then
            ClearMamoriat()
            btnOKMamoriat.Enabled = True
            txtMa_Kind.Focus()
            stMamoriat = FormStatus.New
        ElseIf TabControl1.SelectedTab Is tpTahsil Then
            ClearTahsil()
            btnOKTahsil.Enabled = True
            txtTa_Kind.Focus()
            stTahsil = FormStatus.New
        ElseIf TabControl1.SelectedTab Is tpAmozesh Then
            ClearAmozesh()
            btnOKAmozesh.Enabled = True
            txtAm_Name.Focus()
            stAmozesh = FormStatus.New
        ElseIf TabControl1.SelectedTab Is tpLbaskar Then
            ClearLbaskar()
            btnOKLbaskar.Enabled = True
            txtL_No.Focus()
            stLbaskar = FormStatus.New
        End If
    End Sub

    ''' <summary>
    ''' Checks the dependent panel, then appends a new row or updates the grid's current row,
    ''' depending on stTakfol.
    ''' </summary>
    Private Sub btnOKTakfol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKTakfol.Click
        ' The name is the only field this tab requires. All other fields are stored as entered.
        If txtT_NameT.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نام و نام خانوادگی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtT_NameT.Focus() : Exit Sub
        End If
        If stTakfol = FormStatus.New Then
            Dim dr As DataRow = dtTakfol.NewRow
            ' Radif continues the sequence that delete keeps gap-free. For example, a table with 3
            ' rows gives the new row Radif 4.
            dr("Radif") = dtTakfol.Rows.Count + 1
            dr("T_NameT") = txtT_NameT.Text
            dr("T_DateT") = txtT_DateT.Text
            dr("T_Kar") = txtT_Kar.Text
            ' A blank code is stored as DBNull rather than an empty string. The name column keeps
            ' the text as it is.
            dr("Mad_Code") = IIf(txtT_Mdrak.Text <> "", txtT_Mdrak.Text, DBNull.Value)
            dr("Mad_Name") = txtT_MdrakName.Text
            ' The code and its label text come from the same radio buttons tested in the same
            ' order, so they always match. Any case other than the first three buttons falls
            ' through to code "4".
            dr("T_Nsbat") = IIf(rdbT_Nsbat0.Checked, "1", IIf(rdbT_Nsbat1.Checked, "2", IIf(rdbT_Nsbat2.Checked, "3", "4")))
            dr("Nsbat") = IIf(rdbT_Nsbat0.Checked, "همسر", IIf(rdbT_Nsbat1.Checked, "فرزند", IIf(rdbT_Nsbat2.Checked, "پدر", "مادر")))
            ' The flag is True only for the second gender button. The text on the next line is
            ' derived from the first.
            dr("T_Gens") = rdbT_Gens1.Checked
            dr("Gens") = IIf(rdbT_Gens0.Checked, "مرد", "زن")
            dtTakfol.Rows.Add(dr)
        Else
            ' Edit mode overwrites the row at the grid's current index in place. Radif is not
            ' touched, so the numbering stays as it was.
            With dtTakfol.Rows(grdTakfol.CurrentRowIndex)
                .Item("T_NameT") = txtT_NameT.Text
                .Item("T_DateT") = txtT_DateT.Text
                .Item("T_Kar") = txtT_Kar.Text
                .Item("Mad_Code") = IIf(txtT_Mdrak.Text <> "", txtT_Mdrak.Text, DBNull.Value)
                .Item("Mad_Name") = txtT_MdrakName.Text
                .Item("T_Nsbat") = IIf(rdbT_Nsbat0.Checked, "1", IIf(rdbT_Nsbat1.Checked, "2", IIf(rdbT_Nsbat2.Checked, "3", "4")))
                .Item("Nsbat") = IIf(rdbT_Nsbat0.Checked, "همسر", IIf(rdbT_Nsbat1.Checked, "فرزند", IIf(rdbT_Nsbat2.Checked, "پدر", "مادر")))
                .Item("T_Gens") = rdbT_Gens1.Checked
                .Item("Gens") = IIf(rdbT_Gens0.Checked, "مرد", "زن")
            End With
        End If
        ClearTakfol()
        ' Leaves add mode: the edit flag records the change, OK is disabled until Add is pressed
        ' again, and the status returns to Show.
        edtTakfol = True : btnOKTakfol.Enabled = False : stTakfol = FormStatus.Show
    End Sub

    ''' <summary>
    ''' Checks the leave panel in a fixed order and stops at the first failing field, moving focus
    ''' to it, before saving the row.
    ''' </summary>
    Private Sub btnOKMorkhsi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKMorkhsi.Click
        If txtMo_Kind.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نوع مرخصی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMo_Kind.Focus() : Exit Sub
        ElseIf txtMo_Kind.Text <> "" And txtMo_KindName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع مرخصی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMo_Kind.Focus() : Exit Sub
        ElseIf txtMo_DateS.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ شروع"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMo_DateS.Focus() : Exit Sub
        ElseIf txtMo_DateE.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ خاتمه"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMo_DateE.Focus() : Exit Sub
        ElseIf txtMo_DateS.Text > txtMo_DateE.Text Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtMo_DateS.Focus() : Exit Sub
        Else
            If stMorkhsi = FormStatus.New Then
                Dim dr As DataRow = dtMorkhsi.NewRow
                dr("Radif") = dtMorkhsi.Rows.Count + 1
                dr("Mo_Kind") = txtMo_Kind.Text
                dr("Mor_Name") = txtMo_KindName.Text
                dr("Mo_DateS") = txtMo_DateS.Text
                dr("Mo_DateE") = txtMo_DateE.Text
                ' The day count is stored as typed and is not checked against the two dates.
                dr("Mo_Roz") = txtMo_Roz.Text
                dr("Mo_Sharh") = txtMo_Sharh.Text
                dtMorkhsi.Rows.Add(dr)
            Else
                With dtMorkhsi.Rows(grdMorkhsi.CurrentRowIndex)
                    .Item("Mo_Kind") = txtMo_Kind.Text
                    .Item("Mor_Name") = txtMo_KindName.Text
                    .Item("Mo_DateS") = txtMo_DateS.Text
                    .Item("Mo_DateE") = txtMo_DateE.Text
                    .Item("Mo_Roz") = txtMo_Roz.Text
                    .Item("Mo_Sharh") = txtMo_Sharh.Text
                End With
            End If
            ClearMorkhsi()
            edtMorkhsi = True : btnOKMorkhsi.Enabled = False : stMorkhsi = FormStatus.Show
        End If
    End Sub

    ''' <summary>
    ''' Checks the mission panel in order (kind, dates, year, month, mission amount) before saving.
    ''' The cost field is not required.
    ''' </summary>
    Private Sub btnOKMamoriat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKMamoriat.Click
        If txtMa_Kind.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نوع مأموریت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_Kind.Focus() : Exit Sub
        ElseIf txtMa_Kind.Text <> "" And txtMa_KindName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع مأموریت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_Kind.Focus() : Exit Sub
        ElseIf txtMa_DateS.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ شروع"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_DateS.Focus() : Exit Sub
        ElseIf txtMa_DateE.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ خاتمه"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_DateE.Focus() : Exit Sub
        ElseIf txtMa_DateS.Text > txtMa_DateE.Text Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_DateS.Focus() : Exit Sub
        ElseIf txtMa_Year.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("سال"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_Year.Focus() : Exit Sub
        ElseIf txtMa_Mon.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("ماه"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_Mon.Focus() : Exit Sub
        ElseIf txtMa_Mamoriyt.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مأموریت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMa_Mamoriyt.Focus() : Exit Sub
        Else
            If stMamoriat = FormStatus.New Then
                Dim dr As DataRow = dtMamoriat.NewRow
                dr("Radif") = dtMamoriat.Rows.Count + 1
                dr("Ma_Kind") = txtMa_Kind.Text
                dr("Mam_Name") = txtMa_KindName.Text
                dr("Ma_Year") = txtMa_Year.Text
                dr("Ma_Mon") = txtMa_Mon.Text
                dr("Ma_DateS") = txtMa_DateS.Text
                dr("Ma_DateE") = txtMa_DateE.Text
                dr("Ma_Modat") = txtMa_Modat.Text
                dr("Ma_Sharh") = txtMa_Sharh.Text
                ' Both amounts are taken as numbers from the money boxes, not as display text.
                dr("Ma_Hzenh") = txtMa_Hzenh.ValueOfMoney
                dr("Ma_Mamoriat") = txtMa_Mamoriyt.ValueOfMoney
                ' The total is parsed from the text shown in its box and is not recomputed from
                ' the two amounts here.
                dr("Ma_Kol") = Money2Float(txtMa_Kol.Text)
                dtMamoriat.Rows.Add(dr)
            Else
                With dtMamoriat.Rows(grdMamoriat.CurrentRowIndex)
                    .Item("Ma_Kind") = txtMa_Kind.Text
                    .Item("Mam_Name") = txtMa_KindName.Text
                    .Item("Ma_Year") = txtMa_Year.Text
                    .Item("Ma_Mon") = txtMa_Mon.Text
                    .Item("Ma_DateS") = txtMa_DateS.Text
                    .Item("Ma_DateE") = txtMa_DateE.Text
                    .Item("Ma_Modat") = txtMa_Modat.Text
                    .Item("Ma_Sharh") = txtMa_Sharh.Text
                    .Item("Ma_Hzenh") = txtMa_Hzenh.ValueOfMoney
                    .Item("Ma_Mamoriat") = txtMa_Mamoriyt.ValueOfMoney
                    .Item("Ma_Kol") = Money2Float(txtMa_Kol.Text)
                End With
            End If
            ClearMamoriat()
            edtMamoriat = True : btnOKMamoriat.Enabled = False : stMamoriat = FormStatus.Show
        End If
    End Sub

    ''' <summary>
    ''' Requires the kind, a resolved kind name, the date and the grade. Year, place and notes are
    ''' stored as typed, even when blank.
    ''' </summary>
    Private Sub btnOKTahsil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKTahsil.Click
        If txtTa_Kind.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نوع مدرک تحصیلی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtTa_Kind.Focus() : Exit Sub
        ElseIf txtTa_Kind.Text <> "" And txtTa_KindName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع مدرک تحصیلی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtTa_Kind.Focus() : Exit Sub
        ElseIf txtTa_DateE.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ اخذ"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtTa_DateE.Focus() : Exit Sub
        ElseIf txtTa_Moadel.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("معدل"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtTa_Moadel.Focus() : Exit Sub
        Else
            If stTahsil = FormStatus.New Then
                Dim dr As DataRow = dtTahsil.NewRow
                dr("Radif") = dtTahsil.Rows.Count + 1
                dr("Ta_Kind") = txtTa_Kind.Text
                dr("Mad_Name") = txtTa_KindName.Text
                dr("Ta_Year") = txtTa_Year.Text
                dr("Ta_DateE") = txtTa_DateE.Text
                dr("Ta_Moadel") = txtTa_Moadel.Text
                dr("Ta_Mahal") = txtTa_Mahal.Text
                dr("Ta_Shrh") = txtTa_Sharh.Text
                ' The checkbox state is stored as a Boolean.
                dr("Ta_Khdmat") = chkTa_Khdmat.Checked
                dtTahsil.Rows.Add(dr)
            Else
                With dtTahsil.Rows(grdTahsil.CurrentRowIndex)
                    .Item("Ta_Kind") = txtTa_Kind.Text
                    .Item("Mad_Name") = txtTa_KindName.Text
                    .Item("Ta_Year") = txtTa_Year.Text
                    .Item("Ta_DateE") = txtTa_DateE.Text
                    .Item("Ta_Moadel") = txtTa_Moadel.Text
                    .Item("Ta_Mahal") = txtTa_Mahal.Text
                    .Item("Ta_Shrh") = txtTa_Sharh.Text
                    .Item("Ta_Khdmat") = chkTa_Khdmat.Checked
                End With
            End If
            ClearTahsil()
            edtTahsil = True : btnOKTahsil.Enabled = False : stTahsil = FormStatus.Show
        End If
    End Sub

    ''' <summary>
    ''' Requires a course name, an institute and an ordered start and end date before saving the
    ''' training row.
    ''' </summary>
    Private Sub btnOKAmozesh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKAmozesh.Click
        If txtAm_Name.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نام دوره"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_Name.Focus() : Exit Sub
        ElseIf txtAm_Mhal.Text <> "" And txtAm_Mhal.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("محل دوره"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_Mhal.Focus() : Exit Sub
        ElseIf txtAm_Moasese.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نام مؤسسه"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_Moasese.Focus() : Exit Sub
        ElseIf txtAm_DateS.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ شروع"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_DateS.Focus() : Exit Sub
        ElseIf txtAm_DateE.Text = "__/__/__" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ خاتمه"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_DateE.Focus() : Exit Sub
        ElseIf txtAm_DateS.Text > txtAm_DateE.Text Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtAm_DateS.Focus() : Exit Sub
        Else
            If stAmozesh = FormStatus.New Then
                Dim dr As DataRow = dtAmozesh.NewRow
                dr("Radif") = dtAmozesh.Rows.Count + 1
                dr("Am_Name") = txtAm_Name.Text
                dr("Am_Mhal") = txtAm_Mhal.Text
                dr("Am_Moasese") = txtAm_Moasese.Text
                dr("Am_Sharh") = txtAm_Sharh.Text
                dr("Am_DateE") = txtAm_DateE.Text
                dr("Am_DateS") = txtAm_DateS.Text
                ' A blank hours or number box is stored as DBNull instead of an empty string, on
                ' both the add and edit paths.
                dr("AM_Hours") = IIf(txtAM_Hours.Text = "", DBNull.Value, txtAM_Hours.Text)
                dr("Am_No") = IIf(txtAm_No.Text = "", DBNull.Value, txtAm_No.Text)
                dr("Am_Final") = chkAm_Final.Checked
                ' The flag is True only when the "Y" radio button is checked. Any other choice
                ' stores False.
                dr("Am_Artbat") = rdbAm_ArtbatY.Checked
                dtAmozesh.Rows.Add(dr)
            Else
                With dtAmozesh.Rows(grdAmozesh.CurrentRowIndex)
                    .Item("Am_Name") = txtAm_Name.Text
                    .Item("Am_Mhal") = txtAm_Mhal.Text
                    .Item("Am_Moasese") = txtAm_Moasese.Text
                    .Item("Am_Sharh") = txtAm_Sharh.Text
                    .Item("Am_DateE") = txtAm_DateE.Text
                    .Item("Am_DateS") = txtAm_DateS.Text
                    .Item("AM_Hours") = IIf(txtAM_Hours.Text = "", DBNull.Value, txtAM_Hours.Text)
                    .Item("Am_No") = IIf(txtAm_No.Text = "", DBNull.Value, txtAm_No.Text)
                    .Item("Am_Final") = chkAm_Final.Checked
                    .Item("Am_Artbat") = rdbAm_ArtbatY.Checked
                End With
            End If
            ClearAmozesh()
            ' Resets the tab the same way as the other OK handlers: the edit flag is set, OK is
            ' disabled and the status returns to Show.
            edtAmozesh = True : btnOKAmozesh.Enabled = False : stAmozesh = FormStatus.Show
        End If
    End Sub
#End Region
End Class
