' Serves the goods form's list, lookup and print side: it filters the grid view dvKala by group,
' searches it incrementally and repeatedly, loads pictures, proposes codes and builds the Crystal
' report. Search text can come from txtSearch itself or from keys typed over the grid and nearby
' controls; those keys are appended to txtSearch, which fires the incremental TextChanged search.
' F3 or the search button then steps through matches using the shared index i. The status field
' blocks the grid and tree double-clicks during New or Edit. btnPrint_Click sets indxRpt before
' OpenReport, and OpenReport clears it on each of its exit paths, so a second print is refused
' while one is loading.
Option Strict Off
Imports Class_Library.Functions
Imports الماس
Imports الماس.clsGeneralModule

Partial Public Class strKala
    Inherits clsForm

    ''' <summary>
    ''' Looks up the typed group code in GorohK to show its name and, when found, filters the grid
    ''' view to that group. An empty box clears both the name and the filter. If no row matches,
    ''' reading R(1) throws and the empty catch swallows it. The name then stays blank and the
    ''' previous RowFilter is left unchanged.
    ''' </summary>
    Private Sub cmbtp1GrpKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpKala.Leave

        If cmbtp1GrpKala.Text = "" Then
            txtNameGrp.Text = ""
            dvKala.RowFilter = ""
        Else
            Dim cm As New SqlClient.SqlCommand("SELECT GK_Code, GK_Name FROM GorohK WHERE Gk_Code = @Code", DBYear)
            cm.Parameters.AddWithValue("@Code", cmbtp1GrpKala.Text)
            Dim R As SqlClient.SqlDataReader = cm.ExecuteReader

            Try
                txtNameGrp.Text = ""
                R.Read()
                txtNameGrp.Text = R(1)
                dvKala.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
            Catch
            End Try
            ' The reader is closed outside the Try so it is released whether or not the lookup
            ' succeeded. A reader left open on the shared DBYear connection would block later
            ' commands on it.
            R.Close()
        End If
    End Sub

    Private Sub btnOpenPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPic.Click
        With OpenFileDialog1
            .InitialDirectory = "C:\"
            .Filter = "All Files|*.*|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg"
            ' FilterIndex is 1-based, so 2 preselects the Bitmaps entry.
            .FilterIndex = 2
        End With
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            With txtPic
                Dim oldPic As System.Drawing.Image = .Image
                .Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' The old image is disposed only after the new one is assigned, so the picture box
                ' never holds a disposed image. Image.FromFile keeps the file locked for as long
                ' as the image lives.
                If oldPic IsNot Nothing Then oldPic.Dispose()
                .SizeMode = PictureBoxSizeMode.StretchImage
                .BorderStyle = BorderStyle.Fixed3D
            End With
        End If

    End Sub

    Private Sub btnDelPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelPic.Click
        ' The image is detached from the box before it is disposed, so the control never paints a
        ' disposed image.
        Dim oldPic As System.Drawing.Image = txtPic.Image
        txtPic.Image = Nothing
        If oldPic IsNot Nothing Then oldPic.Dispose()
    End Sub

