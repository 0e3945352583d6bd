' Validates and saves a load record made of one header row, one goods line taken from row 0 of
' dtInput, and any number of buyer lines from dtOutput. btnSave_Click runs the permission and
' closed-year guards and then CheckInformation. It writes the Bar1 header and the Bar2 lines in
' one SqlTransaction on DBYear, and after the commit it may raise the accounting entry through
' btnSanad_Click. AddBar1Parameters gives the insert and the update the same header values. The
' popup handlers open lookup dialogs and copy the chosen code and title back into the form.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Class_Library
Imports Class_Library.Functions
Imports Class_Library.Graphic
Imports الماس

Partial Public Class barInputOutput
    Inherits clsForm

#Region "Check Information"
    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. Each failure shows a message,
    ''' selects the tab that holds the field, focuses it and returns False. As a side effect, a
    ''' blank trailing buyer row is deleted from dtOutput.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        Dim drOutput As DataRow
        ' The leave, row-change and sum handlers are called directly with Nothing arguments. This
        ' runs their refresh logic before any field below is read.
        txtAnbar_Leave(Nothing, Nothing)
        txtprsn_Leave(Nothing, Nothing)
        grdOutput_CurrentRowChange(Nothing)
        CalcSum(Nothing, Nothing)
        'Check Form
        If (txtNo.Text = "") Then
            MessageBox.ShowMessage(clsMessages.EnterX("شماره بار"))
            txtNo.Focus()
            Return False
        End If
        ' A date still holding an underscore or the run "0000" counts as incomplete and is
        ' rejected, so a partly typed masked value fails here.
        If (InStr(txtDate.Text, "_") > 0) Or (InStr(txtDate.Text, "0000") > 0) Then
            MessageBox.ShowMessage(clsMessages.EnterX("تاریخ"))
            CType(txtDate, Control).Focus()
            Return False
        End If
        If (txtAnbar.Text = "") Then
            MessageBox.ShowMessage(".كد انبار را وارد نمایید")
            Me.TabControl1.SelectedIndex = 0
            CType(txtAnbar, Control).Focus()
            Return False
        End If
        ' Both the code box and its name box must be filled. A code with an empty name is reported
        ' as not valid rather than as missing.
        If (txtAnbarName.Text = "") Then
            MessageBox.ShowMessage(".کد انبار معتبر نمی باشد")
            Me.TabControl1.SelectedIndex = 0
            txtAnbarName.Focus()
            Return False
        End If
        If (txtPrsn.Text = "") Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد فروشنده"))
            Me.TabControl1.SelectedIndex = 0
            CType(txtPrsn, Control).Focus()
            Return False
        End If
        If (txtPrsnName.Text = "") Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد فروشنده"))
            Me.TabControl1.SelectedIndex = 0
            txtPrsnName.Focus()
            Return False
        End If
        ' Only row 0 of dtInput is validated here, and only that row is saved by
        ' AddBar1Parameters.
        If (dtInput.Rows(0).Item("Kala").ToString = "") Then
            MessageBox.ShowMessage(".كد كالا را وارد نمایید")
            Me.TabControl1.SelectedIndex = 0
            Me.grdInput.FocusCell(0, nKala)
            Return False
        End If
        If (dtInput.Rows(0).Item("KalaName").ToString = "") Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد کالا"))
            Me.TabControl1.SelectedIndex = 0
            Me.grdInput.FocusCell(0, nKala)
            Return False
        End If
        ' The first quantity may equal the second but not be smaller. With Num 100 and Num2 105
        ' the row is rejected; with 100 and 100 it passes.
        If CDbl(dtInput.Rows(0).Item("Num")) < CDbl(dtInput.Rows(0).Item("Num2")) Then
            MessageBox.ShowMessage(".مقدار خالص نمی تواند از مقدار ناخالص بیشتر باشد")
            Me.TabControl1.SelectedIndex = 0
            Me.grdInput.FocusCell(0, nNum2)
            Return False
        End If
        'Output Data
        Dim NumOutput As Integer = dtOutput.Rows.Count - 1
        ' An empty buyer table is accepted, and the save then writes only the header.
        If NumOutput < 0 Then Return True
        ' DBNull in the customer cell and column 2 is replaced with "", so the blank-row test
        ' below compares strings.
        If grdOutput.Item(NumOutput, n2Mshtri) Is DBNull.Value Then grdOutput.Item(NumOutput, n2Mshtri) = ""
        If grdOutput.Item(NumOutput, 2) Is DBNull.Value Then grdOutput.Item(NumOutput, 2) = ""
        ' The last grid row counts as blank when the customer and column 2 are empty and the price
        ' cell is "0". Such a row is deleted from dtOutput before the loop.
        If (grdOutput.Item(NumOutput, n2Mshtri) = "" AndAlso grdOutput.Item(NumOutput, 2) = "" AndAlso grdOutput.Item(NumOutput, n2Mab) = "0") Then
            dtOutput.Rows(NumOutput).Delete()
        End If
        ' NumOutput is reused as the grid row index for FocusCell, which relies on grid rows
        ' following the dtOutput row order.
        NumOutput = 0
        For Each drOutput In dtOutput.Rows
            If drOutput("Moshtari").ToString = "" Then
                MessageBox.ShowMessage(".كد شخص را وارد نمایید")
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Mshtri)
                Return False
            End If
            If drOutput("MName").ToString = "" Then
                MessageBox.ShowMessage("!کد شخص معتبر نمی باشد")
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Mshtri)
                Return False
            End If
            ' Num2 and Mab are tested as text, so only an empty value or the exact string "0" is
            ' treated as missing.
            If (drOutput("Num2").ToString = "" Or drOutput("Num2").ToString = "0") Then
                MessageBox.ShowMessage(clsMessages.EnterX("مقدار خالص"))
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Num2)
                Return False
            End If
            If CDbl(drOutput("Num")) < CDbl(drOutput("Num2")) Then
                MessageBox.ShowMessage(".مقدار خالص نمی تواند از مقدار ناخالص بیشتر باشد")
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Num2)
                Return False
            End If
            If (drOutput("Mab").ToString = "" Or drOutput("Mab").ToString = "0") Then
                MessageBox.ShowMessage(clsMessages.EnterX("فی"))
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Mab)
                Return False
            End If
            If (InStr(drOutput("DateF").ToString, "_") > 0) Or (InStr(drOutput("DateF").ToString, "0000") > 0) Then
                MessageBox.ShowMessage(clsMessages.EnterX("تاریخ"))
                Me.TabControl1.SelectedIndex = 1
                Me.grdOutput.FocusCell(NumOutput, n2Date)
                Return False
            End If
            NumOutput += 1
        Next
        'Return
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Fills every header parameter that both the Bar1 insert and the Bar1 update use, so the two
    ''' statements stay in step. Header fields come from the text boxes, the goods line from dtInput
    ''' row 0, and money fields through ValueOfMoney or Money2Float. Mab2 is supplied by the caller.
    ''' </summary>
    Private Sub AddBar1Parameters(ByVal cmd As SqlCommand, ByVal Mab2 As Object)
        With cmd.Parameters
            .AddWithValue("@No", Me.txtNo.Text)
            .AddWithValue("@Date", Me.txtDate.Text)
            .AddWithValue("@Anbar", Me.txtAnbar.Text)
            .AddWithValue("@Prsn", Me.txtPrsn.Text)
            .AddWithValue("@Barnameh", Me.txtBarnameh.Text)
            .AddWithValue("@DateB", Me.txtDateB.Text)
            .AddWithValue("@Mashin", Me.txtMashin.Text)
            .AddWithValue("@NameN", Me.txtNameN.Text)
            .AddWithValue("@Kala", dtInput.Rows(0).Item("Kala"))
            .AddWithValue("@NumKoli", dtInput.Rows(0).Item("NumKoli"))
            .AddWithValue("@Num", dtInput.Rows(0).Item("Num"))
            .AddWithValue("@Num2", dtInput.Rows(0).Item("Num2"))
            .AddWithValue("@Mab", Money2Float(dtInput.Rows(0).Item("Mab").ToString))
            .AddWithValue("@Mab2", Mab2)
            .AddWithValue("@Sharh", Me.txtShrh.Text)
            .AddWithValue("@Bar", Me.txtBar.ValueOfMoney)
            .AddWithValue("@BarGry", Me.txtBarGry.ValueOfMoney)
            .AddWithValue("@Hazine", Me.txtHazine.ValueOfMoney)
            .AddWithValue("@KsrBar", Me.txtKsrBar.ValueOfMoney)
            .AddWithValue("@EzfBar", Me.txtEzfBar.ValueOfMoney)
            .AddWithValue("@ZNumKoli", Me.txtZNumKoli.ValueOfMoney)
            .AddWithValue("@ZNum", Me.txtZNum.ValueOfMoney)
            .AddWithValue("@ZNum2", Me.txtZNum2.ValueOfMoney)
            ' If(Tag, DBNull.Value) sends SQL NULL when the commission box has no Tag. Otherwise
            ' the Tag object itself is sent.
            .AddWithValue("@DrsdPorsant", If(Me.txtKomiceon.Tag, DBNull.Value))
            .AddWithValue("@MabPorsant", Me.txtKomiceon.ValueOfMoney)
            .AddWithValue("@User", clsGeneralModule.sysLogin.UserID)
            ' Only the first 10 characters of sysInfo.today are stored, and the string must be at
            ' least that long or Substring throws.
            .AddWithValue("@DateU", clsGeneralModule.sysInfo.today.Substring(0, 10))
            .AddWithValue("@VznZrf", Me.txtVznZrf.ValueOfMoney)
            .AddWithValue("@InputBar", lblInputBar.ValueOfMoney)
            .AddWithValue("@InputBarGry", lblInputBarGry.ValueOfMoney)
        End With
    End Sub

    ''' <summary>
    ''' Order matters here. Guards and CheckInformation run before any transaction is opened, so a
    ''' rejected form never touches the database.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim cmd As New SqlCommand("", clsGeneralModule.DBYear)
        Dim Num_Radif As Integer
        Dim drOutput As DataRow
        'Check Access
        If status = Type.New Then
            If Not clsGeneralModule.sysAccess.U_ADD Then
                MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید")
                Exit Sub
            End If
        End If
        'Check Status Save
        If (Me.btnSave.Visible = False) Or (Me.btnSave.Enabled = False) Then Exit Sub
        'Year Close
        If clsGeneralModule.IsClosedYear() Then Exit Sub
        'Check Information
        If CheckInformation() = False Then Exit Sub
        'Save Information
        Num_Radif = 0
        ' A SqlCommand on a connection with a pending local transaction must have its Transaction
        ' set, otherwise executing it throws. That is why both cmd and cmdExportSanad are bound to
        ' trnSave.
        Dim trnSave As SqlTransaction = clsGeneralModule.DBYear.BeginTransaction()
        cmd.Transaction = trnSave
        cmdExportSanad.Transaction = trnSave
        Try
            'General Information
            If status = Type.New Then
                cmd.CommandText = "Insert Into Bar1 (B_No, B_Date, B_Anbar, B_Prsn, B_Barnameh, B_DateB, B_Mashin, " & _
                    "B_NameN, B_Kala, B_NumKoli, B_Num, B_Num2, B_Mab, B_Mab2, B_Sharh, B_Bar, B_BarGry, " & _
                    "B_Hazine, B_KsrBar, B_EzfBar, B_ZNumKoli, B_ZNum, B_ZNum2, B_DrsdPorsant, B_MabPorsant, B_User, B_DateU, B_VznZrf, B_InputBar, B_InputBarGry) " & _
                        "values (@No, @Date, @Anbar, " & _
                    "@Prsn, @Barnameh, @DateB, @Mashin, @NameN, " & _
                    "@Kala, @NumKoli, @Num, @Num2, " & _
                    "@Mab, @Mab2, @Sharh, " & _
                    "@Bar, @BarGry, @Hazine, @KsrBar, @EzfBar, @ZNumKoli, " & _
                    "@ZNum, @ZNum2, @DrsdPorsant, @MabPorsant, @User" & _
                    ", @DateU, @VznZrf, @InputBar, @InputBarGry)"
                AddBar1Parameters(cmd, Money2Float(lblMab.Text))
                cmd.ExecuteNonQuery()
            ElseIf status = Type.Edit Then
                ' An edit deletes every Bar2 line for the number and then updates the header in a
                ' single batch. The loop below reinserts all lines, so the details are replaced
                ' wholesale inside the transaction.
                cmd.CommandText = "Delete From Bar2 Where B2_No = @No; " & _
                    "Update Bar1 Set B_Date = @Date, B_Anbar = @Anbar, " & _
                    "B_Prsn = @Prsn, B_Barnameh = @Barnameh, B_DateB = @DateB, " & _
                    "B_Mashin = @Mashin, B_NameN = @NameN, " & _
                    "B_Kala = @Kala, B_NumKoli = @NumKoli, " & _
                    "B_Num = @Num, B_Num2 = @Num2, B_Mab = @Mab, B_Mab2 = @Mab2, " & _
                    "B_Sharh = @Sharh, B_Bar = @Bar, B_BarGry = @BarGry, " & _
                    "B_Hazine = @Hazine , B_KsrBar = @KsrBar, " & _
                    "B_EzfBar= @EzfBar, B_ZNumKoli=@ZNumKoli,B_ZNum = @ZNum, " & _
                    "B_ZNum2 = @ZNum2, B_DrsdPorsant = @DrsdPorsant, B_MabPorsant = @MabPorsant, " & _
                    "B_User =@User, B_DateU =@DateU, " & _
                    "B_VznZrf = @VznZrf, B_InputBar = @InputBar, B_InputBarGry = @InputBarGry Where B_No = @No"
                AddBar1Parameters(cmd, Money2Float(lblMab.Text))
                cmd.ExecuteNonQuery()
            End If
            'Output Information
            For Each drOutput In dtOutput.Rows
                ' Radif increases for every dtOutput row before the name check. A skipped row
                ' would leave a gap; for example, rows 1 and 3 would be saved as Radif 1 and 3.
                Num_Radif += 1
                If drOutput("MName").ToString <> "" Then
                    cmd.CommandText = " Insert Into bar2(B2_No, B2_Radif, B2_Moshtari, B2_NumKoli, B2_Num, B2_Num2, B2_Mab, B2_Discount, B2_DateF, B2_Sharh) " & _
                        "values (@No, @Radif, @Moshtari" & _
                        ", @NumKoli, @Num, @Num2" & _
                        ", @Mab, @Discount, @DateF, @Sharh)"
                    ' cmd still holds the header parameters or the previous line's parameters.
                    ' Clearing them prevents duplicate names such as @No and @NumKoli.
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@No", Me.txtNo.Text)
                    cmd.Parameters.AddWithValue("@Radif", Num_Radif)
                    cmd.Parameters.AddWithValue("@Moshtari", drOutput("Moshtari"))
                    cmd.Parameters.AddWithValue("@NumKoli", drOutput("NumKoli"))
                    cmd.Parameters.AddWithValue("@Num", drOutput("Num"))
                    cmd.Parameters.AddWithValue("@Num2", drOutput("Num2"))
                    ' Line amounts and discounts go through Money2Int, whereas the header price
                    ' uses Money2Float.
                    cmd.Parameters.AddWithValue("@Mab", Money2Int(drOutput("Mab")))
                    cmd.Parameters.AddWithValue("@Discount", Money2Int(drOutput("Discount")))
                    cmd.Parameters.AddWithValue("@DateF", drOutput("DateF"))
                    cmd.Parameters.AddWithValue("@Sharh", drOutput("Shrh") & " ")
                    cmd.ExecuteNonQuery()
                End If
            Next
            'Commit
            trnSave.Commit()
            'Save Sanad
            If txtSanad.Text <> "" Then
                ' The entry step runs only when txtSanad has text. It passes btnSanad as the
                ' sender when row 0 has a non-empty, non-"0" price, and btnSanadSafi otherwise.
                If dtInput.Rows(0).Item("Mab").ToString <> "" AndAlso _
                    dtInput.Rows(0).Item("Mab").ToString <> "0" Then
                    btnSanad_Click(btnSanad, Nothing)
                Else
                    btnSanad_Click(btnSanadSafi, Nothing)
                End If
            End If
            'Message
            If status = Type.New Then
                MessageBox.ShowMessage(".بارنامه با شماره " & Me.txtNo.Text & " ثبت شد", MessageBox.MessageDlgType.Information)
            Else
                ' The edit message shows txtNo.Tag rather than the current txtNo text.
                MessageBox.ShowMessage(".تغییرات بارنامه" & " " + "" + txtNo.Tag + " " & "ثبت شد", MessageBox.MessageDlgType.Information)
            End If
            ' After a successful save the form returns to Show mode, and EnabledForm runs in that
            ' mode.
            status = Type.Show

            EnabledForm()
        Catch Ex As SqlException
            ' Error 2627 is the SQL Server unique-key violation and focuses the entry number box.
            ' Error 50000 is the number a server RAISERROR with message text produces, so its text
            ' is shown as is. Other numbers are shown as number and message.
            Select Case Ex.Number
                Case 2627
                    MessageBox.ShowMessage(".شماره سند تکراری است")
                    txtSanad.Focus()
                    trnSave.Rollback()
                Case 50000
                    trnSave.Rollback()
                    grdInput.Focus()
                    MessageBox.ShowMessage(Ex.Message)
                Case Else
                    MsgBox(Ex.Number & ":" & Ex.Message)
            End Select
        Finally
            ' The transaction is disposed on every path, including after a commit or rollback.
            trnSave.Dispose()
        End Try
    End Sub


