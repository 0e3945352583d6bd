' Lookup and validation handlers for the criteria fields of the rptfrmStrMIS report form: a group
' range, a second code range, Anbar, Moshtari and two Daftar/year pickers. The report kind held in
' cName decides which picker dialog a drop-down opens and which table a typed code is checked
' against. When a picker closes with a code, its Closed handler copies the code and title into the
' boxes. For the two range fields it then calls the matching Leave handler, which re-reads the row
' from the DBYear connection using a parameterised @Code. The Daftar handlers rebuild the year
' lists from DBBase whenever the selection changes, filtered by the user's companies unless the
' login is an administrator.
Imports System.Data.SqlClient
Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' Report kinds the form serves, with explicit values 0 to 10; every handler below compares
    ''' cName against them. RptMISHsbPrsn is the kind that switches the range fields to
    ''' GorohPCodeG/GorohM and HesabKCode/Moshtari sources, while the other ten share
    ''' GorohCode/GorohK and Kala.
    ''' </summary>
    Public Enum RptName
        RptMizanForosh = 0
        RptMISHsbPrsn = 1
        RptMISForosh = 2
        RptKharidForosh = 3
        RptSodKala = 4
        RptDiffForsoh = 5
        RptSefareshKala = 6
        RptSefareshMonth = 7
        RptDiffKhridFrshPishbini = 8
        RptKhMonth = 9
        RptFMonth = 10
    End Enum
#End Region

#Region "PopupMenu's"
#End Region

