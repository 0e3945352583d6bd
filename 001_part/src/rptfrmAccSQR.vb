' Lists every row of the Kala table with a stock value, sale price and last purchase value,
' computed for the chosen Anbar code, and lets the user tick rows and print them as a Crystal
' report. Load builds the grid's DataTable, fills it, and then restores the saved search mode. The
' Anbar combo and its popup dialog set the code that both the grid query and the report query pass
' as @Anbar. Searching by code or name moves the CurrencyManager position and narrows the shared
' view's RowFilter. indxRpt is set by btnOK and cleared on every exit path of OpenReport, so a
' second click while a report is being built is ignored.
Imports System.Data.SqlClient
Imports الماس
Public Class rptfrmAccSQR
    Public indx As Integer = Nothing
    Dim _toDate As String
    Private WithEvents PopupMenu As dlgAccMenuCode
    ''' <summary>
    ''' Its TableName must match the MappingName given to the grid's first table style in
    ''' SetDataTable, or that style is not applied.
    ''' </summary>
    Dim dtrptSQR As New DataTable("dtrptSQR")
    Dim dvrptSQR As New DataView
    ''' <summary>
    ''' Bound to dvrptSQR; its Position is the grid's current row, and the search handlers move it
    ''' to the matched row.
    ''' </summary>
    Dim cm As CurrencyManager
    Dim styleIndx As Short
    ''' <summary>
    ''' Grid column index whose right edge starts the strip that RefreshRow repaints.
    ''' </summary>
    Dim nCheck As Integer = 4
    ''' <summary>
    ''' Holds the item returned by frmMain.StartLoadReport; it is not Nothing only while a report is
    ''' being built.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread
    Dim disabledBackBrush, currentRowBackBrush As Brush
    '------------------------------------------------------------------------------------
#Region "  Load  "
    '------------------------------------------------------------------------------------
    Private Sub SetDataTable()
        ' Columns added without a type hold strings, so Check stores text; the query fills it with
        ' 0, and the Space key toggles it between 0 and 1.
        dtrptSQR.Columns.Add("Code")
        dtrptSQR.Columns.Add("Name")
        dtrptSQR.Columns.Add("Mojodi")
        dtrptSQR.Columns.Add("MabForosh", Type.GetType("System.Double"))
        dtrptSQR.Columns.Add("Lastkharid", Type.GetType("System.Double"))
        dtrptSQR.Columns.Add("Check")
        ' The grid, cm and both search handlers all work on this one DefaultView, so sorting and
        ' filtering it changes what the grid shows.
        dvrptSQR = dtrptSQR.DefaultView
        dvrptSQR.AllowDelete = False
        dvrptSQR.AllowNew = False
        grdCbtPrsn.DataSource = dvrptSQR
        grdCbtPrsn.TableStyles(0).MappingName = dvrptSQR.Table.TableName
        grdCbtPrsn.SetColumnSize = -1
        cm = BindingContext(dvrptSQR)
        ' The first fill runs with cmbAnbar still empty, so @Anbar is -1 here.
        LoadDataTable()
    End Sub
    Private Sub LoadDataTable()
        Try
            Dim daC As New SqlClient.SqlDataAdapter("SELECT     K_Code as Code, K_Name as Name," _
            & "dbo.getMojodi(K_Code,  @Anbar  ,'____/__/__') as Mojodi, " _
            & "K_ForoshM as MabForosh ,dbo.getlastkharid(K_Code,  " _
            & "@Anbar  ,'____/__/__') as Lastkharid ," _
            & "0  as [check] FROM         dbo.Kala", DBYear)
            ' An empty combo sends -1 instead of an empty string, so the SQL functions still get a
            ' code value.
            daC.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(cmbAnbar.Text = "", -1, cmbAnbar.Text))
            ' Fill appends rows, so the table is cleared first to keep a reload from adding every
            ' row again.
            dtrptSQR.Clear()
            daC.Fill(dtrptSQR)
            grdCbtPrsn.DataSource = dvrptSQR
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    ''' <summary>
    ''' An empty returnCode means the dialog closed without a choice, so both boxes keep their text;
    ''' the dialog is disposed either way.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' A new dialog is made on each drop-down, and because PopupMenu is WithEvents, its Closed
        ' event reaches the handler above.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    ''' <summary>
    ''' Checks a typed code against the Anbar table, putting the name in txtAnbar and the stored
    ''' form of the code back in cmbAnbar.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim CmdAnbar As New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        CmdAnbar.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        ' ExecuteReader does not open the connection, so DBYear must already be open when the user
        ' leaves the combo.
        Dim ReadAnbar As SqlDataReader = CmdAnbar.ExecuteReader

        Try
            ' For an unknown code, Read returns False and reading column 0 throws, so the Catch
            ' clears both boxes and the code is erased.
            ReadAnbar.Read()
            txtAnbar.Text = ReadAnbar(0)
            cmbAnbar.Text = ReadAnbar(1)
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        ReadAnbar.Close()
    End Sub
    Private Sub rptfrmAccSQR_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SetDataTable()

        disabledBackBrush = New SolidBrush(Color.MediumTurquoise)
        ' Taken from the grid's current selection colour when the form loads.
        currentRowBackBrush = New SolidBrush(grdCbtPrsn.SelectionBackColor)
        cm = BindingContext(dvrptSQR)
        ' Setting the radio buttons here raises RadioBox_CheckedChanged, so the input mask, length
        ' and sort follow the saved mode.
        Load_SearchInfo()
    End Sub

