' A form for entering, viewing, editing, deleting and printing a numbered list of dated amounts
' stored per customer in the Ghest table. Everything is edited in the in-memory table dt, shown
' through dv in grd. Picking a customer in txtMoshtari loads that customer's rows through
' CopyGhest, and EnableForm switches the buttons between Show, Edit and New modes. Saving deletes
' all of the customer's stored rows and inserts every grid row again, together with loan fields
' taken from the header text boxes, inside one transaction. Printing reads the stored rows from
' the database, not the grid.
Imports Component_Library
Imports Class_Library
Imports الماس
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Public Class cbnGhest

#Region "Declarations"
    ''' <summary>
    ''' Holds the rows being edited. Its columns are added by SetDataTable, and the GH_Mab values
    ''' are kept as text, so they go through Money2Float whenever they are summed or saved.
    ''' </summary>
    Private dt As New DataTable("dtGhest")
    Private dv As New DataView
    Private WithEvents PopupCode1 As dlgAccMenuCode

    ''' <summary>
    ''' -1 means a new, unsaved entry, and the Load handler then starts a blank one. Any other value
    ''' makes Load call CopyGhest. txtMoshtari_Leave sets it to the M_Code it reads.
    ''' </summary>
    Public m_code As Integer = -1
    ''' <summary>
    ''' Chooses between Edit and Show mode when CopyGhest finishes loading rows. The Load handler
    ''' reads it before CopyGhest resets it.
    ''' </summary>
    Public inEdit As Boolean = False

    ''' <summary>
    ''' Grid column indexes used with grd.Item and FocusCell. They assume the grid column order set
    ''' by the table style.
    ''' </summary>
    Private Const nDate As Short = 1
    Private Const nMab As Short = 2
    Private Const nDateV As Short = 3
    Private Const nShrh As Short = 4
    ''' <summary>
    ''' Non-null while a report is being prepared. btnPrint_Click uses it to refuse a second print
    ''' until OpenReport clears it.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As Threading.Thread
#End Region

#Region "Private Enum"

    ''' <summary>
    ''' Selects the button layout in EnableForm. Edit and New differ only in whether the customer
    ''' box can be changed.
    ''' </summary>
    Private Enum FormStatus
        Show = 0
        Edit = 1
        [New] = 2
    End Enum
#End Region

#Region "Private"
    ''' <summary>
    ''' Must run before any row is added, because every other method indexes dt by these column
    ''' names. The view is bound with adding and deleting turned off, so rows can only be added or
    ''' removed through btnRowNew_Click and btnRowDel_Click.
    ''' </summary>
    Private Sub SetDataTable()
        dt.Columns.Add("GH_No")
        dt.Columns.Add("GH_Date")
        dt.Columns.Add("GH_Mab")
        dt.Columns.Add("GH_DateV")
        dt.Columns.Add("GH_Payment")
        dt.Columns.Add("GH_Shrh")

        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        grd.DataSource = dv
        ' The table style maps to the table by name, so the mapping must match the name given to
        ' dt.
        grd.TableStyles(0).MappingName = dv.Table.TableName
    End Sub

    ''' <summary>
    ''' The wait cursor stays on while the grid is built and the rows are loaded.
    ''' </summary>
    Private Sub cbnGhest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UseWaitCursor = True
        grd.Tip = Tip
        ' When K_Float is nonzero, the amount column accepts that many decimal places. Otherwise
        ' it keeps its designer mask.
        If KindVahed.K_Float <> 0 Then
            colMab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.MoneyFloat
            colMab.MaxFloatLength = KindVahed.K_Float
        End If

        SetDataTable()

        ' EnableForm is called again here after CopyGhest has already chosen a mode. If CopyGhest
        ' found no rows, this second call replaces its New layout with the layout picked from
        ' inEdit.
        If m_code = -1 Then
            NewSanad()
        Else
            CopyGhest(m_code)
            If inEdit Then
                EnableForm(FormStatus.Edit)
            Else
                EnableForm(FormStatus.Show)
            End If
        End If
        WindowState = FormWindowState.Maximized
        Me.UseWaitCursor = False
    End Sub

    Private Sub EnableForm(ByVal frmStatus As FormStatus)
        ' Hidden first so that only Show mode brings the new-entry button back.
        btnNew.Visible = False
        Select Case frmStatus
            Case FormStatus.Edit, FormStatus.[New]
                btnRowDel.Visible = True
                btnRowNew.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnSave.Visible = True
                btnPrintEnabled = False
                ' In Edit mode the customer is fixed, so the rows being edited stay tied to the
                ' customer they were loaded for.
                If frmStatus = FormStatus.[New] Then
                    txtMoshtari.Enabled = True
                    grd.ReadOnly = False
                Else
                    txtMoshtari.Enabled = False
                    grd.ReadOnly = False
                End If
            Case FormStatus.Show
                btnRowDel.Visible = False
                btnRowNew.Visible = False
                btnDelete.Visible = True
                btnEdit.Visible = True
                btnSave.Visible = False
                btnPrintEnabled = True
                btnNew.Visible = True
                txtMoshtari.Enabled = True
                grd.ReadOnly = True
        End Select
    End Sub

    ''' <summary>
    ''' Loads the rows stored for the customer code in txtMoshtari.Text, then the loan fields, then
    ''' refreshes the account title and the totals. The argument is only stored in txtMoshtari.Tag.
    ''' </summary>
    Private Sub CopyGhest(ByVal no As Integer)
        ' The leading columns are named so that they fill the matching dt columns. The * brings in
        ' the remaining Ghest columns as well.
        Dim da As New SqlClient.SqlDataAdapter("Select GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh, * From Ghest Where GH_Moshtari = @Moshtari", clsGeneralModule.DBYear)
        da.SelectCommand.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
        Try
            dt.Clear()
            da.Fill(dt)

            ' txtMoshtari_Leave compares this Tag with the text to skip reloading the same
            ' customer.
            txtMoshtari.Tag = no
            ' If the customer has no stored rows, one starter row is added and the form opens in
            ' New mode, ready for input.
            If dt.Rows.Count = 0 Then
                btnRowNew_Click(Nothing, Nothing)
                inEdit = True
                EnableForm(FormStatus.[New])
                Exit Try
            End If

            ' The title combines the mode prefix with the customer name, and lblTitle_TextChanged
            ' copies it into the window caption.
            If inEdit Then
                lblTitle.Text = "ویرایش دفترچه قسط " & txtMoshtariTitle.Text
                EnableForm(FormStatus.Edit)
            Else
                lblTitle.Text = "نمایش دفترچه قسط " & txtMoshtariTitle.Text
                EnableForm(FormStatus.Show)
            End If
        Catch ex As Exception
            ' A failed load shows its error and clears the customer, so a save cannot replace the
            ' stored booklet with the empty grid.
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            NewSanad()
        End Try
        ' The loan fields are cleared first, so a customer without stored rows shows them empty.
        txtMeliV.Text = ""
        txtDateV.Text = ""
        txtMabV.Text = ""
        txtHsbV.Text = ""
        Dim cmd As New SqlClient.SqlCommand("Select  GH_CODEMELI, GH_DATEVAM, GH_MABKOLVAM, GH_VAMACC From Ghest Where GH_Moshtari = @Moshtari", clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            ' The loan fields are repeated on every stored row, so reading only the first row is
            ' enough. With no row, reading the columns throws, the exception is caught and the
            ' fields stay empty.
            dr.Read()
            txtMeliV.Text = dr("GH_CODEMELI")
            txtDateV.Text = dr("GH_DATEVAM")
            txtMabV.Text = dr("GH_MABKOLVAM")
            txtHsbV.Text = dr("GH_VAMACC")
            dr.Close()
        Catch ex As Exception
            dr.Close()

        End Try
        ' Called directly to fill the account title, then the sum and count labels, for the loaded
        ' values.
        txtHsbV_Leave(Nothing, Nothing)

        colMab_txtLeave(Nothing, Nothing)
        grd_CurrentRowChange(Nothing)


    End Sub

    ''' <summary>
    ''' Starts a blank entry: clears the rows and the customer, goes to New mode and adds one
    ''' starter row. Emptying Tag makes the next customer code typed in always trigger a lookup.
    ''' </summary>
    Private Sub NewSanad()
        dt.Clear()
        m_code = -1
        inEdit = True
        lblTitle.Text = "ورود اطلاعات دفترچه قسط"
        txtMoshtari.Text = ""
        txtMoshtariTitle.Text = ""
        txtMoshtari.Tag = ""
        EnableForm(FormStatus.[New])
        btnRowNew_Click(Nothing, Nothing)
        txtMoshtari.Focus()
    End Sub

    ''' <summary>
    ''' Adds a row, but only after every existing row has a date without mask underscores and a
    ''' nonzero amount. Otherwise it focuses the first bad cell and adds nothing. The new row copies
    ''' the last row's description and amount, and its date is the last date moved one month on.
    ''' </summary>
    Private Sub btnRowNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowNew.Click
        Dim row As System.Data.DataRow
        Dim i As Integer
        Dim day As String, mount As Integer, year As Integer
        Dim strtmp As String
        ' The text being typed in the current cell is written into the grid first, so the checks
        ' below see it.
        If dt.Rows.Count > 0 Then
            If grd.CurrentCell.ColumnNumber = nDate Then
                grd.Item(grd.CurrentRowIndex, nDate) = colDate.txt
            ElseIf grd.CurrentCell.ColumnNumber = nDateV Then
                grd.Item(grd.CurrentRowIndex, nDateV) = colDateV.txt
            ElseIf grd.CurrentCell.ColumnNumber = nMab Then
                grd.Item(grd.CurrentRowIndex, nMab) = colMab.txt
            End If
            ' Empty cells are given the blank mask or 0 before they are tested, so the string and
            ' number comparisons below do not meet DBNull.
            For i = 0 To dt.Rows.Count - 1
                If grd.Item(i, nDate) Is DBNull.Value Then
                    grd.Item(i, nDate) = "____/__/__"
                End If
                If grd.Item(i, nMab) Is DBNull.Value Then
                    grd.Item(i, nMab) = 0
                End If
                If grd.Item(i, nDateV) Is DBNull.Value Then
                    grd.Item(i, nDateV) = "____/__/__"
                End If
                If grd.Item(i, nMab) = "" Then
                    grd.Item(i, nMab) = 0
                End If
                ' Any underscore means the date mask is not fully filled.
                If InStr(grd.Item(i, nDate).ToString, "_") > 0 Then
                    grd.Focus()
                    grd.FocusCell(i, nDate)
                    Exit Sub
                End If
                If grd.Item(i, nMab) = 0 Then
                    grd.Focus()
                    grd.FocusCell(i, nMab)
                    Exit Sub
                End If

            Next
        End If
        ' GH_No continues the numbering: with 3 rows, the new row gets 4.
        row = dt.NewRow
        row.Item("GH_No") = dt.Rows.Count + 1
        If dt.Rows.Count > 0 Then
            row.Item("GH_Shrh") = dt.Rows(dt.Rows.Count - 1).Item("GH_Shrh")
            row.Item("GH_Mab") = dt.Rows(dt.Rows.Count - 1).Item("GH_Mab")
            Try
                ' The date is read as yyyy/mm/dd by position: characters 0-3 are the year, 5-6 the
                ' month and 8-9 the day. The day is kept as text.
                strtmp = dt.Rows(dt.Rows.Count - 1).Item("GH_Date")

                day = strtmp.Substring(8, 2)
                mount = strtmp.Substring(5, 2)
                mount = mount + 1
                year = strtmp.Substring(0, 4)

                ' Month 12 plus one becomes 13, which wraps to month 1 of the next year.
                If mount = 13 Then
                    mount = 1
                    year = year + 1
                End If
                row.Item("GH_Date") = SetCode(year, 4) & "/" & SetCode(mount, 2) & "/" & day
            Catch ex As Exception
                ' If the last date is still the mask, converting "__" to a number throws, and the
                ' new row gets the blank mask instead.
                row.Item("GH_Date") = "____/__/__"
            End Try
        Else
            row.Item("GH_Mab") = "0"
        End If
        dt.Rows.Add(row)
        lblCount.Text += 1
        grd.Focus()
        ' GH_No is one-based, so subtracting 1 gives the grid index of the row just added.
        grd.FocusCell(row.Item("GH_No") - 1, 0)
        colNo.TextBox.Focus()
        lblCount.Text = dt.Rows.Count
    End Sub

    ''' <summary>
    ''' Removes the current row and renumbers the rows below it. The last remaining row is never
    ''' removed. Its cells are reset to blank values instead, so the grid always has a row to type
    ''' into.
    ''' </summary>
    Private Sub btnRowDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        Dim i As Integer
        If dt.Rows.Count = 0 Then Exit Sub
        If dt.Rows.Count = 1 Then
            With dt
                .Rows(0)(0) = 1
                .Rows(0).Item("GH_No") = 1
                .Rows(0).Item("GH_Date") = "____/__/__"
                .Rows(0).Item("GH_Mab") = "0"
                .Rows(0).Item("GH_DateV") = "____/__/__"
                .Rows(0).Item("GH_Payment") = ""
                .Rows(0).Item("GH_Shrh") = ""
            End With
            lblSum.Text = 0
            lblCount.Text = 0
            ' Clearing Tag makes the customer code be looked up again the next time the box is
            ' left.
            txtMoshtari.Tag = ""
        Else
            i = grd.CurrentCell.RowNumber

            dt.Rows(i).Delete()
            ' AcceptChanges removes the deleted row from dt.Rows at once, so the indexes shift.
            ' For example, deleting index 1 of four rows leaves three rows, and the loop renumbers
            ' index 1 as 2 and index 2 as 3.
            dt.AcceptChanges()
            For i = i To dt.Rows.Count - 1
                dt.Rows(i)(0) = i + 1
            Next



        End If
        lblCount.Text = dt.Rows.Count
    End Sub

    ''' <summary>
    ''' Opens the customer picker. Its Closed event is handled by PopopCode1_Closed.
    ''' </summary>
    Private Sub txtMoshtari_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.DropDown
        PopupCode1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, sender)
    End Sub

    ''' <summary>
    ''' A blank title means nothing was picked, so the fields stay as they were. The popup is
    ''' disposed in both cases.
    ''' </summary>
    Private Sub PopopCode1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode1.Closed
        If PopupCode1.returnTitle <> "" Then

            txtMoshtariTitle.Text = PopupCode1.returnTitle
            txtMoshtari.Text = PopupCode1.returnCode
            ' Called directly so that a picked customer is loaded the same way as a typed code.
            txtMoshtari_Leave(Nothing, Nothing)
        End If
        PopupCode1.Dispose()
    End Sub

    ''' <summary>
    ''' Loads a customer when the typed code differs from the code stored in Tag. Only Moshtari rows
    ''' with M_Log = 1 are found.
    ''' </summary>
    Private Sub txtMoshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.Leave
        If txtMoshtari.Text = "" Then
            txtMoshtari.Tag = ""
            Exit Sub
        End If
        If txtMoshtari.Tag <> txtMoshtari.Text Then
            Dim cmd As New SqlClient.SqlCommand("Select M_Code, M_Name,m_tel1,m_mobil From Moshtari Where M_Log = 1 and M_Code = @Code", clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Code", txtMoshtari.Text)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' If no customer matches, reading the columns throws and the form is left unchanged. A
            ' match sets inEdit to False, so CopyGhest opens the rows in Show mode.
            Try
                dr.Read()
                lbl_tel.Text = "تلفن:" & dr("m_tel1") & "-" & dr("m_mobil")
                m_code = dr("M_Code")
                txtMoshtariTitle.Text = dr("M_Name")
                dr.Close()
                inEdit = False
                CopyGhest(m_code)
            Catch ex As Exception
                dr.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts while typing in a grid cell. Because each button's visibility follows the
    ''' mode, Ctrl+Delete removes a row in Edit and New modes and the whole entry in Show mode.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles colNo.txtKeyDown, colDate.txtKeyDown, colMab.txtKeyDown, colDateV.txtKeyDown, colPayment.txtKeyDown, colShrh.txtKeyDown
        If e.KeyCode = Keys.Insert Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible = True Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F4 Then
            Me.Close()
        ElseIf (e.Control) And (e.KeyCode = Keys.S) Then
            btnSave_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.V) And (btnEdit.Visible) Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.Delete) And (btnDelete.Visible) Then
            btnDelete_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Checks the Enabled flag as well, because the shortcut handlers call this method without
    ''' going through the button. The edit permission and IsClosedYear checks come before the mode
    ''' change.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If btnEdit.Enabled = False Then Exit Sub
        If clsGeneralModule.sysAccess.U_Edit = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If IsClosedYear() Then Exit Sub
        inEdit = True
        EnableForm(FormStatus.Edit)
        lblTitle.Text = "ویرایش دفترچه قسط " & txtMoshtariTitle.Text
        grd.Focus()
    End Sub

    ''' <summary>
    ''' Deletes every stored row for the current customer inside a transaction, then starts a blank
    ''' entry.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If btnDelete.Enabled = False Or txtMoshtari.Text = "" Then Exit Sub
        If clsGeneralModule.sysAccess.U_Del = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        ' Administrators skip the closed-year check. Other users are stopped by it.
        If sysLogin.IsAdministrator = False Then
            If IsClosedYear() Then Exit Sub
        End If

        If Class_Library.MessageBox.ShowMessage(clsMessages.Question_DelGhests(txtMoshtari.Text), Class_Library.MessageBox.MessageDlgType.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim cmd As New SqlClient.SqlCommand("Delete From Ghest Where GH_Moshtari = @Moshtari", clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
        Dim tr As SqlClient.SqlTransaction = clsGeneralModule.DBYear.BeginTransaction
        cmd.Transaction = tr
        Try
            cmd.ExecuteNonQuery()
            tr.Commit()
            NewSanad()
        Catch ex As SqlException
            ' SQL Server reports RAISERROR messages without a message id as number 50000. Those
            ' are shown as they are, and any other error is shown with its number in front.
            Select Case ex.Number
                Case 50000
                    Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End Select

            tr.Rollback()
        Finally
            tr.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces all stored rows for the customer with the grid rows, in one transaction.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If btnSave.Enabled = False Then Exit Sub

        If IsClosedYear() Then Exit Sub

        If CheckInformation() = False Then Exit Sub

        ' The amounts are summed and compared with the loan amount as strings. A mismatch only
        ' shows a warning, and the save goes on.
        Dim row As DataRow, sum As Double
        For Each row In dt.Rows
            sum += Money2Float(row.Item("GH_Mab"))
        Next
        If sum.ToString <> Money2Float(txtMabV.Text).ToString Then
            Class_Library.MessageBox.ShowMessage("مبلغ وام با جمع اقساط برابر نیست", 1, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1)
        End If
        Dim cmd As New SqlClient.SqlCommand("", clsGeneralModule.DBYear)
        Dim tr As SqlClient.SqlTransaction = clsGeneralModule.DBYear.BeginTransaction
        cmd.Transaction = tr
        Try
            ' The old rows are deleted inside the same transaction as the inserts, so a failed
            ' insert rolls back to the previous rows.
            cmd.CommandText = "Delete From Ghest Where GH_Moshtari = @Moshtari"
            cmd.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
            cmd.ExecuteNonQuery()
            For Each row In dt.Rows
                ' The same command is reused for each row, so the previous row's parameters must
                ' be cleared before the new ones are added.
                cmd.Parameters.Clear()
                cmd.CommandText = "Insert Into Ghest(GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Payment, GH_Shrh,  GH_CODEMELI, GH_DATEVAM, GH_MABKOLVAM, GH_VAMACC) Values (@Moshtari, @No, @Date, @Mab, @DateV, @Payment, @Shrh, @CodeMeli, @DateVam, @MabKolVam, @VamAcc)"
                cmd.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
                cmd.Parameters.AddWithValue("@No", row.Item("GH_No").ToString)
                cmd.Parameters.AddWithValue("@Date", row.Item("GH_Date").ToString)
                cmd.Parameters.AddWithValue("@Mab", Money2Float(row.Item("GH_Mab")))
                ' A blank second date is stored as the mask, and a blank payment is stored as
                ' NULL.
                cmd.Parameters.AddWithValue("@DateV", IIf(Trim(row.Item("GH_DateV").ToString) = "", "____/__/__", row.Item("GH_DateV").ToString))
                cmd.Parameters.AddWithValue("@Payment", IIf(row.Item("GH_Payment").ToString = "", DBNull.Value, row.Item("GH_Payment").ToString))
                ' The description is cut to its first 90 characters.
                cmd.Parameters.AddWithValue("@Shrh", Strings.Left(row.Item("GH_Shrh").ToString, 90))
                ' The loan fields are written on every row, which is why CopyGhest can read them
                ' from any one stored row.
                cmd.Parameters.AddWithValue("@CodeMeli", txtMeliV.Text)
                cmd.Parameters.AddWithValue("@DateVam", txtDateV.Text)
                cmd.Parameters.AddWithValue("@MabKolVam", Money2Float(txtMabV.Text))
                cmd.Parameters.AddWithValue("@VamAcc", txtHsbV.Text)
                cmd.ExecuteNonQuery()
            Next
            tr.Commit()
            Class_Library.MessageBox.ShowMessage("!اطلاعات قسط ذخیره شد", Class_Library.MessageBox.MessageDlgType.Information)
            ' After a successful save the form returns to Show mode, so printing becomes
            ' available.
            EnableForm(FormStatus.Show)
        Catch ex As Exception
            tr.Rollback()
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
        Finally
            tr.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Checks Visible as well as Enabled, because the key handlers reach this method directly.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If btnNew.Enabled = False Or btnNew.Visible = False Then Exit Sub
        If clsGeneralModule.sysAccess.U_ADD = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        NewSanad()
    End Sub

    ''' <summary>
    ''' Form and button shortcuts. The first Insert branch wins in Edit and New modes, where the row
    ''' button is visible. In Show mode, Insert starts a new entry.
    ''' </summary>
    Private Sub cbnGhest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, btnNew.KeyDown, btnEdit.KeyDown, btnRowDel.KeyDown, btnRowNew.KeyDown, btnSave.KeyDown, btnDelete.KeyDown, txtMoshtari.KeyDown
        If e.KeyCode = Keys.Insert And btnRowNew.Visible Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible = True And btnNew.Enabled = True Then
            btnNew_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.V) And (btnEdit.Visible) Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.Delete) And (btnRowDel.Visible) Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.Delete) And (btnDelete.Visible) Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            grd.Focus()
        ElseIf sender Is txtMoshtari And e.KeyCode = Keys.Enter Then
            txtMoshtari_Leave(Nothing, Nothing)
        End If
    End Sub

    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/دريافت-پرداخت/دفترچه%20قسط.htm")
    End Sub


    ''' <summary>
    ''' Enter on an empty date opens the calendar. Enter on column 5 stores the description and adds
    ''' a row. Enter on any other column moves one column right.
    ''' </summary>
    Private Sub grd_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grd.EnterKeyPressed
        If grd.CurrentCell.ColumnNumber = nDate And colDate.txt = "____/__/__" Then
            grd.FocusCell(grd.CurrentRowIndex, nDate)
            colDate.TextBox.Focus()
            colDate.DropDownCalendar()
        ElseIf grd.CurrentCell.ColumnNumber = 5 Then
            dt.Rows(grd.CurrentRowIndex)("GH_shrh") = colShrh.txt
            btnRowNew_Click(Nothing, Nothing)
        Else
            grd.FocusCell(grd.CurrentRowIndex, grd.CurrentCell.ColumnNumber + 1)
        End If
    End Sub

    ''' <summary>
    ''' Index -1 means the grid has no current row, so there is nothing to total.
    ''' </summary>
    Private Sub grd_CurrentRowChange(ByVal e As System.EventArgs) Handles grd.CurrentRowChange
        If grd.CurrentRowIndex = -1 Then Exit Sub
        colMab_txtLeave(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Refreshes the sum and count labels. If any amount is still empty, it leaves early and the
    ''' labels keep their previous values.
    ''' </summary>
    Private Sub colMab_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colMab.txtLeave, colNo.txtLeave
        Dim row As DataRow
        Dim sum As Double
        For Each row In dt.Rows
            If row.Item("GH_Mab").ToString = "" Then
                Exit Sub
            End If
            sum += Money2Float(row.Item("GH_Mab"))
        Next
        lblSum.Text = Float2Money(sum)
        lblCount.Text = dt.Rows.Count
    End Sub
    ''' <summary>
    ''' Validates before saving. The customer must be entered and must have a name. A trailing blank
    ''' row is dropped when there is more than one row. Then every remaining row needs a complete
    ''' date and a nonzero amount.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        Dim i As Integer
        colMab_txtLeave(Nothing, Nothing)
        If txtMoshtari.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد مشتری"))
            txtMoshtari.Focus()
            Return False
        ElseIf txtMoshtariTitle.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد مشتری"))
            txtMoshtariTitle.Focus()
            Return False

        End If
        ' i > 0 keeps a lone row, so an entry whose only row is blank fails the checks below
        ' instead of saving with no rows.
        i = dt.Rows.Count - 1
        If (i > 0) Then
            If grd.Item(i, nDate).ToString = "____/__/__" AndAlso grd.Item(i, nMab) = "0" Then
                dt.Rows(i).Delete()
                dt.AcceptChanges()
            End If
        End If
        For i = 0 To dt.Rows.Count - 1
            If InStr(dt.Rows(i).Item("GH_Date").ToString, "_") > 0 Then
                Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("تاریخ قسط"))
                grd.FocusCell(i, nDate)
                Return False
            ElseIf dt.Rows(i).Item("GH_Mab").ToString = "" Or dt.Rows(i).Item("GH_Mab").ToString = "0" Then
                Class_Library.MessageBox.ShowMessage(".مبلغ را وارد نمایید")
                grd.FocusCell(i, nMab)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Offers to save only when the grid is editable and its first row is not the untouched blank
    ''' row. Cancel, or a failed validation, keeps the form open.
    ''' </summary>
    Private Sub cbnGhest_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Any exception here, such as an empty grid, is swallowed and the form closes without
            ' a prompt.
            If grd.ReadOnly = False AndAlso grd.Item(0, nDate).ToString <> "____/__/__" AndAlso grd.Item(0, nMab).ToString <> "0" Then
                Select Case Class_Library.MessageBox.ShowMessage("اطلاعات وارد شده ذخیره شود؟", Class_Library.MessageBox.MessageDlgType.YesNoCancel)
                    Case DialogResult.Yes
                        If CheckInformation() = False Then
                            e.Cancel = True
                            Exit Sub
                        End If
                        btnSave_Click(Nothing, Nothing)
                    Case DialogResult.No
                    Case DialogResult.Cancel
                        e.Cancel = True
                        Exit Sub
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Grid-level shortcuts, with the same Insert and Ctrl+Delete precedence as the form handler.
    ''' </summary>
    Private Sub grd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grd.KeyDown
        If e.KeyCode = Keys.Insert And btnRowNew.Visible = True Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible = True And btnNew.Enabled = True Then
            btnNew_Click(Nothing, Nothing)
        ElseIf (e.Control) And (e.KeyCode = Keys.Delete) And (btnRowDel.Visible) Then
            btnRowDel_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' The window caption follows every change to the title label.
    ''' </summary>
    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub

    ''' <summary>
    ''' A date picked from the calendar is written both to the column's text and to the current data
    ''' row, so it is not lost when the cell loses focus.
    ''' </summary>
    Private Sub colDate_cmbDateTextChanged(ByVal text As String) Handles colDate.cmbDateTextChanged
        colDate.txt = text
        dt.Rows(grd.CurrentRowIndex).Item("GH_Date") = text
    End Sub

    Private Sub colDateV_cmbDateTextChanged(ByVal text As String) Handles colDateV.cmbDateTextChanged
        colDateV.txt = text
        dt.Rows(grd.CurrentRowIndex).Item("GH_DateV") = text
    End Sub

    ''' <summary>
    ''' Refuses to start while a report is still being prepared, or when the user lacks list
    ''' permission. StartLoadReport's handle is kept in indxRpt until OpenReport ends it.
    ''' </summary>
    Public Overrides Sub btnPrint_Click()
        If btnPrintEnabled = False Or indxRpt IsNot Nothing Then Exit Sub
        If clsGeneralModule.sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید")
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport("دفترچه قسط")
        OpenReport()
    End Sub


    ''' <summary>
    ''' Builds the report from the rows stored for the customer, so unsaved grid edits are not
    ''' printed. The header values and print settings are passed as report parameters.
    ''' </summary>
    Sub OpenReport()
        Try
            Dim ds As New DataSet
            Dim oRpt As New rptCbnGhest
            Dim printName As String
            Dim printPrefer As String
            printPrefer = frmMain.GetPrinterPreferenc("Default", printName)
            Dim ReportFrm As sysViewReport
            Dim cmd As New SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            Dim p As CrystalDecisions.Shared.ParameterValue
            Dim ParametersFromC As New CrystalDecisions.Shared.ParameterValues
            Dim ParameterFieldKFloatC As New CrystalDecisions.Shared.ParameterDiscreteValue
            da = New SqlClient.SqlDataAdapter("Select GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh From Ghest Where GH_Moshtari = @Moshtari", clsGeneralModule.DBYear)
            da.SelectCommand.Parameters.AddWithValue("@Moshtari", txtMoshtari.Text)
            da.Fill(ds)
            ' The report's first table is bound to the result of the query, which has only the
            ' five listed columns.
            oRpt.Database.Tables(0).SetDataSource(ds.Tables(0))
            ParameterFieldKFloatC.Value = clsGeneralModule.KindVahed.K_Float
            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(ParametersFromC)

            ParameterFieldKFloatC.Value = txtMeliV.Text

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("txtMeliV").ApplyCurrentValues(ParametersFromC)

            ParameterFieldKFloatC.Value = txtDateV.Text

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("txtDateV").ApplyCurrentValues(ParametersFromC)

            ParameterFieldKFloatC.Value = txtMabV.Text

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("txtMabV").ApplyCurrentValues(ParametersFromC)

            ParameterFieldKFloatC.Value = txtHsbV.Text & "/" & txtTitleT.Text

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("txtHsbV").ApplyCurrentValues(ParametersFromC)

            ParameterFieldKFloatC.Value = txtMoshtariTitle.Text & "      کد شخص:  " & txtMoshtari.Text
            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("ACCName").ApplyCurrentValues(ParametersFromC)


            ParameterFieldKFloatC.Value = ""

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(ParametersFromC)

            ' The company name is printed only when the PM_Title print setting is on. The header
            ' and footer texts follow the PM_up and PM_dn settings, and a single space is used
            ' when a setting is off.
            ParameterFieldKFloatC.Value = IIf(clsGeneralModule.Prn_Msg.rowCbn.Item("PM_Title"), clsGeneralModule.sysLogin.CompanyName, "")

            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ParametersFromC)
            If clsGeneralModule.Prn_Msg.rowCbn.Item("PM_up_Yes") Then
                ParameterFieldKFloatC.Value = clsGeneralModule.Prn_Msg.rowCbn.Item("PM_up_txt")
            Else
                ParameterFieldKFloatC.Value = " "
            End If
            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(ParametersFromC)

            If clsGeneralModule.Prn_Msg.rowCbn.Item("PM_dn_Yes") Then
                ParameterFieldKFloatC.Value = clsGeneralModule.Prn_Msg.rowCbn.Item("PM_dn_txt")
            Else
                ParameterFieldKFloatC.Value = " "
            End If
            ParametersFromC.Add(ParameterFieldKFloatC)
            oRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(ParametersFromC)

            ReportFrm = New sysViewReport("")

            ReportFrm.CrView.ReportSource = oRpt
            ' EndLoadReport runs and indxRpt is cleared on both the success and the error path, so
            ' printing can be started again.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            ReportFrm.Show()
            ReportFrm = Nothing
        Catch ex As System.Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        newThread = Nothing
    End Sub

    Private Sub colPayment_txtKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles colPayment.txtKeyPress
    End Sub

    ''' <summary>
    ''' The payment text is copied into the data row when the cell is left.
    ''' </summary>
    Private Sub colPayment_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colPayment.txtLeave
        dt.Rows(grd.CurrentRowIndex).Item("GH_Payment") = colPayment.txt

    End Sub
    Private Sub colShrh_txtLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colShrh.txtLeave
        dt.Rows(grd.CurrentRowIndex).Item("GH_shrh") = colShrh.txt
    End Sub
#End Region

    ''' <summary>
    ''' Opens the account picker for txtHsbV. Its Closed handler fills both the code and the title.
    ''' </summary>
    Private Sub txtHsb_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHsbV.DropDown
        PopupMenuT = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Almas, "", 8, txtHsbV)
    End Sub

    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then
            txtHsbV.Text = PopupMenuT.returnCode
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the name of the account in txtHsbV among the Onvan rows with O_Sub = 0. An empty
    ''' code clears the title without a query.
    ''' </summary>
    Private Sub txtHsbV_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHsbV.Leave
        If txtHsbV.Text = "" Then
            txtTitleT.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = 0", clsGeneralModule.DBYear)
        cmd.Parameters.AddWithValue("@Acc", txtHsbV.Text)

        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            ' The title is cleared before the read, so an unknown account leaves it blank when
            ' reading the missing row throws.
            txtTitleT.Text = ""
            dr.Read()
            txtTitleT.Text = dr(0)

        Catch
        End Try
        dr.Close()
    End Sub

    Private Sub txtHsb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHsbV.Load

    End Sub

    Private Sub txtMoshtari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMoshtari.Load

    End Sub
End Class
