' Shows each item's stock quantity and value for one warehouse from the current year's database,
' and copies those balances into the opening-stock table of another fiscal year's database. On
' load, the book and year lists are filled first, then the grid table is built. If exactly one
' active warehouse exists, it is picked and loaded automatically. Otherwise the user picks one by
' code or popup, and its name is validated before LoadDataTable fills the rows, per-row totals and
' status bar. The radio buttons choose which value column is shown and copied, and OK runs the
' copy as one INSERT…SELECT inside a transaction.
Option Explicit On 

Imports System.Data.SqlClient
Imports Class_Library
Imports System.Data.Common
Imports Component_Library
Imports الماس

Public Class strMoveMojodi
    Inherits clsForm
    ''' <summary>
    ''' Grid source; the columns added in SetDataTable come first, and Fill appends the remaining
    ''' query columns such as KM_LastArzesh and KM_EndMojKol.
    ''' </summary>
    Dim dtCbtAnbar As New DataTable("dtCbtAnbar")
    Dim dvCbtAnbar As DataView
    Dim cm As System.Windows.Forms.CurrencyManager
    Dim i As Integer
    ''' <summary>
    ''' Red marks rows with negative stock, and the second brush repaints the current row; both are
    ''' created in the Load handler and used by col_SetCellFormat.
    ''' </summary>
    Private disabledBackBrush, currentRowBackBrush As Brush
    ''' <summary>
    ''' Column index read by col_SetCellFormat to get the stock quantity; it matches KM_EndMoj's
    ''' position in the column order built by SetDataTable.
    ''' </summary>
    Dim nMoj As Short = 4
    ''' <summary>
    ''' Declared WithEvents so PopupAnabr_Closed receives the picker's result; a new dialog is
    ''' assigned on each drop-down.
    ''' </summary>
    Dim WithEvents PopupAnabr As dlgAccMenuCode


