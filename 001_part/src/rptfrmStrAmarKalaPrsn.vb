' Builds a per-item summary report from invoice lines (Factor2 joined to Kala and Factor1) and
' shows it in a Crystal Reports viewer. The report can be filtered by warehouse, center, invoice
' number range, customer, document kind, item code range, dates, currency and account. btnOK_Click
' assembles the SQL text and its parameter list into class fields, and OpenReport then reads them,
' so the click handler must always run first. The Formname chosen in the constructor selects the
' variant: stock values lines by FK_Mab and adds a GetMojodi balance column, while the currency
' variant values them by FK_Arz and shows the currency panel. Each lookup box opens a popup dialog
' whose Closed event copies code and title into paired controls, and each Leave handler re-reads a
' typed code from the database.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Threading
Imports Component_Library
Imports الماس
Public Class rptfrmStrAmarKalaPrsn
    ''' <summary>
    ''' The two report variants. The value is fixed at construction and read by Load, btnOK_Click
    ''' and OpenReport to choose the query, the panel visibility and the report class.
    ''' </summary>
    Enum frmname
        frmArzTKala
        frmStrTKala
    End Enum
    ''' <summary>
    ''' The caller must pass the variant here; no other shown code changes Formname afterwards.
    ''' </summary>
    Sub New(ByVal myFormname As frmname)
        Formname = New frmname
        Formname = myFormname
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Handle returned by frmMain.StartLoadReport. It must be handed back to EndLoadReport on every
    ''' exit path of OpenReport and is cleared afterwards.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread
    ''' <summary>
    ''' These five captions are captured in btnOK_Click from the filter controls and passed to the
    ''' report as display parameters in OpenReport.
    ''' </summary>
    Dim arz As String
    Dim kindSanad As String
    Dim prsn As String
    Dim anbar As String
    Dim markz As String
    ''' <summary>
    ''' SQL text and its parameters, built by btnOK_Click and consumed by OpenReport. Each
    ''' placeholder in command has a matching entry in commandParams.
    ''' </summary>
    Dim command As String
    Dim commandParams As New List(Of SqlParameter)
    Dim Formname As frmname
    ''' <summary>
    ''' Declared WithEvents so their Closed handlers fire. Each dropdown creates a fresh dialog and
    ''' its Closed handler disposes it.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgStrMenuKala
    Private WithEvents PopupMenuTGrp As dlgStrMenuKala
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode

    Private WithEvents PopupOnvan As dlgAccMenuAcc

    ''' <summary>
    ''' Maps the document-kind combo index to the F_Kind value used in the WHERE clause. Indices 1–7
    ''' map to themselves, 9 maps to 2, 15 to 20 and 16 to 21. Any other index maps to index + 2, so
    ''' index 8 gives 10 and index 10 gives 12. btnOK_Click never calls this for index 0, because
    ''' that index means no kind filter.
    ''' </summary>
    Private Function GetKind() As Object
        Select Case cmbKindSanad.SelectedIndex
            Case 1
                Return (1)
            Case 2
                Return (2)
            Case 3
                Return (3)
            Case 4
                Return (4)
            Case 5
                Return (5)
            Case 6
                Return (6)
            Case 7
                Return (7)
            Case 9
                Return (2)
            Case 15
                Return (20)
            Case 16
                Return (21)
            Case Else
                Return (cmbKindSanad.SelectedIndex + 2)
        End Select
    End Function

    ''' <summary>
    ''' Requires the U_List permission, builds the query and captions for the current filters,
    ''' starts the loading indicator and then runs OpenReport synchronously.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' A fresh list on each click keeps parameters from an earlier run out of this query.
        commandParams = New List(Of SqlParameter)
        ' In the stock variant, mande comes from dbo.GetMojodi with the chosen warehouse, or -1
        ' when none is chosen, and always uses @DateTo. Arzesh is rounded to KindVahed.K_Float
        ' decimals. The third ROUND argument of 1 makes SQL Server truncate rather than round.
        If Formname = frmname.frmStrTKala Then
            command = " SELECT  FK_Kala AS Code, K_Name AS Name, dbo.GetMojodi(dbo.Factor2.FK_Kala," & _
                IIf(cmbAnbar.Text <> "", "@Anbar", "-1") & ",@DateTo) as mande , " & _
            " SUM(Factor2.FK_Tdad) AS MojKol, SUM(Factor2.FK_Num) AS Moj, SUM(Round(Factor2.FK_Mab * FK_Num, " & _
            KindVahed.K_Float & ", 1)) AS Arzesh " & _
             " FROM  Factor2 JOIN " & _
             " KAlA ON FK_Kala = K_Code JOIN " & _
             " Factor1 ON Factor2.FK_Factor = Factor1.F_Factor "
        Else
            ' In the currency variant, value is FK_Arz times quantity instead of FK_Mab, and there
            ' is no balance column.
            command = " SELECT  FK_Kala AS Code, K_Name AS Name, " & _
            " SUM(Factor2.FK_Tdad) AS MojKol, SUM(Factor2.FK_Num) AS Moj, SUM(Round(Factor2.FK_Arz * FK_Num, " & KindVahed.K_Float & ", 1)) AS Arzesh " & _
             " FROM  Factor2 JOIN " & _
             " KAlA ON FK_Kala = K_Code JOIN " & _
             " Factor1 ON Factor2.FK_Factor = Factor1.F_Factor "
        End If
        ' Each active filter adds a clause ending in " and   ". Document-kind index 9 filters on
        ' F_Anbar2 instead of F_Anbar. A date box containing "_" is treated as an unfilled mask,
        ' so its date bound is skipped. The kind value is inlined as text: Str puts a leading
        ' space before the number and LTrim removes it.
        command &= " WHERE " & _
            IIf(cmbAnbar.Text <> "", IIf(cmbKindSanad.SelectedIndex = 9, " F_Anbar2 = @Anbar and   ", " F_Anbar = @Anbar and   "), "") & _
            IIf(cmbMarkaz.Text = "", "", " F_Mrkaz = @Markaz and   ") & _
            IIf(txtNoFrom.Text <> "", " F_No >= @NoFrom and   ", "") & _
            IIf(txtNoTo.Text <> "", " F_No <= @NoTo and   ", "") & _
             IIf(cmbPrsn.Text = "", "", " F_Moshtari = @Prsn and   ") + _
             IIf(cmbKindSanad.SelectedIndex = 0, "", " F_Kind = " & LTrim(Str(GetKind)) & " and   ") & _
            IIf(txtFromGrp.Text = "", "", " FK_Kala >= @FromGrp and   ") + _
            IIf(txtToGrp.Text = "", "", " FK_Kala <= @ToGrp and   ") + _
            IIf(InStr(txtDateFrom.Text, "_") <> 0, "", " F_Date >= @DateFrom and   ") & _
            IIf(pnlArz.Visible = True, " FK_KindArz = @KindArz and   ", "") & _
            IIf(InStr(txtDateTo.Text, "_") <> 0, "", " F_Date <= @DateTo and   ") & _
            IIf(cmbAcc.Text = "", "", " F_AccAnbar = @Acc and   ")
        ' Removes the trailing "and   " (six characters) from the last clause. When no filter was
        ' added, the text ends in "WHERE ", which is also six characters, so the WHERE keyword is
        ' removed the same way.
        command = command.Substring(0, command.Length - 6)
        ' Parameters are added under the same conditions as their clauses above, so every
        ' placeholder in the text has a value.
        If cmbAnbar.Text <> "" Then commandParams.Add(New SqlParameter("@Anbar", cmbAnbar.Text))
        If cmbMarkaz.Text <> "" Then commandParams.Add(New SqlParameter("@Markaz", cmbMarkaz.Text))
        If txtNoFrom.Text <> "" Then commandParams.Add(New SqlParameter("@NoFrom", txtNoFrom.Text))
        If txtNoTo.Text <> "" Then commandParams.Add(New SqlParameter("@NoTo", txtNoTo.Text))
        If cmbPrsn.Text <> "" Then commandParams.Add(New SqlParameter("@Prsn", cmbPrsn.Text))
        If txtFromGrp.Text <> "" Then commandParams.Add(New SqlParameter("@FromGrp", txtFromGrp.Text))
        If txtToGrp.Text <> "" Then commandParams.Add(New SqlParameter("@ToGrp", txtToGrp.Text))
        If InStr(txtDateFrom.Text, "_") = 0 Then commandParams.Add(New SqlParameter("@DateFrom", txtDateFrom.Text))
        ' IteamTag holds the second value given to AddItem in Load, which is A_Code from the Arz
        ' table.
        If pnlArz.Visible = True Then commandParams.Add(New SqlParameter("@KindArz", cmbArz.IteamTag))
        ' @DateTo is added even when the date filter is off, because the stock variant's GetMojodi
        ' call always references it.
        commandParams.Add(New SqlParameter("@DateTo", txtDateTo.Text))
        If cmbAcc.Text <> "" Then commandParams.Add(New SqlParameter("@Acc", cmbAcc.Text))
        command &= " GROUP BY FK_Kala, K_Name Order by FK_Kala "
        ' When a filter is empty, its caption becomes an empty string or a fixed caption;
        ' otherwise it reads "code / title", for example "12 / name".
        arz = IIf(pnlArz.Visible = True, cmbArz.Text, "")
        kindSanad = cmbKindSanad.Text
        prsn = IIf(cmbPrsn.Text = "", "", cmbPrsn.Text & " / " & txtPrsn.Text)
        anbar = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
        markz = IIf(cmbMarkaz.Text = "", "همه مراکز", cmbMarkaz.Text & " / " & txtMarkaz.Text)
        ' The report title is the form title without its first five characters; a title of 20
        ' characters gives 15. A title shorter than five characters would make Substring throw.
        indxRpt = frmMain.StartLoadReport(Me.Text.Substring(5, Me.Text.Length - 5))
        Me.OpenReport()
    End Sub
    ''' <summary>
    ''' Runs command on DBYear, binds the first result table to the report class for the current
    ''' variant, supplies the parameter fields and opens a viewer. An empty result ends the loading
    ''' indicator and shows a warning instead of a report.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim reportCmd As New SqlCommand(command, DBYear)
            reportCmd.Parameters.AddRange(commandParams.ToArray())
            Dim adapter As New SqlDataAdapter(reportCmd)
            Dim mypds As New DataSet
            adapter.Fill(mypds)
            If mypds.Tables(0).Rows.Count = 0 Then
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                Exit Sub
            End If
            ' A single ParameterValues collection and a single discrete value are reused for every
            ' field below. Each step overwrites Value, adds the object again and applies the
            ' collection to the next named parameter.
            Dim CrParamValues As New ParameterValues
            Dim CrParamDiscreteValue As New ParameterDiscreteValue
            Dim oRpt As ReportDocument
            If Formname = frmname.frmStrTKala Then
                oRpt = New rptStrAmarKala_1Vahed
            Else
                oRpt = New rptArzAmarKala_1Vahed
            End If
            oRpt.Database.Tables(0).SetDataSource(mypds.Tables(0))
            ' Only the stock report has a K_Float parameter, so only that variant sets it.
            If Formname = frmname.frmStrTKala Then
                CrParamDiscreteValue.Value = KindVahed.K_Float
                CrParamValues.Add(CrParamDiscreteValue)
                oRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(CrParamValues)
            End If
            CrParamDiscreteValue.Value = KindVahed.K_RGHM
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = arz
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvArzname").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = kindSanad
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvSanad").ApplyCurrentValues(CrParamValues)
            ' An unfilled date mask is shown on the report as blank rather than as its placeholder
            ' text.
            CrParamDiscreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = prsn
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = anbar
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = markz
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(CrParamValues)
            CrParamDiscreteValue.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(CrParamValues)
            ' The PM_Title flag decides whether the company name or an empty string is printed as
            ' SystemName.
            CrParamDiscreteValue.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(CrParamValues)
            ' Header and footer texts are used only when their flags are set; otherwise a single
            ' space is passed.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                CrParamDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                CrParamDiscreteValue.Value = " "
            End If
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(CrParamValues)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                CrParamDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                CrParamDiscreteValue.Value = " "
            End If
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(CrParamValues)
            ' The PM_Big flag is passed to the report's Bold parameter as 1 or 0.
            If Prn_Msg.rowStr("PM_Big") = True Then
                CrParamDiscreteValue.Value = 1
            Else
                CrParamDiscreteValue.Value = 0
            End If
            CrParamValues.Add(CrParamDiscreteValue)
            oRpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(CrParamValues)
            ' The loading indicator is ended before the viewer is shown. The title is set both
            ' before and after Show.
            Dim newView As New sysViewReport("")
            newView.CrView.ShowExportButton = True
            newView.CrView.ReportSource = oRpt
            newView.Text = Me.Text.Substring(5, Me.Text.Length - 5)
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newView.Show()
            newView.Text = Me.Text.Substring(5, Me.Text.Length - 5)
            newView = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Index 0 means no kind filter. A single active warehouse or center is prefilled, and the
    ''' currency panel is shown only for the currency variant. If the Arz table is empty,
    ''' SelectedIndex = 0 throws and the empty Catch swallows it. ExecuteReader requires DBBase to
    ''' be open already.
    ''' </summary>
    Private Sub rptfrmStrAnbar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.cmbKindSanad.SelectedIndex = 0
        Call CheckForAnbarCount()
        Call CheckForMarkazCount()
        If Formname = frmname.frmArzTKala Then
            pnlArz.Visible = True
        Else
            pnlArz.Visible = False
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT A_Name, A_Code From Arz ", DBBase)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            While dr.Read
                cmbArz.AddItem(dr(0), dr(1))
            End While
            cmbArz.SelectedIndex = 0
        Catch
        End Try
        dr.Close()
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.FrmMarkaz, "", 2, cmbMarkaz)
    End Sub
    ''' <summary>
    ''' Fields are copied only when a code was chosen; the dialog is disposed either way.
    ''' </summary>
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces a typed center code with the stored one and fills its name. If no row matches,
    ''' dr(0) throws and only the name is cleared, so the typed code remains and still filters in
    ''' btnOK_Click.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", Me.cmbMarkaz.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtMarkaz.Text = ""
            dr.Read()
            cmbMarkaz.Text = dr(0)
            txtMarkaz.Text = dr(1)
        Catch
            txtMarkaz.Text = ""
        End Try
        dr.Close()
    End Sub
    Private Sub txtCodeK_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.FrmAnbar, "", 2, cmbAnbar)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the center lookup, cmbAnbar is blanked before reading. An unknown warehouse code
    ''' therefore ends up empty, and the report is not filtered by warehouse.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            cmbAnbar.Text = ""
            dr.Read()
            txtAnbar.Text = dr(0)
            cmbAnbar.Text = dr(1)
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Prefills the warehouse only when exactly one row has A_Flag = 1. Zero or several matching
    ''' rows leave the box empty, and query errors are ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim daAnbarCount As New SqlClient.SqlDataAdapter("SELECT   A_Code, A_Name " & _
            "FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dsAnbarCount As New DataSet
        Try
            daAnbarCount.Fill(dsAnbarCount)
            If dsAnbarCount.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = dsAnbarCount.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = dsAnbarCount.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same rule for centers, read from DBBase: exactly one row with Z_Flag = 1 prefills the box.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim daMarkazCount As New SqlClient.SqlDataAdapter("SELECT  Z_Code, Z_Name " & _
             "FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dsMarkazCount As New DataSet
        Try
            daMarkazCount.Fill(dsMarkazCount)
            If dsMarkazCount.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = dsMarkazCount.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = dsMarkazCount.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both range boxes use the same K_Grp lookup; the chosen codes become the FK_Kala bounds.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgStrMenuKala(dlgStrMenuKala.BankName.K_Grp, txtFromGrp)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgStrMenuKala(dlgStrMenuKala.BankName.K_Grp, txtToGrp)
    End Sub

    ''' <summary>
    ''' After a selection, the Leave handler is called directly to re-read the item name from Kala
    ''' by code.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    Private Sub PopupMenuTGrp_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()

    End Sub
    ''' <summary>
    ''' Clears the title first and then looks the code up in Kala. An unknown code leaves the title
    ''' blank but keeps the typed code as the range bound.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT K_Name ,K_Code FROM Kala WHERE K_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleFromGrp.Text = ""
            dr.Read()
            txtTitleFromGrp.Text = dr(0)
            txtFromGrp.Text = dr(1)
        Catch
        End Try
        dr.Close()
    End Sub

    ''' <summary>
    ''' Same lookup for the upper bound; an unknown code keeps the typed text and a blank title.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT K_Name ,K_Code FROM Kala WHERE K_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            dr.Read()
            txtTitleToGrp.Text = dr(0)
            txtToGrp.Text = dr(1)
        Catch
        End Try
        dr.Close()
    End Sub
    Private Sub txtCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.FrmMoshtari, "", 2, cmbPrsn)
    End Sub

    Private Sub PopupMenuPrsn_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            cmbPrsn.Text = PopupMenuPrsn.returnCode
            txtPrsn.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' Looks the typed customer code up in Moshtari. If no row matches, the name stays blank and
    ''' the typed code still filters on F_Moshtari.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If cmbPrsn.Text = "" Then
            txtPrsn.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.cmbPrsn.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtPrsn.Text = ""
            dr.Read()
            cmbPrsn.Text = dr(0)
            txtPrsn.Text = dr(1)
        Catch
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Passes sender, the cmbAcc control that raised the event, to the account dialog.
    ''' </summary>
    Private Sub cmbAcc_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAcc.DropDown
        PopupOnvan = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Onvan, "", 0, sender)
    End Sub
    ''' <summary>
    ''' Unlike the other popups, this handler decides whether to copy by testing returnTitle rather
    ''' than returnCode.
    ''' </summary>
    Private Sub PopopOnvan_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupOnvan.Closed
        If PopupOnvan.returnTitle <> "" Then

            cmbAcc.Text = PopupOnvan.returnCode
            txtAcc.Text = PopupOnvan.returnTitle
        End If
        PopupOnvan.Dispose()
    End Sub
    ''' <summary>
    ''' Skipped while cmbAcc is hidden. Only accounts with O_Sub = '0' are accepted. dr(0) is
    ''' coerced to Boolean, so a row whose code converts to False leaves the fields as typed. A
    ''' missing row makes dr(0) throw, and the Catch clears both fields. Finally closes the reader
    ''' on every path.
    ''' </summary>
    Private Sub txtAcc2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc.Leave
        If cmbAcc.Visible = False Then Exit Sub
        If cmbAcc.Text = "" Then
            txtAcc.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("Select O_ACC, O_Name From Onvan Where  O_Sub = '0' and O_Acc = @Acc", DBYear)
        cmd.Parameters.AddWithValue("@Acc", Me.cmbAcc.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            If dr(0) Then
                cmbAcc.Text = dr(0)
                txtAcc.Text = dr(1)
            End If
        Catch ex As Exception
            cmbAcc.Text = ""
            txtAcc.Text = ""
        Finally
            dr.Close()

        End Try
    End Sub

    Private Sub txtFromGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Load

    End Sub

    Private Sub txtToGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Load

    End Sub

    Private Sub cmbAnbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Load

    End Sub
End Class
