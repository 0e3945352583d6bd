' Drives the display and edit state of an employee record form whose tabs hold detail grids. When
' the current row of the training or military-service grid changes while its tab is showing, the
' row with that Radif is found in the backing table and copied into the tab's inputs; if there is
' nothing to show, the inputs are cleared. EnableForm and EnableButton switch the form between
' browsing and editing according to the shared frmStatus value. Keyboard shortcuts call the same
' handlers as the toolbar buttons. The Clear routines reset each tab's inputs to blank text or the
' empty date mask, and each code box creates a dlgEmpMenuCode lookup bound to itself when its
' drop-down opens.
Imports Fentedor_CLL.clscls
Imports System.Data.SqlClient


Partial Class empPersonly
    Inherits clsForm

#Region " Grid Acsess Event "

    ''' <summary>
    ''' Acts only while the training tab is selected, so row moves under another tab do not
    ''' overwrite these inputs. An empty table, or a blank first cell in the current item, means
    ''' there is no stored record, so the inputs are reset instead.
    ''' </summary>
    Private Sub grdAmozesh_CurrentRowChange(ByVal e As System.EventArgs) Handles grdAmozesh.CurrentRowChange
        'Display Detial Amozesh....
        If TabControl1.SelectedTab IsNot tpAmozesh Then Exit Sub
        If (dtAmozesh.Rows.Count = 0) OrElse (grdAmozesh.CurrentItem(0).ToString = "") Then
            ClearAmozesh()
        Else
            ' The first cell of the current item is the Radif key. For example, a first cell of 3
            ' builds the filter "Radif = 3", and only the first matching row is read.
            Dim rowds() As DataRow = dtAmozesh.Select("Radif = " & grdAmozesh.CurrentItem(0))
            txtAm_Name.Text = rowds(0)("Am_Name").ToString
            txtAm_Mhal.Text = rowds(0)("Am_Mhal").ToString
            txtAm_Moasese.Text = rowds(0)("Am_Moasese").ToString
            txtAm_Sharh.Text = rowds(0)("Am_Sharh").ToString
            txtAm_DateE.Text = rowds(0)("Am_DateE").ToString
            txtAm_DateS.Text = rowds(0)("Am_DateS").ToString
            txtAM_Hours.Text = rowds(0)("AM_Hours").ToString
            txtAm_No.Text = rowds(0)("Am_No").ToString
            ' Am_Final is converted with CBool, while Am_Artbat is assigned to Checked through
            ' implicit conversion. The No radio is then set to the inverse of Yes, so exactly one
            ' of the pair is checked.
            chkAm_Final.Checked = CBool(rowds(0)("Am_Final"))
            rdbAm_ArtbatY.Checked = rowds(0)("Am_Artbat")
            rdbAm_ArtbatN.Checked = Not rdbAm_ArtbatY.Checked
            ' Showing a stored row returns this tab to Show state and disables its confirm button,
            ' because nothing has been changed yet.
            btnOKAmozesh.Enabled = False
            stAmozesh = FormStatus.Show
        End If
    End Sub


    ''' <summary>
    ''' Follows the same pattern as the training grid handler, for the military-service tab.
    ''' </summary>
    Private Sub grdLbaskar_CurrentRowChange(ByVal e As System.EventArgs) Handles grdLbaskar.CurrentRowChange
        'Display Detial Lbaskar....
        If TabControl1.SelectedTab IsNot tpLbaskar Then Exit Sub
        If dtLbaskar.Rows.Count = 0 OrElse grdLbaskar.CurrentItem(0).ToString = "" Then
            ClearLbaskar()
        Else
            Dim rowds() As DataRow = dtLbaskar.Select("Radif = " & grdLbaskar.CurrentItem(0))
            txtL_No.Text = rowds(0)("L_No").ToString
            ' The name box is filled from column LK_Name, not L_Name.
            txtL_Name.Text = rowds(0)("LK_Name").ToString
            txtL_DateD.Text = rowds(0)("L_DateD").ToString
            txtL_DateP.Text = rowds(0)("L_DateP").ToString
            txtL_Shrh.Text = rowds(0)("L_Shrh").ToString
            btnOKLbaskar.Enabled = False
            stLbaskar = FormStatus.Show
        End If
    End Sub


#End Region