#Region "txtFromGrp"
    ''' <summary>
    ''' The dialog is only constructed here; its choice arrives later through the Closed handler of
    ''' whichever field holds it. A cName outside both cases opens nothing.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        Select Case cName
            Case RptName.RptMizanForosh, RptName.RptMISForosh, RptName.RptKharidForosh, RptName.RptSodKala, RptName.RptDiffForsoh, RptName.RptSefareshKala, RptName.RptSefareshMonth, RptName.RptDiffKhridFrshPishbini, RptName.RptKhMonth, RptName.RptFMonth
                PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohCode, "", 2, txtFromGrp)
            Case RptName.RptMISHsbPrsn
                PopupMenuFGrpP = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohPCodeG, "", 2, txtFromGrp)
        End Select
    End Sub

    ''' <summary>
    ''' Upper-bound counterpart of txtFromGrp_DropDown, passing 8 instead of 2 as the third
    ''' argument. Both branches store the dialog in PopupMenuTGrp, so PopupMenuTGrp_Closed receives
    ''' the pick in either case.
    ''' </summary>
    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        Select Case cName
            Case RptName.RptMizanForosh, RptName.RptMISForosh, RptName.RptKharidForosh, RptName.RptSodKala, RptName.RptDiffForsoh, RptName.RptSefareshKala, RptName.RptSefareshMonth, RptName.RptDiffKhridFrshPishbini, RptName.RptKhMonth, RptName.RptFMonth
                PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohCode, "", 8, txtToGrp)
            Case RptName.RptMISHsbPrsn
                PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohPCodeG, "", 8, txtToGrp)
        End Select
    End Sub
    ''' <summary>
    ''' An empty returnCode means nothing was chosen, so the boxes keep their values. Otherwise the
    ''' code and title are copied, and txtFromGrp_Leave is called with Nothing arguments to re-read
    ''' the row, replacing both with the stored values. The dialog is disposed whether or not a code
    ''' came back, and the drop-down handler builds a fresh one each time.
    ''' </summary>
    Private Sub PopupMenuFGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    ''' <summary>
    ''' Same copy, revalidate and dispose flow for the upper bound, ending in txtToGrp_Leave.
    ''' </summary>
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    ''' <summary>
    ''' Receives the RptMISHsbPrsn lower-bound pick; the Leave call then checks it against GorohM.
    ''' </summary>
    Private Sub PopupMenuFGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrpP.Closed
        If PopupMenuFGrpP.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrpP.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrpP.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrpP.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as PopupMenuTGrp_Closed, for a dialog held in PopupMenuTGrpP.
    ''' </summary>
    Private Sub PopupMenuTGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrpP.Closed
        If PopupMenuTGrpP.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrpP.returnCode
            txtTitleToGrp.Text = PopupMenuTGrpP.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrpP.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on focus loss and after a picker closes, so typed and picked codes pass through the
    ''' same check.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        ' Clearing the code also clears the title and skips the query, so an empty bound needs no
        ' database round trip.
        If txtFromGrp.Text = "" Then txtTitleFromGrp.Text = "" : Exit Sub
        ' The ten shared report kinds check the code against GorohK; RptMISHsbPrsn, or any other
        ' cName, checks GorohM. ExecuteReader needs the shared DBYear connection to be open
        ' already.
        Dim Cm = New SqlCommand(IIf(cName = RptName.RptMizanForosh Or cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Or cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala Or cName = RptName.RptSefareshKala Or cName = RptName.RptSefareshMonth Or cName = RptName.RptDiffForsoh, "Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", "Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code"), الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        ' ExecuteReader is outside the Try, so a database error here propagates to the caller
        ' instead of being swallowed.
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            ' Blanking first means a failed lookup leaves the title empty rather than showing the
            ' previous group's name.
            txtTitleFromGrp.Text = ""
            dr.Read()
            ' When no row matches, Read returns False and dr.Item throws; the empty Catch swallows
            ' it. For example, a code absent from GorohK ends with an empty title box and the
            ' typed code left as it is. A null name fails the same way on conversion to String.
            txtTitleFromGrp.Text = dr.Item(0)
            ' Writes back the code as the table stores it, replacing what was typed.
            txtFromGrp.Text = dr.Item(1)
        Catch : End Try
        ' Closing the reader frees the connection for the next command. A reader left open would
        ' block further commands on it unless multiple active result sets are enabled.
        dr.Close()
    End Sub

    ''' <summary>
    ''' Upper-bound twin of txtFromGrp_Leave, with the same table choice and the same silent
    ''' handling of unknown codes.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then txtTitleToGrp.Text = "" : Exit Sub
        Dim Cm = New SqlCommand(IIf(cName = RptName.RptMizanForosh Or cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Or cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala Or cName = RptName.RptSefareshKala Or cName = RptName.RptSefareshMonth Or cName = RptName.RptDiffForsoh, "Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", "Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code"), الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            dr.Read()
            txtTitleToGrp.Text = dr.Item(0)
            txtToGrp.Text = dr.Item(1)
        Catch : End Try
        dr.Close()
    End Sub
#End Region

#Region "txtFromKala"
    ''' <summary>
    ''' For the ten shared kinds the range comes from Kala via dlgStrMenuKala. For RptMISHsbPrsn the
    ''' same boxes take HesabKCode codes through dlgAccMenuCode, and the Leave handlers switch to
    ''' Moshtari to match.
    ''' </summary>
    Private Sub txtFromKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKala.DropDown
        Select Case cName
            Case RptName.RptMizanForosh, RptName.RptMISForosh, RptName.RptKharidForosh, RptName.RptSodKala, RptName.RptDiffForsoh, RptName.RptSefareshKala, RptName.RptSefareshMonth, RptName.RptDiffKhridFrshPishbini, RptName.RptKhMonth, RptName.RptFMonth
                PopupMenuFKala = New الماس.dlgStrMenuKala(txtFromKala)
            Case RptName.RptMISHsbPrsn
                PopupMenuFPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.HesabKCode, "", 2, txtFromKala)
        End Select
    End Sub

    ''' <summary>
    ''' Upper-bound twin of txtFromKala_DropDown, with the same report split.
    ''' </summary>
    Private Sub txtToKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKala.DropDown
        Select Case cName
            Case RptName.RptMizanForosh, RptName.RptMISForosh, RptName.RptKharidForosh, RptName.RptSodKala, RptName.RptDiffForsoh, RptName.RptSefareshKala, RptName.RptSefareshMonth, RptName.RptDiffKhridFrshPishbini, RptName.RptKhMonth, RptName.RptFMonth
                PopupMenuTKala = New الماس.dlgStrMenuKala(txtToKala)
            Case RptName.RptMISHsbPrsn
                PopupMenuTPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.HesabKCode, "", 2, txtToKala)
        End Select
    End Sub
    ''' <summary>
    ''' Same copy, revalidate and dispose flow as the group pickers, ending in txtFromKala_Leave.
    ''' </summary>
    Private Sub PopupMenuFKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFKala.Closed
        If PopupMenuFKala.returnCode <> "" Then
            txtFromKala.Text = PopupMenuFKala.returnCode
            txtTitleFromKala.Text = PopupMenuFKala.returnTitle
            txtFromKala_Leave(Nothing, Nothing)
        End If
        PopupMenuFKala.Dispose()
    End Sub

    Private Sub PopupMenuTKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTKala.Closed
        If PopupMenuTKala.returnCode <> "" Then
            txtToKala.Text = PopupMenuTKala.returnCode
            txtTitleToKala.Text = PopupMenuTKala.returnTitle
            txtToKala_Leave(Nothing, Nothing)
        End If
        PopupMenuTKala.Dispose()
    End Sub

    ''' <summary>
    ''' Receives the RptMISHsbPrsn pick for the lower bound; txtFromKala_Leave then looks it up in
    ''' Moshtari.
    ''' </summary>
    Private Sub PopupMenuFPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFPrsn.Closed
        If PopupMenuFPrsn.returnCode <> "" Then
            txtFromKala.Text = PopupMenuFPrsn.returnCode
            txtTitleFromKala.Text = PopupMenuFPrsn.returnTitle
            txtFromKala_Leave(Nothing, Nothing)
        End If
        PopupMenuFPrsn.Dispose()
    End Sub

    Private Sub PopupMenuTPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTPrsn.Closed
        If PopupMenuTPrsn.returnCode <> "" Then
            txtToKala.Text = PopupMenuTPrsn.returnCode
            txtTitleToKala.Text = PopupMenuTPrsn.returnTitle
            txtToKala_Leave(Nothing, Nothing)
        End If
        PopupMenuTPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' Checks Kala for the ten shared kinds and Moshtari otherwise, reading name then code. The
    ''' empty-input, unknown-code and reader rules are those of txtFromGrp_Leave.
    ''' </summary>
    Private Sub txtFromKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKala.Leave
        If txtFromKala.Text = "" Then txtTitleFromKala.Text = "" : Exit Sub
        Dim Cm = New SqlCommand(IIf(cName = RptName.RptMizanForosh Or cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Or cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala Or cName = RptName.RptSefareshKala Or cName = RptName.RptSefareshMonth Or cName = RptName.RptDiffForsoh, "Select K_Name ,K_Code From Kala Where K_Code = @Code", "Select M_Name ,M_Code From Moshtari Where M_Code = @Code"), الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", txtFromKala.Text)
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            txtTitleFromKala.Text = ""
            dr.Read()
            txtTitleFromKala.Text = dr.Item(0)
            txtFromKala.Text = dr.Item(1)
        Catch : End Try
        dr.Close()
    End Sub

    ''' <summary>
    ''' Upper-bound twin of txtFromKala_Leave.
    ''' </summary>
    Private Sub txtToKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKala.Leave
        If txtToKala.Text = "" Then txtTitleToKala.Text = "" : Exit Sub
        Dim Cm = New SqlCommand(IIf(cName = RptName.RptMizanForosh Or cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Or cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala Or cName = RptName.RptSefareshKala Or cName = RptName.RptSefareshMonth Or cName = RptName.RptDiffForsoh, "Select K_Name ,K_Code From Kala Where K_Code = @Code", "Select M_Name ,M_Code From Moshtari Where M_Code = @Code"), الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", txtToKala.Text)
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            txtTitleToKala.Text = ""
            dr.Read()
            txtTitleToKala.Text = dr.Item(0)
            txtToKala.Text = dr.Item(1)
        Catch : End Try
        dr.Close()
    End Sub


#End Region

#Region "Anbar"
    ''' <summary>
    ''' Only seven kinds open the Anbar picker; for RptDiffForsoh, RptSefareshKala and
    ''' RptSefareshMonth the drop-down opens nothing. For RptMISHsbPrsn the box takes a Kala code
    ''' through dlgStrMenuKala instead.
    ''' </summary>
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        Select Case cName
            Case RptName.RptMizanForosh, RptName.RptMISForosh, RptName.RptKharidForosh, RptName.RptSodKala, RptName.RptDiffKhridFrshPishbini, RptName.RptKhMonth, RptName.RptFMonth
                PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
            Case RptName.RptMISHsbPrsn
                PopupMenuKala = New الماس.dlgStrMenuKala(cmbAnbar)
        End Select
    End Sub
    ''' <summary>
    ''' Copies code and title only; unlike the range pickers it does not call cmbAnbar_Leave, so the
    ''' pick is not re-read from the table.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbAnbar.Text = PopupMenu.returnCode
            txtAnbar.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnCode <> "" Then
            cmbAnbar.Text = PopupMenuKala.returnCode
            txtAnbar.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub
    ''' <summary>
    ''' The same seven kinds as the drop-down check Anbar. Every other cName checks Kala, including
    ''' the three for which the drop-down opens nothing. Columns come back code first and name
    ''' second, the reverse of the range lookups.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub
        Dim Cm = New SqlCommand(IIf(cName = RptName.RptMizanForosh Or cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Or cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala, "Select A_Code, A_Name From Anbar Where A_Code = @Code", "Select K_Code, K_Name From Kala Where K_Code = @Code"), الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            dr.Read()
            txtAnbar.Text = dr.Item(1)
            cmbAnbar.Text = dr.Item(0)
        Catch
            ' Unlike the range fields, an unmatched code or null value clears both boxes, so an
            ' unknown Anbar code does not stay in the box.
            cmbAnbar.Text = ""
            txtAnbar.Text = ""
        End Try
        dr.Close()
    End Sub
#End Region

#Region "Moshtari"
    ''' <summary>
    ''' Always opens the HesabKCode picker, whatever cName holds.
    ''' </summary>
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.DropDown
        PopupMenuPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.HesabKCode, "", 2, cmbMoshtari)
    End Sub
    ''' <summary>
    ''' Copies code and title without calling txtCode_Leave, so the pick is not re-read.
    ''' </summary>
    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            cmbMoshtari.Text = PopupMenuPrsn.returnCode
            txtMoshtari.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub
    ''' <summary>
    ''' Same copy-and-dispose flow for the PopupMenuKala2 dialog, writing into the Moshtari boxes.
    ''' </summary>
    Private Sub PopupMenuKala2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala2.Closed
        If PopupMenuKala2.returnCode <> "" Then
            cmbMoshtari.Text = PopupMenuKala2.returnCode
            txtMoshtari.Text = PopupMenuKala2.returnTitle
        End If
        PopupMenuKala2.Dispose()
    End Sub
    ''' <summary>
    ''' Always checks Moshtari, whatever cName holds. As with the range fields, an unknown code
    ''' leaves the title blank and keeps the typed code.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.Leave
        If cmbMoshtari.Text = "" Then txtMoshtari.Text = "" : Exit Sub
        Dim Cm = New SqlCommand("Select M_Code, M_Name From Moshtari Where M_Code = @Code", الماس.clsGeneralModule.DBYear)
        Cm.Parameters.AddWithValue("@Code", cmbMoshtari.Text)
        Dim dr As SqlDataReader = Cm.ExecuteReader
        Try
            txtMoshtari.Text = ""
            dr.Read()
            cmbMoshtari.Text = dr.Item(0)
            txtMoshtari.Text = dr.Item(1)
        Catch : End Try
        dr.Close()
    End Sub
#End Region

#Region "AnnualPeriod"

    ''' <summary>
    ''' Runs whenever the Daftar selection changes, rebuilding txtYear1 from the DBBase connection.
    ''' </summary>
    Private Sub cmbDaftar1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaftar1.SelectedIndexChanged
        Dim Adp As SqlDataAdapter
        Dim Dr As DataRow
        Dim Ds As New DataSet
        ' The adapter starts with empty command text; the real query is set below once the login's
        ' role is known.
        Adp = New SqlDataAdapter("", الماس.clsGeneralModule.DBBase)
        ' Administrators get each distinct year recorded for the Daftar. Other users get only rows
        ' for companies linked to their user through UserCompany. That query has no Distinct, so a
        ' year shared by several linked companies appears once per matching row.
        If الماس.clsGeneralModule.sysLogin.IsAdministrator Then
            Adp.SelectCommand.CommandText = "Select Distinct Y_Year From SysYear  Where Y_Daftar = @Daftar"
        Else
            With Adp.SelectCommand
                .CommandText = "Select * From SysYear Inner Join UserCompany On Y_Company = C_ID  Where U_No = @UserID and Y_Daftar = @Daftar"
                .Parameters.AddWithValue("@UserID", الماس.clsGeneralModule.sysLogin.UserID)
            End With
        End If
        ' @Daftar is added in both branches; @UserID exists only on the non-administrator query.
        Adp.SelectCommand.Parameters.AddWithValue("@Daftar", cmbDaftar1.IteamTag())
        ' Fill opens the connection itself if it is closed and leaves it as it found it; the
        ' single result set lands in Tables(0).
        Adp.Fill(Ds)
        ' Clearing first keeps years from the previously selected Daftar out of the list.
        txtYear1.Items.Clear()
        For Each Dr In Ds.Tables(0).Rows
            txtYear1.Items.Add(Dr("Y_Year"))
            ' Setting SelectedIndex on every pass keeps the first year selected. With no rows the
            ' list stays empty, with nothing selected.
            txtYear1.SelectedIndex = 0
        Next
    End Sub
    ''' <summary>
    ''' Same query and list rebuild as cmbDaftar1_SelectedIndexChanged, for the second Daftar and
    ''' txtYear2.
    ''' </summary>
    Private Sub cmbDaftar2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaftar2.SelectedIndexChanged
        Dim Adp As SqlDataAdapter
        Dim Dr As DataRow
        Dim Ds As New DataSet
        Adp = New SqlDataAdapter("", الماس.clsGeneralModule.DBBase)
        If الماس.clsGeneralModule.sysLogin.IsAdministrator Then
            Adp.SelectCommand.CommandText = "Select Distinct Y_Year From SysYear  Where Y_Daftar = @Daftar"
        Else
            With Adp.SelectCommand
                .CommandText = "Select * From SysYear Inner Join UserCompany On Y_Company = C_ID  Where U_No = @UserID and Y_Daftar = @Daftar"
                .Parameters.AddWithValue("@UserID", الماس.clsGeneralModule.sysLogin.UserID)
            End With
        End If
        Adp.SelectCommand.Parameters.AddWithValue("@Daftar", cmbDaftar2.IteamTag())
        Adp.Fill(Ds)
        txtYear2.Items.Clear()
        For Each Dr In Ds.Tables(0).Rows
            txtYear2.Items.Add(Dr("Y_Year"))
            txtYear2.SelectedIndex = 0
        Next
    End Sub
#End Region

#Region "CheckForAnbarCount"
    ''' <summary>
    ''' Pre-fills the Anbar fields when exactly one Anbar row has A_Flag = 1; with zero or several
    ''' rows the fields keep what they hold. Any error, including a query failure, is swallowed,
    ''' leaving the fields unchanged.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim adp As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", الماس.clsGeneralModule.DBYear)
        Dim ds As New DataSet

        Try
            adp.Fill(ds)
            ' Example: one flagged row puts its A_Code in cmbAnbar and its A_Name in txtAnbar,
            ' while two flagged rows leave both untouched.
            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = ds.Tables(0).Rows(0).Item(1)
            End If

        Catch
        End Try
    End Sub
#End Region

End Class
