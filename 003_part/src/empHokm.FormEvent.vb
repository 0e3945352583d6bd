' Loads decree headers joined to personnel records into the top grid, prepares an empty item table
' for the second grid, and switches which fields and buttons can be used based on the shared
' status value. On load, the decimal setting for colMab2 is applied first, then SetData binds both
' grids, then EnabledForm sets control states. ClearForm empties the inputs and item rows but
' keeps the item table's columns. The header data lives in dsHdr/dvHdr with cm tracking the
' current row, and the item rows live in dtITM/dvITM.
Imports Component_Library

Partial Public Class empHokm
    Inherits clsForm

#Region " Tanzimat DataGrid "

    Private Sub SetData()
        ' P_FullName joins family and name. Date1 and Date2 are "year/month" text built with Str,
        ' which adds a leading space that LTrim removes, so year 1400 and month 7 give "1400/7"
        ' with no zero padding. Headers without a matching Personly row are left out by the inner
        ' join.
        sdaHdr.SelectCommand.CommandText = " Select P_Family + ' ' + P_Name As P_FullName, LTrim(Str(H1_Year1)) + '/' + LTrim(Str(H1_Mon1)) AS Date1, LTrim(Str(H1_Year2)) + '/' + LTrim(Str(H1_Mon2)) AS Date2, *  From Hokm1 Join Personly On P_Code = H1_Code Order By H1_Date"
        ' Clearing before Fill stops a repeated call from adding duplicate header rows.
        dsHdr.Clear()
        sdaHdr.Fill(dsHdr)
        dvHdr = dsHdr.Tables(0).DefaultView
        grdHdr.DataSource = dvHdr
        ' The style only applies when its MappingName equals the filled table's name.
        grdHdr.TableStyles(0).MappingName = dvHdr.Table.TableName
        ' cm is taken from the BindingContext entry for this exact dvHdr instance, so it has to be
        ' read after dvHdr is assigned.
        cm = CType(BindingContext.Item(dvHdr), CurrencyManager)


        ' Adding a column by name only gives it the String type, so every item value is stored as
        ' text.
        dtITM.Columns.Add("Radif")
        dtITM.Columns.Add("Fil_Code")
        dtITM.Columns.Add("Fil_Name")
        dtITM.Columns.Add("H2_Mab1")
        dtITM.Columns.Add("H2_Mab2")
        dtITM.Columns.Add("H2_Shrh")
        dtITM.Columns.Add("H2_Repet")
        dtITM.Columns.Add("H2_Del")

        dvITM.Table = dtITM
        ' The grid cannot add or delete rows itself, so row changes have to go through dtITM.
        dvITM.AllowDelete = False
        dvITM.AllowNew = False

        grdITM.DataSource = dvITM
        grdITM.TableStyles(0).MappingName = dvITM.Table.TableName
        grdITM.SetColumnSize = 0
    End Sub

#End Region

