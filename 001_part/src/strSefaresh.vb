' Windows Forms screen for creating, browsing, editing, deleting and printing order requests. Each
' request is a header row in Sefaresh1 plus numbered item lines in Sefaresh2, and the lines are
' edited through an in-memory table bound to the grid. The mode held in status (New, Edit, Show)
' drives EnabledForm, which sets which fields are editable and which buttons are visible; most
' shortcuts and button handlers check that visibility before acting. A new request takes its
' number from Max and gives it back through ExitFromReserv if abandoned, while editing needs a
' lock from cmdSetEdit that ExitFromEditSefaresh releases. Item codes are resolved against Kala,
' CheckInformation validates, btnSave_Click writes header and lines in one transaction, and
' OpenReport prints the saved request.
Imports الماس
Imports System.Threading
Imports Class_Library

Public Class strSefaresh

    ''' <summary>
    ''' Form mode. New and Edit allow changes to header and lines; Show is read-only and offers
    ''' delete, edit and new.
    ''' </summary>
    Public Enum Type As Integer
        [New] = 0
        Edit = 1
        Show = 2
    End Enum

    ''' <summary>
    ''' Set by NewSanad, btnEdit_Click, record navigation and a successful save; the closing and
    ''' navigation handlers use it to choose between releasing an edit lock and releasing a reserved
    ''' number.
    ''' </summary>
    Private status As Type = Type.New
    Private ednw As Boolean = False
    ''' <summary>
    ''' Grid column positions of the quantity and S2_DateE columns. They count the grid's
    ''' table-style columns, not dtITM columns: in dtITM, S2_Num is column 2, but the grid shows it
    ''' at position 4.
    ''' </summary>
    Private Const nNum As Integer = 4
    Private Const nDate As Integer = 5
    ''' <summary>
    ''' Index of the grid table style that is bound to dtITM in SetData.
    ''' </summary>
    Private Const styleIndx As Integer = 0
    ''' <summary>
    ''' Non-empty means keys were typed in the item-code cell since the last lookup.
    ''' colKala_txtLeave uses it only as a trigger and looks up the editor text, not this string.
    ''' </summary>
    Private codeKala As String = ""
    ''' <summary>
    ''' True while btnRowDel_Click rebuilds rows, so a leave event raised by the focus changes does
    ''' not run an item lookup against a row that is being removed.
    ''' </summary>
    Private swDelRow As Boolean = False

    ''' <summary>
    ''' The grid edits dtITM through this view. Header fields live in the text boxes, and txtNo.Tag
    ''' holds the number the header was loaded or reserved under.
    ''' </summary>
    Private dvITM As New DataView
    Private dtITM As New DataTable("tblITM")
    Private sdaHdr As New SqlClient.SqlDataAdapter("", DBYear)
    Private cm As CurrencyManager

#Region " Set Have Data "
    ''' <summary>
    ''' Builds the line table and binds it to the grid. Columns are added without a type, so every
    ''' value, quantities included, is stored as a string, and the numeric checks elsewhere rely on
    ''' Visual Basic's implicit conversions.
    ''' </summary>
    Private Sub SetData()

        dtITM.Columns.Add("S2_Radif")
        dtITM.Columns.Add("S2_Kala")
        dtITM.Columns.Add("S2_Num")
        dtITM.Columns.Add("S2_Shrh")
        dtITM.Columns.Add("K_Name")
        dtITM.Columns.Add("K_Vahed")
        dtITM.Columns.Add("S2_DateR")
        dtITM.Columns.Add("S2_Kind")
        dtITM.Columns.Add("S2_DateE")
        dtITM.Columns.Add("K_Mojodi")
        dtITM.Columns.Add("K_LastForosh")
        dtITM.Columns.Add("K_LastKharid")

        ' The view blocks the grid's own row adding and deleting, so lines come and go only
        ' through btnRowNew_Click and btnRowDel_Click, which keep S2_Radif numbered from 1.
        dvITM.Table = dtITM
        dvITM.AllowDelete = False
        dvITM.AllowNew = False

        grdITM.DataSource = dvITM
        ' The style only applies when its mapping name equals the table name, here "tblITM".
        grdITM.TableStyles(styleIndx).MappingName = dvITM.Table.TableName
        grdITM.SetColumnSize = 0

        colNum.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_RGHM

        ' The last-purchase field is shown only to the two user kinds named here; WriteKalaInfo
        ' fills it only while it is visible.
        lblLastKharid.Visible = IIf((الماس.clsGeneralModule.sysLogin.UserKind = UserKind.Karbar_Anbar) Or (الماس.clsGeneralModule.sysLogin.UserKind = UserKind.User), True, False)
        txtLastKharid.Visible = IIf((الماس.clsGeneralModule.sysLogin.UserKind = UserKind.Karbar_Anbar) Or (الماس.clsGeneralModule.sysLogin.UserKind = UserKind.User), True, False)

    End Sub
#End Region

#Region " Form Load "
    ''' <summary>
    ''' SetData must run before NewSanad, because NewSanad adds a blank line to dtITM and needs the
    ''' columns and the grid binding to exist.
    ''' </summary>
    Private Sub strSefaresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UseWaitCursor = True

        SetData()
        NewSanad()
        grdITM.Tip = الماس.clsGeneralModule.Tip
        Me.WindowState = FormWindowState.Maximized

        UseWaitCursor = False
    End Sub
#End Region