#Region "SetPic"
    ''' <summary>
    ''' Turns stored K_Pic bytes back into an Image; an empty array gives Nothing, leaving the
    ''' picture box blank. The stream is not closed, because Image.FromStream needs it open for the
    ''' whole life of the image.
    ''' </summary>
    Private Function SetPic(ByVal arrPicture As Byte()) As Object
        Dim objMemoryStream As New IO.MemoryStream(arrPicture)

        If objMemoryStream.Length = 0 Then
            Return Nothing
        Else
            Return System.Drawing.Image.FromStream(objMemoryStream)

        End If
    End Function
#End Region

    Private Sub grdKala_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdKala.DoubleClick
        ' Viewing a record from the grid is refused while a record is being added or edited, so
        ' unsaved input is not overwritten. Otherwise the handler switches to the detail tab,
        ' fills it through SetInf and locks the inputs.
        If status = Type.New Or status = Type.Edit Then Exit Sub
        tabpage.SelectedIndex = 1
        SetInf()
        EnabledForm(False)
    End Sub

    Private Sub txtNameL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameL.Leave
        LoadKeyboardLayout("00000429", 1)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Both New and Edit return to Show, lock the inputs and go back to the list tab. In Show
        ' status Cancel does nothing.
        If status = Type.Edit Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0

        ElseIf status = Type.New Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        End If
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        txtCode.Text = SetCode(txtCode.Text, 3)
    End Sub

    Public Overrides Sub btnPrint_Click()
        ' Printing is skipped when the grid's dataset is empty or a report is already loading
        ' (indxRpt is set). The U_List access flag decides whether the user may print at all.
        If dsKala.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not indxRpt Is Nothing Then Exit Sub
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
        Else
            ' indxRpt holds the loading indicator returned by StartLoadReport. OpenReport must
            ' hand it back through EndLoadReport.
            indxRpt = frmMain.StartLoadReport("گزارش کالا")
            OpenReport()
        End If
    End Sub

    Sub OpenReport()
        Dim r As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        Try

            Dim ada As New SqlClient.SqlDataAdapter("", DBYear)
            Dim dsR As DataSet

            ' The query follows the group only when a name was resolved into txtNameGrp, not
            ' merely when the combo has text. The Leave lookup clears the name first, so an
            ' unknown group code prints all goods.
            If txtNameGrp.Text <> "" Then
                ada.SelectCommand.CommandText = "Select * from Kala Where K_Goroh = @Goroh"
                ada.SelectCommand.Parameters.AddWithValue("@Goroh", cmbtp1GrpKala.Text)
            Else
                ada.SelectCommand.CommandText = "Select * from Kala "
            End If
            dsR = New DataSet
            ada.Fill(dsR)
            ' With no rows, the indicator and newThread are cleared here because Exit Sub skips
            ' the shared cleanup after the Try.
            If dsR.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If
            Dim CrParamVals As New CrystalDecisions.Shared.ParameterValues()
            Dim CrParamVal As New CrystalDecisions.Shared.ParameterDiscreteValue()

            ' Only the report document matching the unit kind is constructed. K_Vahed = 2 selects
            ' the two-unit layout.
            If KindVahed.K_Vahed = 2 Then
                r = New rptStrKala
            Else
                r = New rptStrKala_1Vahed
            End If

            ' The report's first table is bound to the rows fetched above.
            r.Database.Tables(0).SetDataSource(dsR.Tables(0))

            ' The same ParameterDiscreteValue and ParameterValues objects are reused for every
            ' field below, and the collection is cleared before each Add so each parameter gets one value.
            CrParamVal.Value = KindVahed.K_Float
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(CrParamVals)

            CrParamVal.Value = sysInfo.today
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(CrParamVals)

            ' pvTo is always sent empty, and pvFrom carries the resolved group name, which is
            ' blank when all goods are printed.
            CrParamVal.Value = ""
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(CrParamVals)

            CrParamVal.Value = txtNameGrp.Text
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(CrParamVals)

            ' Prn_Msg.rowStr holds the print settings. PM_Title decides whether the company name
            ' is shown; Option Strict Off lets the flag convert implicitly for IIf.
            CrParamVal.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(CrParamVals)

            ' Header and footer texts are sent only when their Yes flags are set; otherwise a
            ' single space is sent.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                CrParamVal.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                CrParamVal.Value = " "
            End If
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(CrParamVals)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                CrParamVal.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                CrParamVal.Value = " "
            End If
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(CrParamVals)

            ' PM_Big is mapped to 1 or 0 for the Bold parameter.
            If Prn_Msg.rowStr("PM_Big") = True Then
                CrParamVal.Value = 1
            Else
                CrParamVal.Value = 0
            End If
            CrParamVals.Clear()
            CrParamVals.Add(CrParamVal)
            r.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(CrParamVals)


            ' The viewer is shown non-modally, and CloseReport is attached to FormClosed. The
            ' loading indicator is ended just before Show.
            Dim frm As New sysViewReport("")
            frm.CrView.ReportSource = r
            AddHandler frm.FormClosed, AddressOf sysViewReport.CloseReport
            frm.Text = "گزارش کالا"

            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frm.Show()
        Catch ex As Exception
            ' On failure, the report document, which is Nothing if it was never constructed, goes
            ' to ReleaseReport. The indicator is cleared so printing can be tried again.
            sysViewReport.ReleaseReport(r)
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' Reached after both the success path and the error path.
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Shortcut keys act only when the matching button is visible, which ties them to the current
    ''' status. F2 is tested twice: with btnNew visible it focuses cmbSearch, and only when btnNew
    ''' is hidden does the later branch focus txtForoshM.
    ''' </summary>
    Private Sub strKala_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 And btnNew.Visible Then
            cmbSearch.Focus()
        ElseIf e.Control And e.KeyCode = Keys.S And btnOK.Visible Then
            btnOK_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            txtForoshM.Focus()
        End If
    End Sub

