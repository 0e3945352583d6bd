' Builds a Crystal report of quantities and amounts for the goods items the user ticks in a grid,
' filtered by a person code, by the codes in cmbAnbar and cmbMarkaz, and by a date range. On load,
' SetDataTable fills dt from Kala and binds it to grdKala through dv and cm. Load_SearchInfo then
' restores the search options that drive the incremental search over that view. Popup dialogs and
' Leave lookups fill each code box and the name beside it. btnOK_Click validates the inputs and
' sets indxRpt, then OpenReport aggregates the Factor1/Factor2 rows per ticked item, passes labels
' and print settings as report parameters, shows the report and clears indxRpt.
Imports CrystalDecisions.Shared
Imports System.Threading
Imports System.Data.SqlClient
Imports الماس

Public Class rptfrmStrHagholamalKar

    ''' <summary>
    ''' Column index of the check column in grdKala, used by col_SetCellFormat and RefreshRow.
    ''' </summary>
    Dim nCheck As Integer = 0
    Private disabledBackBrush As Brush
    Private currentRowBackBrush As Brush
    ''' <summary>
    ''' Position within the current search's match array, advanced by btnSearch_Click and reset to 0
    ''' by txtValue_TextChanged.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Backs the grid; its Check column holds the 0/1 tick that btnOK_Click and OpenReport read to
    ''' pick items.
    ''' </summary>
    Dim dt As New DataTable("dtKala")
    Dim dv As DataView
    ''' <summary>
    ''' Grid position manager for dv, moved by the search handlers to select a matching row.
    ''' </summary>
    Dim cm As CurrencyManager
    ''' <summary>
    ''' Load indicator returned by frmMain.StartLoadReport. While it is not Nothing, btnOK_Click
    ''' returns at once, and OpenReport clears it on each of its exit paths.
    ''' </summary>
    Dim indxRpt As ToolStripItem
#Region "Report And Thread"
    Dim newThread As Thread
#End Region

#Region "Enter Code & Title Kala"
    ''' <summary>
    ''' Each popup is declared WithEvents so that its Closed handler runs. A new one is created on
    ''' every DropDown and disposed in its Closed handler.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
#End Region

#Region "Form Item"
    Sub New()
        InitializeComponent()

    End Sub
#End Region
#Region "SetDataTable"
    ''' <summary>
    ''' Adds the three columns before Fill, so calling it a second time would throw on duplicate
    ''' column names; the shown code calls it only from Load.
    ''' </summary>
    Private Sub SetDataTable()
        Dim strSQL As String
        dt.Columns.Add("K_Code")
        dt.Columns.Add("K_Name")
        dt.Columns.Add("Check")

        ' Lists only rows with K_Log = 1, and every row starts with Check 0, so nothing is
        ' selected at first.
        strSQL = "Select K_Code, K_Name, 0 as [Check] From Kala Where K_Log = 1"
        Dim da As New SqlClient.SqlDataAdapter(strSQL, DBYear)
        da.Fill(dt)
        dv = dt.DefaultView
        dv.AllowDelete = False
        dv.AllowNew = False
        grdKala.DataSource = dv
        ' The table style applies only when its MappingName equals the table name, here "dtKala".
        grdKala.TableStyles(0).MappingName = dv.Table.TableName
        ' Takes the CurrencyManager from the same BindingContext the grid uses, so setting
        ' cm.Position moves the grid's current row.
        cm = CType(Me.BindingContext(dv), CurrencyManager)
    End Sub