#Region " Set Form Based on User TypeOpration "
    ''' <summary>
    ''' New and Edit differ only in the title. Print is disabled in both editable modes, so only a
    ''' loaded, saved request in Show mode can be printed.
    ''' </summary>
    Private Sub EnabledForm()

        Select Case status
            Case Type.New
                lblTitle.Text = "درخواست سفارش جدید"

                txtNo.Enabled = True
                txtDate.Enabled = True
                txtVahed.Enabled = True
                txtForoshande.Enabled = True
                rdbKharid.Enabled = True
                rdbEstlam.Enabled = True

                btnRowDel.Visible = True
                btnRowNew.Visible = True
                btnSave.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False

                btnPrintEnabled = False
                grdITM.ReadOnly = False

            Case Type.Edit
                lblTitle.Text = "ویرایش درخواست سفارش شماره " & txtNo.Text

                txtNo.Enabled = True
                txtDate.Enabled = True
                txtVahed.Enabled = True
                txtForoshande.Enabled = True
                rdbKharid.Enabled = True
                rdbEstlam.Enabled = True

                btnRowDel.Visible = True
                btnRowNew.Visible = True
                btnSave.Visible = True
                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False

                btnPrintEnabled = False
                grdITM.ReadOnly = False

            Case Type.Show
                lblTitle.Text = "نمایش درخواست سفارش شماره " & txtNo.Text

                txtNo.Enabled = False
                txtDate.Enabled = False
                txtVahed.Enabled = False
                txtForoshande.Enabled = False
                rdbKharid.Enabled = False
                rdbEstlam.Enabled = False

                btnRowDel.Visible = False
                btnRowNew.Visible = False
                btnSave.Visible = False
                btnDelete.Visible = True
                btnEdit.Visible = True
                btnNew.Visible = True

                btnPrintEnabled = True
                grdITM.ReadOnly = True

        End Select
    End Sub

    ''' <summary>
    ''' Ctrl+Delete on the grid itself removes the current line, but only while line deletion is
    ''' offered, that is, in New or Edit mode.
    ''' </summary>
    Private Sub grdITM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdITM.KeyDown

        If e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible = True Then
            btnRowDel_Click(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Shortcuts for keys pressed inside a grid cell editor. Branch order matters: Insert adds a
    ''' line when editable and otherwise starts a new request, and Ctrl+Delete removes a line before
    ''' it is considered as deleting the whole request, which is only reachable in Show mode.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles colKala.txtKeyDown, colKalaName.txtKeyDown, colVahed.txtKeyDown, colNum.txtKeyDown, colShrh.txtKeyDown, colRadif.txtKeyDown

        If e.KeyCode = Keys.Insert And btnRowNew.Visible = True Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible And btnNew.Enabled Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf (e.KeyCode = Keys.F10 Or e.KeyCode = Keys.Space) And Not grdITM.ReadOnly Then
            Dim Crnt As DataGridCell
            Crnt = grdITM.CurrentCell
            If Crnt.ColumnNumber = 1 Then
                colKala_btnClick(Nothing, Nothing)
            End If
        ElseIf e.Control And e.KeyCode = Keys.E And btnEdit.Visible = True Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.S Then
            btnSave_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible = True Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf (Not colKala.ReadOnly AndAlso grdITM.CurrentCell.ColumnNumber = 1) AndAlso (Prn_Msg.rowStr("PM_F25") Or (Not (Prn_Msg.rowStr("PM_F25")) AndAlso (Functions.KeyIsNumber(e.KeyValue) Or e.KeyValue = 8 Or e.KeyValue = 13 Or e.KeyValue = 46))) Then
            Select Case e.KeyCode
                Case Keys.OemMinus : codeKala &= "-"
                Case Keys.NumPad0 : codeKala &= "0"
                Case Keys.NumPad1 : codeKala &= "1"
                Case Keys.NumPad2 : codeKala &= "2"
                Case Keys.NumPad3 : codeKala &= "3"
                Case Keys.NumPad4 : codeKala &= "4"
                Case Keys.NumPad5 : codeKala &= "5"
                Case Keys.NumPad6 : codeKala &= "6"
                Case Keys.NumPad7 : codeKala &= "7"
                Case Keys.NumPad8 : codeKala &= "8"
                Case Keys.NumPad9 : codeKala &= "9"
                ' Shift, Delete and Backspace add nothing. Number-pad keys are mapped to their
                ' digits because their key values are not the digit characters.
                Case Keys.ShiftKey
                Case Keys.Delete
                Case Keys.Back
                Case Else : codeKala &= ChrW(e.KeyValue)
            End Select
        ElseIf e.KeyCode = Keys.P And e.Control = True Then
            btnPrint_Click()
        ElseIf e.KeyCode = Keys.F4 Then
            Me.Close()
        ElseIf grdITM.CurrentCell.ColumnNumber = nNum AndAlso e.KeyCode = Keys.OemMinus Then
            e.Handled = False
        ElseIf e.KeyCode = Keys.F1 Then
            btnHelp_Click()
        End If
    End Sub

    ''' <summary>
    ''' Swallows the minus character in the quantity editor; together with CheckInformation's
    ''' non-zero test, this keeps quantities positive when typed.
    ''' </summary>
    Private Sub colNum_txtKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles colNum.txtKeyPress
        If e.KeyChar = "-" Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Form-wide shortcuts for the header controls and buttons, gated on button visibility like the
    ''' grid version. Save with Ctrl+S has no visibility check here, but btnSave_Click returns when
    ''' the button is hidden.
    ''' </summary>
    Private Sub strSefaresh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnDelete.KeyDown, _
                                                                                                                    btnNext.KeyDown, _
                                                                                                                    btnPreview.KeyDown, _
                                                                                                                    btnRowDel.KeyDown, _
                                                                                                                    btnRowNew.KeyDown, _
                                                                                                                    btnSave.KeyDown, _
                                                                                                                    btnNew.KeyDown, _
                                                                                                                    btnEdit.KeyDown, _
                                                                                                                    txtDate.KeyDown, _
                                                                                                                    txtForoshande.KeyDown, _
                                                                                                                    rdbEstlam.KeyDown, _
                                                                                                                    rdbKharid.KeyDown, _
                                                                                                                    txtMarkaz.KeyDown, _
                                                                                                                    MyBase.KeyDown, _
                                                                                                                    txtNo.KeyDown, _
                                                                                                                    txtVahed.KeyDown
        If e.KeyCode = Keys.Insert And btnRowNew.Visible = True Then
            btnRowNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Insert And btnNew.Visible And btnNew.Enabled Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.S Then
            btnSave_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.E And btnEdit.Visible = True Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible = True Then
            btnRowDel_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible = True Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F2 Then
            grdITM.Focus()
        ElseIf sender Is txtNo And e.KeyCode = Keys.Enter Then
            txtNo_Leave(Nothing, Nothing)
        ElseIf sender Is grdITM AndAlso e.KeyCode = Keys.Enter Then
            grdITM.Focus()
        ElseIf e.KeyCode = Keys.Next Then
            btnPreview_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Prior Then
            btnNext_Click(Nothing, Nothing)
        End If
    End Sub

#End Region

#Region " Insert Blank Row In End Of Grid "
    ''' <summary>
    ''' Enter in the grid. On an empty code cell it opens the item picker, and on an unfilled date
    ''' cell it opens the calendar. In a column at or past position 6 it adds a line; elsewhere it
    ''' moves one column right.
    ''' </summary>
    Private Sub grdITM_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grdITM.EnterKeyPressed
        Dim cnt As Integer = 6
        Dim CurrentCell As DataGridCell
        CurrentCell = grdITM.CurrentCell
        If CurrentCell.ColumnNumber = 1 And colKala.txt = "" Then
            grdITM.FocusCell(0, grdITM.CurrentRowIndex, 1)
            colKala.TextBox.Focus()
            colKala_btnClick(Nothing, Nothing)
        Else
            CurrentCell = grdITM.CurrentCell
            If CurrentCell.ColumnNumber = nDate And colDateE.txt = "____/__/__" Then
                grdITM.FocusCell(grdITM.CurrentRowIndex, nDate)
                colDateE.TextBox.Focus()
                colDateE.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Date
                colDateE.DropDownCalendar()
            Else
                CurrentCell = grdITM.CurrentCell
                ' The quantity editor text is written into S2_Num first, so btnRowNew_Click's
                ' quantity check sees a value that may still sit only in the editor. For example,
                ' with 7 typed in the quantity column and Enter pressed at column 6, the row holds
                ' 7 before validation.
                If CurrentCell.ColumnNumber >= cnt Then
                    dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Num") = colNum.txt
                    btnRowNew_Click(Nothing, Nothing)
                Else
                    grdITM.FocusCell(0, grdITM.CurrentRowIndex, grdITM.CurrentCell.ColumnNumber + 1)
                End If
            End If
        End If
    End Sub
#End Region

#Region " Copy Factor And Display Infomation "
    ''' <summary>
    ''' Loads request number no into the header controls and dtITM, then refreshes the sum, the
    ''' current item info and the mode layout. If the number does not exist, a message is shown and
    ''' nothing is replaced.
    ''' </summary>
    Private Sub CopySefaresh(ByVal no As Integer)
        Dim cmd As New SqlClient.SqlCommand("", DBYear)
        ' Left join: the header still loads when its center code has no row in Markaz; the name
        ' then comes back null and ToString shows it empty.
        cmd.CommandText = "SELECT * FROM Sefaresh1 Left Outer Join FentedorMain..Markaz on Z_Code = S1_Mrkaz WHERE S1_No = @No"
        cmd.Parameters.AddWithValue("@No", no)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            If Not dr.Read Then
                MessageBox.ShowMessage(".این فرم درخواست وجود ندارد", MessageBox.MessageDlgType.Error)
                dr.Close()
                Exit Sub
            Else
                txtNo.Text = dr("S1_No")
                ' Tag keeps the number as loaded. Save uses it as @OldNo, and the lock and
                ' reservation calls use it, so the user may retype txtNo before saving.
                txtNo.Tag = txtNo.Text

                txtMarkaz.Text = dr("Z_Name").ToString
                txtMarkaz.Tag = dr("Z_Code")

                txtDate.Text = dr("S1_Date")
                txtVahed.Text = dr("S1_Vahed")
                txtForoshande.Text = dr("S1_Foroshande").ToString
                ' S1_Kind true selects the purchase radio and false the other one; btnSave_Click
                ' writes it back from rdbKharid.Checked.
                rdbKharid.Checked = CType(dr("S1_Kind"), Boolean)
                rdbEstlam.Checked = Not dr("S1_Kind")
                dr.Close()
                ' The stock and last-price columns are not selected, so they stay null and
                ' WriteKalaInfo computes them on demand.
                Dim sdaITM As New SqlClient.SqlDataAdapter("Select S2_Radif, S2_Kala, S2_Num, S2_Shrh, K_Name, K_Vahed, S2_DateR, S2_Kind, S2_DateE " & _
                                                            "From Sefaresh2 Left Outer Join Kala On S2_Kala = K_Code " & _
                                                            " Where S2_No = @No Order By S2_Radif", DBYear)
                sdaITM.SelectCommand.Parameters.AddWithValue("@No", txtNo.Text)
                dtITM.Clear()
                sdaITM.Fill(dtITM)

                CalcSum_txtLeave(Nothing, Nothing)
            End If
        Catch ex As SqlClient.SqlException
            dr.Close()
        End Try
        grdITM_CurrentRowChange(Nothing)
        EnabledForm()
    End Sub
#End Region

#Region " Make A New Factor "
    ''' <summary>
    ''' Resets to a blank New request: it clears the lines, takes the user's center, reserves the
    ''' next number under key "S" (Tag remembers it for release), uses the date part of
    ''' sysInfo.today and adds one empty starter line.
    ''' </summary>
    Private Sub NewSanad()

        status = Type.New
        dtITM.Clear()

        txtMarkaz.Text = sysLogin.MarkzName
        txtMarkaz.Tag = sysLogin.MarkzCode
        txtNo.Text = Max("S1_No", "Sefaresh1", "S", sysLogin.UserID, "", "")
        txtNo.Tag = txtNo.Text
        txtDate.Text = sysInfo.today.Substring(0, 10)

        txtVahed.Text = ""
        txtForoshande.Text = ""

        EnabledForm()
        ' Called after EnabledForm because btnRowNew_Click exits unless its button is visible and
        ' enabled.
        btnRowNew_Click(Nothing, Nothing)
        txtNo.Enabled = True
        txtNo.Focus()

    End Sub
#End Region

#Region " Add New Blank Row For Item "
    ''' <summary>
    ''' Adds a blank line only when every existing line has both an item code and a non-zero
    ''' quantity. Otherwise it focuses the first offending cell and returns without adding.
    ''' </summary>
    Private Sub btnRowNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowNew.Click
        If Not btnRowNew.Enabled Or Not btnRowNew.Visible Then Exit Sub
        Dim dr As DataRow
        If dtITM.Rows.Count > 0 Then
            ' Pushes text still held in the active editor into the grid, so the loop below checks
            ' what the user actually typed.
            Select Case grdITM.CurrentCell.ColumnNumber
                Case 1 : grdITM.Item(grdITM.CurrentRowIndex, 1) = grdITM.CurrentItem(1)
                Case nNum : grdITM.Item(grdITM.CurrentRowIndex, nNum) = colNum.txt
                Case nDate : grdITM.Item(grdITM.CurrentRowIndex, nDate) = colDateE.txt
            End Select
            For i As Integer = 0 To dtITM.Rows.Count - 1
                If grdITM.Item(i, 1) Is DBNull.Value Then grdITM.Item(i, 1) = ""
                If grdITM.Item(i, nNum) Is DBNull.Value Then grdITM.Item(i, nNum) = 0
                If grdITM.Item(i, nNum) = "" Then grdITM.Item(i, nNum) = 0
                If grdITM.Item(i, 1) = "" Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, i, 1)
                    Return
                End If
                If grdITM.Item(i, nNum) = 0 Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, i, nNum)
                    Return
                End If
            Next
        End If
        dr = dtITM.NewRow
        ' Radif continues the sequence: with 3 lines, the new one gets 4 and is focused at row
        ' index 3 (4 - 1).
        dr(0) = dtITM.Rows.Count + 1
        codeKala = ""

        dr("S2_Kala") = ""
        dr("S2_Num") = ""
        dr("S2_Shrh") = ""
        dr("K_Name") = ""
        dr("K_Vahed") = ""

        dtITM.Rows.Add(dr)
        grdITM.Focus()
        grdITM.FocusCell(0, dr(0) - 1, 1)
        colKala.TextBox.Focus()
    End Sub
