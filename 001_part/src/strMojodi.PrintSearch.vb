' Builds and shows a stock report and lets the user find items in the grid of a stock-entry form.
' OpenReport joins Kala and KalaM rows, adds the form's WhereCluse filter and fills a Crystal
' report whose parameters come from KindVahed, Prn_Msg rows and form fields. Typing in txtSearch
' jumps the grid to the first match in dvMojodi. btnSearch and F3 step through later matches. They
' share the counter i and rely on dvMojodi being sorted by the searched column, since the grid
' position comes from dvMojodi.Find.
Imports Component_Library
Imports Class_Library
Imports الماس

Partial Public Class strMojodi
    Inherits clsForm

    'Private Declare Function LoadKeyboardLayout Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Integer

    Sub OpenReport()
        Try
            ' The column aliases are the names the report's bound table receives. The join keeps
            ' only KalaM rows whose KM_Code has a matching Kala row.
            Dim daReport As New SqlClient.SqlDataAdapter(" SELECT (KalaM.KM_Code) as Code, Kala.K_Name as name, Kala.K_VahedKoli as vahed, KalaM.KM_MojKol as MojKol, KalaM.KM_Moj as Moj, KalaM.KM_Arzesh as Arzesh, K_Zarib as Sefaresh ,KM_Anbar as Anbar FROM Kala INNER JOIN KalaM ON Kala.K_Code = KalaM.KM_Code ", DBYear)
            ' WhereCluse is appended only when it holds more than the bare " WHERE " prefix.
            If WhereCluse <> " WHERE " Then
                ' Drops a trailing " and" left after the last condition. For example, " WHERE
                ' KM_Anbar = 3 and" becomes " WHERE KM_Anbar = 3". The field itself is rewritten,
                ' not a copy.
                If WhereCluse.Substring(Len(WhereCluse) - 4, 4) = " and" Then WhereCluse = WhereCluse.Substring(0, Len(WhereCluse) - 4)
                daReport.SelectCommand.CommandText = daReport.SelectCommand.CommandText & WhereCluse
            End If
            Dim ds As New DataSet
            daReport.Fill(ds)
            Dim PVs As New CrystalDecisions.Shared.ParameterValues
            Dim pv As New CrystalDecisions.Shared.ParameterDiscreteValue
            ' When K_Vahed is 2 the report is rptStrMojodi. Any other value selects
            ' rptStrMojodi_1Vahed.
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(KindVahed.K_Vahed = 2, New rptStrMojodi, New rptStrMojodi_1Vahed)
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            ' Each parameter below follows the same steps: set pv.Value, add pv to PVs, then apply
            ' PVs to the named report field. The same pv and PVs objects are reused throughout.
            pv.Value = KindVahed.K_RGHM
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(PVs)

            pv.Value = KindVahed.K_Float
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(PVs)

            pv.Value = (sysInfo.today)
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(PVs)

            pv.Value = (lblArzesh.Text)
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("sumKol").ApplyCurrentValues(PVs)

            ' The company name prints only when the PM_Title flag is set. Otherwise the parameter
            ' is an empty string.
            pv.Value = IIf(Prn_Msg.rowAcc.Item("PM_Title"), sysLogin.CompanyName, "")
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(PVs)


            pv.Value = (txttp1NameGrp.Text)
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvNameGrp").ApplyCurrentValues(PVs)

            pv.Value = (txttp1NameAnbar.Text)
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvNameAnbar").ApplyCurrentValues(PVs)

            ' The header text from PM_up_txt is used only when PM_up_Yes is True. Otherwise a
            ' single space is passed.
            If Prn_Msg.rowStr.Item("PM_up_Yes") = True Then
                pv.Value = Prn_Msg.rowStr.Item("PM_up_txt")
            Else
                pv.Value = " "
            End If
            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(PVs)

            If Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then
                pv.Value = Prn_Msg.rowStr.Item("PM_dn_txt")
            Else
                pv.Value = " "
            End If

            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(PVs)

            ' The Bold parameter gets 1 or 0 from the PM_Big flag.
            If Prn_Msg.rowStr.Item("PM_Big") = True Then
                pv.Value = 1
            Else
                pv.Value = 0
            End If

            PVs.Add(pv)
            rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(PVs)

            Dim NewView As New sysViewReport("")

            NewView.CrView.ReportSource = rpt
            NewView.Text = "موجودی اولیه انبار"
            ' EndLoadReport runs before the viewer opens, and also in the Catch block. This means
            ' indxRpt is ended and cleared whether the report succeeds or fails.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            NewView.Show()
            NewView = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        ' This follows the Try block, so newThread is cleared after both success and failure.
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' On leaving the total field, txtMoj is filled only while it is still zero. Its value is
    ''' txtZarib times txtMojKoli, with an empty multiplier treated as 0. For example, 12 × 5 gives
    ''' 60, formatted by Int2Money.
    ''' </summary>
    Private Sub txtMojKoli_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMojKoli.Leave
        If txtMojKoli.Text <> "" Then
            If txtMoj.ValueOfMoney = 0 Then
                If txtZarib.Text = "" Then txtZarib.Text = 0
                If txtMojKoli.Text = "" Then txtMojKoli.Text = 0
                txtMoj.Text = Functions.Int2Money(CDbl(txtZarib.Text) * CDbl(txtMojKoli.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each search column sets the mask, the length limit and the view's sort. The sort matters
    ''' because dvMojodi.Find searches on the sort key. Contains matching is unavailable for the
    ''' code column (index 0).
    ''' </summary>
    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged
        Select Case cmbSearch.SelectedIndex
            Case 0
                chkInText.Enabled = False
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.Digit
                txtSearch.MaxLength = 6
                dvMojodi.Sort = "KCode"
            Case 1
                chkInText.Enabled = True
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
                txtSearch.MaxLength = 30
                dvMojodi.Sort = "K_Name"
            Case 2
                chkInText.Enabled = True
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
                txtSearch.MaxLength = 20
                dvMojodi.Sort = "K_Fani"
        End Select
    End Sub

    ''' <summary>
    ''' Entering the box switches the keyboard layout: column 2 gets one layout ID and the other
    ''' columns get the second. Leaving restores the second ID.
    ''' </summary>
    Private Sub txtSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.Enter
        If cmbSearch.SelectedIndex = 2 Then
            LoadKeyboardLayout("00000409", 1)
        Else
            LoadKeyboardLayout("00000429", 1)
        End If
    End Sub

    Private Sub txtSearch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.Leave
        LoadKeyboardLayout("00000429", 1)
    End Sub

    ''' <summary>
    ''' Live search. Quotes are doubled so the filter expression stays valid (O'Neil becomes
    ''' O''Neil). Each column is converted to a string so Like also works on the numeric code.
    ''' Contains mode uses '*text*' and prefix mode uses 'text%'. A group in cmbtp1GrpKala adds a
    ''' K_Goroh test. Any exception is ignored and leaves the selection as it was.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        If txtSearch.Text = "" Then Exit Sub
        Dim ColName As String = IIf(cmbSearch.SelectedIndex = 0, "KCode", IIf(cmbSearch.SelectedIndex = 1, "K_Name", "K_Fani"))
        Dim SearchText As String = txtSearch.Text.Replace("'", "''")
        Try
            Dim dr() As DataRow
            If chkInText.Checked = True AndAlso chkInText.Enabled = True Then
                If cmbtp1GrpKala.Text = "" Then
                    ' Select runs on the underlying table, so any RowFilter on dvMojodi does not
                    ' limit the matches.
                    dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '*" & SearchText & "*'")
                Else
                    dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '*" & SearchText & "*'" & " and K_Goroh = " & cmbtp1GrpKala.Text)
                End If
            Else
                If cmbtp1GrpKala.Text = "" Then
                    dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '" & SearchText & "%'")
                Else
                    dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '" & SearchText & "%'" & " and K_Goroh = " & cmbtp1GrpKala.Text)
                End If
            End If

            If dr.Length > 0 Then
                grdMojodi.UnSelect(grdMojodi.CurrentRowIndex)
                ' Find locates the match's key in the sorted view, and cm.Position moves the grid
                ' there. Resetting i to 0 makes the next btnSearch start after this first match.
                cm.Position = dvMojodi.Find(dr(0).Item(ColName))
                grdMojodi.Select(cm.Position)
                i = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the same query as txtSearch_TextChanged, then moves to the next match after i. The
    ''' sort is set here because Find depends on it.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtSearch.Text = "" Then Exit Sub

        Dim ColName As String = IIf(cmbSearch.SelectedIndex = 0, "KCode", IIf(cmbSearch.SelectedIndex = 1, "K_Name", "K_Fani"))
        dvMojodi.Sort = ColName
        Dim SearchText As String = txtSearch.Text.Replace("'", "''")
        Dim dr() As DataRow
        If chkInText.Checked = True AndAlso chkInText.Enabled = True Then
            If cmbtp1GrpKala.Text = "" Then
                dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '*" & SearchText & "*'")
            Else
                dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '*" & SearchText & "*'" & " and K_Goroh = " & cmbtp1GrpKala.Text)
            End If
        Else
            If cmbtp1GrpKala.Text = "" Then
                dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '" & SearchText & "%'")
            Else
                dr = dvMojodi.Table.Select("Convert(" & ColName & ", 'System.String') Like '" & SearchText & "%'" & " and K_Goroh = " & cmbtp1GrpKala.Text)
            End If
        End If
        ' Trace with 3 matches and i = 0: clicks select dr(1), then dr(2). The third click resets
        ' i to 0 without moving the selection, and the fourth click selects dr(1) again.
        If dr.Length > 0 And i + 1 < dr.Length Then
            i += 1
            grdMojodi.UnSelect(grdMojodi.CurrentRowIndex)
            cm.Position = dvMojodi.Find(dr(i).Item(ColName))
            grdMojodi.Select(cm.Position)
        ElseIf dr.Length > 0 Then
            i = 0
        End If
        grdMojodi.Focus()

    End Sub

    ''' <summary>
    ''' Shortcuts are wired to the form and its main controls. Insert, Ctrl+Delete, Ctrl+Enter and
    ''' Escape each fire only while their button is visible. F2 moves focus to the column combo and
    ''' F3 finds the next match. Handlers are called with Nothing arguments.
    ''' </summary>
    Private Sub strMojodi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, btnCancel.KeyDown, btnDelete.KeyDown, btnEdit.KeyDown, btnNew.KeyDown, btnSearch.KeyDown, cmbSearch.KeyDown, grdMojodi.KeyDown, tabpage.KeyDown, txtSearch.KeyDown, btnOK.KeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Return And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 And btnNew.Visible() Then
            cmbSearch.Focus()
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtMoj_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoj.Enter, txtMojKoli.Enter
    End Sub

    ''' <summary>
    ''' Unless the box is read-only or Enter is pressed, the keystroke is swallowed and the currency
    ''' dialog opens instead. An existing amount pre-fills the rate as txtArzesh / txtArzArzesh,
    ''' rounded to 5 places. For example, 1,000,000 / 250 gives 4000.
    ''' </summary>
    Private Sub txtArzArzesh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtArzArzesh.KeyPress
        If txtArzArzesh.ReadOnly Or Asc(e.KeyChar) = Keys.Return Then Exit Sub
        e.Handled = True

        Dim f As New dlgAccArz
        With f
            If txtArzArzesh.Text = "" Or txtArzArzesh.Text = "0" Then
                .txtArz.Text = ""
            Else
                .txtArz.Text = txtArzArzesh.Text
                .txtEqual.Text = Math.Round(CDbl(txtArzesh.ValueOfMoney) / CDbl(txtArzArzesh.ValueOfMoney), 5)
                .ArzType = lblArzSymbol.Tag
            End If

            ' On OK, the amount and rate are stored, with the rate kept in Tag. txtArzesh becomes
            ' amount × rate. A zero amount clears the symbol, the symbol tag and the currency
            ' name.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtArzArzesh.Text = Functions.Money2Float(.txtArz.Text)
                txtArzArzesh.Tag = .txtEqual.Text
                txtArzesh.Text = Functions.Int2Money(CDbl(.txtArz.Text) * CDbl(.txtEqual.Text))
                txtArz.Text = .cmbArzType.Text
                lblArzSymbol.Tag = IIf(txtArzArzesh.Text = 0, 0, .cmbArzType.IteamTag)
                lblArzSymbol.Text = IIf(txtArzArzesh.Text = 0, "", .ArzSymbol)
                If txtArzArzesh.Text = 0 Then txtArz.Text = ""
            End If
        End With
    End Sub

    ''' <summary>
    ''' Form modes numbered 0 to 2.
    ''' </summary>
    Public Enum Type As Integer
        Show = 0
        Edit = 1
        [New] = 2
    End Enum
End Class
