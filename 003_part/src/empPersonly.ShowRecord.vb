' Loads the personnel list into a sorted grid and shows the selected employee's personal fields
' and six detail tables (dependants, leave, missions, education and more) in tabs. On load,
' SetForm binds each detail DataView to its grid and gives each detail adapter one @No parameter;
' the detail loaders later set that parameter to the code in txtPCode and refill their tables.
' ShowCurrentRecord is the central path: it finds the master row, fills the personal tab, then
' reloads every detail table and its edit fields. Row changes in the master grid and tab switches
' both lead back to it while the form is in Show status.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Class_Library
Imports Component_Library
Imports الماس.clsGeneralModule
Partial Public Class empPersonly
    Inherits clsForm

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can attach to their events with Handles.
    ''' </summary>
    Private WithEvents PopupMenuK, PopupMenuM, PopupMenuT As الماس.dlgAccMenuAcc

    ''' <summary>
    ''' Pairs with Load_SearchInfo at the end of SetForm, so the search settings read on load are
    ''' written back when the form goes away.
    ''' </summary>
    Private Sub empPersonly_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Save_SearchInfo()
    End Sub

    Private Sub empPersonly_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        ' cmP moves the grid also while its tab was never shown; Mono's grid needs its handle for that.
        Dim h As IntPtr = grdPersonly.Handle
        ' SetForm runs before EnableForm and the title code, because the title reads txtPCode,
        ' which SetForm can fill through its first call to grdPersonly_CurrentRowChange.
        SetForm()
        EnableForm(False)
        If txtPCode.Text <> "" Then
            Me.Text = "نمایش مشخصات پرسنل با شماره " & txtPCode.Text
        Else
            Me.Text = "مشخصات پرسنلی"
        End If
        grdAmozesh.Tip = Tip
        grdLbaskar.Tip = Tip
        grdMamoriat.Tip = Tip
        grdMorkhsi.Tip = Tip
        grdPersonly.Tip = Tip
        grdTahsil.Tip = Tip
        grdTakfol.Tip = Tip
        Me.WindowState = FormWindowState.Maximized
        Cursor = Cursors.Default
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The add and delete row buttons apply only to the detail tabs, so they are hidden in Show
        ' status and on the tpPersonl1 and tpShow tabs.
        If Not (frmStatus = FormStatus.Show) And Not (TabControl1.SelectedTab Is tpPersonl1 Or TabControl1.SelectedTab Is tpShow) Then
            btnAddRow.Visible = True
            btnDelRow.Visible = True
        Else
            btnAddRow.Visible = False
            btnDelRow.Visible = False
        End If
        If Not (frmStatus = FormStatus.Show) And TabControl1.SelectedTab Is tpPersonl1 Then
            Exit Sub
        End If
        If frmStatus = FormStatus.Show Then
            ' Reloading here matters because each detail grid handler fills its edit fields only
            ' while its own tab is selected. After the switch, the new tab's handler finds its tab
            ' current and fills its fields. An empty code becomes -1, which makes
            ' ShowCurrentRecord use the master grid's current row.
            ShowCurrentRecord(IIf(txtPCode.Text = "", -1, txtPCode.Text))
        End If
    End Sub

    Private Sub SetForm()
        dtPersonly.Clear()
        sda.Fill(dtPersonly)
        dvPersonly.Table = dtPersonly
        ' Sorting on P_Code is what lets dvPersonly.Find in ShowCurrentRecord locate a row by its
        ' code.
        dvPersonly.Sort = "P_Code"
        dvPersonly.AllowDelete = False
        dvPersonly.AllowNew = False
        grdPersonly.DataSource = dvPersonly
        grdPersonly.TableStyles(0).MappingName = dvPersonly.Table.TableName
        grdPersonly.SetColumnSize = 0
        grdPersonly.Width -= 1
        ' cmP is the currency manager behind grdPersonly, so setting its Position moves the grid's
        ' selected row.
        cmP = CType(BindingContext(dvPersonly), CurrencyManager)

        dvTakfol.Table = dtTakfol
        dvTakfol.AllowDelete = False
        dvTakfol.AllowNew = False
        sdaTakfol.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdTakfol.DataSource = dvTakfol
        grdTakfol.TableStyles(0).MappingName = dvTakfol.Table.TableName
        grdTakfol.SetColumnSize = 0
        grdTakfol.Width -= 1

        dvMorkhsi.Table = dtMorkhsi
        dvMorkhsi.AllowDelete = False
        dvMorkhsi.AllowNew = False
        sdaMorkhsi.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdMorkhsi.DataSource = dvMorkhsi
        grdMorkhsi.TableStyles(0).MappingName = dvMorkhsi.Table.TableName
        grdMorkhsi.SetColumnSize = 0
        grdMorkhsi.Width -= 1

        dvMamoriat.Table = dtMamoriat
        dvMamoriat.AllowDelete = False
        dvMamoriat.AllowNew = False
        sdaMamoriat.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdMamoriat.DataSource = dvMamoriat
        grdMamoriat.TableStyles(0).MappingName = dvMamoriat.Table.TableName
        grdMamoriat.SetColumnSize = 0
        grdMamoriat.Width -= 1
        ' When K_Float is zero the two amount boxes keep their designer mask. Otherwise they
        ' become numeric with at most K_Float decimal digits, for example 2 allows 15.25.
        If KindVahed.K_Float <> 0 Then
            txtMa_Hzenh.MaskType = MaskTextBox.Type.Numeric
            txtMa_Hzenh.MaxFloatLength = KindVahed.K_Float
            txtMa_Mamoriyt.MaskType = MaskTextBox.Type.Numeric
            txtMa_Mamoriyt.MaxFloatLength = KindVahed.K_Float
        End If

        dvTahsil.Table = dtTahsil
        dvTahsil.AllowDelete = False
        dvTahsil.AllowNew = False
        sdaTahsil.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdTahsil.DataSource = dvTahsil
        grdTahsil.TableStyles(0).MappingName = dvTahsil.Table.TableName
        grdTahsil.SetColumnSize = 0
        grdTahsil.Width -= 1

        dvAmozesh.Table = dtAmozesh
        dvAmozesh.AllowDelete = False
        dvAmozesh.AllowNew = False
        sdaAmozesh.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdAmozesh.DataSource = dvAmozesh
        grdAmozesh.TableStyles(0).MappingName = dvAmozesh.Table.TableName
        grdAmozesh.SetColumnSize = 0
        grdAmozesh.Width -= 1

        dvLbaskar.Table = dtLbaskar
        dvLbaskar.AllowDelete = False
        dvLbaskar.AllowNew = False
        sdaLbaskar.SelectCommand.Parameters.Add("@No", SqlDbType.Int)
        grdLbaskar.DataSource = dvLbaskar
        grdLbaskar.TableStyles(0).MappingName = dvLbaskar.Table.TableName
        grdLbaskar.SetColumnSize = 0
        grdLbaskar.Width -= 1

        ' Shows the first record straight after the bind, provided the form is in Show status.
        grdPersonly_CurrentRowChange(Nothing)
        RadioBox_CheckedChanged(Nothing, Nothing)
        Load_SearchInfo()
    End Sub

    ''' <summary>
    ''' no = -1 means "use the master grid's current row". Any other value is looked up as an exact
    ''' P_Code and also moves the grid to that row. An empty master table leaves every field
    ''' untouched.
    ''' </summary>
    Private Sub ShowCurrentRecord(ByVal no As Integer)
        Dim dr() As DataRow
        If dtPersonly.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim drr As DataRow = Nothing
        If no = -1 Then
            ' The current row's code is used as a prefix in a Like filter, and the first row
            ' Select returns is taken.
            drr = dvPersonly.Table.Select("P_Code Like '" & grdPersonly.CurrentItem(0) & "%'")(0)
        Else
            dr = dvPersonly.Table.Select("P_Code = " & no)
            If dr.Length <> 0 Then
                drr = dr(0)
                ' Find returns the row's index in the sorted view, which is the position the
                ' currency manager needs.
                cmP.Position = dvPersonly.Find(dr(0)("P_Code"))
            End If
        End If
        ' When the code is not found, drr stays Nothing. The personal fields then keep their old
        ' values, but the detail tabs below are still reloaded for whatever code txtPCode holds.
        If Not drr Is Nothing Then
            txtPCode.Text = drr("P_Code").ToString
            txtFullName.Text = drr("P_Name") + " " + drr("P_Family")
        End If

        ShowCurrentRecordPersonly(drr)
        ShowCurrentRecordDetail()
        ' The tag keeps the code that was last shown, so later code can compare it with an edited
        ' txtPCode.
        txtPCode.Tag = txtPCode.Text
    End Sub

    ''' <summary>
    ''' The six detail tabs read for the code in txtPCode, as the employee shown or a new one has
    ''' them.
    ''' </summary>
    Private Sub ShowCurrentRecordDetail()
        ' Each panel is cleared first so a detail tab with no rows shows blanks rather than the
        ' previous employee's values.
        ClearTakfol()
        ClearMorkhsi()
        ClearMamoriat()
        ClearTahsil()
        ClearAmozesh()
        ClearLbaskar()
        ShowCurrentRecordPersonlyTakfol()
        ShowCurrentRecordPersonlyMorkhsi()
        ShowCurrentRecordPersonlyMamoriat()
        ShowCurrentRecordPersonlyTahsil()
        ShowCurrentRecordPersonlyAmozesh()
        ShowCurrentRecordPersonlyLbaskar()
    End Sub

    Private Sub ShowCurrentRecordPersonly(ByVal dr As DataRow)
        If dr Is Nothing Then
            Exit Sub
        End If
        ' P_Family, P_Name and P_DateT are assigned without ToString, so these columns are
        ' expected never to be DBNull here.
        txtFamily.Text = dr("P_Family")
        txtName.Text = dr("P_Name")
        txtPdar.Text = dr("P_Pdar").ToString
        txtShnas.Text = dr("P_Shnas").ToString
        txtDateT.Text = dr("P_DateT")
        txtMli.Text = dr("P_Mli").ToString
        txtMhal.Text = dr("P_Mhal").ToString
        txtDein.Text = dr("P_Dein").ToString
        ' P_Gens is used as a Boolean: True checks rdbGensF and False checks rdbGensM, so exactly
        ' one of the two is set.
        rdbGensF.Checked = dr("P_Gens")
        rdbGensM.Checked = Not dr("P_Gens")
        chkTahol.Checked = dr("P_Tahol")
        chkKhdmat.Checked = dr("P_Khdmat")
        txtDateH.Text = dr("P_DateH").ToString
        txtDateE.Text = dr("P_DateE").ToString
        txtDateEGh.Text = dr("P_DateEGh").ToString
        txtKindE.Text = dr("P_KindE").ToString
        txtKindEName.Text = dr("ES_Name").ToString
        txtMdrak.Text = dr("P_Mdrak").ToString
        txtMdrakName.Text = dr("Mad_Name").ToString
        txtMhart.Text = dr("P_Mhart").ToString
        txtMhartName.Text = dr("Mah_Name").ToString
        txtTkhsoss.Text = dr("P_Tkhsoss").ToString
        txtTkhsossName.Text = dr("Tak_Name").ToString
        txtMarkz.Text = dr("P_Markz").ToString
        txtMarkzName.Text = dr("Mar_Name").ToString
        txtVahed.Text = dr("P_Vhed").ToString
        txtVahedName.Text = dr("Vah_Name").ToString
        txtPost.Text = dr("P_Post").ToString
        txtPostName.Text = dr("Pos_Name").ToString
        txtNo.Text = dr("P_No").ToString
        txtBank.Text = dr("P_Bank").ToString
        txtBimeh.Text = dr("P_Bimeh").ToString
        txtShobeh.Text = dr("P_Shobeh").ToString
        txtShobehName.Text = dr("Ban_Name").ToString
        txtSRoz.Text = dr("P_SRoz").ToString
        txtSMah.Text = dr("P_SMah").ToString
        txtSSal.Text = dr("P_SSal").ToString
        txtTel.Text = dr("P_Tel").ToString
        txtMobile.Text = dr("P_Mobile").ToString
        txtAddress.Text = dr("P_Address").ToString
        Me.txtSharh.Text = dr("P_Sharh").ToString
        txtKart.Text = dr("P_Kart").ToString
        txtCodeK.Text = dr("P_Kol").ToString
        ' Each Leave handler is run as if the user had left the box, right after its code is
        ' loaded and before the next code is set.
        txtCodeK_Leave(Nothing, Nothing)
        txtCodeM.Text = dr("P_Moein").ToString
        txtCodeM_Leave(Nothing, Nothing)
        txtCodeT.Text = dr("P_TFzili").ToString
        txtCodeT_Leave(Nothing, Nothing)
        ' The tags record the account codes as loaded, so they can be compared with later edits.
        txtCodeK.Tag = txtCodeK.Text
        txtCodeM.Tag = txtCodeM.Text
        txtCodeT.Tag = txtCodeT.Text
        ' The picture is stored as a byte array and turned into an Image by GeneralModule.SetPic.
        ' DBNull clears the picture box.
        If Not TypeOf dr("P_Pic") Is DBNull Then
            imgPic.Image = CType(GeneralModule.SetPic(CType(dr("P_Pic"), Byte())), Image)
        Else
            imgPic.Image = Nothing
        End If
        txtLVahed.Text = dr("Vah_Name").ToString
        ' In Edit status the three account code boxes stay locked, so they cannot be changed on an
        ' existing record.
        If frmStatus = FormStatus.Edit Then
            txtCodeK.Enabled = False
            txtCodeM.Enabled = False
            txtCodeT.Enabled = False
        End If
    End Sub

    Private Sub ShowCurrentRecordPersonlyTakfol()
        ' The text is passed as is to the Int parameter @No, so txtPCode must hold a number or be
        ' convertible to one when the command runs.
        sdaTakfol.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtTakfol.Clear()
        sdaTakfol.Fill(dtTakfol)
        Dim i As Integer
        ' Radif numbers the fetched rows 1, 2, 3 and so on in table order. The grid handler uses
        ' it as the key in Select("Radif = ..."), so it must be set before that handler runs. The
        ' same pattern repeats in the five loaders below.
        For Each dr As DataRow In dtTakfol.Rows
            i += 1
            dr("Radif") = i
        Next
        ' Fills the tab's edit fields from the grid's current row, but only when this tab is the
        ' selected one.
        grdTakfol_CurrentRowChange(Nothing)
    End Sub

    Private Sub ShowCurrentRecordPersonlyMorkhsi()
        sdaMorkhsi.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtMorkhsi.Clear()
        sdaMorkhsi.Fill(dtMorkhsi)
        Dim i As Integer
        For Each dr As DataRow In dtMorkhsi.Rows
            i += 1
            dr("Radif") = i
        Next
        grdMorkhsi_CurrentRowChange(Nothing)
    End Sub

    Private Sub ShowCurrentRecordPersonlyMamoriat()
        sdaMamoriat.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtMamoriat.Clear()
        sdaMamoriat.Fill(dtMamoriat)
        Dim i As Integer
        For Each dr As DataRow In dtMamoriat.Rows
            i += 1
            dr("Radif") = i
        Next
        grdMamoriat_CurrentRowChange(Nothing)
    End Sub

    Private Sub ShowCurrentRecordPersonlyTahsil()
        sdaTahsil.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtTahsil.Clear()
        sdaTahsil.Fill(dtTahsil)
        Dim i As Integer
        For Each dr As DataRow In dtTahsil.Rows
            i += 1
            dr("Radif") = i
        Next
        grdTahsil_CurrentRowChange(Nothing)
    End Sub

    Private Sub ShowCurrentRecordPersonlyAmozesh()
        sdaAmozesh.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtAmozesh.Clear()
        sdaAmozesh.Fill(dtAmozesh)
        Dim i As Integer
        For Each dr As DataRow In dtAmozesh.Rows
            i += 1
            dr("Radif") = i
        Next
        grdAmozesh_CurrentRowChange(Nothing)
    End Sub

    Private Sub ShowCurrentRecordPersonlyLbaskar()
        sdaLbaskar.SelectCommand.Parameters(0).Value = txtPCode.Text
        dtLbaskar.Clear()
        sdaLbaskar.Fill(dtLbaskar)
        Dim i As Integer
        For Each dr As DataRow In dtLbaskar.Rows
            i += 1
            dr("Radif") = i
        Next
        grdLbaskar_CurrentRowChange(Nothing)
    End Sub

    ''' <summary>
    ''' Reacts only in Show status. There it reloads from the grid's current row and updates the
    ''' title the same way Load does. ws is set on every call, whatever the status.
    ''' </summary>
    Private Sub grdPersonly_CurrentRowChange(ByVal e As System.EventArgs) Handles grdPersonly.CurrentRowChange
        If frmStatus = FormStatus.Show Then
            ShowCurrentRecord(-1)
            If txtPCode.Text <> "" Then
                Me.Text = "نمایش مشخصات پرسنل با شماره " & txtPCode.Text
            Else
                Me.Text = "مشخصات پرسنلی"
            End If
        End If
        ws = True
    End Sub

    Private Sub grdTakfol_CurrentRowChange(ByVal e As System.EventArgs) Handles grdTakfol.CurrentRowChange
        ' Every detail handler returns at once unless its own tab is selected. The fields are
        ' filled instead when the tab is switched to, through TabControl1_SelectedIndexChanged.
        If TabControl1.SelectedTab IsNot tpTakfol Then Exit Sub
        ' A blank first cell on the current grid row is treated like an empty table, so the panel
        ' is cleared.
        If dtTakfol.Rows.Count = 0 OrElse grdTakfol.CurrentItem(0).ToString = "" Then
            ClearTakfol()
        Else
            Dim dr() As DataRow = dtTakfol.Select("Radif = " & grdTakfol.CurrentItem(0))
            txtT_NameT.Text = dr(0)("T_NameT").ToString
            txtT_DateT.Text = dr(0)("T_DateT").ToString
            txtT_Kar.Text = dr(0)("T_Kar").ToString
            txtT_Mdrak.Text = dr(0)("Mad_Code").ToString
            txtT_MdrakName.Text = dr(0)("Mad_Name").ToString
            ' T_Nsbat values 1, 2 and 3 select rdbT_Nsbat0, 1 and 2. Any other value selects
            ' rdbT_Nsbat3. For example, 4 checks rdbT_Nsbat3.
            If dr(0)("T_Nsbat") = 1 Then
                rdbT_Nsbat0.Checked = True
            ElseIf dr(0)("T_Nsbat") = 2 Then
                rdbT_Nsbat1.Checked = True
            ElseIf dr(0)("T_Nsbat") = 3 Then
                rdbT_Nsbat2.Checked = True
            Else
                rdbT_Nsbat3.Checked = True
            End If
            ' T_Gens 0 checks rdbT_Gens0, and every other value checks rdbT_Gens1.
            If dr(0)("T_Gens") = 0 Then
                rdbT_Gens0.Checked = True
            Else
                rdbT_Gens1.Checked = True
            End If
            ' Showing a saved row disables the panel's OK button and marks the panel as Show, the
            ' same as in the other detail handlers.
            btnOKTakfol.Enabled = False
            stTakfol = FormStatus.Show
        End If
    End Sub

    Private Sub grdMorkhsi_CurrentRowChange(ByVal e As System.EventArgs) Handles grdMorkhsi.CurrentRowChange
        If TabControl1.SelectedTab IsNot tpMorkhsi Then Exit Sub
        If dtMorkhsi.Rows.Count = 0 OrElse grdMorkhsi.CurrentItem(0).ToString = "" Then
            ClearMorkhsi()
        Else
            Dim dr() As DataRow = dtMorkhsi.Select("Radif = " & grdMorkhsi.CurrentItem(0))
            txtMo_Kind.Text = dr(0)("Mo_Kind").ToString
            txtMo_KindName.Text = dr(0)("Mor_Name").ToString
            txtMo_DateS.Text = dr(0)("Mo_DateS").ToString
            txtMo_DateE.Text = dr(0)("Mo_DateE").ToString
            txtMo_Roz.Text = dr(0)("Mo_Roz").ToString
            txtMo_Sharh.Text = dr(0)("Mo_Sharh").ToString
            btnOKMorkhsi.Enabled = False
            stMorkhsi = FormStatus.Show
        End If
    End Sub

    Private Sub grdMamoriat_CurrentRowChange(ByVal e As System.EventArgs) Handles grdMamoriat.CurrentRowChange
        If TabControl1.SelectedTab IsNot tpMamoriat Then Exit Sub
        If dtMamoriat.Rows.Count = 0 OrElse grdMamoriat.CurrentItem(0).ToString = "" Then
            ClearMamoriat()
        Else
            Dim dr() As DataRow = dtMamoriat.Select("Radif = " & grdMamoriat.CurrentItem(0))
            txtMa_Kind.Text = dr(0)("Ma_Kind").ToString
            txtMa_KindName.Text = dr(0)("Mam_Name").ToString
            txtMa_Year.Text = dr(0)("Ma_Year").ToString
            txtMa_Mon.Text = dr(0)("Ma_Mon").ToString
            txtMa_DateS.Text = dr(0)("Ma_DateS").ToString
            txtMa_DateE.Text = dr(0)("Ma_DateE").ToString
            txtMa_Modat.Text = dr(0)("Ma_Modat").ToString
            txtMa_Sharh.Text = dr(0)("Ma_Sharh").ToString
            txtMa_Hzenh.Text = dr(0)("Ma_Hzenh").ToString
            txtMa_Mamoriyt.Text = dr(0)("Ma_Mamoriat").ToString
            txtMa_Kol.Text = dr(0)("Ma_Kol").ToString
            ' Mam_Mab passes through Int2Money before display, unlike the other mission fields,
            ' which are shown as raw text.
            txtMa_Mab.Text = Int2Money(dr(0)("Mam_Mab").ToString)
            btnOKMamoriat.Enabled = False
            stMamoriat = FormStatus.Show
        End If
    End Sub

    Private Sub grdTahsil_CurrentRowChange(ByVal e As System.EventArgs) Handles grdTahsil.CurrentRowChange
        If TabControl1.SelectedTab IsNot tpTahsil Then Exit Sub
        If dtTahsil.Rows.Count = 0 OrElse grdTahsil.CurrentItem(0).ToString = "" Then
            ClearTahsil()
        Else
            Dim dr() As DataRow = dtTahsil.Select("Radif = " & grdTahsil.CurrentItem(0))
            txtTa_Kind.Text = dr(0)("Ta_Kind").ToString
            txtTa_KindName.Text = dr(0)("Mad_Name").ToString
            txtTa_Year.Text = dr(0)("Ta_Year").ToString
            txtTa_DateE.Text = dr(0)("Ta_DateE").ToString
            txtTa_Moadel.Text = dr(0)("Ta_Moadel").ToString
            txtTa_Mahal.Text = dr(0)("Ta_Mahal").ToString
            txtTa_Sharh.Text = dr(0)("Ta_Shrh").ToString
            ' Ta_Khdmat is assigned straight to Checked, so it must hold a Boolean value rather
            ' than DBNull.
            chkTa_Khdmat.Checked = dr(0)("Ta_Khdmat")
            btnOKTahsil.Enabled = False
            stTahsil = FormStatus.Show
        End If
    End Sub

End Class