#End Region

#Region "Help"
    ''' <summary>
    ''' Opens this form's topic under HelpURL.
    ''' </summary>
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/ورودي%20انبار/درخواست%20سفارشات.htm")
    End Sub
#End Region

#Region " Delete Selected Blank Row  "
    ''' <summary>
    ''' Removes the current line and renumbers the lines after it. The last remaining line is never
    ''' left deleted: it is replaced by a fresh blank line with radif 1, so the grid always has a
    ''' row to edit.
    ''' </summary>
    Private Sub btnRowDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        If Not btnRowDel.Enabled Or Not btnRowDel.Visible Then Exit Sub
        If dtITM.Rows.Count = 0 Then Exit Sub
        Dim dr As DataRow
        Dim row As Integer
        swDelRow = True
        ' With a single line, the row is removed and a new blank one is added in its place; the
        ' date is given its empty mask so the Enter handler will open the calendar.
        If dtITM.Rows.Count = 1 Then
            dtITM.Rows(0).Delete()
            dtITM.AcceptChanges()
            dr = dtITM.NewRow
            dr(0) = dtITM.Rows.Count + 1
            codeKala = ""
            dr("S2_Kala") = ""
            dr("S2_Num") = ""
            dr("S2_Shrh") = ""
            dr("K_Name") = ""
            dr("K_Vahed") = ""
            dr("S2_DateE") = "____/__/__"

            dtITM.Rows.Add(dr)
            grdITM.Focus()
            grdITM.FocusCell(0, dr(0) - 1, 1)
            colKala.TextBox.Focus()
        Else
            Dim Crnt As DataGridCell
            Crnt = grdITM.CurrentCell
            row = Crnt.RowNumber
            dtITM.Rows(row).Delete()
            dtITM.AcceptChanges()
            ' AcceptChanges removed the row physically, so later rows moved up one index. Example:
            ' deleting index 1 of radifs 1-4 leaves rows at indexes 1 and 2, which are renumbered
            ' 2 and 3.
            For i As Integer = row To dtITM.Rows.Count - 1
                dtITM.Rows(i).Item(0) = i + 1
            Next
            If dtITM.Rows.Count > 0 Then
                Crnt = grdITM.CurrentCell
                ' Reloads the cell editor from the row that now sits under the cursor when the
                ' cursor is on the code or quantity column, so stale editor text is not written
                ' into the wrong line.
                Select Case Crnt.ColumnNumber - 1
                    Case 0 : colKala.txt = grdITM.Item(grdITM.CurrentRowIndex, 1).ToString
                    Case 3 : colNum.txt = grdITM.Item(grdITM.CurrentRowIndex, nNum).ToString
                End Select
            End If
            grdITM.Focus()
            grdITM.FocusCell(0, grdITM.CurrentRowIndex, grdITM.CurrentCell.ColumnNumber)
        End If
        swDelRow = False
        ' Run after swDelRow is cleared so the current row's name and unit are re-derived, and the
        ' total drops by the removed quantity.
        colKala_txtLeave(Nothing, Nothing)
        CalcSum_txtLeave(Nothing, Nothing)

    End Sub