#End Region
    '------------------------------------------------------------------------------------
#Region "  Print Report  "
    '------------------------------------------------------------------------------------

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A non-Nothing indxRpt means a report is still being built, so repeated clicks do
        ' nothing.
        If indxRpt IsNot Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport("ليست سفارش كالا")
        OpenReport()
        ' Runs after OpenReport returns, so the search mode is saved even when the query finds no
        ' rows.
        Save_SearchInfo()
    End Sub

    Private Sub OpenReport()
        Try
            Dim daReport As SqlDataAdapter
            Dim dsReport As DataSet
            Dim rptViewReportForm As sysViewReport
            Dim CvalueD As CrystalDecisions.Shared.ParameterDiscreteValue
            Dim PVals As CrystalDecisions.Shared.ParameterValues
            Try

                daReport = New SqlDataAdapter("", DBYear)
                ' Optional columns are aliased to the report's field names. With only ch_mojodi
                ' ticked, the query is K_Code, K_Name and getMojodi(...) as K_Zarib. The inner
                ' join keeps only Kala rows that have a KalaM row.
                daReport.SelectCommand.CommandText = "SELECT     K_Code as K_Code, K_Name as K_Name" _
                & IIf(ch_mojodi.Checked, _
                ",dbo.getMojodi(K_Code,  @Anbar  ,'____/__/__') as K_Zarib", "") _
                & " " & IIf(ch_kharid.Checked, _
                " ,dbo.getlastkharid(K_Code,  @Anbar  ,'____/__/__')  as K_ForoshH ", "") _
                & IIf(ch_forosh.Checked, ", K_ForoshM as K_ForoshM, dbo.KalaM.KM_Sefaresh as K_MinF ", "") _
                & "  FROM         dbo.Kala " _
                & " INNER JOIN  dbo.KalaM ON dbo.Kala.K_Code = dbo.KalaM.KM_Code  "
                ' Uses the same -1 rule as the grid query when no Anbar is chosen.
                daReport.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(cmbAnbar.Text = "", -1, cmbAnbar.Text))
                '------------------------------------------------------------------------------------
                Dim sStr As String = ""
                Dim r As DataRow
                ' Select runs on the whole table, not the filtered view, so rows ticked before a
                ' RowFilter hid them are still printed.
                For Each r In dtrptSQR.Select(" Check = 1 ")
                    sStr &= r("Code") & ","
                Next
                ' Ticked codes 12 and 15 build "12,15,", which is trimmed to "12,15" and gives
                ' WHERE K_Code in (12,15) ORDER BY K_Code. With nothing ticked, no WHERE or ORDER
                ' BY is added, so every joined row is printed.
                If sStr <> "" Then
                    sStr = sStr.Substring(0, Len(sStr) - 1)
                    daReport.SelectCommand.CommandText &= " Where  K_Code  in ( " & sStr & ") ORDER BY K_Code"
                End If
                '------------------------------------------------------------------------------------
                dsReport = New DataSet()
                daReport.Fill(dsReport)
                ' An empty result ends the progress item and clears indxRpt before leaving, so the
                ' button works again.
                If dsReport.Tables(0).Rows.Count = 0 Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                    frmMain.EndLoadReport(indxRpt)
                    indxRpt = Nothing
                    newThread = Nothing
                    Exit Sub
                End If
                ' One ParameterValues collection and one discrete value object are shared by every
                ' parameter below; each step sets Value, adds it, and applies the collection to
                ' one named field.
                PVals = New CrystalDecisions.Shared.ParameterValues
                CvalueD = New CrystalDecisions.Shared.ParameterDiscreteValue

                '------------------------------------------------------------------------------------

                Dim Report As New rptStrKalasqr()
                Report.Database.Tables(0).SetDataSource(dsReport.Tables(0))

                CvalueD.Value = KindVahed.K_Float
                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(PVals)

                CvalueD.Value = IIf(txtAnbar.Text <> "", "از انبار: " & txtAnbar.Text, "")
                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(PVals)

                '-------------<  pvDate  >------------------------------------------------------
                CvalueD.Value = sysInfo.today
                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(PVals)
                '-------------<  SystemName  >------------------------------------------------------

                If Prn_Msg.rowAcc("PM_Title") = True Then
                    CvalueD.Value = sysLogin.CompanyName
                Else
                    CvalueD.Value = " "
                End If
                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(PVals)

                '-------------<  pvBalanevis  >------------------------------------------------------

                If Prn_Msg.rowAcc("PM_up_Yes") = True Then
                    CvalueD.Value = Prn_Msg.rowAcc("PM_up_txt")
                Else
                    CvalueD.Value = " "
                End If
                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(PVals)

                '-------------<  pvZirnevis  >------------------------------------------------------

                If Prn_Msg.rowAcc("PM_dn_Yes") = True Then
                    CvalueD.Value = Prn_Msg.rowAcc("PM_dn_txt")
                Else
                    CvalueD.Value = " "
                End If

                PVals.Add(CvalueD)
                Report.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(PVals)


                '-------------< Finish  >------------------------------------------------------
                rptViewReportForm = New sysViewReport("")
                rptViewReportForm.CrView.ReportSource = Report
                ' The progress item is ended before the viewer opens, and the viewer is shown
                ' modeless, so this form stays usable.
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                rptViewReportForm.Text = "ليست سفارش كالا"
                rptViewReportForm.Show()
                rptViewReportForm = Nothing

            Catch ex As Exception
                ' A failure anywhere in building the report also ends the progress item and clears
                ' indxRpt.
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            End Try

        Finally

        End Try
        newThread = Nothing
    End Sub