#Region "Popup"

    ''' <summary>
    ''' Each drop-down or cell button creates a lookup dialog in a WithEvents field. The matching
    ''' Closed handler reads the dialog's result.
    ''' </summary>
    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        PopupAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.Logic, "", 0, sender)
    End Sub

    Private Sub txtPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrsn.DropDown
        PopupPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.PrsnForosh, "", 0, sender)
    End Sub

    Private Sub colKala_btnClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colKala.btnClick
        PopupKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.KalaAll, CType(colKala, DataGridTextBoxColumn).TextBox)
    End Sub

    Private Sub colMoshtari_btnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles col2Moshtari.btnClick
        PopupMoshtari = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, CType(col2Moshtari, DataGridTextBoxColumn).TextBox)
    End Sub

    Private Sub PopupAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnbar.Closed
        ' The code and name are copied only when the dialog returns a non-empty title, so a
        ' cancelled lookup leaves both boxes unchanged. The dialog is disposed either way.
        If PopupAnbar.returnTitle <> "" Then
            txtAnbar.Text = PopupAnbar.returnCode
            txtAnbarName.Text = PopupAnbar.returnTitle
        End If
        PopupAnbar.Dispose()
    End Sub

    ''' <summary>
    ''' Same as the store lookup above: the seller code and name are set together, so the name check
    ''' in CheckInformation passes for a picked seller.
    ''' </summary>
    Private Sub PopupPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPrsn.Closed
        If PopupPrsn.returnTitle <> "" Then
            txtPrsn.Text = PopupPrsn.returnCode
            txtPrsnName.Text = PopupPrsn.returnTitle
        End If
        PopupPrsn.Dispose()
    End Sub

#End Region

End Class