#End Region

#Region " Set Datasource With DateE TextBox While Changing DateE "
    ''' <summary>
    ''' Keeps the editor and the row in step when a date is chosen from the calendar, so the value
    ''' is in dtITM even if the cell is never left.
    ''' </summary>
    Private Sub colDate_cmbDateTextChanged(ByVal text As String) Handles colDateE.cmbDateTextChanged
        colDateE.txt = text
        dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_DateE") = text
    End Sub
#End Region

#Region " Display Information If Current Row In Grid Changed "
    Private Sub grdITM_CurrentRowChange(ByVal e As System.EventArgs) Handles grdITM.CurrentRowChange
        If grdITM.CurrentRowIndex = -1 Then Exit Sub
        WriteKalaInfo()
    End Sub

    ''' <summary>
    ''' Shows stock and last purchase price for the current line's item. The stored value is used
    ''' when the row has one; otherwise it is computed with CalcMojodi or CalcLastKharid for the
    ''' item code and txtDate. A line without a code blanks both fields.
    ''' </summary>
    Private Sub WriteKalaInfo()
        If dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala").ToString = "" Then
            txtMojodi.Text = ""
            txtLastKharid.Text = ""
        Else
            Dim codeKala As String = dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala").ToString
            Try
                ' Blanked first so that if a calculation throws, the empty catch leaves the fields
                ' empty rather than showing the previous line's values.
                txtMojodi.Text = ""
                txtLastKharid.Text = ""

                If txtMojodi.Visible Then
                    txtMojodi.Text = IIf(dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Mojodi") Is DBNull.Value, CalcMojodi(codeKala, "", txtDate.Text), dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Mojodi"))
                    If txtMojodi.Text <> "" Then
                        ' Negative stock is shown with a trailing minus in red: -5 becomes "5-".
                        If CDbl(txtMojodi.Text) < 0 Then
                            txtMojodi.Text = Math.Abs(CLng(txtMojodi.Text)) & "-"
                            txtMojodi.ForeColor = Color.Red
                        Else
                            txtMojodi.ForeColor = Color.Black
                        End If
                    End If
                End If
                If txtLastKharid.Visible Then txtLastKharid.Text = IIf(dtITM.Rows(grdITM.CurrentRowIndex).Item("K_LastKharid") Is DBNull.Value, CalcLastKharid(codeKala, "", txtDate.Text), dtITM.Rows(grdITM.CurrentRowIndex).Item("K_LastKharid"))
            Catch
            End Try
        End If
    End Sub
#End Region

#Region " Popup Menu KalaCode,KalaName "
    Private WithEvents PopupKala As dlgStrMenuKala

    ''' <summary>
    ''' Opens the item picker attached to the code editor; the choice is applied in
    ''' PopupKala_Closed.
    ''' </summary>
    Private Sub colKala_btnClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colKala.btnClick

        PopupKala = New dlgStrMenuKala(colKala.TextBox)

    End Sub

    ''' <summary>
    ''' Applies the picked item when a title was returned and, with duplicate checking on, the code
    ''' is not already on another line. Code and name come from the picker; the unit is read from
    ''' Kala.
    ''' </summary>
    Private Sub PopupKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKala.Closed
        If PopupKala.returnTitle <> "" Then

            If ExistKala(PopupKala.returnCode, grdITM.CurrentRowIndex) Then Exit Sub

            dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala") = PopupKala.returnCode
            dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Name") = PopupKala.returnTitle

            ' If Kala has no row for the code, reading dr throws and the unit is left empty.
            Dim cmd As New SqlClient.SqlCommand("Select K_Vahed From Kala Where K_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", PopupKala.returnCode)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                dr.Read()
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Vahed") = dr("K_Vahed")

                dr.Close()

            Catch ex As Exception
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Vahed") = ""
            Finally
                dr.Close()
            End Try

            ' The code is already resolved, so the typed-key flag is cleared and the next leave
            ' does not look it up again.
            codeKala = ""
        End If
        PopupKala.Dispose()
    End Sub