#Region " Form Event "
    Private Sub empHokm_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles MyBase.Load

        Me.UseWaitCursor = True

        ' With K_Float at zero, colMab2 keeps its designer mask; otherwise it becomes a currency
        ' mask with K_Float decimal places.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            colMab2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.CurrencyType
            colMab2.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If

        grdHdr.Tip = الماس.clsGeneralModule.Tip
        grdITM.Tip = الماس.clsGeneralModule.Tip

        ' SetData must come before EnabledForm, because the Edit case reads grdHdr.CurrentItem
        ' from the bound grid.
        SetData()

        EnabledForm()

        WindowState = FormWindowState.Maximized

        Me.UseWaitCursor = False

    End Sub
    Private Sub ClearForm()
        txtNo.Text = ""
        ' The date box is reset to its mask placeholder rather than to empty text.
        txtDate.Text = "__/__/__"
        txtYear1.Text = ""
        txtMon1.Text = ""
        txtYear2.Text = ""
        txtMon2.Text = ""
        txtYear3.Text = ""
        txtMon3.Text = ""
        txtPCode.Text = ""
        ' Each lookup box has its Tag cleared along with its Text and its paired name box, so no
        ' earlier value is left behind.
        txtPCode.Tag = ""
        txtPName.Text = ""
        txtShrh.Text = ""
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
        ' dtITM.Clear removes the item rows but keeps the columns added by SetData.
        lblSum.Text = "0"
        dtITM.Clear()
    End Sub
    Private Sub EnabledForm()

        ' New and Edit enable the same controls and differ only in the title. Show disables every
        ' field, makes the item grid read-only, and swaps which buttons are visible.
        Select Case status
            Case Type.[New]
                lblTitle.Text = "صدور حکم کارگزینی جدید"
                txtNo.Enabled = True
                txtDate.Enabled = True
                txtYear1.Enabled = True
                txtMon1.Enabled = True
                txtYear2.Enabled = True
                txtMon2.Enabled = True
                txtYear3.Enabled = True
                txtMon3.Enabled = True
                txtShrh.Enabled = True
                txtKindE.Enabled = True
                txtMdrak.Enabled = True
                txtMhart.Enabled = True
                txtTkhsoss.Enabled = True
                txtMarkz.Enabled = True
                txtVahed.Enabled = True
                txtPost.Enabled = True
                txtPCode.Enabled = True
                btnDelRow.Visible = True
                btnAddRow.Visible = True
                btnOK.Visible = True
                btnCancel.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False
                btnPrintEnabled = False
                btnRefreshEnabled = False
                grdITM.ReadOnly = False

            Case Type.Edit
                ' IIf evaluates both branches, so grdHdr.CurrentItem(0) is read even when the
                ' second tab is selected and txtNo is the one used.
                lblTitle.Text = " ویرایش حکم کارگزینی " + IIf(TabPage.SelectedIndex = 0, grdHdr.CurrentItem(0), txtNo.Text)
                txtNo.Enabled = True
                txtDate.Enabled = True
                txtYear1.Enabled = True
                txtMon1.Enabled = True
                txtYear2.Enabled = True
                txtMon2.Enabled = True
                txtYear3.Enabled = True
                txtMon3.Enabled = True
                txtShrh.Enabled = True
                txtKindE.Enabled = True
                txtMdrak.Enabled = True
                txtMhart.Enabled = True
                txtTkhsoss.Enabled = True
                txtMarkz.Enabled = True
                txtVahed.Enabled = True
                txtPost.Enabled = True
                txtPCode.Enabled = True
                btnDelRow.Visible = True
                btnAddRow.Visible = True
                btnOK.Visible = True
                btnCancel.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False
                btnPrintEnabled = False
                btnRefreshEnabled = False
                grdITM.ReadOnly = False

            Case Type.Show
                ' The number of the decree on screen (txtNo) is added to the title only when the
                ' second tab is selected.
                If TabPage.SelectedIndex = 1 Then
                    lblTitle.Text = " نمایش حکم کارگزینی " + txtNo.Text
                Else
                    lblTitle.Text = " حکم کارگزینی"
                End If
                ' Every input is disabled here, so in this state the on-screen decree cannot be
                ' changed.
                txtNo.Enabled = False
                txtDate.Enabled = False
                txtYear1.Enabled = False
                txtMon1.Enabled = False
                txtYear2.Enabled = False
                txtMon2.Enabled = False
                txtYear3.Enabled = False
                txtMon3.Enabled = False
                txtShrh.Enabled = False
                txtKindE.Enabled = False
                txtMdrak.Enabled = False
                txtMhart.Enabled = False
                txtTkhsoss.Enabled = False
                txtMarkz.Enabled = False
                txtVahed.Enabled = False
                txtPost.Enabled = False
                txtPCode.Enabled = False
                btnDelRow.Visible = False
                btnAddRow.Visible = False
                btnOK.Visible = False
                btnCancel.Visible = False
                btnDelete.Visible = True
                btnEdit.Visible = True
                btnNew.Visible = True
                btnPrintEnabled = True
                btnRefreshEnabled = True
                grdITM.ReadOnly = True
        End Select
    End Sub

#End Region

#Region " Call Popup "
    ''' <summary>
    ''' Declaring these WithEvents lets Handles clauses subscribe to each dialog once an instance is
    ''' assigned.
    ''' </summary>
    Dim WithEvents PopupPerson As dlgEmpMenuCode
    Dim WithEvents PopupKindE As dlgEmpMenuCode
    Dim WithEvents PopupMhart As dlgEmpMenuCode

#End Region


End Class