#Region " Key Down "

    ''' <summary>
    ''' Each shortcut except F4 and the paging keys also requires its button to be visible. Insert
    ''' and Ctrl+E therefore work only in Show state, and Escape works only while a new or edited
    ''' record is pending. The branches are tested in order, and only the first match runs. Every
    ''' handler receives Nothing for sender and e.
    ''' </summary>
    Private Sub empPersonly_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Insert And btnAdd.Visible = True Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.E And btnEdit.Visible = True Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible = True Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F4 Then
            btnClose_Click(Nothing, Nothing)
        ElseIf sender Is txtNo And e.KeyCode = Keys.Enter Then
            txtPCode_Leave(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.PageDown Then
            ' PageDown goes to the preview handler and PageUp to the next handler.
            btnPreview_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.PageUp Then
            btnNext_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        End If
    End Sub

#End Region

#Region "Enable"
    ''' <summary>
    ''' When b is True (editing), the record list and navigation buttons are locked and every
    ''' non-label control on each detail tab is enabled; when b is False, the reverse applies.
    ''' Labels are matched by exact type name, so controls of any other type name, including Label
    ''' subclasses, are toggled.
    ''' </summary>
    Private Sub EnableForm(ByVal b As Boolean)
        grdPersonly.Enabled = Not b
        btnNext.Enabled = Not b
        btnPreview.Enabled = Not b

        Dim ctrl, ct, c1, c2, c3, c4, c5, c6
        For Each ct In tpPersonl1.Controls
            If ct.GetType.Name <> "Label" Then ct.Enabled = b
        Next
        For Each c1 In tpPersonl2.Controls
            If c1.GetType.Name <> "Label" Then c1.Enabled = b
        Next
        For Each c2 In tpTakfol.Controls
            If c2.GetType.Name <> "Label" Then c2.Enabled = b
        Next
        For Each c3 In tpMorkhsi.Controls
            If c3.GetType.Name <> "Label" Then c3.Enabled = b
        Next
        For Each c4 In tpMamoriat.Controls
            If c4.GetType.Name <> "Label" Then c4.Enabled = b
        Next
        For Each c5 In tpTahsil.Controls
            If c5.GetType.Name <> "Label" Then c5.Enabled = b
        Next
        For Each c6 In tpAmozesh.Controls
            If c6.GetType.Name <> "Label" Then c6.Enabled = b
        Next
        For Each ctrl In tpLbaskar.Controls
            If ctrl.GetType.Name <> "Label" Then ctrl.Enabled = b
        Next
        ' The loops above may have disabled the detail grids. They are re-enabled in both modes so
        ' rows can still be selected and shown while browsing; editing is controlled through
        ' ReadOnly instead.
        grdTakfol.Enabled = True
        grdAmozesh.Enabled = True
        grdMamoriat.Enabled = True
        grdMorkhsi.Enabled = True
        grdTahsil.Enabled = True
        grdLbaskar.Enabled = True

        grdTakfol.ReadOnly = Not b
        grdAmozesh.ReadOnly = Not b
        grdMamoriat.ReadOnly = Not b
        grdMorkhsi.ReadOnly = Not b
        grdTahsil.ReadOnly = Not b
        grdLbaskar.ReadOnly = Not b

        ' Every per-tab confirm button starts disabled in both modes; the row display handlers
        ' also keep them disabled after loading a stored row.
        btnOKTakfol.Enabled = False
        btnOKAmozesh.Enabled = False
        btnOKMamoriat.Enabled = False
        btnOKMorkhsi.Enabled = False
        btnOKTahsil.Enabled = False
        btnOKLbaskar.Enabled = False

        ' Runs the gender radio handler after the blanket enable, so whatever that handler sets is
        ' applied last. Toolbar visibility is then refreshed from frmStatus.
        rdbGensf_Checkedhanged(Nothing, Nothing)
        EnableButton()
    End Sub

    ''' <summary>
    ''' Reads the shared frmStatus. Any status other than Show, New or Edit leaves every button as
    ''' it was.
    ''' </summary>
    Private Sub EnableButton()
        If frmStatus = FormStatus.Show Then
            btnOK.Visible = False
            btnCancel.Visible = False
            btnAdd.Visible = True
            btnEdit.Visible = True
        ElseIf frmStatus = FormStatus.New Or frmStatus = FormStatus.Edit Then
            btnOK.Visible = True
            btnCancel.Visible = True
            btnAdd.Visible = False
            btnEdit.Visible = False
            ' The row add and delete buttons appear only on detail tabs; on the first personal tab
            ' and the show tab they are hidden. In Show state this method does not touch them.
            If TabControl1.SelectedTab IsNot tpPersonl1 And TabControl1.SelectedTab IsNot tpShow Then
                btnAddRow.Visible = True
                btnDelRow.Visible = True
            Else
                btnAddRow.Visible = False
                btnDelRow.Visible = False
            End If
        End If
    End Sub

#End Region

#Region "Clear Method"
    ''' <summary>
    ''' Date boxes receive the "__/__/__" mask text rather than an empty string. Each lookup box has
    ''' its Text, its companion Name box and its Tag cleared together, so none of the three keeps a
    ''' value from the previous record. The photo is released by setting Image to Nothing.
    ''' </summary>
    Private Sub ClearPersonly()
        txtFamily.Text = ""
        txtName.Text = ""
        txtPdar.Text = ""
        txtShnas.Text = ""
        txtMli.Text = ""
        txtDateT.Text = "__/__/__"
        txtMhal.Text = ""
        txtDein.Text = ""
        rdbGensF.Checked = False
        chkTahol.Checked = False
        chkKhdmat.Checked = False
        txtDateH.Text = "__/__/__"
        txtDateE.Text = "__/__/__"
        txtDateEGh.Text = "__/__/__"
        txtKindE.Text = ""
        txtKindEName.Text = ""
        txtKindE.Tag = ""
        txtMdrak.Text = ""
        txtMdrakName.Text = ""
        txtMdrak.Tag = ""
        txtMhart.Text = ""
        txtMhartName.Text = ""
        txtMhart.Tag = ""
        txtTkhsoss.Text = ""
        txtTkhsossName.Text = ""
        txtTkhsoss.Tag = ""
        txtMarkz.Text = ""
        txtMarkzName.Text = ""
        txtMarkz.Tag = ""
        txtVahed.Text = ""
        txtVahedName.Text = ""
        txtVahed.Tag = ""
        txtPost.Text = ""
        txtPostName.Text = ""
        txtPost.Tag = ""
        txtNo.Text = ""
        txtBank.Text = ""
        txtBimeh.Text = ""
        txtShobeh.Text = ""
        txtShobehName.Text = ""
        txtShobeh.Tag = ""
        txtKart.Text = ""
        txtSharh.Text = ""
        txtCodeK.Text = ""
        txtCodeM.Text = ""
        txtCodeT.Text = ""
        txtTitleK.Text = ""
        txtTitleM.Text = ""
        txtTitleT.Text = ""
        imgPic.Image = Nothing
        txtSRoz.Text = ""
        txtSMah.Text = ""
        txtSSal.Text = ""
        txtTel.Text = ""
        txtMobile.Text = ""
        txtAddress.Text = ""
    End Sub

    ''' <summary>
    ''' The relation radio is reset to rdbT_Nsbat0 rather than left with no selection.
    ''' </summary>
    Private Sub ClearTakfol()
        txtT_NameT.Text = ""
        txtT_DateT.Text = "__/__/__"
        txtT_Kar.Text = ""
        txtT_Mdrak.Tag = ""
        txtT_Mdrak.Text = ""
        txtT_MdrakName.Text = ""
        rdbT_Nsbat0.Checked = True
    End Sub

    ''' <summary>
    ''' Both dates go back to the empty mask, and the lookup's Text, Name and Tag are cleared
    ''' together.
    ''' </summary>
    Private Sub ClearMorkhsi()
        txtMo_Kind.Text = ""
        txtMo_KindName.Text = ""
        txtMo_Kind.Tag = ""
        txtMo_DateS.Text = "__/__/__"
        txtMo_DateE.Text = "__/__/__"
        txtMo_Roz.Text = ""
        txtMo_Sharh.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the lookup kind, period fields, dates and the amount boxes.
    ''' </summary>
    Private Sub ClearMamoriat()
        txtMa_Kind.Text = ""
        txtMa_KindName.Text = ""
        txtMa_Kind.Tag = ""
        txtMa_Year.Text = ""
        txtMa_Mon.Text = ""
        txtMa_Mab.Text = ""
        txtMa_DateS.Text = "__/__/__"
        txtMa_DateE.Text = "__/__/__"
        txtMa_Modat.Text = ""
        txtMa_Sharh.Text = ""
        txtMa_Hzenh.Text = ""
        txtMa_Mamoriyt.Text = ""
        txtMa_Kol.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the education inputs and leaves the service check box unchecked.
    ''' </summary>
    Private Sub ClearTahsil()
        txtTa_Kind.Text = ""
        txtTa_KindName.Text = ""
        txtTa_Year.Text = ""
        txtTa_DateE.Text = "__/__/__"
        txtTa_Moadel.Text = ""
        txtTa_Mahal.Text = ""
        txtTa_Sharh.Text = ""
        chkTa_Khdmat.Checked = False
    End Sub

    ''' <summary>
    ''' Unlike the other Clear routines, this one sets the final check box and the Yes radio to
    ''' checked, so a blank training entry starts with those choices.
    ''' </summary>
    Private Sub ClearAmozesh()
        txtAm_Name.Text = ""
        txtAm_Mhal.Text = ""
        txtAm_Moasese.Text = ""
        txtAm_Sharh.Text = ""
        txtAm_DateS.Text = "__/__/__"
        txtAm_DateE.Text = "__/__/__"
        txtAM_Hours.Text = ""
        txtAm_No.Text = ""
        chkAm_Final.Checked = True
        rdbAm_ArtbatY.Checked = True
    End Sub

    ''' <summary>
    ''' Both date boxes return to the empty mask.
    ''' </summary>
    Private Sub ClearLbaskar()
        txtL_No.Text = ""
        txtL_Name.Text = ""
        txtL_DateD.Text = "__/__/__"
        txtL_DateP.Text = "__/__/__"
        txtL_Shrh.Text = ""
    End Sub

#End Region

#Region " PopupMenu "

    ''' <summary>
    ''' Each lookup box has its own WithEvents field, so events raised by its dlgEmpMenuCode can be
    ''' handled. Every time the drop-down opens, a new dialog replaces the one held in that field.
    ''' </summary>
    Dim WithEvents PopupKindE As dlgEmpMenuCode
    Dim WithEvents PopupMhart As dlgEmpMenuCode
    Dim WithEvents PopupMdrak As dlgEmpMenuCode
    Dim WithEvents PopupTkhsoss As dlgEmpMenuCode
    Dim WithEvents PopupMarkz As dlgEmpMenuCode
    Dim WithEvents PopupVahed As dlgEmpMenuCode
    Dim WithEvents PopupPost As dlgEmpMenuCode
    Dim WithEvents PopupShobeh As dlgEmpMenuCode
    ''' <summary>
    ''' Each dialog is built with the list it reads from and the text box it is bound to.
    ''' </summary>
    Private Sub txtKindE_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKindE.DropDown
        PopupKindE = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Estekhdam, txtKindE)
    End Sub

    Private Sub txtMhart_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMhart.DropDown
        PopupMhart = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Maharat, txtMhart)
    End Sub

    Private Sub txtMdrak_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMdrak.DropDown
        PopupMdrak = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Madrak, txtMdrak)
    End Sub

    Private Sub txtTkhsoss_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTkhsoss.DropDown
        PopupTkhsoss = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Takhasos, txtTkhsoss)
    End Sub

    Private Sub txtMarkz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarkz.DropDown
        PopupMarkz = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Markz, txtMarkz)
    End Sub

    Private Sub txtVahed_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVahed.DropDown
        PopupVahed = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Vahed, txtVahed)
    End Sub

    Private Sub txtPost_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPost.DropDown
        PopupPost = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Post, txtPost)
    End Sub

    Private Sub txtShobeh_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShobeh.DropDown
        ' The branch box uses the Bank list.
        PopupShobeh = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Bank, txtShobeh)
    End Sub


    Dim WithEvents PopupTMdrak As dlgEmpMenuCode
    Private Sub txtT_Mdrak_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtT_Mdrak.DropDown
        ' The dependent's document box shares the Madrak list with the main document box.
        PopupTMdrak = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Madrak, txtT_Mdrak)
    End Sub

    Dim WithEvents PopupMorkhsy As dlgEmpMenuCode
    Private Sub txtMo_Kind_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMo_Kind.DropDown
        PopupMorkhsy = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Morkhsy, txtMo_Kind)
    End Sub

    Dim WithEvents PopupMamoriat As dlgEmpMenuCode
    Private Sub txtMa_Kind_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMa_Kind.DropDown
        PopupMamoriat = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Mamoriat, txtMa_Kind)
    End Sub

    Dim WithEvents PopupTaMdrak As dlgEmpMenuCode
    Private Sub txtTa_Kind_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTa_Kind.DropDown
        ' The education kind box also reads the Madrak list, not a list of its own.
        PopupTaMdrak = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Madrak, txtTa_Kind)
    End Sub

    Dim WithEvents PopupLbaskar As dlgEmpMenuCode
    Private Sub txtL_No_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_No.DropDown
        ' The military-service number box is the lookup target for the LbasKar list.
        PopupLbaskar = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.LbasKar, txtL_No)
    End Sub

#End Region

End Class
