' Shows a grid of goods for warehouses in one of two modes, chosen by the constructor's frmName.
' In None mode it lists one warehouse's goods with a count column that the user fills in and saves
' to KalaM. In Mojodi mode it lists goods with stock, value and sale prices, plus totals, a group
' range filter, Excel export and a double-click report. Load sets up the mode's controls, then
' SetDataTable adds that mode's columns, binds the grid through dvCbtAnbar and fills in the
' warehouse itself when only one active warehouse exists. Browse runs LoadDataTable, which builds
' the query from the warehouse, the group range and the radio buttons, and records the warehouse
' in AnbarLoaded. The search handlers, OK and Excel all work on the loaded dtCbtAnbar rows, and
' the two search handlers share the match counter i.
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس
Public Class strListAnbarGardani

    ''' <summary>
    ''' Its command text is rebuilt by LoadDataTable before each Fill, so the empty text here is
    ''' never run.
    ''' </summary>
    Dim sdaSelectITM As New SqlDataAdapter("", DBYear)
    Dim dtCbtAnbar As New DataTable("dtCbtAnbar")
    ''' <summary>
    ''' The search handlers sort this view, so the Excel export writes rows in the order of the last
    ''' search column.
    ''' </summary>
    Dim dvCbtAnbar As New DataView 'Source List in Grid Lists
    Dim cm As CurrencyManager
    ''' <summary>
    ''' Index into the current search's match array. 0 is the first match, which the text-change
    ''' handler shows.
    ''' </summary>
    Dim i As Integer = 0 ' For Search Cointer
    ''' <summary>
    ''' GrpFrom and GrpTo are copied from the group boxes at the start of each LoadDataTable.
    ''' </summary>
    Public GrpFrom As String
    Public GrpTo As String
    ''' <summary>
    ''' Warehouse code used by the last LoadDataTable, empty until a load. The search filters and
    ''' the OK update use it rather than the current text of txtAnbar.
    ''' </summary>
    Dim AnbarLoaded As String = ""
    ''' <summary>
    ''' Index of the grid table style: 0 or 1 in None mode, 3 in Mojodi mode.
    ''' </summary>
    Dim styleIndx As Int16
    ''' <summary>
    ''' Column number passed to FocusCell. It stays 0 in Mojodi mode and when K_Vahed is not 1, 2 or
    ''' 3.
    ''' </summary>
    Dim nEndNum As Integer
    Dim FName As frmName
    Public Enum frmName
        None
        Mojodi
    End Enum
    ''' <summary>
    ''' FName is set before InitializeComponent, and Load and SetDataTable read it to pick the mode.
    ''' </summary>
    Public Sub New(ByVal formName As frmName)
        MyBase.New()
        FName = formName
        InitializeComponent()
    End Sub
    Private Sub SetDataTable()

        If FName = frmName.None Then
            'Add Fields to DataSet
            dtCbtAnbar.Columns.Add("Radif")
            dtCbtAnbar.Columns.Add("CodeKala")
            dtCbtAnbar.Columns.Add("NameKala")
            dtCbtAnbar.Columns.Add("NumKoli")
            dtCbtAnbar.Columns.Add("T2Baste")
            dtCbtAnbar.Columns.Add("Vahed")
            dtCbtAnbar.Columns.Add("EndNum")

            ' Unit kind 1 or 3 gives style 0 and column 4, and kind 2 gives style 1 and column 6.
            ' Any other value leaves both at 0.
            Select Case KindVahed.K_Vahed
                Case Is = 1, 3 ' قطعه  , متر
                    styleIndx = 0
                    nEndNum = 4
                Case Is = 2 ' کارتي
                    styleIndx = 1
                    nEndNum = 6
            End Select
        ElseIf FName = frmName.Mojodi Then
            ' The names match the Mojodi query aliases. K_goroh and KM_Anbar are not listed here;
            ' Fill adds them, and the search filters need them.
            dtCbtAnbar.Columns.Add("Radif")
            dtCbtAnbar.Columns.Add("KM_Radif")
            dtCbtAnbar.Columns.Add("K_Code")
            dtCbtAnbar.Columns.Add("K_Name")
            dtCbtAnbar.Columns.Add("K_Fani")
            dtCbtAnbar.Columns.Add("K_ForoshM")
            dtCbtAnbar.Columns.Add("K_ForoshH")
            dtCbtAnbar.Columns.Add("KM_EndMoj")
            dtCbtAnbar.Columns.Add("KM_EndArzesh")
            dtCbtAnbar.Columns.Add("KM_EndArzeshKol")
            ' Mojodi mode is view only: the grid is read-only and OK and Cancel are hidden. This
            ' runs after Load sets ReadOnly to False, so read-only is the state that stays.
            styleIndx = 3
            grdCbtAnbar.ReadOnly = True
            btnOK.Visible = False
            btnCancel.Visible = False
        End If
        ' With AllowDelete and AllowNew false the grid cannot remove rows or add a new-row line,
        ' so it holds only the loaded rows.
        dvCbtAnbar.Table = dtCbtAnbar
        dvCbtAnbar.AllowDelete = False
        dvCbtAnbar.AllowNew = False

        grdCbtAnbar.DataSource = dvCbtAnbar
        ' The style at styleIndx takes effect because its MappingName now equals the table name
        ' dtCbtAnbar, which is the list name of the bound view.
        grdCbtAnbar.TableStyles(styleIndx).MappingName = dvCbtAnbar.Table.TableName
        grdCbtAnbar.SetColumnSize = styleIndx
        colNumEnd.MaxFloatLength = KindVahed.K_RGHM

        ' The CurrencyManager is taken after the grid is bound. The search handlers move the
        ' grid's current row by setting its Position.
        cm = Me.BindingContext(dvCbtAnbar)
        ' Runs last because it focuses a grid cell, which needs the bound grid and its style.
        CheckForAnbarCount()
    End Sub
    Private Sub CheckForAnbarCount()
        ' Only warehouses with A_Flag = 1 are counted.
        Dim sdaAnbarCount As New SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)

        Dim dtsAnbarCount As New DataSet()
        Try
            sdaAnbarCount.Fill(dtsAnbarCount)
            ' With exactly one active warehouse, its code and name are filled in and the cursor
            ' goes to the count cell. With none or several, the user must pick one. Any error,
            ' including a failed query, is ignored.
            If dtsAnbarCount.Tables(0).Rows.Count = 1 Then
                txtAnbar.Text = dtsAnbarCount.Tables(0).Rows(0)(0)
                txtAnbarName.Text = dtsAnbarCount.Tables(0).Rows(0)(1)
                Try
                    grdCbtAnbar.Focus()
                    ' Focus errors are ignored so the form still opens.
                    grdCbtAnbar.FocusCell(styleIndx, 0, nEndNum)
                    Me.colNumEnd.TextBox.Focus()
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim sbText As String
        Dim drwSelect() As DataRow

        ' A new search text restarts the match counter, so the next Search click moves to the
        ' second match.
        i = 0
        If txtSearch.Text = "" Then Exit Sub

        ' Index 0 searches by K_Name and any other index searches by K_Fani.
        If cmbSearch.SelectedIndex = 0 Then
            sbText = "K_Name"
        Else
            sbText = "K_Fani"
        End If
        Dim sbSearch As String
        Dim sbSearchIn As String
        Try

            ' The view is sorted by the search column because DataView.Find, used below, looks up
            ' a value in the sort key.
            dvCbtAnbar.Sort = sbText
            ' sbSearch matches the text anywhere, so 'bolt' finds 'hex bolt', while sbSearchIn
            ' matches it only at the start. Single quotes are doubled so the text stays inside the
            ' literal.
            sbSearch = sbText & " Like '*" & txtSearch.Text.Replace("'", "''") & "*'"
            sbSearchIn = sbText & " Like '" & txtSearch.Text.Replace("'", "''") & "%'"

            ' The filters also keep only rows of the loaded warehouse and of the group range in
            ' the boxes. The group values are added as typed, without quotes.
            sbSearch += IIf(AnbarLoaded = "", "", " and KM_Anbar = " & AnbarLoaded)
            sbSearch += IIf(txtFromGrp.Text = "", "", " and k_GOROH >= " & txtFromGrp.Text)
            sbSearch += IIf(txtToGrp.Text = "", "", " and k_GOROH <= " & txtToGrp.Text)

            sbSearchIn += IIf(AnbarLoaded = "", "", " and KM_Anbar = " & AnbarLoaded)
            sbSearchIn += IIf(txtFromGrp.Text = "", "", " and k_GOROH >= " & txtFromGrp.Text)
            sbSearchIn += IIf(txtToGrp.Text = "", "", " and k_GOROH <= " & txtToGrp.Text)

            With dvCbtAnbar

                ' The contains filter is used only when chkInText is both checked and enabled.
                If chkInText.Checked AndAlso chkInText.Enabled Then
                    drwSelect = .Table.Select(sbSearch)
                Else
                    drwSelect = .Table.Select(sbSearchIn)
                End If
                ' Find gives the view position of a row whose sort key equals the first match's
                ' value, and the selection moves there from the old current row. Any error, such
                ' as a filter on a column the table lacks, is swallowed and the grid stays as it
                ' was.
                If drwSelect.Length > 0 Then
                    grdCbtAnbar.UnSelect(grdCbtAnbar.CurrentRowIndex)
                    cm.Position = .Find(drwSelect(0)(sbText))
                    grdCbtAnbar.Select(cm.Position)
                End If
            End With
        Catch Ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds the same filters as txtSearch_TextChanged. The two must stay in step, or Search would
    ''' step through a different match list from the one the text change started.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try

            Dim drwSelect() As DataRow
            Dim sbText As String

            If txtSearch.Text = "" Then
                Exit Sub
            End If

            If cmbSearch.SelectedIndex = 0 Then
                sbText = "K_Name"
            Else
                sbText = "K_Fani"
            End If

            dvCbtAnbar.Sort = sbText

            Dim sbSearch As String
            Dim sbSearchIn As String
            sbSearch = sbText & " Like '*" & txtSearch.Text.Replace("'", "''") & "*'"
            sbSearchIn = sbText & " Like '" & txtSearch.Text.Replace("'", "''") & "%'"

            sbSearch += IIf(AnbarLoaded = "", "", " and KM_Anbar = " & AnbarLoaded)
            sbSearch += IIf(txtFromGrp.Text = "", "", " and k_GOROH >= " & txtFromGrp.Text)
            sbSearch += IIf(txtToGrp.Text = "", "", " and k_GOROH <= " & txtToGrp.Text)

            sbSearchIn += IIf(AnbarLoaded = "", "", " and KM_Anbar = " & AnbarLoaded)
            sbSearchIn += IIf(txtFromGrp.Text = "", "", " and k_GOROH >= " & txtFromGrp.Text)
            sbSearchIn += IIf(txtToGrp.Text = "", "", " and k_GOROH <= " & txtToGrp.Text)

            With dvCbtAnbar

                If chkInText.Checked AndAlso chkInText.Enabled Then

                    drwSelect = .Table.Select(sbSearch)
                Else
                    drwSelect = .Table.Select(sbSearchIn)
                End If

                ' i starts at 0, which text-change already shows, so the first click moves to the
                ' second match. It stops at the last match and does not wrap. LoadDataTable,
                ' chkInText and a change of the search text reset it.
                If drwSelect.Length > 0 And i + 1 < drwSelect.Length Then
                    i = i + 1
                    grdCbtAnbar.UnSelect(grdCbtAnbar.CurrentRowIndex)
                    cm.Position = .Find(drwSelect(i)(sbText))
                    grdCbtAnbar.Select(cm.Position)
                End If
            End With
            grdCbtAnbar.Focus()
        Catch Ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The Mojodi controls are set before SetDataTable runs. The rbEnd and rbMoj labels are
    ''' replaced, and in this mode the two buttons choose between AvgVazni and GetLastKharid in
    ''' LoadDataTable.
    ''' </summary>
    Private Sub strlistAnbarGardani_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        If FName = frmName.Mojodi Then
            lblTitle.Text = " موجودی کالا"
            Text = lblTitle.Text
            grdCbtAnbar.ReadOnly = False

            pnlMojodi.Visible = True

            cmbSearch.SelectedIndex = 0
            rbEnd.Text = "میانگین وزنی"
            rbMoj.Text = "آخرین خرید"
            pnlGrp.Visible = True
            btnExcel.Visible = True
        End If
        SetDataTable()
        grdCbtAnbar.Tip = Tip
        WindowState = FormWindowState.Maximized
        Cursor = Cursors.Default
    End Sub
    Private Sub grdCbtPrsn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCbtAnbar.DoubleClick
        Try
            ' Only Mojodi mode opens the report. The report form is kept on frmMain, so a
            ' double-click while it exists only activates it and does not pass the newly clicked
            ' item. Errors are ignored.
            If FName = frmName.Mojodi Then
                With frmMain
                    If .rptMISPeriodKala Is Nothing Then
                        .rptMISPeriodKala = New misPrsnKalaPriod(misPrsnKalaPriod.frmName.Mojodi, grdCbtAnbar.CurrentItem(1))
                        .rptMISPeriodKala.MdiParent = frmMain
                        .rptMISPeriodKala.Show()
                    Else
                        .rptMISPeriodKala.Activate()
                    End If
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' F4 closes the form, and F2 moves focus from the warehouse and radio controls to the grid.
    ''' </summary>
    Private Sub strlistAnbarGardani_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAnbar.KeyDown, txtAnbarName.KeyDown, rbMoj.KeyDown, rbEnd.KeyDown
        If e.KeyCode = Keys.F4 Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            grdCbtAnbar.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Inside grid cells F4 closes the form and Ctrl+S runs the same save as OK. The comparison
    ''' binds before And, so this tests Control together with S.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles colRecordNumber.txtKeyDown, colCode.txtKeyDown, colCodeName.txtKeyDown, colVahed.txtKeyDown, colNumEnd.txtKeyDown, colT2Baste.txtKeyDown, colNumKoli.txtKeyDown
        If e.KeyCode = Keys.F4 Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.S Then
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        ' The popup's Closed event copies the choice back. This assignment replaces any earlier
        ' popup reference.
        PopupAnabr = New dlgAccMenuCode(dlgAccMenuCode.BankName.Store, "", 0, txtAnbar)
    End Sub
    Private WithEvents PopupAnabr As dlgAccMenuCode
    Private Sub PopupAnabr_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnabr.Closed
        ' An empty title means nothing was picked. Otherwise the code is still checked against
        ' active warehouses by txtAnbar_Leave. The popup is disposed either way.
        If PopupAnabr.returnTitle <> "" Then
            txtAnbar.Text = PopupAnabr.returnCode
            txtAnbarName.Text = PopupAnabr.returnTitle
            txtAnbar_Leave(Nothing, Nothing)
        End If
        PopupAnabr.Dispose()
    End Sub
    ''' <summary>
    ''' Fills in the warehouse name for the typed code among active warehouses. When no row matches,
    ''' Read returns false, reading the item throws and is swallowed, and the name stays blank. A
    ''' blank name stops a None mode load.
    ''' </summary>
    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        If txtAnbar.Text = "" Then
            txtAnbarName.Text = ""
            Exit Sub
        End If
        Dim Cmd As New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and A_code = @Code", DBYear)
        Cmd.Parameters.AddWithValue("@Code", txtAnbar.Text)
        Dim Rd As SqlClient.SqlDataReader
        Rd = Cmd.ExecuteReader()
        Try
            txtAnbarName.Text = ""
            Rd.Read()
            txtAnbarName.Text = Rd.Item(0)
        Catch
        End Try
        Rd.Close()
    End Sub
    ''' <summary>
    ''' Builds and runs the query for the current mode, fills dtCbtAnbar and numbers the rows. It
    ''' resets the search counter because the old match list no longer applies.
    ''' </summary>
    Private Sub LoadDataTable()
        GrpFrom = txtFromGrp.Text
        GrpTo = txtToGrp.Text
        i = 0
        Try

            If FName = frmName.None Then
                ' None mode needs a warehouse whose name was found. Otherwise nothing is loaded
                ' and the old rows stay.
                If txtAnbarName.Text = "" Then Exit Sub
                ' NumKoli is the count divided by K_Zarib and rounded to whole units, or 0 when
                ' K_Zarib is 0 so the division never runs; for example 36 with K_Zarib 12 gives 3.
                ' rbEnd picks the stored KM_Shomaresh, otherwise dbo.GetMojodi for the warehouse,
                ' for both NumKoli and EndNum.
                sdaSelectITM.SelectCommand.CommandText = " Select KM_Code As CodeKala, K_Name As NameKala, case k_Zarib when 0 then 0 else round ( " & _
                                                        IIf(rbEnd.Checked, " KM_Shomaresh / K_Zarib ", " dbo.GetMojodi(KM_Code, KM_Anbar, '____/__/__') / K_Zarib ") & " , 0 ) end As NumKoli, K_Zarib As T2Baste, K_Vahed As Vahed, " & _
                                                        IIf(rbEnd.Checked, " KM_Shomaresh ", " dbo.GetMojodi(KM_Code, KM_Anbar, '____/__/__') ") & " AS EndNum, KM_Anbar" & _
                                                        " From KalaM Inner join Kala On KM_Code = K_Code " & _
                                                        " Where KM_Anbar = @Anbar"
            Else
                Dim sbWhere As String
                ' An item's group is its code without the last three digits. STR(12345) is '
                ' 12345' with LEN 10, and its first 7 characters trimmed give '12', which is
                ' compared with the group as an int.
                sbWhere = " Where " & _
                IIf(txtFromGrp.Text = "", "", "  LTRIM(SUBSTRING(STR(K_Code), 1, LEN(STR(K_Code)) - 3)) >= CONVERT(int, @FromGrp) and") & _
                IIf(txtToGrp.Text = "", "", "  LTRIM(SUBSTRING(STR(K_Code), 1, LEN(STR(K_Code)) - 3)) <= CONVERT(int, @ToGrp)")

                ' With no warehouse chosen, -1 goes to the server functions, KM_Radif is an empty
                ' string and no KM_Anbar column is returned. The search filters test the warehouse
                ' this query used, so they only use KM_Anbar when this query returned it.
                sdaSelectITM.SelectCommand.CommandText = " Select K_goroh," & IIf(txtAnbar.Text = "", "", "CONVERT(int, @Anbar) as KM_Anbar , ") & " 0 As Radif," & _
                                                    IIf(txtAnbar.Text = "", " '' as KM_Radif ", " ( select KM_Radif from KalaM  Where KM_Code = K_Code and KM_Anbar = @Anbar )as KM_Radif ") & _
                                                    ", K_Code, K_Name, K_Fani, K_ForoshM, K_ForoshH , " & _
                                                    " dbo.GetMojodi ( K_Code, " & IIf(txtAnbar.Text = "", "-1", "@Anbar") & ", '____/__/__') as KM_EndMoj,  " & _
                                                    " round(  dbo." & IIf(rbEnd.Checked, "AvgVazni", "GetLastKharid") & _
                                                    " (K_Code," & IIf(txtAnbar.Text = "", "-1", "@Anbar") & ", '____/__/__'), " & KindVahed.K_Float & ") as KM_EndArzesh " & _
                                                    ",( Select sum(KM_EndMojKol) From KalaM Where KM_Code = K_Code " & IIf(txtAnbar.Text = "", "", "and KM_Anbar = @Anbar") & " )  as KM_EndArzeshKol From Kala "
                ' When neither bound is given, sbWhere is still ' Where ' and no clause is added.
                ' When only From is given, its trailing ' and' is cut off.
                If sbWhere <> " Where " Then
                    If sbWhere.Substring(Len(sbWhere) - 4, 4) = " and" Then
                        sbWhere = sbWhere.Substring(0, Len(sbWhere) - 4)
                    End If
                    sdaSelectITM.SelectCommand.CommandText &= sbWhere
                End If
            End If

            ' All three parameters are added on every load, even those the text does not use. Each
            ' is the string typed in its box, and the query converts it with CONVERT(int, ...).
            sdaSelectITM.SelectCommand.Parameters.Clear()
            sdaSelectITM.SelectCommand.Parameters.AddWithValue("@Anbar", txtAnbar.Text)
            sdaSelectITM.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
            sdaSelectITM.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)

            Cursor = Cursors.WaitCursor
            sdaSelectITM.SelectCommand.CommandTimeout = 3600
            ' Recorded before the fill, so searches and OK refer to this load's warehouse even if
            ' the box is edited later.
            AnbarLoaded = txtAnbar.Text
            ' Clear keeps the columns made by SetDataTable. Fill matches result columns by name
            ' and adds the ones not yet present, such as KM_Anbar and K_goroh.
            dtCbtAnbar.Clear()
            sdaSelectITM.Fill(dtCbtAnbar)
            Dim iNumber As Integer = 1
            Dim dr As DataRow
            For Each dr In dtCbtAnbar.Rows
                ' Radif is renumbered 1, 2, 3 in fill order, replacing the query's 0.
                dr("Radif") = iNumber
                iNumber = iNumber + 1
            Next
            If FName = frmName.Mojodi Then
                Dim dNAvg As Double
                Dim dMAvg As Double
                ' dNAvg ends as the total quantity and dMAvg as the total of value times quantity.
                ' Rows of 2 at 10 and 3 at 20 give 5 and 80.
                For Each dr In dtCbtAnbar.Rows
                    dNAvg += dr("KM_EndMoj")
                    dMAvg += dr("KM_EndArzesh") * dr("KM_EndMoj")
                Next

                ' An empty result shows 0 in both boxes.
                If dtCbtAnbar.Rows.Count > 0 Then
                    txtMAvg.Text = Functions.Float2Money(Math.Round(dMAvg, KindVahed.K_Float))
                    txtNAvg.Text = Math.Round(dNAvg, KindVahed.K_RGHM)
                Else
                    txtMAvg.Text = 0
                    txtNAvg.Text = 0
                End If
            End If
            Cursor = Cursors.Default
        Catch ex As SqlException
            MessageBox.ShowMessage("خطا در برنامه" & ex.Message, MessageBox.MessageDlgType.Error)
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes each loaded row's count to KalaM.KM_Shomaresh for that item in AnbarLoaded. None mode
    ''' uses EndNum and CodeKala, and Mojodi mode uses KM_EndMoj and K_Code.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Cmd As New SqlCommand("", DBYear)
        Dim StrField, StrNoKala As String
        If FName = frmName.None Then
            StrField = "EndNum"
            StrNoKala = "CodeKala"
        Else
            StrField = "KM_EndMoj"
            StrNoKala = "K_Code"
        End If
        Try
            For Each dr As DataRow In dtCbtAnbar.Rows
                Try

                    ' One command is reused, and its parameters are cleared for each row.
                    Cmd.CommandText = "Update KalaM Set KM_Shomaresh = @Shomaresh Where KM_code = @Code and KM_Anbar = @Anbar"
                    Cmd.Parameters.Clear()
                    ' An empty cell is saved as 0.
                    Cmd.Parameters.AddWithValue("@Shomaresh", IIf(dr(StrField).ToString = "", 0, dr(StrField)))
                    Cmd.Parameters.AddWithValue("@Code", dr(StrNoKala))
                    Cmd.Parameters.AddWithValue("@Anbar", AnbarLoaded)
                    Cmd.ExecuteNonQuery()
                Catch ex As SqlException
                    MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Warning)
                End Try
            Next
            MessageBox.ShowMessage(".اطلاعات تاييد شد", MessageBox.MessageDlgType.Warning)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only the count column header changes. The data follows the new choice on the next Browse,
    ''' because LoadDataTable reads rbEnd.Checked.
    ''' </summary>
    Private Sub rbEnd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEnd.CheckedChanged, rbMoj.CheckedChanged 'shomarh
        Cursor = Cursors.WaitCursor
        If rbEnd.Checked Then
            colNumEnd.HeaderText = "شمارش نهایی"
        Else
            colNumEnd.HeaderText = "موجودی"
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub btnBrws_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrws.Click
        LoadDataTable()
    End Sub
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Keeping, "", 2, txtFromGrp)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Keeping, "", 8, txtToGrp)
    End Sub
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        ' As with the warehouse popup, a picked code is copied and then checked by the Leave
        ' handler. The popup is disposed either way.
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub
    ''' <summary>
    ''' Looks up the group in GorohK and writes back the code as stored there. If it is not found,
    ''' the title is cleared, the typed code is kept, and LoadDataTable still filters by it.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim Cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        Cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim Rd As SqlClient.SqlDataReader
        Rd = Cmd.ExecuteReader()
        Try
            txtTitleFromGrp.Text = ""
            Rd.Read()
            txtTitleFromGrp.Text = Rd.Item(0)
            txtFromGrp.Text = Rd.Item(1)
        Catch
        End Try
        Rd.Close()
    End Sub
    ''' <summary>
    ''' Same lookup as txtFromGrp_Leave, for the upper bound.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim Cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        Cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim Rd As SqlClient.SqlDataReader
        Rd = Cmd.ExecuteReader()
        Try
            txtTitleToGrp.Text = ""
            Rd.Read()
            txtTitleToGrp.Text = Rd.Item(0)
            txtToGrp.Text = Rd.Item(1)
        Catch
        End Try
        Rd.Close()
    End Sub
    Private Sub chkInText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInText.CheckedChanged
        ' Switching between contains and starts-with changes the match list, so the counter
        ' restarts.
        i = 0
    End Sub
    ''' <summary>
    ''' Opens a visible Excel window, adds a workbook and a sheet, and writes the view's rows from
    ''' row 2.
    ''' </summary>
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Try
            Dim excelApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim excelBook As Microsoft.Office.Interop.Excel.Workbook
            Dim excelSheet As Microsoft.Office.Interop.Excel.Worksheet
            Dim currentCulture As Globalization.CultureInfo

            currentCulture = System.Threading.Thread.CurrentThread.CurrentCulture
            ' Excel calls are made under en-US and the previous culture is set back when those
            ' calls end.
            System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
            Try
                excelApp.Visible = True

                excelBook = excelApp.Workbooks.Add()
                excelSheet = excelBook.Worksheets.Add()
                ' Start row 2 leaves row 1 for the headings written by DataTableToExcelSheet.
                DataTableToExcelSheet(dvCbtAnbar, excelSheet, 2, 0)
            Finally
                System.Threading.Thread.CurrentThread.CurrentCulture = currentCulture
            End Try
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Error populating workbook")
        End Try
    End Sub
    ''' <summary>
    ''' Writes six fixed headings in row 1, columns 1 to 6, then one sheet row for each view row
    ''' with nonzero KM_EndMoj, in the view's current order. The local i counts written rows, so
    ''' skipped items leave no gaps: with nStartRow 2 and stock 5, 0, 7, rows 2 and 3 are written.
    ''' Data columns are offset by nStartCol but the headings are not.
    ''' </summary>
    Public Sub DataTableToExcelSheet(ByVal dv As DataView, ByVal objSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal nStartRow As Integer, ByVal nStartCol As Integer)

        objSheet.Cells(1, 1) = "کد کالا"
        objSheet.Cells(1, 2) = "نام کالا"
        objSheet.Cells(1, 3) = "شماره فنی"
        objSheet.Cells(1, 4) = "موجودی کالا"
        objSheet.Cells(1, 5) = "قیمت فروش"
        objSheet.Cells(1, 6) = "قیمت همکار"

        Dim i As Integer = 0
        Dim howMuchToTopOut As Integer = 0
        For c As Integer = howMuchToTopOut To dv.Count() - 1
            If dv(c)("KM_EndMoj") <> 0 Then
                objSheet.Cells(nStartRow + i, nStartCol + 1) = dv(c)("K_Code")
                objSheet.Cells(nStartRow + i, nStartCol + 2) = dv(c)("K_Name")
                objSheet.Cells(nStartRow + i, nStartCol + 3) = dv(c)("K_Fani")
                objSheet.Cells(nStartRow + i, nStartCol + 4) = dv(c)("KM_EndMoj")
                objSheet.Cells(nStartRow + i, nStartCol + 5) = dv(c)("K_ForoshM")
                objSheet.Cells(nStartRow + i, nStartCol + 6) = dv(c)("K_ForoshH")
                i = i + 1
            End If
        Next c
    End Sub
End Class