#Region "Help"
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/پارامتر/معرفي%20مشخصات%20کالا.htm")
    End Sub
#End Region

    ''' <summary>
    ''' Proposes the next item code in the cmbGrp group as one more than the current maximum K_Code.
    ''' It keeps three characters of the SetCode result, positioned by the length of the raw
    ''' maximum. Any exception falls back to 001, including an empty group, where MAX gives NULL and
    ''' the substring start becomes negative.
    ''' </summary>
    Private Sub MaxCode()

        Dim cm As New SqlClient.SqlCommand("SELECT Max(K_Code)+ 1 From Kala WHERE K_Goroh = @Goroh", DBYear)
        cm.Parameters.AddWithValue("@Goroh", cmbGrp.Text)
        Dim R As SqlClient.SqlDataReader = cm.ExecuteReader

        Try
            While R.Read
                txtCode.Text = SetCode(R(0), 3).Substring(R(0).ToString.Length - 3, 3)

            End While

        Catch
            txtCode.Text = "001"
        End Try

        ' The reader is closed after the Try so the shared connection can run later commands.
        R.Close()
    End Sub

    ''' <summary>
    ''' Entering either technical-name box loads one keyboard layout. Leaving it loads the layout
    ''' that the other Leave handlers also restore.
    ''' </summary>
    Private Sub txtFani_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFani.Enter, txtFani2.Enter
        LoadKeyboardLayout("00000409", 1)
    End Sub

    Private Sub txtFani_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFani.Leave, txtFani2.Leave
        LoadKeyboardLayout("00000429", 1)
    End Sub


    ''' <summary>
    ''' Only nodes that have a parent load a record. The node's Tag is matched to K_Code and its
    ''' parent's Tag to K_Goroh. The joined Kala/GorohK rows are fetched again on each double-click
    ''' and filtered in memory.
    ''' </summary>
    Private Sub TreeView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.DoubleClick

        If status = Type.New Or status = Type.Edit Then Exit Sub

        Dim DrT As TreeNode
        Dim DrC() As DataRow
        Dim DrK As DataRow

        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Parent Is Nothing Then
            Exit Sub
        End If

        adKalaInf.SelectCommand.CommandText = "SELECT GorohK.GK_Name, Kala.*  " & _
                                              "FROM Kala INNER JOIN GorohK ON " & _
                                              "Kala.K_Goroh = GorohK.GK_Code "
        dsKalaInf.Clear()
        adKalaInf.Fill(dsKalaInf)
        If dsKalaInf.Tables(0).Rows.Count = 0 Then Exit Sub

        ClearForm()

        DrT = TreeView1.SelectedNode
        ' The Tags are placed unquoted in the Select expression, so both must be numeric. The pair
        ' must also match a row, since the first match is taken directly.
        DrC = dsKalaInf.Tables(0).Select("K_Code = " & DrT.Tag & " and K_Goroh = " & DrT.Parent.Tag)
        DrK = DrC(0)

        txtDarsad.Text = DrK.Item("K_Darsad").ToString
        txtPorsant.Text = DrK.Item("K_Porsant").ToString
        cmbGrp.Text = DrK.Item("K_Goroh").ToString
        txtCode.Text = DrK.Item("K_Code").ToString
        txtName.Text = DrK.Item("K_Name").ToString
        txtMali.Text = DrK.Item("K_Mali").ToString
        cmbVahed.Text = DrK.Item("K_Vahed").ToString
        cmbVahed2.Text = DrK.Item("K_VahedKoli").ToString
        txtZarib.Text = DrK.Item("K_zarib").ToString
        cmbArz.Text = DrK.Item("K_Arz").ToString
        txtArzMab.Text = DrK.Item("K_ArzMab").ToString
        txtMin.Text = DrK.Item("K_MinF").ToString
        txtMax.Text = DrK.Item("K_MaxF").ToString

        ' Price columns are formatted through Float2Money only when not null. A null leaves
        ' whatever ClearForm put in the box.
        If DrK.Item("K_ForoshM") IsNot DBNull.Value Then _
            txtForoshM.Text = Float2Money(DrK.Item("K_ForoshM"))
        If DrK.Item("K_ForoshH") IsNot DBNull.Value Then _
            txtForoshH.Text = Float2Money(DrK.Item("K_ForoshH"))
        If DrK.Item("K_Omde") IsNot DBNull.Value Then _
            txtOmde.Text = Float2Money(DrK.Item("K_Omde"))
        If DrK.Item("K_ForoshN") IsNot DBNull.Value Then _
            txtForoshN.Text = Float2Money(DrK.Item("K_ForoshN"))
        If DrK.Item("K_ForoshMd") IsNot DBNull.Value Then _
            txtForoshMd.Text = Float2Money(DrK.Item("K_ForoshMd"))
        If DrK.Item("K_ForoshMsrf") IsNot DBNull.Value Then _
            txtForoshMsrf.Text = Float2Money(DrK.Item("K_ForoshMsrf"))
        txtNameL.Text = LTrim(DrK.Item("K_NameL").ToString)
        ' The check boxes show the inverse of K_Log and K_IsBarcode: a stored True appears
        ' unchecked.
        If DrK.Item("K_Log") IsNot DBNull.Value Then _
            chAct.Checked = Not (DrK.Item("K_Log"))
        If DrK.Item("K_IsBarcode") IsNot DBNull.Value Then _
            chkBarcode.Checked = Not (DrK.Item("K_IsBarcode"))
        txtFani.Text = LTrim(DrK.Item("K_Fani").ToString)
        txtFani2.Text = LTrim(DrK.Item("K_Fani2").ToString)
        txtSharh.Text = LTrim(DrK.Item("K_Sharh").ToString)

        If DrK.Item("K_Pic") IsNot DBNull.Value Then
            txtPic.Image = SetPic(DrK.Item("K_Pic"))
            txtPic.SizeMode = PictureBoxSizeMode.StretchImage
            txtPic.BorderStyle = BorderStyle.Fixed3D
        Else
            txtPic.Image = Nothing
        End If

        ' These Leave handlers are called directly because setting Text in code does not raise
        ' Leave.
        cmbArz_Leave(Nothing, Nothing)
        cmbGrp_Leave(Nothing, Nothing)
        tabpage.SelectedIndex = 1
        EnabledForm(False)
    End Sub

#Region "Search Sort & Filter"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtSearch.Text = "" Then Exit Sub
        Dim rowfind As String, fildSort As String
        ' SelectedIndex 0 searches K_Code, 1 searches K_Name and any other value searches K_Fani.
        ' The view is sorted on that column because DataView.Find below locates rows by the sort
        ' key.
        fildSort = IIf(cmbSearch.SelectedIndex = 0, "K_Code", IIf(cmbSearch.SelectedIndex = 1, "K_Name", "K_Fani"))
        dvKala.Sort = fildSort
        ' The contains match, with wildcards at both ends, is used only when chkInText is checked
        ' and enabled; code mode disables it. Otherwise a prefix match runs on the column
        ' converted to text, so typing 12 in code mode matches 120 and 1234. Quotes are doubled
        ' for the filter syntax.
        If chkInText.Checked AndAlso chkInText.Enabled Then
            If cmbtp1GrpKala.Text = "" Then
                rowfind = fildSort & " Like '*" & txtSearch.Text.Replace("'", "''") & "*'"
            Else
                rowfind = fildSort & " Like '*" & txtSearch.Text.Replace("'", "''") & "*' and K_Goroh = " + cmbtp1GrpKala.Text
            End If
        Else
            If cmbtp1GrpKala.Text = "" Then
                rowfind = "Convert(" & fildSort & ", 'System.String') Like '" & txtSearch.Text.Replace("'", "''") & "%'"
            Else
                rowfind = "Convert(" & fildSort & ", 'System.String') Like '" & txtSearch.Text.Replace("'", "''") & "%' and K_Goroh = " + cmbtp1GrpKala.Text
            End If
        End If

        ' With chlFilter unchecked, all rows stay in the grid and the cursor jumps to a match.
        ' With it checked, the expression becomes the view's RowFilter instead.
        If chlFilter.Checked = False Then
            Dim sdr As DataRow()
            Try
                sdr = dvKala.Table.Select(rowfind)
                ' i remembers which match comes next, so repeated searches (F3) step to the next
                ' match. Past the last match it resets to 0 without moving, and the next search
                ' starts from the first again.
                If sdr.Length > 0 And i < sdr.Length Then
                    grdKala.UnSelect(grdKala.CurrentRowIndex)
                    ' Find returns the view index of the first row with that sort value, so
                    ' matches that share a value land on the same position.
                    cm.Position = dvKala.Find(sdr(i)(fildSort))
                    grdKala.Select(cm.Position)
                    i += 1

                ElseIf sdr.Length > 0 Then
                    i = 0
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dvKala.RowFilter = rowfind
        End If

        grdKala.Focus()
    End Sub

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
    ''' Runs on every change to txtSearch, including characters appended by grdKala_KeyPress. It
    ''' jumps to the first match and sets i to 0, so the next F3 starts from that same first match.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        If txtSearch.Text = "" Then Exit Sub
        Dim rowfind As String, fildSort As String
        fildSort = IIf(cmbSearch.SelectedIndex = 0, "K_Code", IIf(cmbSearch.SelectedIndex = 1, "K_Name", "K_Fani"))
        dvKala.Sort = fildSort
        If chkInText.Checked AndAlso chkInText.Enabled Then
            If chkInText.Checked AndAlso chkInText.Enabled Then
                ' In contains mode the text is split on + into terms that must all appear. For
                ' example, red+box gives K_Name like '*red*' and K_Name like '*box*'. This path
                ' adds no K_Goroh condition.
                rowfind = serchTitleSplit(fildSort, txtSearch.Text.Replace("'", "''"))
            Else
                rowfind = "Convert(" & fildSort & ", 'System.String') Like '" & txtSearch.Text & "%'"
            End If
        Else
            If cmbtp1GrpKala.Text = "" Then
                rowfind = serchTitleSplit(fildSort, txtSearch.Text)
                rowfind = "Convert(" & fildSort & ", 'System.String') Like '" & txtSearch.Text.Replace("'", "''") & "%'"
            Else
                rowfind = "Convert(" & fildSort & ", 'System.String') Like '" & txtSearch.Text.Replace("'", "''") & "%' and K_Goroh = " + cmbtp1GrpKala.Text
            End If
        End If


        If chlFilter.Checked = False Then
            Dim sdr As DataRow()
            Try
                sdr = dvKala.Table.Select(rowfind)
                If sdr.Length > 0 Then
                    grdKala.UnSelect(grdKala.CurrentRowIndex)
                    cm.Position = dvKala.Find(sdr(0)(fildSort))
                    grdKala.Select(cm.Position)
                    i = 0
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dvKala.RowFilter = rowfind
        End If

    End Sub

    Private Sub strKala_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The contains option and the chosen search column are written to the registry section
        ' InTxT when the form closes.
        SaveSetting(ProgramRegEdit, "InTxT", "0", chkInText.Checked)
        SaveSetting(ProgramRegEdit, "InTxT", "1", cmbSearch.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Builds one like '*term*' clause per +-separated term and joins them with and. Dropping the
    ''' last four characters removes the final "and " and leaves a trailing space. An empty term,
    ''' from a doubled or trailing +, gives '**', which matches any non-null value.
    ''' </summary>
    Function serchTitleSplit(ByVal fild As String, ByVal txt As String) As String
        Dim str As String = txt
        Dim rowstr As String = "", arr() As String
        For Each item As String In str.Split("+")
            rowstr &= fild & " like '*" & item & "*' and "
        Next
        rowstr = rowstr.Substring(0, rowstr.Length - 4)
        Return rowstr
    End Function