#End Region
    '------------------------------------------------------------------------------------
#Region "  Search Engine  "
    '------------------------------------------------------------------------------------


    Private Sub grdCbtPrsn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCbtPrsn.KeyDown

        'در صورتیکه کلید اسپیس را زده است
        If e.KeyCode = Keys.Space Then

            '----------  select  ---------------------------------------

            If dvrptSQR.Table.DefaultView(grdCbtPrsn.CurrentRowIndex).Item("Check") = 0 Then
                ' CurrentRowIndex counts rows of the sorted and filtered DefaultView, which is the
                ' same view the grid shows, so the toggled row is the visible one.
                dvrptSQR.Table.DefaultView(grdCbtPrsn.CurrentRowIndex).Item("Check") = 1
            Else
                dvrptSQR.Table.DefaultView(grdCbtPrsn.CurrentRowIndex).Item("Check") = 0
            End If
            '-------------------------------------
        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 runs the button search, which steps to the next match.
            btnSearch_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Ending the edit commits the ticked value to the view at once; editing is then resumed on the
    ''' same row. styleIndx keeps its default 0, which is the table style mapped in SetDataTable.
    ''' </summary>
    Private Sub colCheck_BoolValueChanged(ByVal sender As System.Object, ByVal e As Component_Library.BoolValueChangedEventArgs) Handles colCheck.BoolValueChanged

        ' End the column edit and refresh the changed row.
        grdCbtPrsn.EndEdit(grdCbtPrsn.TableStyles(styleIndx).GridColumnStyles("Check"), e.Row, _
            False)
        RefreshRow(e.Row)

        grdCbtPrsn.BeginEdit(grdCbtPrsn.TableStyles(styleIndx).GridColumnStyles("Check"), e.Row)

    End Sub
    Private Sub RefreshRow(ByVal row As Integer)
        ' Provide a custom invalidation rectangle for the row.
        Dim rowRect As Rectangle
        rowRect = grdCbtPrsn.GetCellBounds(row, nCheck)
        ' The invalidated area runs from the right edge of column nCheck to the grid's full width,
        ' for the row's height.
        rowRect = New Rectangle(rowRect.Right, rowRect.Top, grdCbtPrsn.Width, rowRect.Height)
        grdCbtPrsn.Invalidate(rowRect)
    End Sub
    ''' <summary>
    ''' Index of the current match, shared by btnSearch_Click and txtValue_TextChanged; typing
    ''' resets it to 0.
    ''' </summary>
    Dim i As Integer
    Dim Isbed As String
    ''' <summary>
    ''' Steps through matches. With 3 matches and i at 0 after typing, presses select matches 1 and
    ''' 2. The third press only resets i to 0 without moving, so the next press selects match 1
    ''' again.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtValue.Text = "" Then Exit Sub
        '-------------------------------------
        Dim idxSearch As String = IIf(rdbCode.Checked, "Code", "Name")
        Dim drSearch() As DataRow
        Dim strSearch, strSearch_2 As String
        '----------  inj Text  ---------------------------------------
        strSearch = serchTitleSplit(idxSearch, txtValue.Text.Replace("'", "''"))
        strSearch_2 = idxSearch & " Like '" & txtValue.Text.Replace("'", "''") & "%'"
        '----------  search  ---------------------------------------
        Try
            ' DataView.Find searches the Sort key, so the sort must be on the searched column
            ' first.
            dvrptSQR.Sort = idxSearch
            Dim TableSrarch As DataTable = dtrptSQR.DefaultView.Table
            ' A contains-search on every part applies only in title mode with chkInText ticked;
            ' otherwise the match is a prefix Like.
            If chkInText.Checked AndAlso rdbTitle.Checked Then
                drSearch = TableSrarch.Select(strSearch)
            Else
                drSearch = TableSrarch.Select(strSearch_2)
            End If
            '----------  set row and first focus  ---------------------------------------
            If (drSearch.Length > 0) And (i + 1) < drSearch.Length Then
                i = i + 1
                grdCbtPrsn.UnSelect(grdCbtPrsn.CurrentRowIndex)
                ' Find looks up the value in the view's Sort key, set to idxSearch above.
                cm.Position = dvrptSQR.Find(drSearch(i).Item(idxSearch))
                grdCbtPrsn.Select(cm.Position)
            ElseIf (drSearch.Length > 0) Then
                i = 0
            End If
            TableSrarch = Nothing
        Catch
        End Try

        '----------  select Grid  ---------------------------------------
        grdCbtPrsn.Focus()
    End Sub
    ''' <summary>
    ''' Builds one Like clause per '+'-separated part, joined by and. For "ab+cd" on Name, the loop
    ''' gives "Name like '*ab*' and Name like '*cd*' and ", and cutting the last 4 characters
    ''' removes the final "and ".
    ''' </summary>
    Function serchTitleSplit(ByVal fild As String, ByVal txt As String) As String

        Dim s As String
        For Each s In txt.Split("+"c)
            serchTitleSplit = serchTitleSplit & fild & " like '*" & s & "*' and "
        Next
        serchTitleSplit = serchTitleSplit.Substring(0, serchTitleSplit.Length - 4)
    End Function
    ''' <summary>
    ''' Filters as the user types; clearing the text removes the RowFilter and shows every row.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If txtValue.Text = "" Then
            dvrptSQR.RowFilter = ""
            Exit Sub
        End If
        '-------------------------------------
        Dim idxSearch As String = IIf(rdbCode.Checked, "Code", "Name")
        Dim drSearch() As DataRow
        Dim strSearch, strSearch_2 As String
        Dim searchText As String = txtValue.Text.Replace("'", "''")
        Try
            dvrptSQR.Sort = idxSearch
            Dim TableSrarch As DataTable = dvrptSQR.Table
            '----------  inj Text  ---------------------------------------
            strSearch_2 = idxSearch & " Like '" & searchText & "%'"
            ' strSearch is built only when chkInText is enabled, which happens in title mode, and
            ' it is only read when rdbTitle is checked.
            If chkInText.Checked AndAlso chkInText.Enabled Then
                strSearch = serchTitleSplit(idxSearch, searchText)
            End If
            '----------  search  ---------------------------------------
            If chkInText.Checked AndAlso rdbTitle.Checked Then
                drSearch = TableSrarch.Select(strSearch)
            Else
                drSearch = TableSrarch.Select(strSearch_2)
            End If
            '----------  set row and first focus  ---------------------------------------
            If (drSearch.Length > 0) Then
                grdCbtPrsn.UnSelect(grdCbtPrsn.CurrentRowIndex)
                cm.Position = dvrptSQR.Find(drSearch(0).Item(idxSearch))

                grdCbtPrsn.Select(cm.Position)
                ' Resetting i makes the next F3 or button search go to the second match.
                i = 0
            End If
            TableSrarch = Nothing
        Catch ex As Exception
        End Try


        '-------------------------------------
        If chkInText.Checked AndAlso rdbTitle.Checked Then
            ' The filter is set after Find has positioned the grid, and it then narrows the grid
            ' to the matching rows.
            dvrptSQR.RowFilter = strSearch
        Else
            dvrptSQR.RowFilter = strSearch_2
        End If

    End Sub
    ''' <summary>
    ''' Code mode limits input to numbers of up to 15 characters, sorts by Code and disables the
    ''' in-text option; title mode allows any text of up to 30 characters.
    ''' </summary>
    Private Sub RadioBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbCode.CheckedChanged, rdbTitle.CheckedChanged, chkInText.CheckedChanged
        If rdbCode.Checked Then
            chkInText.Enabled = False
            txtValue.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtValue.MaxLength = 15
            dvrptSQR.Sort = "Code"
        Else
            chkInText.Enabled = True
            txtValue.MaskType = Component_Library.MaskTextBox.Type.None
            txtValue.MaxLength = 30

        End If
        grdCbtPrsn.Focus()
    End Sub
    Private Sub Save_SearchInfo()
        ' Key "0" stores 0 for code mode and 1 for title mode; key "1" stores the in-text checkbox
        ' as text.
        SaveSetting(ProgramRegEdit, "mnuSQR", "0", IIf(rdbCode.Checked, 0, 1))
        SaveSetting(ProgramRegEdit, "mnuSQR", "1", chkInText.Checked)
    End Sub
    Private Sub Load_SearchInfo()
        ' On first run the default "0" selects code mode.
        Dim searchMode As Integer = GetSetting(ProgramRegEdit, "mnuSQR", "0", "0")
        If searchMode = 0 Then
            rdbCode.Checked = True
        Else
            rdbTitle.Checked = True
        End If
        ' The stored text, "False" by default, is converted to a Boolean when it is assigned to
        ' Checked.
        chkInText.Checked = GetSetting(ProgramRegEdit, "mnuSQR", "1", "False")
    End Sub

    Private Sub cmbMande_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    Private Sub grdCbtPrsn_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdCbtPrsn.Navigate

    End Sub

    ''' <summary>
    ''' Closing the form discards the ticked rows, since they live only in dtrptSQR.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub cmbAnbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Load

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