#End Region

#Region " refresh information if kalaCode changed "
    ''' <summary>
    ''' Once a code has been typed (codeKala), the code the box shows is looked up only among items
    ''' with K_Log = 1. If it is not found, reading the row throws and name and unit are blanked while
    ''' S2_Kala stays. CheckInformation then rejects that line through its empty K_Name.
    ''' </summary>
    Private Sub colKala_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colKala.txtLeave
        ' btnRowDel_Click calls this method itself once rows are settled.
        If swDelRow Then Exit Sub

        If codeKala <> "" Then
            If ExistKala(colKala.txt, grdITM.CurrentRowIndex) Then codeKala = "" : Exit Sub
            Dim cmd As New SqlClient.SqlCommand("Select K_Code, K_Name, K_Vahed From Kala Where K_Log = 1 " & _
                                                " and K_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", colKala.txt)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                dr.Read()
                dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala") = dr("K_Code")
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Name") = dr("K_Name")
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Vahed") = dr("K_Vahed")
                dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_DateR") = ""
                dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kind") = ""

            Catch ex As Exception
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Name") = ""
                dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Vahed") = ""
                dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_DateR") = ""
                dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kind") = ""

            Finally
                dr.Close()
            End Try
            codeKala = ""
        End If
        ' Whatever the lookup outcome, a line with no code has its name, unit and the two S2
        ' status fields cleared, so no data from an earlier item survives on it.
        Dim k As String = IIf(dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala") Is DBNull.Value, "", dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kala"))
        If k = "" Then
            dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Name") = ""
            dtITM.Rows(grdITM.CurrentRowIndex).Item("K_Vahed") = ""
            dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_DateR") = ""
            dtITM.Rows(grdITM.CurrentRowIndex).Item("S2_Kind") = ""
        End If

    End Sub
#End Region

#Region " Calculate Query "
    ''' <summary>
    ''' Sums every line's quantity through Money2Float and shows it formatted in lblMab. For
    ''' example, quantities 2 and 3.5 give 5.5 before formatting. Null quantities are set to 0 in
    ''' the grid; any conversion error leaves the label unchanged.
    ''' </summary>
    Private Sub CalcSum_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colNum.txtLeave
        Try
            Dim i As Double, TotalRad As Double = 0
            For i = 0 To dtITM.Rows.Count - 1
                If grdITM.Item(i, nNum) Is DBNull.Value Then grdITM.Item(i, nNum) = 0
                TotalRad += Money2Float(grdITM.Item(i, nNum))
            Next
            lblMab.Text = Float2Money(TotalRad)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Validation Colum Data After have changed "
    Private Function ExistKala(ByVal codeKala As String, ByVal rowIndx As Integer) As Boolean
        If Not Prn_Msg.rowStr("PM_F22") Then Return False
        For i As Integer = 0 To dtITM.Rows.Count - 1
            If i <> rowIndx AndAlso dtITM.Rows(i).Item("S2_Kala") = codeKala Then
                MessageBox.ShowMessage(".کالا تکراری است", MessageBox.MessageDlgType.Error)
                dtITM.Rows(rowIndx).Item("S2_Kala") = ""
                colKala.txt = ""
                Return True
            End If
        Next
        Return False
    End Function
#End Region

