Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Class_Library.Functions
Imports Class_Library.MessageBox
Imports System.Threading
Imports الماس


Public Class strAnalizTolid

    ''' <summary>
    ''' status starts as Show, so the form opens read-only. btnNew_Click and btnEdit_Click switch it
    ''' to New or Edit, and a save or cancel puts it back to Show; EnabledForm reads it to decide
    ''' which controls are usable.
    ''' </summary>
    Dim status As Type = Type.Show
    ''' <summary>
    ''' Set to True after a successful save. The next switch back to tab 0 then reloads the header
    ''' grid once through RefreshForm and clears the flag.
    ''' </summary>
    Dim ednw As Boolean = False  'baraye zamani ke az halat joie be halat show miravad


    ''' <summary>
    ''' Grid column indexes that must follow the column order built in SetData: RecordNumber 0,
    ''' FK_Kala 1, FK_Name 2, FK_Vahed 3, FK_Num 4, FK_Mab 5, FK_Sum 6.
    ''' </summary>
    Const nNum As Integer = 4
    Const nMab As Integer = 5
    Const nSum As Integer = 6

    '----------hdr-----------
    Dim dsHdr As New DataSet
    ''' <summary>
    ''' SetData replaces this with the default view of dsHdr's first table, and grdHdr binds to that
    ''' view.
    ''' </summary>
    Dim dvHdr As New DataView
    '-----------itm----------
    Dim dvITM As New DataView
    ''' <summary>
    ''' Holds the component rows edited on tab 1. SetData creates its columns with no type given, so
    ''' every value is held as a string. Rows come from SetKalaInformation or btnRowNew_Click, and
    ''' btnSave_Click writes each row as one KalaT record.
    ''' </summary>
    Dim dtITM As New DataTable("tblITM")
    '------------------------
    Dim cm As CurrencyManager
    ''' <summary>
    ''' SetData sets its select text, and RefreshForm refills dsHdr later with the same command.
    ''' </summary>
    Dim sdaHdr As New SqlDataAdapter("", DBYear)
    ''' <summary>
    ''' Collects keys typed into the code column (column_txtKeyDown). A non-empty value tells
    ''' colKala_txtLeave to look the typed code up, and the value is reset to "" after that lookup.
    ''' </summary>
    Dim codeKala As String = ""
    ''' <summary>
    ''' Holds the report-loading item while a report is being prepared. btnPrint_Click refuses a
    ''' second print until OpenReport sets this back to Nothing.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Thread

    Public Enum Type
        [New]
        Edit
        Show
    End Enum


    ''' <summary>
    ''' The header item picker, opened from the txtKala dropdown. Its Closed handler copies the
    ''' chosen code and title, then disposes it.
    ''' </summary>
    Private WithEvents PopupKalaHdr As dlgStrMenuKala
    ''' <summary>
    ''' The component picker for column 1 of grdITM. Its Closed handler writes the chosen code, name
    ''' and unit into the current row.
    ''' </summary>
    Private WithEvents PopupKala As dlgStrMenuKala


    '-------------------------------------------------------------------------------------------------------------
    '------------------------------------------------ DataBind ---------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Private Sub SetData()
        ' The inner join to KalaT keeps only items that have at least one component row, and
        ' distinct collapses the joined rows to one line per item. SumAvale is K_HTmam minus
        ' K_Sarbar minus K_HTolid; since save stores K_HTmam as the components total plus both
        ' costs, 1500 - 200 - 300 gives the components' 1000.
        sdaHdr.SelectCommand.CommandText = " Select distinct K_Code, K_Name, K_Vahed, K_Tolid, K_HTolid, K_Sarbar, K_HTmam As K_Ghaymat , K_HTmam - K_Sarbar - K_HTolid AS SumAvale " & _
                                           " From Kala Inner Join KalaT On K_Code = T_Kala "
        ' Clearing first stops a reload from appending duplicate rows to the table already bound
        ' to grdHdr.
        dsHdr.Clear()
        sdaHdr.Fill(dsHdr)
        dvHdr = dsHdr.Tables(0).DefaultView
        grdHdr.DataSource = dvHdr
        ' A DataGrid table style only applies when its MappingName equals the bound table's name.
        grdHdr.TableStyles(0).MappingName = dvHdr.Table.TableName
        cm = CType(Me.BindingContext.Item(dvHdr), CurrencyManager)


        ' Columns are added here, and SetData runs only from Load, so they are created once. Their
        ' order must match nNum, nMab and nSum.
        dtITM.Columns.Add("RecordNumber")
        dtITM.Columns.Add("FK_Kala")
        dtITM.Columns.Add("FK_Name")
        dtITM.Columns.Add("FK_Vahed")
        dtITM.Columns.Add("FK_Num")
        dtITM.Columns.Add("FK_Mab")
        dtITM.Columns.Add("FK_Sum")
        dvITM.Table = dtITM
        ' Rows are added and removed only through btnRowNew_Click and btnRowDel_Click, never
        ' directly by the grid.
        dvITM.AllowDelete = False
        dvITM.AllowNew = False
        grdITM.DataSource = dvITM
        ' The style index is KindVahed.K_Vahed minus one, so a value of 1 selects the first table
        ' style.
        grdITM.TableStylesIndex = KindVahed.K_Vahed - 1
        grdITM.TableStyles(0).MappingName = dvITM.Table.TableName
        grdITM.SetColumnSize = 0

        colNum.MaxFloatLength = KindVahed.K_RGHM
        ' When K_Float is non-zero, the price and sum columns and both cost boxes switch to a
        ' money mask with K_Float fraction digits. Otherwise they keep their designer masks.
        If KindVahed.K_Float <> 0 Then
            colMab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
            colSum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
            txtHTolid.MaskType = Component_Library.MaskTextBox.Type.Money
            txtSarbar.MaskType = Component_Library.MaskTextBox.Type.Money
            colMab.MaxFloatLength = KindVahed.K_Float
            colSum.MaxFloatLength = KindVahed.K_Float
            txtHTolid.MaxFloatLength = KindVahed.K_Float
            txtSarbar.MaxFloatLength = KindVahed.K_Float
        End If

    End Sub

    '-------------------------------------------------------------------------------------------------------------
    '------------------------------------------------- FORM EVENT ------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Private Sub strAnalizTolid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The wait cursor covers the database load done in SetData.
        Me.UseWaitCursor = True
        SetData()

        ' status is still Show here, so the form starts in its read-only layout.
        EnabledForm()
        grdHdr.Tip = Tip
        grdITM.Tip = Tip
        '
        Me.WindowState = FormWindowState.Maximized
        Me.UseWaitCursor = False
    End Sub

    '-------------------------------------------------------------------------------------------------------------
    '------------------------------------------------- hdr EVENT -------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Private Sub grdITM_CurrentRowChange(ByVal e As System.EventArgs) Handles grdITM.CurrentRowChange
        ' Refreshes the stock and last-purchase boxes for the component under the cursor.
        WriteKalaInfo()
    End Sub
    Private Sub grdHdr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdHdr.DoubleClick
        ' With no saved analyses there is nothing to open.
        If dsHdr.Tables(0).Rows.Count = 0 Then Exit Sub

        ' Only in Show mode does this switch tabs. The switch raises tabpage_SelectedIndexChanged,
        ' which loads the selected item.
        If status = Type.Show Then
            TabPage.SelectedIndex = 1
        End If
    End Sub
    Private Sub grdHdr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdHdr.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter on the header grid acts like a double-click.
            grdHdr_DoubleClick(Nothing, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' Resets the header fields and sets the totals to "0" so later Money2Float calls parse a
    ''' number. dtITM.Clear removes the rows but keeps the columns.
    ''' </summary>
    Private Sub ClearForm()
        lblTitle.Text = " آنالیز جدید  "
        txtKala.Text = ""
        txtKalaName.Text = ""
        txtVahed.Text = ""
        txtForosh.Text = ""
        txtTTolid.Text = ""
        txtHTolid.Text = "0"
        txtSarbar.Text = "0"
        lblSum.Text = "0"
        lblGhaymat.Text = "0"
        dtITM.Clear()

    End Sub

    ''' <summary>
    ''' New and Edit enable exactly the same controls. Show disables editing and brings back the
    ''' record-level buttons. Because btnNew and btnRowNew are never visible together, the Insert
    ''' key handlers reach only one of them.
    ''' </summary>
    Private Sub EnabledForm()
        Select Case status
            Case Type.New
                txtKala.Enabled = True
                txtTTolid.Enabled = True
                txtHTolid.Enabled = True
                txtSarbar.Enabled = True


                btnRowDel.Visible = True
                btnRowNew.Visible = True
                btnSave.Visible = True
                btnCancel.Visible = True

                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False

                ' Printing is off while a record is being edited.
                btnPrintEnabled = False

                grdITM.ReadOnly = False

            Case Type.Edit
                txtKala.Enabled = True
                txtTTolid.Enabled = True
                txtHTolid.Enabled = True
                txtSarbar.Enabled = True


                btnRowDel.Visible = True
                btnRowNew.Visible = True
                btnSave.Visible = True
                btnCancel.Visible = True

                btnDelete.Visible = False
                btnEdit.Visible = False
                btnNew.Visible = False

                btnPrintEnabled = False

                grdITM.ReadOnly = False

            Case Type.Show
                txtKala.Enabled = False
                txtTTolid.Enabled = False
                txtHTolid.Enabled = False
                txtSarbar.Enabled = False

                btnRowDel.Visible = False
                btnRowNew.Visible = False
                btnSave.Visible = False
                btnCancel.Visible = False


                btnDelete.Visible = True
                btnEdit.Visible = True
                btnNew.Visible = True

                ' On tab 0 the header row count is cast to Boolean (0 gives False, any other count
                ' gives True). On tab 1 printing needs a non-empty txtKala. IIf evaluates both
                ' branches before choosing.
                btnPrintEnabled = CType(IIf(TabPage.SelectedIndex = 0, dsHdr.Tables(0).Rows.Count, IIf(txtKala.Text = "", False, True)), Boolean)

                ' column_txtKeyDown checks this flag before opening the component picker.
                grdITM.ReadOnly = True

        End Select

    End Sub

    '-------------------------------------------------------------------------------------------------------------
    '------------------------------------------------ ITM EVENT --------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Permission is checked before anything is cleared.
        If الماس.clsGeneralModule.sysAccess.U_ADD = False Then ShowMessage("!این کاربر اجازه افزودن ندارید") : Exit Sub
        ClearForm()
        status = Type.New
        EnabledForm()

        TabPage.SelectedIndex = 1
        ' dtITM was just cleared, so btnRowNew_Click skips its validation loop and adds row number
        ' 1 as the first empty component.
        Call btnRowNew_Click(Nothing, Nothing)
        grpKala.Focus()
        ' Focusing the group first lets the focus reach txtKala inside it.
        txtKala.Focus()
    End Sub
    ''' <summary>
    ''' A new row is added only if every existing row has a code, a non-zero quantity and a non-zero
    ''' price. Otherwise the first offending cell gets focus and nothing is added.
    ''' </summary>
    Private Sub btnRowNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowNew.Click
        '
        If dtITM.Rows.Count > 0 Then
            ' Pushes the text still in the active cell's editor into the grid, so the checks below
            ' see what was just typed.
            If grdITM.CurrentCell.ColumnNumber = 1 Then
                grdItm.Item(grdITM.CurrentRowIndex, 1) = grdITM.CurrentItem(1)
            ElseIf grdITM.CurrentCell.ColumnNumber = nNum Then
                grdItm.Item(grdITM.CurrentRowIndex, nNum) = colNum.txt
            ElseIf grdITM.CurrentCell.ColumnNumber = nMab Then
                grdItm.Item(grdITM.CurrentRowIndex, nMab) = colMab.txt
            End If
            '
            For i As Integer = 0 To dtITM.Rows.Count - 1
                ' Normalises DBNull and empty cells to "" or 0 so the comparisons below don't fail
                ' on DBNull. For example, a row with FK_Num "" becomes 0 and then fails the
                ' quantity check, which focuses column 4.
                If grdItm.Item(i, 1) Is System.DBNull.Value Then grdItm.Item(i, 1) = ""
                If grdItm.Item(i, nNum) Is System.DBNull.Value Then grdItm.Item(i, nNum) = 0
                If grdItm.Item(i, nMab) Is System.DBNull.Value Then grdItm.Item(i, nMab) = 0

                If grdItm.Item(i, nNum) = "" Then grdItm.Item(i, nNum) = 0
                If grdItm.Item(i, nMab) = "" Then grdItm.Item(i, nMab) = 0
                '
                If grdItm.Item(i, 1) = "" Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, i, 1)
                    Exit Sub
                End If

                If grdItm.Item(i, nNum) = 0 Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, i, nNum)
                    Exit Sub
                End If

                If grdItm.Item(i, nMab) = 0 Then
                    grdITM.Focus()
                    grdITM.FocusCell(0, i, nMab)
                    Exit Sub
                End If

            Next
        End If
        '
        Dim RowIns As DataRow
        RowIns = dtITM.NewRow
        ' RecordNumber is the 1-based position. With 3 rows the new row gets 4 and sits at grid
        ' index 3, which is the cell focused below.
        RowIns(0) = dtITM.Rows.Count + 1
        ' Clears the code editor so the previous row's code isn't carried into the new row.
        colKala.txt = ""
        RowIns("FK_Kala") = ""

        dtITM.Rows.Add(RowIns)
        grdITM.Focus()
        grdITM.FocusCell(0, RowIns(0) - 1, 1)
        colKala.TextBox.Focus()
    End Sub
    ''' <summary>
    ''' Deletes the current row and renumbers the rest. If only one row exists, it is replaced by a
    ''' fresh empty row so the grid never ends up without a row to edit.
    ''' </summary>
    Private Sub btnRowDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        '
        If dtITM.Rows.Count = 0 Then Exit Sub

        If dtITM.Rows.Count = 1 Then
            ' AcceptChanges removes the Deleted row from Rows, so Rows.Count and the row indexes
            ' used next reflect the removal.
            dtITM.Rows(0).Delete()
            dtITM.AcceptChanges()

            Dim RowIns As DataRow
            RowIns = dtITM.NewRow
            ' The count is 0 after the removal, so the replacement row is numbered 1.
            RowIns(0) = dtITM.Rows.Count + 1
            ' Drops any partly typed code so colKala_txtLeave doesn't look it up for the new row.
            codeKala = ""
            RowIns("FK_Kala") = ""
            dtITM.Rows.Add(RowIns)
            grdITM.Focus()
            grdITM.FocusCell(0, RowIns(0) - 1, 1)
            colKala.TextBox.Focus()
        Else
            Dim rowNumber As Integer = grdITM.CurrentCell.RowNumber
            dtITM.Rows(rowNumber).Delete()
            dtITM.AcceptChanges()
            ' Renumbers from the removed position onward. Deleting index 1 of 4 rows turns the old
            ' third and fourth rows into numbers 2 and 3.
            For i As Integer = rowNumber To dtITM.Rows.Count - 1
                dtITM.Rows(i)(0) = i + 1
            Next
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------
    '------------------------------------------------ POPUP MENU HDR ----------------------------------------------------
    '------------------------------------------------------------------------------------------------------------
    Private Sub txtKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala.DropDown
        ' The picker is built with txtKala as its target; its Closed event is handled in
        ' PopupKalaHdr_Closed.
        PopupKalaHdr = New dlgStrMenuKala(dlgStrMenuKala.BankName.Tolidi, txtKala)
    End Sub
    Private Sub colKala_btnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles colKala.btnClick
        PopupKala = New dlgStrMenuKala(colKala.TextBox)
    End Sub
    Private Sub PopupKalaHdr_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKalaHdr.Closed
        ' An empty returnTitle means nothing was chosen, so the fields stay as they were. The
        ' picker is disposed either way.
        If PopupKalaHdr.returnTitle <> "" Then
            txtKala.Text = PopupKalaHdr.returnCode
            txtKalaName.Text = PopupKalaHdr.returnTitle
        End If
        PopupKalaHdr.Dispose()
    End Sub

    Private Sub PopupKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKala.Closed

        If PopupKala.returnTitle <> "" Then
            ' Writes to the dtITM row at the grid's current index, which relies on dvITM having no
            ' sort or filter so grid and table indexes match.
            dtITM.Rows(grdITM.CurrentRowIndex)("FK_Kala") = PopupKala.returnCode
            dtITM.Rows(grdITM.CurrentRowIndex)("FK_Name") = PopupKala.returnTitle
            colKala.txt = PopupKala.returnCode
            ' Fetches the component's unit and resets FK_Mab to 0, so a price must be entered
            ' again for the new component.
            Dim command As New SqlCommand("Select K_Vahed From Kala Where K_Code = @Code", DBYear)
            command.Parameters.AddWithValue("@Code", PopupKala.returnCode)
            ' ExecuteReader needs DBYear open with no other reader active. The Finally block
            ' closes this reader so the connection is free for the next command.
            Dim reader As SqlDataReader = command.ExecuteReader
            Try
                reader.Read()
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Vahed") = reader("K_Vahed")
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Mab") = 0
            Catch ex As Exception
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Vahed") = ""
            Finally
                reader.Close()
            End Try
        End If

        PopupKala.Dispose()
    End Sub

    Private Sub txtKala_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala.Leave
        ' An empty code clears the name and skips the lookup.
        If txtKala.Text = "" Then txtKalaName.Text = "" : Exit Sub

        ' Only Kala rows with K_Log = 1 are accepted. For an unknown code the boxes stay blank,
        ' because they are cleared before Read and the error from reading a missing row is
        ' swallowed.
        Dim command As New SqlCommand("Select K_Name, K_Vahed, K_ForoshM From Kala Where K_Log = 1 and K_Code = @Code", DBYear)
        command.Parameters.AddWithValue("@Code", txtKala.Text)
        Dim reader As SqlDataReader = command.ExecuteReader
        Try
            txtKalaName.Text = ""
            txtVahed.Text = ""
            txtForosh.Text = ""
            reader.Read()
            txtKalaName.Text = CType(reader(0), String)
            txtVahed.Text = CType(reader(1), String)
            txtForosh.Text = Float2Money(CType(reader(2), String))
            ' The Finally block closes the reader again; closing an already closed SqlDataReader
            ' has no effect.
            reader.Close()

        Catch
        Finally
            reader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills the name and unit when a code was typed into the code cell, and blanks them when the
    ''' code is empty.
    ''' </summary>
    Private Sub colKala_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colKala.txtLeave
        '---------------------------------------------
        If dtITM.Rows.Count = 0 Then
            codeKala = ""
            Exit Sub
        End If
        '---------------------------------------------

        If codeKala <> "" Then
            Dim command As New SqlCommand("Select K_Name, K_Vahed From Kala Where K_Log = 1 and K_Code = @Code", DBYear)
            command.Parameters.AddWithValue("@Code", colKala.txt)
            Dim reader As SqlDataReader = command.ExecuteReader
            Try
                reader.Read()
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Name") = reader(0)
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Vahed") = reader("K_Vahed")
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Mab") = 0
            Catch ex As Exception
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Name") = ""
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Vahed") = ""
                dtITM.Rows(grdITM.CurrentRowIndex)("FK_Mab") = 0
            Finally
                reader.Close()
            End Try
            '
            codeKala = ""
        End If

        ' Clearing the code also clears the name and unit shown for that row.
        If dtITM.Rows(grdITM.CurrentRowIndex)("FK_Kala").ToString = "" Then
            dtITM.Rows(grdITM.CurrentRowIndex)("FK_Name") = ""
            dtITM.Rows(grdITM.CurrentRowIndex)("FK_Vahed") = ""
        End If
    End Sub

    ''' <summary>
    ''' One key handler is shared by every grid column editor. Insert starts a new record in Show
    ''' mode or a new row while editing; EnabledForm makes those two buttons exclusive, so only one
    ''' branch can apply.
    ''' </summary>
    Private Sub column_txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles colKala.txtKeyDown, colMab.txtKeyDown, colNum.txtKeyDown, colSum.txtKeyDown, colRecordNumber.txtKeyDown, colName.txtKeyDown, colVahed.txtKeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible = True Then
            Call btnNew_Click(Nothing, Nothing)
            Exit Sub
        End If

        If e.KeyCode = Keys.Insert And btnRowNew.Visible = True Then
            Call btnRowNew_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' While editing, Ctrl+Delete removes a row; in Show mode the same keys reach the record
        ' delete further down.
        If e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible = True Then
            Call btnRowDel_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' F10 or Space in the code column opens the picker, but only when the grid is editable.
        If (e.KeyCode = Keys.F10 Or e.KeyCode = Keys.Space) And grdITM.ReadOnly = False Then
            If grdITM.CurrentCell.ColumnNumber = 1 Then
                Call colKala_btnClick(Nothing, Nothing)
            End If
        End If
        If e.KeyCode = Keys.F6 Then
            txtHTolid.Focus()
        End If
        ' btnSave_Click does its own enabled and validation checks.
        If e.Control And e.KeyCode = Keys.S Then Call btnSave_Click(Nothing, Nothing) : Exit Sub

        If e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible = True Then
            Call btnDelete_Click(Nothing, Nothing)
        ElseIf (colKala.ReadOnly = False AndAlso grdITM.CurrentCell.ColumnNumber = 1 AndAlso KeyIsNumber(e.KeyValue)) Or e.KeyValue = System.Windows.Forms.Keys.Back Or e.KeyValue = System.Windows.Forms.Keys.Enter Or e.KeyValue = System.Windows.Forms.Keys.Delete Then
            codeKala &= e.KeyValue - 48
        ElseIf sender Is colMab And e.KeyCode = Keys.Enter Then
            Call btnRowNew_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F4 Then
            Me.Close()

        ElseIf e.KeyCode = Keys.P And e.Control = True Then
            Call btnPrint_Click()

        ElseIf e.KeyCode = Keys.F1 Then
            Call btnHelp_Click()

        End If

    End Sub

    ''' <summary>
    ''' Three guards run in order: the button state, the list permission, and whether a report is
    ''' already loading.
    ''' </summary>
    Public Overrides Sub btnPrint_Click()
        If btnPrintEnabled = False Then Exit Sub
        If الماس.clsGeneralModule.sysAccess.U_List = False Then ShowMessage("!این کاربر اجازه چاپ ندارید") : Exit Sub
        If Not indxRpt Is Nothing Then Exit Sub
        ' The returned item stays in indxRpt until OpenReport ends the load on success or on
        ' failure.
        indxRpt = frmMain.StartLoadReport("آنالیز تولید")
        ' The code comes from column 0 of the selected header row on tab 0, or from txtKala on tab
        ' 1.
        pCode = CType(IIf(TabPage.SelectedIndex = 0, grdHdr.CurrentItem(0), txtKala.Text), String)
        Call OpenReport()

    End Sub
    ''' <summary>
    ''' Set only by btnPrint_Click, just before OpenReport runs.
    ''' </summary>
    Dim pCode As String

    ''' <summary>
    ''' Loads three result sets for pCode (the item, its KalaT rows with a T_Sum placeholder, and
    ''' the component names and units) and binds them in that order to the report's three tables. It
    ''' then sets the five parameters and shows the viewer.
    ''' </summary>
    Public Sub OpenReport()
        Try
            Dim sda As New System.Data.SqlClient.SqlDataAdapter("Select K_Code, K_Name, K_Vahed, K_Tolid, K_HTolid, K_Sarbar, K_HTmam From Kala Where K_Code =  @Code" & _
                                                                ";Select *, 0 As T_Sum From KalaT Where T_Kala = @Code" & _
                                                                ";Select K_Code, K_Name, K_Vahed From Kala Inner Join KalaT On K_Code = T_KalaITM Where T_Kala = @Code", DBYear)
            sda.SelectCommand.Parameters.AddWithValue("@Code", pCode)
            Dim Cols As New ParameterValues
            Dim dis As New ParameterDiscreteValue
            Dim ds As New DataSet
            Dim rpt As New rptStrAnalizKala
            ' Filling with a three-statement batch creates ds.Tables(0) to (2) in statement order.
            sda.Fill(ds)
            Dim Tsum As Int64
            For Each rowStr As DataRow In ds.Tables(1).Rows
                ' T_Sum is price times quantity, made into Int64 by CLng, which rounds. For
                ' example, 12.5 × 3 = 37.5 becomes 38.
                Tsum = CLng(Money2Float(CStr(rowStr("T_Mab"))) * Money2Float(CStr(rowStr("T_Num"))))
                rowStr("T_Sum") = Tsum
            Next
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))
            rpt.Database.Tables(1).SetDataSource(ds.Tables(1))
            rpt.Database.Tables(2).SetDataSource(ds.Tables(2))

            ' Each parameter is set the same way: assign dis.Value, add dis to Cols, then apply
            ' Cols to the named report field. The same dis and Cols objects are used for all five
            ' parameters.
            dis.Value = KindVahed.K_Float()
            Cols.Add(dis)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(Cols)

            dis.Value = KindVahed.K_RGHM()
            Cols.Add(dis)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(Cols)

            dis.Value = الماس.clsGeneralModule.DateTime()
            Cols.Add(dis)
            rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(Cols)

            ' SystemName carries the company name only when the PM_Title flag is set; otherwise it
            ' is empty.
            dis.Value = (IIf(CBool(الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Title")), sysLogin.CompanyName, ""))
            Cols.Add(dis)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(Cols)

            ' pvBalanevis gets PM_up_txt when PM_up_Yes is set; otherwise it gets a single space.
            If CBool(الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_Yes")) Then
                dis.Value = الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_txt")
            Else
                dis.Value = " "
            End If
            Cols.Add(dis)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(Cols)

            Dim frm As New sysViewReport("")
            frm.CrView.ReportSource = rpt
            frm.Text = "آنالیز تولید"
            ' The loading indicator ends before the viewer opens, and resetting indxRpt lets the
            ' next print start.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frm.Show()
            frm = Nothing

        Catch ex As Exception
            ' On failure the indicator also ends, so a failed print doesn't block later ones.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Keys for the header controls and buttons: Insert for a new record or new row, Ctrl+Enter to
    ''' edit, Ctrl+Delete to delete a row or a record, and Esc to cancel. Each branch depends on
    ''' which buttons EnabledForm made visible.
    ''' </summary>
    Private Sub strAnalizTolid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, txtKala.KeyDown, txtHTolid.KeyDown, txtTTolid.KeyDown, TabPage.KeyDown, _
                btnSave.KeyDown, btnRowDel.KeyDown, btnRowNew.KeyDown, btnNew.KeyDown, btnEdit.KeyDown, btnDelete.KeyDown, _
                txtSarbar.KeyDown
        If e.KeyCode = Keys.Insert And btnNew.Visible = True Then
            Call btnNew_Click(Nothing, Nothing)
            Exit Sub
        End If
        '-----------------------------------------------------------------------
        If e.KeyCode = Keys.Insert And btnRowNew.Visible = True Then
            Call btnRowNew_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' "=" binds tighter than And, so this reads as e.Control And (e.KeyCode = Keys.Enter).
        If e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible = True Then
            Call btnEdit_Click(Nothing, Nothing)
            Exit Sub
        End If

        If e.Control And e.KeyCode = Keys.Delete And btnRowDel.Visible = True Then
            Call btnRowDel_Click(Nothing, Nothing)
            Exit Sub
        End If

        If e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible = True Then
            Call btnDelete_Click(Nothing, Nothing)
            Exit Sub
        End If

        If e.KeyCode = Keys.Escape And btnCancel.Visible = True Then
            Call btnCancel_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' F2, or Enter in the quantity box, moves on to the component grid.
        If e.KeyCode = Keys.F2 Or (sender Is txtTTolid AndAlso e.KeyCode = Keys.Enter) Then
            grdITM.Focus()
            Exit Sub
        End If
        If e.KeyCode = Keys.F6 Then
            grpHazine.Focus()
            Exit Sub
        End If

    End Sub
    Public Overrides Sub btnHelp_Click()
        ' Opens the help page under HelpURL.
        Help.ShowHelp(Me, HelpURL, "URL/پارامتر%20انبار/آناليز%20كالاهاي%20توليدي.htm")
    End Sub


    ''' <summary>
    ''' Recomputes FK_Sum as price times quantity for every row, then sets lblSum to the sum of
    ''' those products and lblGhaymat to lblSum plus txtHTolid plus txtSarbar. Rows of 2 × 150 and 4
    ''' × 25 give 400; with costs of 50 and 30 the result is 480.
    ''' </summary>
    Private Sub CalcSum_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colNum.txtLeave, colMab.txtLeave
        Dim TotalSumCol As Double = 0
        Dim SumCol As Double

        For iRow As Double = 0 To dtITM.Rows.Count - 1
            ' Null cells are set to 0 so Money2Float receives the text "0".
            If grdITM.Item(CInt(iRow), nMab) Is System.DBNull.Value Then grdITM.Item(CInt(iRow), nMab) = 0
            If grdITM.Item(CInt(iRow), nNum) Is System.DBNull.Value Then grdITM.Item(CInt(iRow), nNum) = 0


            SumCol = Money2Float(CStr(grdITM.Item(CInt(iRow), nMab))) * Money2Float(CStr(grdITM.Item(CInt(iRow), nNum)))
            ' FK_Sum is stored as money-formatted text, since dtITM columns hold strings.
            dtITM.Rows(CInt(iRow))("FK_Sum") = Float2Money(CStr(SumCol))

            TotalSumCol += Money2Float(CStr(grdITM.Item(CInt(iRow), nMab))) * Money2Float(CStr(grdITM.Item(CInt(iRow), nNum)))
        Next

        lblSum.Text = Float2Money(CStr(SetMoneyNumeric(TotalSumCol)))
        ' btnSave_Click reads this label back as K_HTmam, so it must be recomputed before saving.
        lblGhaymat.Text = Float2Money(CStr(SetMoneyNumeric(TotalSumCol + Money2Float(txtHTolid.Text) + Money2Float(txtSarbar.Text))))
    End Sub

    ''' <summary>
    ''' Enter in the grid does one of three things. In the code column with no code it opens the
    ''' picker. In column 5 or later it commits the price editor and tries to add a row. Anywhere
    ''' else it moves one column right.
    ''' </summary>
    Private Sub grdITM_EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) Handles grdITM.EnterKeyPressed
        ' 5 is the same column as nMab, the price column.
        Dim iFeildNumber As Integer = 5
        If grdITM.CurrentCell.ColumnNumber = 1 And colKala.txt = "" Then

            grdITM.FocusCell(0, grdITM.CurrentRowIndex, 1)
            colKala.TextBox.Focus()
            Call colKala_btnClick(Nothing, Nothing)

        ElseIf grdITM.CurrentCell.ColumnNumber >= iFeildNumber Then
            ' The editor's text is copied directly because it may not yet be committed to the row.
            dtITM.Rows(grdITM.CurrentRowIndex)("FK_Mab") = colMab.txt
            Call btnRowNew_Click(Nothing, Nothing)

        Else
            grdITM.FocusCell(0, grdITM.CurrentRowIndex, grdITM.CurrentCell.ColumnNumber + 1)
        End If

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Function CheckInformation() As Boolean
        ' Recomputes the totals first so lblGhaymat is current when btnSave_Click stores it.
        CalcSum_txtLeave(Nothing, Nothing)
        ' Exit Function returns the default False, the same as the explicit Return False used in
        ' the row checks.
        If txtKala.Text = "" Then
            ShowMessage(".كد كالا را وارد نمایید")
            txtKala.Focus()
            Exit Function
        End If
        If txtKalaName.Text = "" Then
            ShowMessage(clsMessages.NotValidX("کد کالا"))
            txtKalaName.Focus()
            Exit Function
        End If
        If txtTTolid.Text = "" Then
            ShowMessage(clsMessages.EnterX("مقدار تولید"))
            txtTTolid.Focus()
            Exit Function
        End If
        '----------------------------------------------
        Dim i As Integer
        ' A trailing row with no code, no name and a sum of "0" is dropped only when more rows
        ' exist (i > 0). A lone empty row stays and fails the code check below.
        i = dtITM.Rows.Count - 1

        If i > 0 AndAlso grdITM.Item(i, 1).ToString = "" AndAlso grdITM.Item(i, 2).ToString = "" AndAlso grdITM.Item(i, 6) = "0" Then
            dtITM.Rows(i).Delete()
        End If

        ' Each row needs a code, a name filled by the lookup, and non-zero quantity and price. The
        ' first failure focuses its cell and returns False.
        For i = 0 To dtITM.Rows.Count - 1
            If dtITM.Rows(i)("FK_Kala").ToString = "" Then
                ShowMessage(".كد كالا را وارد نمایید")
                grdITM.FocusCell(0, i, 1)
                Return False
            End If
            If dtITM.Rows(i)("FK_Name").ToString = "" Then
                ShowMessage(clsMessages.NotValidX("کد کالا"))
                grdITM.FocusCell(0, i, 1)
                Return False
            End If
            ' Values are compared with the text "0" because dtITM columns hold strings.
            If dtITM.Rows(i)("FK_Num").ToString = "" Or dtITM.Rows(i)("FK_Num") = "0" Then
                ShowMessage(clsMessages.EnterX("مقدار"))
                grdITM.FocusCell(0, i, 4)
                Return False
            End If
            If dtITM.Rows(i)("FK_Mab").ToString = "" Or dtITM.Rows(i)("FK_Mab") = "0" Then
                ShowMessage(clsMessages.EnterX("في"))
                grdITM.FocusCell(0, i, 5)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Validates, then in one transaction deletes the item's KalaT rows, updates the Kala cost
    ''' fields and inserts one KalaT row per component. On commit it returns to Show mode.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If btnSave.Enabled = False Then Exit Sub

        If Not CheckInformation() Then Exit Sub

        Dim Command As New SqlCommand("", DBYear)
        ' The transaction is started on DBYear and must be attached to Command before executing.
        Dim SqlTran As SqlTransaction = DBYear.BeginTransaction
        Command.Transaction = SqlTran
        Try
            '------------------------------------------------------------------------------
            Command.CommandText = "Delete From KalaT Where T_Kala  = @Kala" & _
                                  "; Update Kala Set K_Tolid = @Tolid , K_HTolid = @HTolid , K_Sarbar = @Sarbar" & _
                                  ", K_HTmam = @HTmam Where K_Code = @Kala"
            Command.Parameters.AddWithValue("@Kala", txtKala.Text)
            Command.Parameters.AddWithValue("@Tolid", txtTTolid.Text)
            Command.Parameters.AddWithValue("@HTolid", txtHTolid.ValueOfMoney())
            Command.Parameters.AddWithValue("@Sarbar", txtSarbar.ValueOfMoney())
            ' lblGhaymat was just refreshed by CheckInformation's recalculation.
            Command.Parameters.AddWithValue("@HTmam", Money2Float(lblGhaymat.Text))

            Dim n As Integer = 0
            For Each RowItm As DataRow In dtITM.Rows

                ' Each row gets suffixed parameters while @Kala is shared, so 3 rows add @Radif0
                ' to @Mab2. SQL Server allows at most 2100 parameters per command; at 4 per row
                ' plus 5 fixed, that means at most 523 rows.
                Command.CommandText &= "; Insert Into KalaT (T_Kala, T_Radif, T_KalaITM, T_Num, T_Mab) Values (@Kala, @Radif" & n & ", @KalaITM" & n & ", @Num" & n & ", @Mab" & n & ") "
                Command.Parameters.AddWithValue("@Radif" & n, RowItm("RecordNumber"))
                Command.Parameters.AddWithValue("@KalaITM" & n, RowItm("FK_Kala"))
                Command.Parameters.AddWithValue("@Num" & n, RowItm("FK_Num"))
                ' Price is converted from money text; quantity is sent as its stored string.
                Command.Parameters.AddWithValue("@Mab" & n, Money2Float(CStr(RowItm("FK_Mab"))))
                n += 1
            Next
            Command.ExecuteNonQuery()
            SqlTran.Commit()
            ' Makes the next return to tab 0 reload the header grid.
            ednw = True
            status = Type.Show
            EnabledForm()
            '------------------------------------------------------------------------------
        Catch ex As System.Data.SqlClient.SqlException

            ' Error number 2617 gets its own message and moves focus to txtKala; any other
            ' SqlException shows its number and text.
            Select Case ex.Number
                Case 2617
                    ShowMessage("!کد وارد شده، تکراری می باشد")
                    txtKala.Focus()
                Case Else
                    ShowMessage(CStr(ex.Number) & " : " & ex.Message)
            End Select
            ' Only SqlException is caught. Finally disposes the transaction whether the save
            ' succeeds or fails.
            SqlTran.Rollback()
        Finally
            SqlTran.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the analysis for the current header row after the permission, closed-year and
    ''' confirmation checks. RefreshForm then reloads the grid.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If btnDelete.Enabled = False Or dsHdr.Tables(0).Rows.Count = 0 Then Exit Sub
        If الماس.clsGeneralModule.sysAccess.U_Del = False Then ShowMessage("!این کاربر اجازه حذف ندارید") : Exit Sub
        ' A closed year exits silently, with no message.
        If الماس.clsGeneralModule.IsClosedYear Then Exit Sub
        ' Column 0 gives the item code as an integer; column 1 gives the text shown in the
        ' confirmation prompt.
        Dim RowDelete As Integer = CInt(grdHdr.CurrentItem(0))
        Dim CodeTxt As String = CStr(grdHdr.CurrentItem(1))

        If ShowMessage(clsMessages.Question_Del("آنالیز کالای " & CodeTxt), MessageDlgType.Question) = DialogResult.OK Then
            Dim Command As New SqlCommand("", DBYear)
            Dim SqlTran As SqlTransaction = DBYear.BeginTransaction
            Command.Transaction = SqlTran
            Try
                '------------------------------------------------------------------------------
                Command.CommandText = "Delete From KalaT Where T_Kala  = " & RowDelete & "; Update Kala Set K_Tolid = null , K_HTolid = null , K_Sarbar = null Where K_Code = " & RowDelete
                Command.ExecuteNonQuery()
                SqlTran.Commit()
                '------------------------------------------------------------------------------
                Call RefreshForm()
            Catch ex As System.Data.SqlClient.SqlException

                ShowMessage(ex.Message)
                SqlTran.Rollback()
            Finally
                SqlTran.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' status is set before the tab switch. tabpage_SelectedIndexChanged loads data only in Show
    ''' mode, so the selected item is loaded explicitly here.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If الماس.clsGeneralModule.sysAccess.U_Edit = False Then ShowMessage("!این کاربر اجازه اصلاح ندارید") : Exit Sub
        status = Type.Edit
        EnabledForm()

        If TabPage.SelectedIndex = 0 Then
            TabPage.SelectedIndex = 1
            SetKalaInformation()
        End If
        ' The title uses column 1 of the selected header row.
        lblTitle.Text = "  ويرايش آنالیز کالای  " + grdHdr.CurrentItem(1)
    End Sub

    ''' <summary>
    ''' Fills the tab 1 header boxes from the selected header row, and dtITM from that item's KalaT
    ''' rows.
    ''' </summary>
    Private Sub SetKalaInformation()
        ' Reads columns 0, 3, 5 and 6 of the current header grid row.
        Dim RowIndex As Integer = CInt(grdHdr.CurrentItem(0))
        txtKala.Text = CStr(RowIndex)
        txtTTolid.Text = CStr(grdHdr.CurrentItem(3))
        txtHTolid.Text = CStr(grdHdr.CurrentItem(5))
        txtSarbar.Text = CStr(grdHdr.CurrentItem(6))

        ' The aliases match dtITM's column names so Fill writes into the existing columns. FK_Sum
        ' starts as 0 and is recomputed by CalcSum_txtLeave at the end.
        Dim sda As New SqlDataAdapter(" Select T_Radif As RecordNumber, T_KalaITM AS FK_Kala, K_Name As FK_Name, K_Vahed As FK_Vahed " & _
                                      " , T_Num As FK_Num, T_Mab AS FK_Mab, 0 AS FK_Sum From Kala Inner Join KalaT On K_Code = T_KalaITM Where T_Kala = " & RowIndex, DBYear)
        dtITM.Clear()
        sda.Fill(dtITM)
        Dim SumMab As Int64
        For Each RowItm As DataRow In dtITM.Rows
            SumMab = CLng(Int2Money(CStr(RowItm("FK_Sum"))))
            RowItm("FK_Sum") = SumMab
            ' Price is shown with fraction digits when K_Float is non-zero, otherwise in integer
            ' money form.
            RowItm("FK_Mab") = IIf(KindVahed.K_Float <> 0, Float2Money(CStr(RowItm("FK_Mab"))), Int2Money(CStr(RowItm("FK_Mab"))))
        Next
        ' txtKala_Leave fills the name, unit and sale price for the code just set; the totals are
        ' recomputed after.
        txtKala_Leave(Nothing, Nothing)
        CalcSum_txtLeave(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' On tab 0 it reloads the header and sets the print state. Otherwise it starts a blank new
    ''' analysis.
    ''' </summary>
    Private Sub RefreshForm()
        If TabPage.SelectedIndex = 0 Then
            dsHdr.Clear()

            sdaHdr.Fill(dsHdr)
            btnPrintEnabled = dsHdr.Tables(0).Rows.Count <> 0

        Else
            status = Type.New
            EnabledForm()
            ClearForm()
        End If
    End Sub

    Private Sub tabpage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage.SelectedIndexChanged
        ' On entering tab 1 in Show mode, the current header row is loaded. In New mode only the
        ' title changes.
        If TabPage.SelectedIndex = 1 Then   'vaqti az safhe yek be safhe dovom miravam
            If status = Type.Show And dsHdr.Tables(0).Rows.Count > 0 Then
                SetKalaInformation()
                lblTitle.Text = "  نمايش آنالیز کالای  '" + grdHdr.CurrentItem(1) + "'"
                EnabledForm()
            ElseIf status = Type.New Then
                lblTitle.Text = " آنالیز جدید  "
            End If

        ElseIf TabPage.SelectedIndex = 0 Then ' vaqti az safhe dovom be safhe aval miravam
            ' Reloads only once after a save.
            If ednw = True Then   'baraye zamay ke az save be show miravam
                RefreshForm()
                ednw = False
            End If
            If status = Type.Show Then lblTitle.Text = " آنالیز کالاهای تولیدی "
        End If

    End Sub

    Private Sub lblTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.TextChanged
        ' The window caption always mirrors the title label.
        Me.Text = lblTitle.Text
    End Sub


    ''' <summary>
    ''' Cancel discards edits by returning to Show and tab 0. dtITM is reloaded by
    ''' SetKalaInformation the next time tab 1 is opened in Show mode.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If status = Type.Edit Then
            status = Type.Show
            EnabledForm()
            TabPage.SelectedIndex = 0

        ElseIf status = Type.New Then
            status = Type.Show
            EnabledForm()
            TabPage.SelectedIndex = 0
        End If
        lblTitle.Text = " آنالیز کالاهای تولیدی "
    End Sub

    '------------------------------------------------------------------------------------
    Private Sub WriteKalaInfo()
        ' The component code of the current grid row.
        Dim strKala As String = dtITM.Rows(grdITM.CurrentRowIndex)("FK_Kala").ToString
        Try
            txtMojodi.Text = ""
            txtLastKharid.Text = ""

            ' The code is passed as an integer together with fixed -1 and date-pattern arguments.
            ' Any failure, such as CInt on an empty code, is swallowed and leaves the boxes blank.
            txtMojodi.Text = CStr(CalcMojodi(CInt(strKala), CStr(-1), "____/__/__"))
            If txtMojodi.Text <> "" Then
                If CDbl(txtMojodi.Text) < 0 Then
                    ' A negative value is shown as its absolute value with a trailing minus, in
                    ' red: -12 becomes "12-".
                    txtMojodi.Text = Math.Abs(CType(txtMojodi.Text, Int64)) & "-"
                    txtMojodi.ForeColor = Color.Red
                Else
                    txtMojodi.ForeColor = Color.Black
                End If
            End If
            txtLastKharid.Text = CalcLastKharid(CInt(strKala), CStr(-1), "____/__/__")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving either cost box recomputes lblGhaymat.
    ''' </summary>
    Private Sub txtHTolid_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHTolid.Leave, txtSarbar.Leave
        CalcSum_txtLeave(Nothing, Nothing)
    End Sub
End Class
