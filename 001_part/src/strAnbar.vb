' Maintains the rows of the Anbar table through one form with a grid list on tab 0 and a detail
' editor on tab 1. SetData loads every row into a DataSet whose view feeds the grid, and SetInf
' and SetInfCoding copy the grid's current row into the text boxes and account combos. The status
' field moves between Show, New and Edit; each button handler sets it before calling EnabledForm
' or switching tabs, because both of those read it. btnOK_Click writes an insert or update inside
' a transaction, then reloads the grid and returns to Show.
Option Strict Off
Imports System.Data
Imports System.Data.SqlClient
Imports Class_Library
Imports Component_Library
Imports الماس

Public Class strAnbar
    Inherits clsForm

    ''' <summary>
    ''' The members below are required by several handlers: the DataSet and adapter hold the grid's
    ''' rows, and status decides what EnabledForm and the tab handler do.
    ''' </summary>
    Dim log As Boolean
    Private WithEvents PopupMenu1 As dlgAccMenuAcc

    Dim txtSender As String
    Dim dlgStrAnbar As dlgStrAnbar

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Variables & Properties "

    Private dsAnbar As New DataSet
    ''' <summary>
    ''' Built with an empty command on the DBYear connection; SetData sets the query text before
    ''' each Fill.
    ''' </summary>
    Private adAnbar As New SqlDataAdapter("", DBYear)
    Public Enum Type
        [New]
        Edit
        Show
    End Enum
    ''' <summary>
    ''' Starts in Show, so the form opens read-only with New, Edit and Delete offered.
    ''' </summary>
    Dim status As Type = Type.Show
    Dim ednw As Boolean = False

#End Region

#Region " Form Events & functions "

    Private Sub sysUserAccess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

        Me.btnPrintVisible = False

        ' Loads the rows first, then fills the detail and account fields from the grid's current
        ' row, so both tabs hold data before the user acts.
        Me.grdAnbar.Tip = Tip

        SetData()
        status = Type.Show
        SetInfCoding()

    End Sub

    Private Sub SetData()

        ' Clear runs before Fill so a reload replaces the rows instead of adding them to the
        ' existing ones.
        adAnbar.SelectCommand.CommandText = "SELECT * FROM Anbar "

        dsAnbar.Clear()
        adAnbar.Fill(dsAnbar)

        dvAnbar.Table = dsAnbar.Tables(0)

        ' Both mapping names are set to the filled table's name so the grid's table style matches
        ' the table and its column layout applies.
        DGrdTbSt.MappingName = dvAnbar.Table.TableName
        grdAnbar.TableStyles(0).MappingName = dsAnbar.Tables(0).TableName

    End Sub

    ''' <summary>
    ''' Rights are checked first; without them the handler returns without changing status or the
    ''' form.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        If sysAccess.U_ADD = False Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید")
            Exit Sub
        End If

        ' status must become New before the tab switch below, because tabpage_SelectedIndexChanged
        ' calls MaxCode only when it sees New.
        ClearForm()
        status = Type.New

        tabpage.SelectedIndex = 1

        EnabledForm(True)
        txtCode.Focus()

    End Sub

    ''' <summary>
    ''' The code is the key in the update's WHERE clause, so it is made read-only here while the
    ''' other fields open for editing.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        If sysAccess.U_Edit = False Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید")
            Exit Sub
        End If

        status = Type.Edit

        ' An empty code means the detail tab was never filled, so the current grid row is loaded
        ' before editing.
        If txtCode.Text = "" Then SetInf()

        If tabpage.SelectedIndex = 0 Then
            tabpage.SelectedIndex = 1
            SetInf()
        End If

        EnabledForm(True)

        txtCode.ReadOnly = True
        txtName.Focus()

    End Sub

    ''' <summary>
    ''' Deletes the grid's current row by its A_Code after confirmation, then reloads the grid and
    ''' refills the detail fields from the new current row.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If sysAccess.U_Del = False Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید")
            Exit Sub
        End If

        Dim strCode As Integer

        If dvAnbar.Count = 0 Then Exit Sub
        ' Option Strict Off lets the untyped column value be assigned to an Integer without an
        ' explicit cast.
        strCode = dvAnbar(grdAnbar.CurrentCell.RowNumber).Item("A_Code")

        If MessageBox.ShowMessage(clsMessages.Question_DelAnbar(strCode), _
                                    MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
            Try

                Dim cmdDelete As New SqlCommand("Delete From Anbar Where A_Code = " & strCode, DBYear)
                cmdDelete.ExecuteNonQuery()

                SetData()
                SetInf()

            Catch ex As Exception
                MessageBox.ShowMessage("!انبار دارای گردش می باشد، نمی توان آن را حذف نمود")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Clears only the code, name and flag fields; the account combos and name boxes keep their
    ''' values.
    ''' </summary>
    Private Sub ClearForm()

        txtCode.Text = ""
        txtName.Text = ""
        txtNameA.Text = ""
        chAct.Checked = False

        txtCode.Focus()
        ' Makes grpInf follow the current enabled state of grpKindHsb.
        grpInf.Enabled = grpKindHsb.Enabled

    End Sub

    ''' <summary>
    ''' Returns True only when both code and name are non-empty; otherwise it reports the first
    ''' missing field, focuses it and returns False.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If txtCode.Text = "" Then
            MessageBox.ShowMessage(".كد انبار را وارد نمایید")
            txtCode.Focus()
        ElseIf txtName.Text = "" Then
            MessageBox.ShowMessage(".عنوان انبار را وارد نمایید")
            txtName.Focus()
        Else : Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Opening the detail tab in Show mode locks the fields when a row exists; in New mode it
    ''' proposes the next code through MaxCode. btnCodeAnbar is shown only on the list tab while in
    ''' Show.
    ''' </summary>
    Private Sub tabpage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabpage.SelectedIndexChanged

        If tabpage.SelectedIndex = 1 Then
            If ((status = Type.Show) And _
                (dsAnbar.Tables(0).Rows.Count > 0) And _
                (dvAnbar.Count > 0)) Then

                EnabledForm(False)
            ElseIf status = Type.New Then
                MaxCode()
            End If
            Me.btnCodeAnbar.Visible = False
        ElseIf tabpage.SelectedIndex = 0 Then
            If status = Type.Show Then
                Me.btnCodeAnbar.Visible = True
            Else
                Me.btnCodeAnbar.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' b sets whether fields are editable, but which buttons show depends on status, not on b: Show
    ''' gives New, Edit, Delete and the coding button, while New or Edit gives only OK and Cancel.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)

        txtCode.ReadOnly = Not b
        txtName.ReadOnly = Not b
        txtNameA.ReadOnly = Not b
        chAct.Enabled = b

        If status = Type.Show Then
            btnOK.Visible = False
            btnCancel.Visible = False
            btnNew.Visible = True
            btnEdit.Visible = True
            btnDelete.Visible = True
            btnCodeAnbar.Visible = True
        ElseIf (status = Type.New) Or (status = Type.Edit) Then
            btnOK.Visible = True
            btnCancel.Visible = True
            btnNew.Visible = False
            btnEdit.Visible = False
            btnDelete.Visible = False
            btnCodeAnbar.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the current grid row into the code, name and flag fields, skipping any NULL column so
    ''' its box keeps its previous text; an empty view clears the form instead.
    ''' </summary>
    Private Sub SetInf()
        If dvAnbar.Count = 0 Then

            ClearForm()

            Exit Sub
        End If

        With dvAnbar(grdAnbar.CurrentCell.RowNumber)

            If .Item("A_Code") IsNot System.DBNull.Value Then
                txtCode.Text = .Item("A_Code")
            End If
            If Not .Item("A_Name") Is System.DBNull.Value Then
                txtName.Text = .Item("A_Name")
            End If
            If Not .Item("A_NameA") Is System.DBNull.Value Then
                txtNameA.Text = .Item("A_NameA")
            End If

            ' The flag is stored inverted: A_Flag = 1 leaves chAct unchecked, and A_Flag = 0
            ' checks it.
            If Not .Item("A_Flag") Is System.DBNull.Value Then
                chAct.Checked = Not .Item("A_Flag")
            End If

        End With

    End Sub


    ''' <summary>
    ''' Does what SetInf does and also loads the thirteen account codes and resolves each one to its
    ''' name.
    ''' </summary>
    Private Sub SetInfCoding()

        If dvAnbar.Count = 0 Then
            ClearForm()
            Exit Sub
        End If

        With dvAnbar(grdAnbar.CurrentCell.RowNumber)

            If .Item("A_Code") IsNot System.DBNull.Value Then
                txtCode.Text = .Item("A_Code")
            End If

            If Not .Item("A_Name") Is System.DBNull.Value Then
                txtName.Text = .Item("A_Name")
            End If

            If Not .Item("A_NameA") Is System.DBNull.Value Then
                txtNameA.Text = .Item("A_NameA")
            End If

            If Not .Item("A_Flag") Is System.DBNull.Value Then
                chAct.Checked = Not .Item("A_Flag")
            End If

            ' DBNull.ToString gives an empty string, so a NULL account leaves the combo empty and
            ' SetNameCode then clears its name box.
            cmbAcc1.Text = .Item("A_Acc1").ToString()
            ' Each lookup has its own Try so a failing account does not stop the ones after it
            ' from loading.
            Try
                SetNameCode(txtAcc1, cmbAcc1.Text)
            Catch
            End Try
            cmbAcc3.Text = .Item("A_Acc3").ToString()
            Try
                SetNameCode(txtAcc3, cmbAcc3.Text)
            Catch
            End Try
            cmbAcc6.Text = .Item("A_Acc6").ToString()
            Try
                SetNameCode(txtAcc6, cmbAcc6.Text)
            Catch
            End Try
            cmbAcc7.Text = .Item("A_Acc7").ToString()
            Try
                SetNameCode(txtAcc7, cmbAcc7.Text)
            Catch
            End Try
            cmbAcc9.Text = .Item("A_Acc9").ToString()
            Try
                SetNameCode(txtAcc9, cmbAcc9.Text)
            Catch
            End Try
            cmbAcc10.Text = .Item("A_Acc10").ToString()
            Try
                SetNameCode(txtAcc10, cmbAcc10.Text)
            Catch
            End Try
            cmbAcc12.Text = .Item("A_Acc12").ToString()
            Try
                SetNameCode(txtAcc12, cmbAcc12.Text)
            Catch

            End Try
            cmbAcc14.Text = .Item("A_Acc14").ToString()
            Try
                SetNameCode(txtAcc14, cmbAcc14.Text)
            Catch
            End Try
            cmbAcc16.Text = .Item("A_Acc16").ToString()
            Try
                SetNameCode(txtAcc16, cmbAcc16.Text)
            Catch
            End Try
            cmbAcc22.Text = .Item("A_Acc22").ToString()
            Try
                SetNameCode(txtAcc22, cmbAcc22.Text)
            Catch
            End Try
            cmbAcc19.Text = .Item("A_Acc19").ToString()
            Try
                SetNameCode(txtAcc19, cmbAcc19.Text)
            Catch
            End Try
            cmbAcc24.Text = .Item("A_Acc24").ToString()
            Try
                SetNameCode(txtAcc24, cmbAcc24.Text)
            Catch
            End Try
            'پورسانت خريد
            cmbAcc2.Text = .Item("A_Acc2").ToString()
            Try
                SetNameCode(txtAcc2, cmbAcc2.Text)
            Catch
            End Try

        End With

    End Sub
    ''' <summary>
    ''' sender is late bound (Option Strict Off), so any control with a Text property can take the
    ''' looked-up O_Name.
    ''' </summary>
    Private Sub SetNameCode(ByVal sender As Object, ByVal Acc As String)

        If Acc = "" Then
            sender.text = ""
            Exit Sub
        End If

        Dim sqlCmd As New SqlCommand("SELECT O_Name  FROM Onvan WHERE O_ACC = @Acc ", DBYear)
        sqlCmd.Parameters.AddWithValue("@Acc", Acc)
        Dim drSource As SqlDataReader = sqlCmd.ExecuteReader()

        Try
            ' The box is cleared first; if no Onvan row matches, Read returns False, Item(0)
            ' throws, and the Catch leaves it empty.
            sender.text = ""
            drSource.Read()
            sender.text = drSource.Item(0)
        Catch
        End Try

        drSource.Close()

    End Sub

    ''' <summary>
    ''' Proposes the next code as the largest A_Code plus one, for example 7 gives 8.
    ''' </summary>
    Private Sub MaxCode()
        Dim sqlCmd As New SqlCommand("SELECT Max(A_Code)+ 1 From Anbar ", DBYear)
        Dim drSource As SqlDataReader = sqlCmd.ExecuteReader()

        Try
            While drSource.Read()
                txtCode.Text = drSource.Item(0)
            End While
        Catch
            ' On an empty table the query returns NULL, which cannot convert to the Text string,
            ' so the Catch supplies 1.
            txtCode.Text = "1"
        End Try

        drSource.Close()
    End Sub

    ''' <summary>
    ''' Returns True unconditionally, so the call in btnOK_Click never stops a save.
    ''' </summary>
    Private Function CheckCodeAcc() As Boolean

        Return True

    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strError As Integer
        If CheckInformation() = False Then Exit Sub
        If CheckCodeAcc() = False Then Exit Sub

        Dim sqlCmd As SqlCommand
        Dim sqlTrans As SqlTransaction

        ' The insert or update runs inside a transaction on DBYear, and the command must be
        ' enlisted in it before it executes.
        sqlTrans = DBYear.BeginTransaction

        Try

            sqlCmd = New SqlCommand("", DBYear)
            sqlCmd.Transaction = sqlTrans

            If status = Type.New Then
                sqlCmd.CommandText = "Insert Into Anbar (A_Code, A_Name, A_NameA, A_Flag, A_Acc1, " & _
                                        "A_Acc3, A_Acc6, A_Acc7, A_Acc9, A_Acc10, A_Acc12, A_Acc14, " & _
                                        "A_Acc16, A_Acc19, A_Acc22, A_Acc24, A_Acc2) Values (" & _
                                        "@Code, @Name, @NameA, " & _
                                         IIf(chAct.Checked, 0, 1) & ", " & _
                                        "@Acc1, @Acc3, @Acc6, @Acc7, @Acc9, @Acc10, @Acc12, " & _
                                        "@Acc14, @Acc16, @Acc19, @Acc22, @Acc24, @Acc2 )"
            Else
                sqlCmd.CommandText = "UPDATE Anbar SET " & _
                                        " A_Name = @Name, A_NameA = @NameA " & _
                                        ",A_Acc1 = @Acc1, A_Acc3 = @Acc3, A_Acc6 = @Acc6, A_Acc7 = @Acc7" & _
                                        ", A_Acc9 = @Acc9, A_Acc10 = @Acc10, A_Acc12 = @Acc12, A_Acc14 = @Acc14" & _
                                        ", A_Acc16 = @Acc16, A_Acc19 = @Acc19, A_Acc22 = @Acc22, A_Acc24 = @Acc24" & _
                                        ", A_Acc2 = @Acc2" & _
                                        " ,A_Flag = " & IIf(chAct.Checked, 0, 1) & _
                                        "  WHERE A_Code = @Code"
            End If

            sqlCmd.Parameters.AddWithValue("@Code", txtCode.Text)
            sqlCmd.Parameters.AddWithValue("@Name", txtName.Text)
            sqlCmd.Parameters.AddWithValue("@NameA", txtNameA.Text)
            ' An empty combo is stored as NULL instead of an empty string, so SetInfCoding later
            ' reads it back as empty.
            sqlCmd.Parameters.AddWithValue("@Acc1", IIf(cmbAcc1.Text = "", DBNull.Value, cmbAcc1.Text))
            sqlCmd.Parameters.AddWithValue("@Acc3", IIf(cmbAcc3.Text = "", DBNull.Value, cmbAcc3.Text))
            sqlCmd.Parameters.AddWithValue("@Acc6", IIf(cmbAcc6.Text = "", DBNull.Value, cmbAcc6.Text))
            sqlCmd.Parameters.AddWithValue("@Acc7", IIf(cmbAcc7.Text = "", DBNull.Value, cmbAcc7.Text))
            sqlCmd.Parameters.AddWithValue("@Acc9", IIf(cmbAcc9.Text = "", DBNull.Value, cmbAcc9.Text))
            sqlCmd.Parameters.AddWithValue("@Acc10", IIf(cmbAcc10.Text = "", DBNull.Value, cmbAcc10.Text))
            sqlCmd.Parameters.AddWithValue("@Acc12", IIf(cmbAcc12.Text = "", DBNull.Value, cmbAcc12.Text))
            sqlCmd.Parameters.AddWithValue("@Acc14", IIf(cmbAcc14.Text = "", DBNull.Value, cmbAcc14.Text))
            sqlCmd.Parameters.AddWithValue("@Acc16", IIf(cmbAcc16.Text = "", DBNull.Value, cmbAcc16.Text))
            sqlCmd.Parameters.AddWithValue("@Acc19", IIf(cmbAcc19.Text = "", DBNull.Value, cmbAcc19.Text))
            sqlCmd.Parameters.AddWithValue("@Acc22", IIf(cmbAcc22.Text = "", DBNull.Value, cmbAcc22.Text))
            sqlCmd.Parameters.AddWithValue("@Acc24", IIf(cmbAcc24.Text = "", DBNull.Value, cmbAcc24.Text))
            sqlCmd.Parameters.AddWithValue("@Acc2", IIf(cmbAcc2.Text = "", DBNull.Value, cmbAcc2.Text))

            sqlCmd.ExecuteNonQuery()

            ' The commit comes before the reload so SetData reads the saved row; the status reset
            ' comes before EnabledForm so it shows the Show-mode buttons.
            sqlTrans.Commit()

            status = Type.Show

            SetData()
            EnabledForm(False)

        Catch ex As SqlException
            strError = ex.Number
            ' SQL Server error 2627 is a unique-key violation, which here means the entered code
            ' already exists; any other SqlException shows its number and text.
            If strError = 2627 Then
                MessageBox.ShowMessage(".انبار با این کد وجود دارد")
                txtName.Focus()
            Else : MessageBox.ShowMessage(ex.Number & " : " & ex.Message)
            End If
            sqlTrans.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' Both branches return to Show, lock the fields and go back to the list tab; the detail boxes
    ''' keep whatever was typed until a row is loaded again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If status = Type.Edit Then

            status = Type.Show

            EnabledForm(False)

            tabpage.SelectedIndex = 0

        ElseIf status = Type.New Then

            status = Type.Show

            EnabledForm(False)

            tabpage.SelectedIndex = 0

        End If

    End Sub

    ''' <summary>
    ''' Each change of grid row refreshes both the basic fields and the account codings.
    ''' </summary>
    Private Sub grdAnbar_CurrentRowChange(ByVal e As System.EventArgs) Handles grdAnbar.CurrentRowChange

        SetInf()
        SetInfCoding()

    End Sub

    Private Sub grdAnbar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdAnbar.DoubleClick

        ' Ignored while adding or editing so a double-click cannot overwrite unsaved input.
        If status = Type.New Or status = Type.Edit Then Exit Sub

        tabpage.SelectedIndex = 1
        SetInf()
        SetInfCoding()
        EnabledForm(False)

    End Sub

    ''' <summary>
    ''' Each shortcut acts only while its button is visible, so the keys follow the same state as
    ''' the buttons; Insert adds, Ctrl+Delete deletes, Ctrl+Enter edits and Escape cancels.
    ''' </summary>
    Private Sub strAnbar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown, btnDelete.KeyDown, _
    grdAnbar.KeyDown, btnEdit.KeyDown, btnOK.KeyDown, btnNew.KeyDown, btnCancel.KeyDown, tabpage.KeyDown

        If e.KeyCode = Keys.Insert And btnNew.Visible = True Then

            ' The click handlers do not use sender or e, so Nothing is passed for both.
            btnNew_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible = True Then

            btnDelete_Click(Nothing, Nothing)

        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible = True Then

            btnEdit_Click(Nothing, Nothing)

        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible = True Then

            btnCancel_Click(Nothing, Nothing)

        End If

    End Sub

    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/پارامتر%20انبار/معرفي%20مشخصات%20انبار.htm")
    End Sub

#End Region

    ''' <summary>
    ''' Passes the current row's code and the shown account codes and names to dlgStrAnbar for
    ''' editing.
    ''' </summary>
    Private Sub btnCodeAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCodeAnbar.Click

        If dvAnbar.Count = 0 Then Exit Sub
        dlgStrAnbar = New dlgStrAnbar(Me)
        With dlgStrAnbar
            .Text = "تعیین کدینگ انبار"
            .CodeAnbar = dvAnbar(Me.grdAnbar.CurrentCell.RowNumber).Item("A_Code")

            .cmbAcc1.Text = cmbAcc1.Text
            .cmbAcc3.Text = cmbAcc3.Text
            .cmbAcc6.Text = cmbAcc6.Text
            .cmbAcc7.Text = cmbAcc7.Text
            .cmbAcc9.Text = cmbAcc9.Text
            .cmbAcc10.Text = cmbAcc10.Text
            .cmbAcc12.Text = cmbAcc12.Text
            .cmbAcc14.Text = cmbAcc14.Text
            .cmbAcc16.Text = cmbAcc16.Text
            .cmbAcc19.Text = cmbAcc19.Text
            .cmbAcc22.Text = cmbAcc22.Text
            .cmbAcc24.Text = cmbAcc24.Text
            .cmbAcc2.Text = cmbAcc2.Text

            .txtAcc1.Text = txtAcc1.Text
            .txtAcc3.Text = txtAcc3.Text
            .txtAcc6.Text = txtAcc6.Text
            .txtAcc7.Text = txtAcc7.Text
            .txtAcc9.Text = txtAcc9.Text
            .txtAcc10.Text = txtAcc10.Text
            .txtAcc12.Text = txtAcc12.Text
            .txtAcc14.Text = txtAcc14.Text
            .txtAcc16.Text = txtAcc16.Text
            .txtAcc19.Text = txtAcc19.Text
            .txtAcc22.Text = txtAcc22.Text
            .txtAcc24.Text = txtAcc24.Text
            .txtAcc2.Text = txtAcc2.Text

            .ShowDialog()
            If .DialogResult() = Windows.Forms.DialogResult.OK Then
                ' After OK the row is reloaded from the database only when no edit is open (OK
                ' hidden), so typed input is not lost; the coding fields are refreshed either way.
                If btnOK.Visible = False Then SetData()
                SetInfCoding()
            End If
            .Dispose()
        End With

    End Sub


End Class