#Region "DataTable,Load_Data"
    ''' <summary>
    ''' Radif and KM_EndArzeshKol have no source in the query, so they must exist before
    ''' LoadDataTable writes to them.
    ''' </summary>
    Private Sub SetDataTable()
        dtCbtAnbar.Columns.Add("Radif")
        dtCbtAnbar.Columns.Add("A_Name")
        dtCbtAnbar.Columns.Add("K_Code")
        dtCbtAnbar.Columns.Add("K_Name")
        dtCbtAnbar.Columns.Add("KM_EndMoj")
        dtCbtAnbar.Columns.Add("KM_EndArzesh")
        dtCbtAnbar.Columns.Add("KM_EndArzeshKol")

        ' Runs before the grid is bound, so a lone warehouse's rows are already in the table when
        ' binding happens.
        CheckForAnbarCount()


        dvCbtAnbar = dtCbtAnbar.DefaultView
        grdCbtAnbar.DataSource = dvCbtAnbar
        ' The table style only applies when its MappingName equals the table's name, "dtCbtAnbar".
        grdCbtAnbar.TableStyles(0).MappingName = (dvCbtAnbar.Table.TableName)

        cm = CType(Me.BindingContext.Item(dvCbtAnbar), CurrencyManager)
    End Sub

    ''' <summary>
    ''' Auto-selects the warehouse only when exactly one row has A_Flag = 1; with zero or several,
    ''' the fields stay empty for the user, and any error is ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim adp As New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            adp.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                txtAnbar.Text = CStr(ds.Tables(0).Rows(0).Item(0))
                txtAnbarName.Text = CStr(ds.Tables(0).Rows(0).Item(1))
                Call LoadDataTable()
                Try
                    grdCbtAnbar.Focus()
                Catch ae As Exception
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub strlistAnbarGardani_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        ' The book list must be filled first, because selecting its first entry fills the
        ' target-year list that btnOK_Click checks.
        Call LoadYearInfo()
        Call SetDataTable()
        grdCbtAnbar.Tip = Tip
        disabledBackBrush = New SolidBrush(Color.Red)
        currentRowBackBrush = New SolidBrush(grdCbtAnbar.SelectionBackColor)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub strMoveMojodi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            grdCbtAnbar.Focus()
        End If
    End Sub
#End Region

#Region "Help,Exit"
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/ورودي%20انبار/انتقال%20موجودي%20انبار.htm")
    End Sub
#End Region

#Region "Anbar Info"
    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        ' The dialog writes its choice into returnCode and returnTitle, which are read when it
        ' closes.
        PopupAnabr = New dlgAccMenuCode(10, "", 0, txtAnbar)
    End Sub

    Private Sub PopupAnabr_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupAnabr.Closed
        ' An empty title means nothing was chosen, so the current entry is left alone; the dialog
        ' is disposed either way.
        If PopupAnabr.returnTitle <> "" Then
            txtAnbar.Text = PopupAnabr.returnCode
            txtAnbarName.Text = PopupAnabr.returnTitle
            ' Reuses the Leave logic, so a picked code is checked against active warehouses and
            ' its rows are loaded.
            txtAnbar_Leave(Nothing, Nothing)

        End If
        PopupAnabr.Dispose()
    End Sub

    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        Dim GetData As SqlClient.SqlDataReader
        ' Old rows and the three status counters are reset before any check, so a failed or empty
        ' lookup never leaves the previous warehouse's figures showing.
        dtCbtAnbar.Clear()
        StatusStrip1.Items(1).Text = "0"
        StatusStrip1.Items(3).Text = "0"
        StatusStrip1.Items(5).Text = "0"
        If String.Compare(txtAnbar.Text, "") = 0 Then
            txtAnbarName.Text = ""
            Exit Sub
        End If
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and A_code = @code", DBYear)
        cmd.Parameters.AddWithValue("@code", txtAnbar.Text)
        GetData = cmd.ExecuteReader

        Try
            txtAnbarName.Text = ""
            ' When no active warehouse has this code, Read finds no row and Item throws; the empty
            ' catch leaves the name blank, and LoadDataTable then exits at its first line.
            GetData.Read()
            txtAnbarName.Text = CStr(GetData.Item(0))
        Catch
        End Try

        GetData.Close()
        LoadDataTable()
    End Sub

    ''' <summary>
    ''' Requires a validated warehouse name. It loads every KalaM row for the warehouse, and rbEnd
    ''' picks whether KM_EndArzesh or KM_LastArzesh is shown and used for totals. Each row is
    ''' numbered from 1, blanks (DBNull gives "") become 0, and negative quantities are counted.
    ''' </summary>
    Private Sub LoadDataTable()
        If String.Compare(txtAnbarName.Text, "") = 0 Then Exit Sub
        Dim i, minMoj As Integer
        Dim MojKol As Int64
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sFact As Int64
            Dim adp As New System.Data.SqlClient.SqlDataAdapter("", DBYear)
            adp.SelectCommand.CommandText = "Select 0 As Radif, A_Name, K_Code, K_Name, KM_EndMoj, KM_EndArzesh, KM_LastArzesh , KM_EndMojKol From KalaM " & _
            "Inner Join Kala On K_Code = KM_Code Inner Join Anbar On KM_Anbar = A_Code  Where KM_Anbar = @anbar"
            adp.SelectCommand.Parameters.AddWithValue("@anbar", txtAnbar.Text)
            dtCbtAnbar.Clear()
            adp.Fill(dtCbtAnbar)
            If rbEnd.Checked Then
                colEnd.MappingName = "KM_EndArzesh"
            Else : colEnd.MappingName = "KM_LastArzesh"
            End If

            For Each rows As DataRow In dtCbtAnbar.Rows
                i += 1
                rows("Radif") = i
                If IIf(rows("KM_EndMoj").ToString = "", 0, rows("KM_EndMoj")) < 0 Then minMoj += 1
                If rows("KM_EndMoj").ToString = "" Then rows("KM_EndMoj") = 0
                If rows("KM_EndArzesh").ToString = "" Then rows("KM_EndArzesh") = 0
                If rows("KM_LastArzesh").ToString = "" Then rows("KM_LastArzesh") = 0

                ' Row value is quantity times the chosen unit value, converted by CLng; for
                ' example, quantity 3 at 1250 gives 3750, which is then formatted into
                ' KM_EndArzeshKol and added to the warehouse total.
                sFact = CLng(Money2Float(CStr(rows("KM_EndMoj"))) * Money2Float(CStr(IIf(rbEnd.Checked, rows("KM_EndArzesh"), rows("KM_LastArzesh")))))
                rows("KM_EndArzeshKol") = Int2Money(CStr(sFact))
                MojKol += sFact
            Next

            ' Status items 1, 3 and 5 hold the row count, the negative-stock count (green when
            ' zero, red otherwise) and the total value.
            StatusStrip1.Items(1).Text = CStr(i)
            StatusStrip1.Items(3).Text = CStr(minMoj)
            If minMoj = 0 Then
                StatusStrip1.Items(3).ForeColor = Color.DarkGreen
            Else : StatusStrip1.Items(3).ForeColor = Color.Red
            End If
            StatusStrip1.Items(5).Text = Int2Money(CStr(MojKol))

        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Warning)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Changing the value basis reloads, so the displayed column and the totals always use the same
    ''' source.
    ''' </summary>
    Private Sub rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEnd.CheckedChanged, rbMoj.CheckedChanged
        LoadDataTable()
    End Sub