#Region " Buttonse PREVIEW,NEXT,No,"

    ''' <summary>
    ''' Moves to the highest request number below the current one (Tag is used if the box is empty).
    ''' At the lowest number, Max returns NULL, the assignment throws, and the catch leaves the form
    ''' as it was.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        If txtNo.Text = "" And txtNo.Tag = "" Then Exit Sub
        If txtNo.Text = "" Then txtNo.Text = txtNo.Tag
        Dim cmd As New SqlClient.SqlCommand("Select Max(S1_No) From Sefaresh1 Where S1_No < @No", DBYear)
        cmd.Parameters.AddWithValue("@No", txtNo.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            txtNo.Text = dr(0)
            dr.Close()

            ' Before leaving an editable request, the edit lock (Edit mode) or the reserved number
            ' (New mode) is released; the next request always opens in Show mode.
            If status <> Type.New And Not grdITM.ReadOnly Then
                ExitFromEditSefaresh()
            ElseIf status = Type.New And Not grdITM.ReadOnly Then
                ExitFromReserv("S", txtNo.Tag)
            End If
            status = Type.Show
            CopySefaresh(CInt(txtNo.Text))
            EnabledForm()

        Catch ex As Exception
            dr.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same as btnPreview_Click, but moves to the lowest number above the current one.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If txtNo.Text = "" And txtNo.Tag = "" Then Exit Sub
        If txtNo.Text = "" Then txtNo.Text = txtNo.Tag
        Dim cmd As New SqlClient.SqlCommand("Select Min(S1_No) From Sefaresh1 Where S1_No > @No", DBYear)
        cmd.Parameters.AddWithValue("@No", txtNo.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            txtNo.Text = dr(0)
            dr.Close()
            If status <> Type.New And Not grdITM.ReadOnly Then
                ExitFromEditSefaresh()
            ElseIf status = Type.New And Not grdITM.ReadOnly Then
                ExitFromReserv("S", txtNo.Tag)
            End If
            status = Type.Show
            CopySefaresh(CInt(txtNo.Text))
            EnabledForm()

        Catch ex As Exception
            dr.Close()
        End Try

    End Sub

    ''' <summary>
    ''' When the typed number differs from the loaded one outside New mode, it releases the lock and
    ''' reservation held under the old number and loads the typed number in Show mode. In New mode,
    ''' it only releases the reserved number; the typed number is used at save.
    ''' </summary>
    Private Sub txtNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNo.Leave
        If txtNo.Text <> txtNo.Tag And Not status = Type.New Then
            ExitFromEditSefaresh()
            ExitFromReserv("S", txtNo.Tag)
            status = Type.Show
            CopySefaresh(CInt(txtNo.Text))
            EnabledForm()
        ElseIf txtNo.Text <> txtNo.Tag And status = Type.New And Not grdITM.ReadOnly Then
            ExitFromReserv("S", txtNo.Tag)
        End If
    End Sub


#End Region

#Region " Remove Have EditSanad For This User "
    ''' <summary>
    ''' Drops this user's edit lock row for the request in Tag; a failure is ignored so that closing
    ''' or navigation still proceeds.
    ''' </summary>
    Private Sub ExitFromEditSefaresh()
        Dim cmd As New SqlClient.SqlCommand("Delete From InEditSefaresh Where S1_No = @No and [User] = @User", DBYear)
        cmd.Parameters.AddWithValue("@No", txtNo.Tag)
        cmd.Parameters.AddWithValue("@User", sysLogin.UserID)
        Try
            cmd.ExecuteNonQuery()
        Catch
        End Try
    End Sub
#End Region

#Region " Make A NEW INPUT_FORM OF BATCH "
    ''' <summary>
    ''' Requires add permission; NewSanad then discards the current display and reserves a fresh
    ''' number.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If Not btnNew.Enabled Or Not btnNew.Visible Then Exit Sub
        If Not sysAccess.U_ADD Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        NewSanad()

    End Sub
#End Region

#Region " Edit Selected Form "
    ''' <summary>
    ''' Enters Edit mode after checks for edit permission, closed year and date-based edit rights,
    ''' and after taking a lock through cmdSetEdit.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not btnEdit.Enabled Or Not btnEdit.Visible Then Exit Sub
        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If IsClosedYear() Then Exit Sub
        If Not AccessToEditLastSanads(txtDate.Text) Then Exit Sub
        'Check Locking
        cmdSetEdit.Connection = DBYear
        cmdSetEdit.Parameters("@S1_No").Value = txtNo.Tag
        cmdSetEdit.Parameters("@S1_User").Value = sysLogin.UserID
        cmdSetEdit.ExecuteNonQuery()
        ' The first parameter returns the lock result: 1 grants editing and 0 means another user
        ' holds the request. Any other value leaves the form in Show mode without a message.
        Dim a As Object = cmdSetEdit.Parameters(0).Value
        If a = 1 Then
            status = Type.Edit
            EnabledForm()
            ' The request is re-stamped with the editing user's center, which save writes as
            ' S1_Mrkaz.
            txtMarkaz.Text = sysLogin.MarkzName
            txtMarkaz.Tag = sysLogin.MarkzCode
            txtNo.Focus()

        ElseIf a = 0 Then
            MessageBox.ShowMessage("!این فاکتور در حال ویرایش توسط کاربری دیگر می باشد", MessageBox.MessageDlgType.Error)
        End If
    End Sub

#End Region

#Region " Check Form Columns Before Save Data Set "
    ''' <summary>
    ''' Validates before saving: the date must be fully entered and inside the fiscal range, and
    ''' every line needs a resolved item (code plus name) and a non-zero quantity. It focuses the
    ''' offending field and returns False on the first failure.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        grdITM_CurrentRowChange(Nothing)
        CalcSum_txtLeave(Nothing, Nothing)
        ' An unfilled mask still contains underscores, and a "0000" part marks a zero year.
        If InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "0000") > 0 Then
            MessageBox.ShowMessage(".تاریخ فاکتور را وارد نمایید", MessageBox.MessageDlgType.Error)
            txtDate.Focus()
            Return False
        ElseIf txtDate.Text > sysLogin.DateE Or txtDate.Text < sysLogin.DateF Then
            MessageBox.ShowMessage(".محدوده تاریخ وارد شده، خارج از سال مالی می باشد", MessageBox.MessageDlgType.Error)
            txtDate.Focus()
            Return False
        Else
            Dim i As Integer = dtITM.Rows.Count - 1
            If grdITM.Item(i, 1) Is DBNull.Value Then grdITM.Item(i, 1) = ""
            If grdITM.Item(i, 2) Is DBNull.Value Then grdITM.Item(i, 2) = ""
            ' A trailing line with neither code nor name is dropped unless it is the only line, so
            ' the blank row left by Enter does not block saving. Delete only marks a row that a line
            ' delete has already accepted, so AcceptChanges removes it before the loop below.
            If i > 0 AndAlso grdITM.Item(i, 1) = "" AndAlso grdITM.Item(i, 2) = "" Then dtITM.Rows(i).Delete() : dtITM.AcceptChanges()
            For i = 0 To dtITM.Rows.Count - 1
                If dtITM.Rows(i).Item("S2_Num") Is DBNull.Value Then
                    dtITM.Rows(i).Item("S2_Num") = "0"
                End If
                If dtITM.Rows(i).Item("S2_Kala").ToString = "" Then
                    MessageBox.ShowMessage(".كد كالا را وارد نمایید", MessageBox.MessageDlgType.Error)
                    grdITM.FocusCell(i, 1)
                    Return False
                End If
                If dtITM.Rows(i).Item("K_Name").ToString = "" Then
                    MessageBox.ShowMessage(clsMessages.NotValidX("کد کالا"), MessageBox.MessageDlgType.Error)
                    grdITM.FocusCell(i, 1)
                    Return False
                End If
                ' A null quantity was set to "0" above, so blank, null and zero all stop the save.
                If dtITM.Rows(i).Item("S2_Num").ToString = "" Or dtITM.Rows(i).Item("S2_Num") = "0" Then
                    MessageBox.ShowMessage(clsMessages.EnterX("مقدار"), MessageBox.MessageDlgType.Error)
                    grdITM.FocusCell(i, 4)
                    Return False
                End If
            Next

            Return True
        End If

    End Function
#End Region

#Region " Save Changeses "
    ''' <summary>
    ''' Saves the request in one transaction: a header insert (New) or a line delete plus header
    ''' update keyed by the old number (Edit), then one insert per line. On success the form
    ''' switches to Show and releases its lock or reservation.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not btnSave.Enabled Or Not btnSave.Visible Then Exit Sub
        If Not CheckInformation() Then Exit Sub
        Dim cmd As New SqlClient.SqlCommand("", DBYear)
        Dim tr As SqlClient.SqlTransaction = DBYear.BeginTransaction
        cmd.Transaction = tr
        Try
            If status = Type.New Then
                cmd.CommandText = "Insert Into Sefaresh1 (S1_No, S1_Mrkaz, S1_Date, S1_Vahed, S1_Foroshande, S1_Kind, S1_User) Values (@No, @Mrkaz, @Date, @Vahed, @Foroshande, @Kind, @User)"
            Else
                ' In Edit mode, all old lines are deleted and rewritten, and the header may be
                ' renumbered from @OldNo to @No.
                cmd.CommandText = "Delete From Sefaresh2 Where S2_No = @OldNo; " & _
                                  "Update Sefaresh1 Set S1_No = @No, S1_Mrkaz = @Mrkaz" & _
                                                    ", S1_Date = @Date, S1_Vahed = @Vahed, S1_Foroshande = @Foroshande, S1_Kind = @Kind" & _
                                                    ", S1_User = @User Where S1_No = @OldNo"
                cmd.Parameters.AddWithValue("@OldNo", txtNo.Tag)
            End If
            cmd.Parameters.AddWithValue("@No", txtNo.Text)
            cmd.Parameters.AddWithValue("@Mrkaz", txtMarkaz.Tag)
            cmd.Parameters.AddWithValue("@Date", txtDate.Text)
            cmd.Parameters.AddWithValue("@Vahed", txtVahed.Text)
            cmd.Parameters.AddWithValue("@Foroshande", txtForoshande.Text)
            ' Stored as a bit; true matches the purchase radio, as CopySefaresh reads it back.
            cmd.Parameters.AddWithValue("@Kind", Bit(rdbKharid.Checked))
            cmd.Parameters.AddWithValue("@User", sysLogin.UserID)
            cmd.ExecuteNonQuery()
            Dim dr1 As DataRow
            For Each dr1 In dtITM.Rows
                cmd.Parameters.Clear()
                cmd.CommandText = "Insert Into Sefaresh2 (S2_No, S2_Radif, S2_Kala, S2_Num, S2_Shrh, S2_DateR, S2_Kind, S2_DateE) " & _
                                    "Values (@No, @Radif, @Kala, @Num, @Shrh, @DateR, @Kind, @DateE)"
                cmd.Parameters.AddWithValue("@No", txtNo.Text)
                cmd.Parameters.AddWithValue("@Radif", dr1("S2_Radif"))
                cmd.Parameters.AddWithValue("@Kala", dr1("S2_Kala"))
                cmd.Parameters.AddWithValue("@Num", dr1("S2_Num"))
                cmd.Parameters.AddWithValue("@Shrh", dr1("S2_Shrh").ToString)
                ' Empty status fields get defaults: the date placeholder mask and kind 0, which
                ' the report prints as its first status label.
                cmd.Parameters.AddWithValue("@DateR", IIf(dr1("S2_DateR").ToString = "", "____/__/__", dr1("S2_DateR")))
                cmd.Parameters.AddWithValue("@Kind", IIf(dr1("S2_Kind").ToString = "", 0, dr1("S2_Kind")))
                cmd.Parameters.AddWithValue("@DateE", dr1("S2_DateE").ToString)

                cmd.ExecuteNonQuery()
            Next

            If status = Type.New Then
                MessageBox.ShowMessage(".فرم درخواست با شماره " & txtNo.Text & " ثبت شد", MessageBox.MessageDlgType.Information)
            Else
                MessageBox.ShowMessage(".تغييرات فرم درخواست" + " " + txtNo.Tag + " " + "ثبت شد", MessageBox.MessageDlgType.Information)
            End If
            ' Status and Tag change before the commit; the closing handler checks status to see
            ' whether the save succeeded.
            status = Type.Show
            txtNo.Tag = txtNo.Text
            tr.Commit()
            ExitFromEditSefaresh()
            ExitFromReserv("S", txtNo.Tag)
            EnabledForm()
        Catch ex As SqlClient.SqlException
            ' 2627 is SQL Server's duplicate-key error, here a request number that already exists.
            ' 50000 is the default number of a user-raised error, whose message is shown as is.
            ' Both roll back.
            Select Case ex.Number
                Case 2627
                    MessageBox.ShowMessage(".شماره سند تکراری است", MessageBox.MessageDlgType.Error)
                    txtNo.Focus()
                    tr.Rollback()

                Case 50000
                    tr.Rollback()
                    grdITM.Focus()
                    MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
                Case Else
                    MsgBox(ex.Number & ":" & ex.Message)
            End Select
        Finally
            tr.Dispose()
        End Try



    End Sub
#End Region

#Region " Delete Selected Form "
    ''' <summary>
    ''' Deletes the displayed request after permission, closed-year and confirmation checks, then
    ''' starts a new blank request.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Not btnDelete.Enabled Or Not btnDelete.Visible Then Exit Sub
        If Not sysAccess.U_Del Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If IsClosedYear() Then Exit Sub

        If MessageBox.ShowMessage(clsMessages.Question_DelFactor(txtNo.Text), MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
            ' Lock rows older than 30 minutes are purged first; a lock that is still fresh makes
            ' the header delete fail with constraint error 547, which is reported as being edited
            ' by another user.
            Dim cmd As New SqlClient.SqlCommand("Delete From InEditSefaresh Where GetDate() > DATEADD(minute, 30,  [DateTime]) ; " & _
                                                "Delete From Sefaresh2 Where S2_No = @No ; " & _
                                                "Delete From Sefaresh1 Where S1_No = @No", DBYear)
            cmd.Parameters.AddWithValue("@No", txtNo.Text)
            Dim tr As SqlClient.SqlTransaction = DBYear.BeginTransaction
            cmd.Transaction = tr
            Try
                cmd.ExecuteNonQuery()
                tr.Commit()
                NewSanad()
            Catch ex As SqlClient.SqlException
                Select Case ex.Number
                    Case 547
                        MessageBox.ShowMessage("!این فاکتور در حال ویرایش توسط کاربری دیگر می باشد", MessageBox.MessageDlgType.Error)
                    Case 50000
                        MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
                    Case Else
                        MessageBox.ShowMessage(ex.Number & ex.Message, MessageBox.MessageDlgType.Error)
                End Select
                tr.Rollback()
            Finally
                tr.Dispose()
            End Try
        End If
    End Sub
#End Region

#Region " Change Form_name If change Form_title "
    ''' <summary>
    ''' Keeps the window caption equal to the mode title set by EnabledForm.
    ''' </summary>
    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        Me.Text = lblTitle.Text
    End Sub
#End Region

#Region " Print Current Information "

    ''' <summary>
    ''' Non-Nothing while a report is loading; btnPrint_Click refuses to start a second one until
    ''' OpenReport clears it.
    ''' </summary>
    Dim indxRpt As ToolStripItem

    Public Overrides Sub btnPrint_Click()
        If Not btnPrintEnabled Then Exit Sub
        If Not sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        ' A report already loading ends this request here.
        If indxRpt IsNot Nothing Then Exit Sub
        indxRpt = frmMain.StartLoadReport("درخواست سفارش")
        OpenReport()
    End Sub

    Private newThread As Thread

    ''' <summary>
    ''' Fills the report from the saved rows for txtNo (header joined with lines and Kala), sets the
    ''' kind, time, title and company-name parameters, and shows the viewer. The load indicator is
    ''' ended on success and on error.
    ''' </summary>
    Public Sub OpenReport()
        Try
            Dim paramFields As New CrystalDecisions.Shared.ParameterValues
            Dim paramField As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim rpt As New rptStrSefaresh
            Dim dt As New DataTable
            ' Inner joins: a line whose item is missing from Kala is not printed. S2_Kind 0 and 1
            ' get their own labels and any other value the third.
            Dim da As New SqlClient.SqlDataAdapter(" Select Case S2_Kind When 0 Then 'انجام نشده' When 1 Then 'در حین انجام' Else 'انجام شده' End As KindName, *  From Sefaresh1 Join Sefaresh2 On S1_No = S2_no Join Kala On S2_Kala = K_Code Where S1_No = @No", DBYear)
            da.SelectCommand.Parameters.AddWithValue("@No", txtNo.Text)

            da.Fill(dt)
            rpt.Database.Tables(0).SetDataSource(dt)

            paramField.Value = IIf(rdbKharid.Checked, rdbKharid.Text, rdbEstlam.Text)
            paramFields.Add(paramField)
            rpt.DataDefinition.ParameterFields("Kind1").ApplyCurrentValues(paramFields)

            paramField.Value = الماس.clsGeneralModule.DateTime()
            paramFields.Add(paramField)
            rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(paramFields)

            paramField.Value = "درخواست سفارش شماره " & txtNo.Text

            paramFields.Add(paramField)
            rpt.DataDefinition.ParameterFields("ReportName").ApplyCurrentValues(paramFields)

            ' The company name is printed only when the PM_Title setting is on.
            paramField.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            paramFields.Add(paramField)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(paramFields)

            Dim view As New sysViewReport("")
            view.CrView.ReportSource = rpt
            view.Text = "درخواست سفارش"
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            view.Show()
            view = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
#End Region

#Region " Conditions when closing form "
    ''' <summary>
    ''' If the grid is editable and its first line has an item code (dtITM column 1 is S2_Kala), it
    ''' asks whether to save. Yes saves after validation, No discards, Cancel keeps the form open.
    ''' Any lock or reservation still held is then released.
    ''' </summary>
    Private Sub strSefaresh_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If dtITM.Rows.Count > 0 AndAlso Not grdITM.ReadOnly AndAlso dtITM.Rows(0).Item(1).ToString <> "" Then
            Select Case MessageBox.ShowMessage("اطلاعات وارد شده ذخیره شود؟", MessageBox.MessageDlgType.YesNoCancel)
                Case DialogResult.Yes
                    If Not CheckInformation() Then
                        e.Cancel = True : Exit Sub
                    Else
                        btnSave_Click(Nothing, Nothing)
                        ' A save that failed leaves the status as it was: the form stays open and
                        ' keeps its lock or reserved number.
                        If status <> Type.Show Then e.Cancel = True : Exit Sub
                    End If
                Case DialogResult.No
                Case DialogResult.Cancel : e.Cancel = True : Exit Sub
            End Select
        End If

        ' Reached after No, or when nothing needed saving, so an abandoned edit or new request
        ' does not keep its lock or number.
        If status = Type.Edit And Not grdITM.ReadOnly Then
            ExitFromEditSefaresh()
        ElseIf status = Type.New And Not grdITM.ReadOnly Then
            ExitFromReserv("S", txtNo.Tag)
        End If
    End Sub
#End Region

    Private Sub txtDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

End Class