#End Region
    ''' <summary>
    ''' F3 repeats the search to reach the next match, and F2 flips between searching by code and by
    ''' title.
    ''' </summary>
    Private Sub rptfrmHagholamalKar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            ChangeSearchOption()
        End If
    End Sub
    ''' <summary>
    ''' SetDataTable must run first, because setting the radio buttons in Load_SearchInfo fires
    ''' RadioBox_CheckedChanged, which sets dv.Sort.
    ''' </summary>
    Private Sub rptfrmStrKardeX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDataTable()
        Call Load_SearchInfo()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Ignores the click while a previous report is still loading.
        If indxRpt Is Nothing = False Then Exit Sub

        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If cmbPrsn.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد شخص"), Class_Library.MessageBox.MessageDlgType.Error)
            cmbPrsn.Focus()
            Exit Sub
        End If
        If txtDarsad.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".درصد حق العمل کاری را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            txtDarsad.Focus()
            Exit Sub
        End If
        ' Requires at least one ticked item, which also ensures that OpenReport builds a non-empty
        ' code list before it trims the trailing comma.
        If dt.Select("[Check] = 1 ").Length = 0 Then
            Class_Library.MessageBox.ShowMessage(".اقلام کالا را انتخاب نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            grdKala.Focus()
            Exit Sub
        End If

        ' The indicator is started here and ended inside OpenReport on success, on an empty result
        ' or on an error.
        indxRpt = frmMain.StartLoadReport("کالاهای حق العمل کاری")
        OpenReport()
        ' Search options are saved only after a request passes validation.
        Call Save_SearchInfo()
    End Sub
    Private Sub OpenReport()
        Try
            Dim v, strCompare As String
            Dim CrLine As DataRow
            v = ""
            ' Collects the ticked codes with a trailing comma; codes 101 and 205 give "101,205,",
            ' which the Substring later trims to "101,205".
            For Each CrLine In dt.Select(" Check = 1 ")
                v &= CrLine("K_Code") & ","
            Next
            ' Each filter is added only when its box is filled, and a date mask that still
            ' contains "_" counts as not entered. With no warehouse, center "3" and both dates
            ' complete, the result is " and F_Mrkaz = @Markaz and F_Date >= @DateFrom  and F_Date
            ' <= @DateTo ".
            strCompare = IIf(cmbAnbar.Text <> "", " and F_Anbar = @Anbar", "") & _
                        IIf(cmbMarkaz.Text <> "", " and F_Mrkaz = @Markaz", "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= @DateFrom ", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= @DateTo ", "")

            ' One row per ticked Kala code. NumV sums FK_Num for F_Kind 1 for the person or F_Kind
            ' 4/5; when the start date is incomplete, it also adds the KalaM KM_Moj total. NumB
            ' covers kinds 13 and 6 and kind 14 for the person. NumS and SumS give the quantity
            ' and FK_Num*FK_Mab for kind 10, and SumB gives that amount for kind 6. Drsd is Val of
            ' txtDarsad, so "12.5%" gives 12.5 and text with no leading number gives 0. Mande
            ' calls dbo.GetMojodi with -1 when no warehouse is entered.
            Dim da As New SqlClient.SqlDataAdapter("Select K_Code, K_Name, K_Vahed, " & _
                    " IsNull(( Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kala = K_Code and (( F_Kind = 1 " & _
                    IIf(cmbPrsn.Text <> "", " and F_Moshtari = @Prsn", "") & " ) Or (F_Kind In (4, 5))) " & strCompare & " ), 0) " & _
                    " + IsNull(( " & IIf(InStr(txtDateFrom.Text, "_") <> 0, " SELECT Sum(Case When KM_Moj is Null Then 0 Else KM_Moj end) FROM KalaM WHERE KM_Code = K_Code " & IIf(cmbAnbar.Text = "", "", " and KM_Anbar = @Anbar"), " 0 ") & " ), 0) As NumV, " & _
                    " ( Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kala = K_Code and ( F_Kind In (13, 6 ) Or ( F_Kind = 14 " & IIf(cmbPrsn.Text <> "", " and F_Moshtari = @Prsn", "") & "))" & strCompare & " ) As NumB, " & _
                    " ( Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kala = K_Code and F_Kind = 10 " & strCompare & " ) As NumS, " & _
                    " ( Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kala = K_Code and F_Kind = 10 " & strCompare & " ) As SumS, " & _
                    " ( Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kala = K_Code and F_Kind = 6 " & strCompare & " ) As SumB, " & Str(Val(txtDarsad.Text)) & " As Drsd, " & _
                    " ( Select dbo.GetMojodi( K_Code, " & IIf(cmbAnbar.Text = "", "-1", "@Anbar") & ", @DateTo)) As Mande" & _
                    " From Kala  Where K_Code In ( " & v.Substring(0, Len(v) - 1) & " )", DBYear)
            ' All five parameters are added every time, whether or not the built text references
            ' them.
            da.SelectCommand.Parameters.AddWithValue("@Prsn", cmbPrsn.Text)
            da.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
            da.SelectCommand.Parameters.AddWithValue("@Markaz", cmbMarkaz.Text)
            da.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            Dim ds = New DataSet()
            da.Fill(ds)
            ' Subqueries that match no rows return NULL; these are turned into 0 so the report
            ' sees numbers. NumV already has IsNull.
            For Each r As DataRow In ds.Tables(0).Rows
                If r("NumV").ToString = "" Then r("NumV") = 0
                If r("NumB").ToString = "" Then r("NumB") = 0
                If r("NumS").ToString = "" Then r("NumS") = 0
                If r("SumS").ToString = "" Then r("SumS") = 0
                If r("SumB").ToString = "" Then r("SumB") = 0
            Next
            ' On an empty result the indicator is ended and indxRpt cleared, so the user can
            ' request another report.
            If ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If
            Dim params As New ParameterValues()
            Dim param As New ParameterDiscreteValue()

            Dim report As New rptStrHagholamalKar()
            report.Database.Tables(0).SetDataSource(ds.Tables(0))
            param.Value = KindVahed.K_Float
            params.Add(param)
            report.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(params)

            param.Value = IIf(cmbPrsn.Text = "", "", cmbPrsn.Text & " / " & txtPrsnName.Text)
            params.Add(param)
            report.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(params)

            ' The date label is left blank only when the mask begins with "_", while the query
            ' filter above needs no "_" anywhere.
            param.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            params.Add(param)
            report.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(params)

            param.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            params.Add(param)
            report.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(params)

            ' With no warehouse code a fixed label is shown; otherwise code and name are joined as
            ' "code / name".
            param.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            params.Add(param)
            report.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(params)

            param.Value = txtMarkaz.Text
            params.Add(param)
            report.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(params)

            param.Value = KindVahed.K_RGHM
            params.Add(param)
            report.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(params)

            ' Prn_Msg.rowStr holds the print settings: a title flag picks the company name, and
            ' the header, footer and size flags below pick their texts. A single space is sent
            ' when a flag is off.
            If Prn_Msg.rowStr.Item("PM_Title") = True Then
                param.Value = sysLogin.CompanyName
            Else
                param.Value = " "
            End If
            params.Add(param)
            report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(params)

            If Prn_Msg.rowStr.Item("PM_up_Yes") = True Then
                param.Value = Prn_Msg.rowStr.Item("PM_up_txt")
            Else
                param.Value = " "
            End If
            params.Add(param)
            report.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(params)

            If Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then
                param.Value = Prn_Msg.rowStr.Item("PM_dn_txt")
            Else
                param.Value = " "
            End If
            params.Add(param)
            report.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(params)

            If Prn_Msg.rowStr.Item("PM_Big") = True Then
                param.Value = 1
            Else
                param.Value = 0
            End If
            params.Add(param)
            report.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(params)

            Dim View As New sysViewReport("")
            View.CrView.ReportSource = report
            View.Text = "کالاهای حق العمل کاری"

            ' The indicator is ended before the viewer opens. Setting View to Nothing drops only
            ' the local reference, and the shown form stays open.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            View.Show()
            View = Nothing
        Catch ex As Exception
            ' Any failure while building or filling the report resets the cursor and the indicator
            ' and then shows the exception message.
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
    ''' <summary>
    ''' Opening the combo shows the person selection popup in place of the combo's own list.
    ''' </summary>
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.SybPrsn, "", 2, cmbPrsn)
    End Sub
    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        ' An empty returnCode means nothing was chosen, so the existing code and name are kept.
        If Not PopupMenuPrsn.returnCode = "" Then
            cmbPrsn.Text = PopupMenuPrsn.returnCode
            txtPrsnName.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub
    ''' <summary>
    ''' An empty code clears the name without a query. Otherwise the code is looked up in Moshtari
    ''' on DBYear, and an unknown code clears both boxes.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If cmbPrsn.Text = "" Then
            txtPrsnName.Text = ""
            Exit Sub
        End If
        Dim strSQLCustomer As String = "SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code"
        Dim cmdCustomer As SqlCommand = New SqlCommand(strSQLCustomer, DBYear)
        cmdCustomer.Parameters.AddWithValue("@Code", cmbPrsn.Text)
        ' A reader is opened on the shared connection, so it must be closed before any other
        ' command uses it. When no row matches, Read returns False, indexing throws, and the code
        ' is cleared.
        Dim drCustomer As SqlDataReader = cmdCustomer.ExecuteReader()
        Try
            drCustomer.Read()
            cmbPrsn.Text = drCustomer(0)
            txtPrsnName.Text = drCustomer(1)
        Catch
            cmbPrsn.Text = ""
            txtPrsnName.Text = ""
        End Try
        drCustomer.Close()
    End Sub
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.SybMarkaz, "", 2, cmbMarkaz)
    End Sub
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If Not PopupMenuMarkaz.returnCode = "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub
    ''' <summary>
    ''' Looks the code up in Markaz on DBBase rather than DBYear. An unknown code clears only the
    ''' name and leaves the typed code in place.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If

        Dim strSQLMrkz As String = "SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code = @Code"
        Dim cmdMrkz As SqlCommand = New SqlCommand(strSQLMrkz, DBBase)
        cmdMrkz.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim drMrkz As SqlDataReader = cmdMrkz.ExecuteReader()
        Try
            txtMarkaz.Text = ""
            drMrkz.Read()
            cmbMarkaz.Text = drMrkz(0).ToString
            txtMarkaz.Text = drMrkz(1).ToString

        Catch
            txtMarkaz.Text = ""
        End Try
        drMrkz.Close()
    End Sub
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.SybAnbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If Not PopupMenu.returnCode = "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    ''' <summary>
    ''' This query returns the name first and the code second, so its reader indexes are the reverse
    ''' of the other two lookups.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim strSQLAnbar As String = "SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code"
        Dim cmdAnbar As SqlCommand = New SqlCommand(strSQLAnbar, DBYear)
        cmdAnbar.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim drAnbar As SqlDataReader = cmdAnbar.ExecuteReader
        Try
            txtAnbar.Text = ""
            drAnbar.Read()
            txtAnbar.Text = drAnbar(0).ToString
            cmbAnbar.Text = drAnbar(1).ToString
        Catch
            txtAnbar.Text = ""
        End Try
        drAnbar.Close()
    End Sub
    Private Sub grdKala_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdKala.KeyDown
        If e.KeyCode = Keys.Space Then
            ' Space toggles Check on the current row. dv.Table.DefaultView is dv itself, so
            ' CurrentRowIndex refers to the row's place in the sorted view.
            If dv.Table.DefaultView(grdKala.CurrentRowIndex)("Check") = 0 Then
                dv.Table.DefaultView(grdKala.CurrentRowIndex)("Check") = 1
            Else
                dv.Table.DefaultView(grdKala.CurrentRowIndex)("Check") = 0
            End If
        End If
    End Sub

#Region "   Search   "
    ''' <summary>
    ''' Flipping the radio buttons fires RadioBox_CheckedChanged, which then resets the mask, length
    ''' and sort.
    ''' </summary>
    Private Sub ChangeSearchOption()
        If rdbCode.Checked = True Then
            rdbTitle.Checked = True
        Else
            rdbCode.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' The current row gets currentRowBackBrush, and other rows get disabledBackBrush when their
    ''' check-column value converts to True. Conversion errors are swallowed and leave the default
    ''' brush.
    ''' </summary>
    Private Sub col_SetCellFormat(ByVal sender As Object, ByVal e As Component_Library.DataGridFormatCellEventArgs) Handles colCheck.SetCellFormat, colName.SetCellFormat, colCode.SetCellFormat
        Try
            If e.Row = grdKala.CurrentRowIndex Then
                e.BackBrush = currentRowBackBrush
            Else
                If CType(grdKala.Item(e.Row, nCheck), String) Then
                    e.BackBrush = disabledBackBrush
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ends the edit to commit the tick, repaints the row, then re-enters edit mode on the same
    ''' check cell.
    ''' </summary>
    Private Sub colCheck_BoolValueChanged(ByVal sender As Object, ByVal e As Component_Library.BoolValueChangedEventArgs) Handles colCheck.BoolValueChanged
        grdKala.EndEdit(grdKala.TableStyles(0).GridColumnStyles("Check"), e.Row, False)
        Call RefreshRow(e.Row)
        grdKala.BeginEdit(grdKala.TableStyles(0).GridColumnStyles("Check"), e.Row)
    End Sub
    Private Sub RefreshRow(ByVal row As Integer)
        ' Invalidate columns to the right of the changed column.
        Dim rect As Rectangle = grdKala.GetCellBounds(row, nCheck)
        ' The rectangle runs from the right edge of the check cell across the grid width, so the
        ' row's other cells repaint with their new brush.
        rect = New Rectangle(rect.Right, rect.Top, grdKala.Width, rect.Height)
        grdKala.Invalidate(rect)
    End Sub
    ''' <summary>
    ''' Prepares text for a DataTable.Select LIKE: wildcard and bracket characters are wrapped in
    ''' brackets and quotes are doubled, so "a*b'" becomes "a[*]b''".
    ''' </summary>
    Private Function EscapeLike(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtValue.Text = "" Then Exit Sub
        ' A contains match is used only for a title search with chkInText ticked; a code search
        ' always matches the start.
        Dim s As String = IIf(rdbCode.Checked = True, "K_Code", "K_Name")
        Dim strContain As String = s & " Like '*" & EscapeLike(txtValue.Text) & "*'"
        Dim strBegin As String = s & " Like '" & EscapeLike(txtValue.Text) & "%'"
        Try
            Dim dtFind As DataTable = dt.DefaultView.Table
            Dim dr As DataRow()
            If chkInText.Checked = True AndAlso rdbTitle.Checked = True Then
                dr = dtFind.Select(strContain)
            Else
                dr = dtFind.Select(strBegin)
            End If
            ' Steps through the matches. With 3 matches and i = 0 after typing, F3 moves to index
            ' 1, then to index 2, then resets i to 0 without moving, and the next press goes to
            ' index 1 again.
            If dr.Length > 0 And i + 1 < dr.Length Then
                i += 1
                Me.grdKala.UnSelect(grdKala.CurrentRowIndex)
                ' dv.Find searches on dv.Sort, which RadioBox_CheckedChanged sets to the same
                ' column s. When values repeat, Find returns one matching row.
                cm.Position = dv.Find(dr(i)(s))
                Me.grdKala.Select(cm.Position)
            ElseIf dr.Length > 0 Then
                i = 0
            End If
            dtFind = Nothing
        Catch
        End Try
        grdKala.Focus()

    End Sub
    ''' <summary>
    ''' Jumps to the first match as the user types and restarts the F3 sequence. The local dt hides
    ''' the field but refers to the same table.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If txtValue.Text = "" Then Exit Sub
        Dim s As String = IIf(rdbCode.Checked = True, "K_Code", "K_Name")
        Try
            Dim dt As DataTable = dv.Table
            Dim strContain As String = s & " Like '*" & EscapeLike(txtValue.Text) & "*'"
            Dim strBegin As String = s & " Like '" & EscapeLike(txtValue.Text) & "%'"
            Dim dr As DataRow()
            If chkInText.Checked = True AndAlso rdbTitle.Checked = True Then
                dr = dt.Select(strContain)
            Else
                dr = dt.Select(strBegin)
            End If
            If dr.Length > 0 Then
                Me.grdKala.UnSelect(grdKala.CurrentRowIndex)
                cm.Position = dv.Find(dr(0)(s))
                Me.grdKala.Select(cm.Position)
                i = 0
            End If
            dt = Nothing
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Code mode allows up to 15 digits and prefix search only; title mode allows 30 characters and
    ''' permits contains search. The sort column must match the search column for dv.Find to work.
    ''' </summary>
    Private Sub RadioBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbTitle.CheckedChanged, rdbCode.CheckedChanged, chkInText.CheckedChanged
        If rdbCode.Checked = True Then
            chkInText.Enabled = False
            txtValue.MaskType = Component_Library.MaskTextBox.Type.Digit
            txtValue.MaxLength = 15
            dv.Sort = "K_Code"
        Else
            chkInText.Enabled = True
            txtValue.MaskType = Component_Library.MaskTextBox.Type.None
            txtValue.MaxLength = 30
            dv.Sort = "K_Name"
        End If
        grdKala.Focus()
    End Sub
    Private Sub Save_SearchInfo()
        ' Stored under ProgramRegEdit in section "frmHK": key "0" holds 0 for code or 1 for title,
        ' and key "1" holds the checkbox state.
        SaveSetting(ProgramRegEdit, "frmHK", "0", IIf(rdbCode.Checked = True, 0, 1))
        SaveSetting(ProgramRegEdit, "frmHK", "1", chkInText.Checked)
    End Sub
    Private Sub Load_SearchInfo()
        ' The defaults "0" and "False" give a code search with prefix matching on first use.
        Dim txt As Integer = GetSetting(ProgramRegEdit, "frmHK", "0", "0")
        If txt = 0 Then
            rdbCode.Checked = True
        Else
            rdbTitle.Checked = True
        End If

        chkInText.Checked = GetSetting(ProgramRegEdit, "frmHK", "1", "False")
    End Sub
    Private Sub txtDateFrom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load
    End Sub
    Private Sub txtDateTo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.Load
    End Sub
#End Region
End Class