#End Region

#Region "Event Button"
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' An empty year means the user may not target any other year of the selected book.
        If txtYear.Text = "" Then
            MessageBox.ShowMessage(".لطفا سال مالي جديد را، براي انتقال ايجاد نماييد", MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If txtAnbarName.Text = "" Then
            MessageBox.ShowMessage(".لطفا کد انبار را وارد نمایید", MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Target database name is the prefix plus the year text plus the book tag; for example,
        ' year "95" with tag "1" gives FentedorACC951.
        Dim YearDB As String = "FentedorACC" & txtYear.Text & cmbDaftar.IteamTag
        ' Closing quantity goes to KM_Moj, closing total quantity to KM_MojKol, and the chosen
        ' value column to KM_Arzesh, for items with K_Log = 1 only.
        Dim cmd As New SqlCommand( _
             "Insert Into " & YearDB & "..KalaM (KM_Code, KM_Anbar, KM_MinMoj, KM_Sefaresh, KM_Radif, KM_Moj, KM_MojKol, KM_Arzesh) " & _
             " Select KM_Code, KM_Anbar, KM_MinMoj, KM_Sefaresh, KM_Radif, KM_EndMoj, KM_EndMojKol, " & _
             IIf(rbEnd.Checked, "KM_EndArzesh", "KM_LastArzesh") & _
             " From KalaM Join kala On K_Code = KM_Code" & _
             " Where KM_Anbar = @anbar and K_Log = 1", DBYear)
        cmd.Parameters.AddWithValue("@anbar", txtAnbar.Text)

        Dim tran As SqlClient.SqlTransaction = DBYear.BeginTransaction
        cmd.Transaction = tran
        Try
            cmd.ExecuteNonQuery()
            tran.Commit()
            MessageBox.ShowMessage(".اطلاعات انتقال داده شد", PASS)
        Catch myError As SqlException
            tran.Rollback()
            ' 2627 is SQL Server's duplicate-key error, meaning the target already holds opening
            ' stock; 547 is a constraint conflict, meaning the target lacks the referenced account
            ' coding.
            If myError.Number = 2627 Then
                MessageBox.ShowMessage(".(سال مالي انتخاب شده، حاوي اطلاعات است (فایل موجودی اولیه انبار", MessageBox.MessageDlgType.Warning)
            ElseIf myError.Number = 547 Then
                MessageBox.ShowMessage(".قبل از انتقال، لطفا کدینگ سرفصل حسابداری را منتقل نمایید", MessageBox.MessageDlgType.Warning)
            Else
                MessageBox.ShowMessage(CStr(myError.Number) & myError.Message, MessageBox.MessageDlgType.Warning)
            End If
        Finally
            tran.Dispose()
        End Try
        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "Get Year Info"
    ''' <summary>
    ''' Setting index 0 raises SelectedIndexChanged, which fills the year list for that book; with
    ''' no books, no year list is filled.
    ''' </summary>
    Private Sub LoadYearInfo()
        Dim ds As New DataSet
        Dim adp As New SqlClient.SqlDataAdapter("SELECT D_ID, D_Name FROM SysDaftar ", DBBase)
        adp.Fill(ds)
        cmbDaftar.ClearItems()
        For Each dtr As DataRow In ds.Tables(0).Rows
            cmbDaftar.AddItem(dtr("D_Name"), CStr(dtr("D_ID")))
            cmbDaftar.SelectedIndex = 0
        Next
    End Sub

    Private Sub cmbDaftar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaftar.SelectedIndexChanged
        Dim ds As New DataSet
        Dim adp As New SqlClient.SqlDataAdapter("", DBBase)
        ' Administrators get every year of the book. Other users get only years linked to them
        ' through UserCompany, and for their own current book the year they are working in is
        ' excluded, so it cannot be its own target.
        If sysLogin.IsAdministrator = True Then
            adp.SelectCommand.CommandText = "Select Distinct Y_Year From SysYear  " & _
                        "Inner Join UserCompany On Y_Company = C_ID Where Y_Daftar = @daftar"
            adp.SelectCommand.Parameters.AddWithValue("@daftar", cmbDaftar.IteamTag)
        Else
            adp.SelectCommand.CommandText = "Select * From SysYear Inner Join UserCompany On Y_Company = C_ID " & _
             " Where U_No = @user and Y_Daftar = @daftar"
            adp.SelectCommand.Parameters.AddWithValue("@user", sysLogin.UserID)
            adp.SelectCommand.Parameters.AddWithValue("@daftar", cmbDaftar.IteamTag)
            If cmbDaftar.IteamTag = sysLogin.DaftarCode Then
                adp.SelectCommand.CommandText &= " and Y_Year <> @year"
                adp.SelectCommand.Parameters.AddWithValue("@year", sysLogin.YearMali)
            End If
        End If

        adp.Fill(ds)
        txtYear.Items.Clear()
        For Each dtr As DataRow In ds.Tables(0).Rows
            txtYear.Items.Add(dtr("Y_Year"))
            txtYear.SelectedIndex = 0
        Next
        ' Selects the last year returned; with none, this is -1 and leaves no selection.
        txtYear.SelectedIndex = txtYear.Items.Count - 1
    End Sub

#End Region

#Region "Format CellGrid"
    ''' <summary>
    ''' The current row takes the selection colour first; any other row whose quantity is negative
    ''' turns red, with a blank quantity treated as 0.
    ''' </summary>
    Private Sub col_SetCellFormat(ByVal sender As Object, ByVal e As Component_Library.DataGridFormatCellEventArgs) Handles colAnbar.SetCellFormat, colEnd.SetCellFormat, colEndMoj.SetCellFormat, colKala.SetCellFormat, colKalaName.SetCellFormat, colRadif.SetCellFormat, colArzeshKol.SetCellFormat
        If e.Row = grdCbtAnbar.CurrentRowIndex Then
            e.BackBrush = currentRowBackBrush
        ElseIf IIf(grdCbtAnbar.Item(e.Row, nMoj).ToString = "", 0, grdCbtAnbar.Item(e.Row, nMoj)) < 0 Then
            e.BackBrush = disabledBackBrush
        End If
    End Sub

    Private Sub grdCbtAnbar_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdCbtAnbar.Navigate

    End Sub

    Private Sub grpHazine_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpHazine.Enter

    End Sub
#End Region


End Class