#End Region

    ''' <summary>
    ''' A key typed while the grid, search combo, search button or contains box has focus is
    ''' appended to txtSearch, and Backspace removes its last character. Each change fires
    ''' txtSearch_TextChanged, and resetting i makes F3 restart from the first match.
    ''' </summary>
    Private Sub grdKala_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSearch.KeyPress, grdKala.KeyPress, btnSearch.KeyPress, chkInText.KeyPress
        Select Case e.KeyChar
            Case ChrW(Keys.Back)
                If txtSearch.Text.Length > 0 Then txtSearch.Text = txtSearch.Text.Substring(0, txtSearch.Text.Length - 1)
            Case Else
                txtSearch.Text &= CStr(e.KeyChar)
        End Select
        i = 0
    End Sub

    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged
        ' Each search column sets the mask, the length limit and the sort. Code search is numeric,
        ' limited to 6 characters and disables the contains option; names allow 30 characters and
        ' K_Fani allows 20.
        Select Case cmbSearch.SelectedIndex

            Case 0
                chkInText.Enabled = False
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.Numeric
                txtSearch.MaxLength = 6
                dvKala.Sort = "K_Code"
            Case 1
                chkInText.Enabled = True
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
                txtSearch.MaxLength = 30
                dvKala.Sort = "K_Name"
            Case 2
                chkInText.Enabled = True
                txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
                txtSearch.MaxLength = 20
                dvKala.Sort = "K_Fani"
        End Select

        Dim ua As Integer
    End Sub

    ''' <summary>
    ''' Opens the stock dialog only outside Show status. A code of three characters or fewer is
    ''' prefixed with the group, so group 12 and code 005 give 12005; longer text is passed
    ''' unchanged. The dialog's own txtcode_Leave is then run on that code, and its second-unit
    ''' panel appears only when K_Vahed is 2.
    ''' </summary>
    Private Sub btnMojodi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMojodi.Click
        If status = Type.Show Then Exit Sub

        Dim frm As New dlgMojodiKala
        frm.txtCode.Text = IIf(txtCode.Text.Length <= 3, cmbGrp.Text & txtCode.Text, txtCode.Text)
        frm.txtcode_Leave(Nothing, Nothing)

        If KindVahed.K_Vahed = 2 Then
            frm.pnlVahed2.Visible = True
        Else
            frm.pnlVahed2.Visible = False
        End If

        frm.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed explicitly here.
        frm.Dispose()
    End Sub

End Class
