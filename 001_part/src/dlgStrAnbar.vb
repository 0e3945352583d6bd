' Lets the user pick thirteen account codes and save them to the A_AccN columns of the Anbar table
' in one UPDATE. Each cmbAccN combo opens a dlgAccMenuAcc popup when it drops down, and txtSender
' records which title box that combo goes with. When the popup closes, its returnCode goes to the
' event's sender and its returnTitle to the matching txtAccN box. Typing a code and leaving the
' combo looks up the title in Onvan instead. OK writes every combo's text, to the single row
' CodeAnbar when chKhas is checked and to every Anbar row otherwise.
Imports System.Data
Imports System.Data.SqlClient
Imports الماس


Public Class dlgStrAnbar

    Dim log As Boolean

    'Menu Moaref
    Dim WithEvents PopupMenu1 As الماس.dlgAccMenuAcc
    ''' <summary>
    ''' Names the title box for the combo whose drop-down opened the current popup. Each DropDown
    ''' handler sets it and only PopupMenu_Closed reads it, so a drop-down must happen before its
    ''' close is handled.
    ''' </summary>
    Dim txtSender As String
    ''' <summary>
    ''' A_Code of the row to update. It is read only when chKhas is checked, so the caller must set
    ''' it before the user presses OK in that case.
    ''' </summary>
    Public CodeAnbar As Integer
    Dim dsAnbar As New DataSet
    Dim adAnbar As New SqlDataAdapter("", DBYear)
    Public CodeGrpKala As Integer = -1
    Dim frmStrAnbar As strAnbar
    ''' <summary>
    ''' Keeps the owning strAnbar form before the designer builds the controls.
    ''' </summary>
    Public Sub New(ByVal Form As strAnbar)
        MyBase.New()

        Me.frmStrAnbar = Form
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The transaction is started on DBYear, which this method does not open, so the connection
        ' must already be open when OK is pressed.
        Dim trAdd As SqlTransaction = DBYear.BeginTransaction
        Try
            Dim dtSaveAnbar As New SqlCommand("", DBYear)

            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless the command's Transaction is set, so this enlistment is required.
            dtSaveAnbar.Transaction = trAdd
            ' The WHERE clause is added only when chKhas is checked. For example, with CodeAnbar =
            ' 5 the statement ends "A_Acc2 = @Acc2 Where A_Code = 5". When it is unchecked there
            ' is no WHERE, and these thirteen columns are set on every row of Anbar.
            dtSaveAnbar.CommandText = "UPDATE Anbar SET  " & _
                                      "A_Acc1 = @Acc1" & _
                                      ", A_Acc3 = @Acc3" & _
                                      ", A_Acc6 = @Acc6" & _
                                      ", A_Acc7 = @Acc7" & _
                                      ", A_Acc9 = @Acc9" & _
                                      ", A_Acc10 = @Acc10" & _
                                      ", A_Acc12 = @Acc12" & _
                                      ", A_Acc14 = @Acc14" & _
                                      ", A_Acc16 = @Acc16" & _
                                      ", A_Acc22 = @Acc22" & _
                                      ", A_Acc19 = @Acc19" & _
                                      " ,A_Acc24 = @Acc24" & _
                                      " ,A_Acc2 = @Acc2" & IIf(chKhas.Checked = True, " Where A_Code = " & CodeAnbar, "")
            ' An empty combo sends DBNull, so clearing cmbAcc1 stores NULL in A_Acc1 rather than
            ' an empty string. Any other text is sent as typed, without checking it against Onvan.
            ' The next twelve lines follow the same rule.
            dtSaveAnbar.Parameters.AddWithValue("@Acc1", IIf(cmbAcc1.Text = "", DBNull.Value, cmbAcc1.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc3", IIf(cmbAcc3.Text = "", DBNull.Value, cmbAcc3.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc6", IIf(cmbAcc6.Text = "", DBNull.Value, cmbAcc6.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc7", IIf(cmbAcc7.Text = "", DBNull.Value, cmbAcc7.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc9", IIf(cmbAcc9.Text = "", DBNull.Value, cmbAcc9.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc10", IIf(cmbAcc10.Text = "", DBNull.Value, cmbAcc10.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc12", IIf(cmbAcc12.Text = "", DBNull.Value, cmbAcc12.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc14", IIf(cmbAcc14.Text = "", DBNull.Value, cmbAcc14.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc16", IIf(cmbAcc16.Text = "", DBNull.Value, cmbAcc16.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc22", IIf(cmbAcc22.Text = "", DBNull.Value, cmbAcc22.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc19", IIf(cmbAcc19.Text = "", DBNull.Value, cmbAcc19.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc24", IIf(cmbAcc24.Text = "", DBNull.Value, cmbAcc24.Text))
            dtSaveAnbar.Parameters.AddWithValue("@Acc2", IIf(cmbAcc2.Text = "", DBNull.Value, cmbAcc2.Text))
            dtSaveAnbar.ExecuteNonQuery()

            ' Commit happens only after the single UPDATE has run, so either all thirteen columns
            ' change or none do.
            trAdd.Commit()
        Catch exp As SqlException
            ' Only a SqlException rolls back. The message is shown and Exit Sub keeps the dialog
            ' open with the user's entries still in place.
            trAdd.Rollback()
            MsgBox(exp.Message)
            Exit Sub
        End Try
        ' Reached only after a commit, so an OK result tells the caller that the update is stored.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without touching the database. This handler does not set DialogResult.
        Me.Close()
    End Sub

    Private Sub cmbAcc1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc1.DropDown

        ' A fresh popup is built on every drop-down, with the combo itself passed as the last
        ' argument. Because PopupMenu1 is declared WithEvents, assigning it hooks PopupMenu_Closed
        ' to the new instance. The twelve handlers below differ only in the title-box name they
        ' store.
        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        ' This is the key PopupMenu_Closed uses to route returnTitle to txtAcc1.
        txtSender = "txtAcc1"

    End Sub

    Private Sub cmbAcc3_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc3.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc3"

    End Sub

    Private Sub cmbAcc6_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc6.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc6"

    End Sub

    Private Sub cmbAcc7_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc7.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc7"

    End Sub

    Private Sub cmbAcc9_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc9.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc9"

    End Sub

    Private Sub cmbAcc10_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc10.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc10"

    End Sub

    Private Sub cmbAcc12_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc12.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc12"
    End Sub

    Private Sub cmbAcc14_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc14.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc14"

    End Sub

    Private Sub cmbAcc16_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc16.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc16"

    End Sub

    Private Sub cmbAcc22_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc22.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc22"

    End Sub

    Private Sub cmbAcc19_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc19.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc19"

    End Sub

    Private Sub cmbAcc24_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc24.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc24"

    End Sub

    Private Sub cmbAcc2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc2.DropDown

        PopupMenu1 = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Onvan, "", 2, sender)
        txtSender = "txtAcc2"

    End Sub


    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu1.Closed
        ' An empty returnCode means nothing was chosen, so both the code and the title keep their
        ' current values.
        If PopupMenu1.returnCode <> "" Then
            sender.Text = PopupMenu1.returnCode
            ' Picks the title box by the name stored at drop-down time. For example, after cmbAcc9
            ' drops down and an account is chosen, txtAcc9 receives returnTitle.
            Select Case txtSender
                Case "txtAcc1"
                    txtAcc1.Text = PopupMenu1.returnTitle
                Case "txtAcc3"
                    txtAcc3.Text = PopupMenu1.returnTitle
                Case "txtAcc6"
                    txtAcc6.Text = PopupMenu1.returnTitle
                Case "txtAcc7"
                    txtAcc7.Text = PopupMenu1.returnTitle
                Case "txtAcc9"
                    txtAcc9.Text = PopupMenu1.returnTitle
                Case "txtAcc10"
                    txtAcc10.Text = PopupMenu1.returnTitle
                Case "txtAcc12"
                    txtAcc12.Text = PopupMenu1.returnTitle
                Case "txtAcc14"
                    txtAcc14.Text = PopupMenu1.returnTitle
                Case "txtAcc16"
                    txtAcc16.Text = PopupMenu1.returnTitle
                Case "txtAcc22"
                    txtAcc22.Text = PopupMenu1.returnTitle
                Case "txtAcc19"
                    txtAcc19.Text = PopupMenu1.returnTitle
                Case "txtAcc24"
                    txtAcc24.Text = PopupMenu1.returnTitle
                Case "txtAcc2"
                    txtAcc2.Text = PopupMenu1.returnTitle
            End Select
        End If
        ' The popup is disposed on every close, whether or not something was chosen. The next
        ' drop-down builds a new one.
        PopupMenu1.Dispose()
    End Sub

    ''' <summary>
    ''' Shared Leave handler for all thirteen combos. It keeps each title box in step with a code
    ''' typed directly into its combo, using the combo's Name to find the matching txtAccN.
    ''' </summary>
    Private Sub cmbAcc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcc1.Leave, cmbAcc12.Leave, cmbAcc14.Leave, _
    cmbAcc16.Leave, cmbAcc19.Leave, cmbAcc22.Leave, cmbAcc3.Leave, cmbAcc6.Leave, cmbAcc7.Leave, cmbAcc9.Leave, cmbAcc10.Leave, cmbAcc24.Leave, cmbAcc2.Leave
        ' An empty code clears its title box and skips the database lookup.
        If sender.Text = "" Then
            Select Case sender.name
                Case cmbAcc1.Name
                    txtAcc1.Text = ""
                Case cmbAcc3.Name
                    txtAcc3.Text = ""
                Case cmbAcc6.Name
                    txtAcc6.Text = ""
                Case cmbAcc7.Name
                    txtAcc7.Text = ""
                Case cmbAcc9.Name
                    txtAcc9.Text = ""
                Case cmbAcc10.Name
                    txtAcc10.Text = ""
                Case cmbAcc12.Name
                    txtAcc12.Text = ""
                Case cmbAcc14.Name
                    txtAcc14.Text = ""
                Case cmbAcc16.Name
                    txtAcc16.Text = ""
                Case cmbAcc19.Name
                    txtAcc19.Text = ""
                Case cmbAcc22.Name
                    txtAcc22.Text = ""
                Case cmbAcc24.Name
                    txtAcc24.Text = ""
                Case cmbAcc2.Name
                    txtAcc2.Text = ""
            End Select
            Exit Sub
        End If

        ' Only Onvan rows with O_InUsed = 0 match. Code is column 0 and Title is column 1, so
        ' Item(1) below is the title.
        Dim ptGBI As New SqlCommand("SELECT O_Acc AS Code, O_Name AS Title FROM Onvan WHERE O_ACC = @Acc " & _
                                        "and O_InUsed = 0", DBYear)
        ptGBI.Parameters.AddWithValue("@Acc", sender.text)
        ' ExecuteReader sits outside the Try, so if the query itself fails the handler ends before
        ' the title is cleared.
        Dim drGBI As SqlDataReader = ptGBI.ExecuteReader
        Try
            ' The result of Read is not checked. When no row matches, reading Item(1) throws, and
            ' the Catch clears the title box. So typing a code that is absent from Onvan, or one
            ' marked in use, leaves an empty title.
            drGBI.Read()
            Select Case sender.name
                Case cmbAcc1.Name
                    txtAcc1.Text = drGBI.Item(1)
                Case cmbAcc3.Name
                    txtAcc3.Text = drGBI.Item(1)
                Case cmbAcc6.Name
                    txtAcc6.Text = drGBI.Item(1)
                Case cmbAcc7.Name
                    txtAcc7.Text = drGBI.Item(1)
                Case cmbAcc9.Name
                    txtAcc9.Text = drGBI.Item(1)
                Case cmbAcc10.Name
                    txtAcc10.Text = drGBI.Item(1)
                Case cmbAcc12.Name
                    txtAcc12.Text = drGBI.Item(1)
                Case cmbAcc14.Name
                    txtAcc14.Text = drGBI.Item(1)
                Case cmbAcc16.Name
                    txtAcc16.Text = drGBI.Item(1)
                Case cmbAcc19.Name
                    txtAcc19.Text = drGBI.Item(1)
                Case cmbAcc22.Name
                    txtAcc22.Text = drGBI.Item(1)
                Case cmbAcc24.Name
                    txtAcc24.Text = drGBI.Item(1)
                Case cmbAcc2.Name
                    txtAcc2.Text = drGBI.Item(1)
            End Select
        Catch
            Select Case sender.name
                Case cmbAcc1.Name
                    txtAcc1.Text = ""
                Case cmbAcc3.Name
                    txtAcc3.Text = ""
                Case cmbAcc6.Name
                    txtAcc6.Text = ""
                Case cmbAcc7.Name
                    txtAcc7.Text = ""
                Case cmbAcc9.Name
                    txtAcc9.Text = ""
                Case cmbAcc10.Name
                    txtAcc10.Text = ""
                Case cmbAcc12.Name
                    txtAcc12.Text = ""
                Case cmbAcc14.Name
                    txtAcc14.Text = ""
                Case cmbAcc16.Name
                    txtAcc16.Text = ""
                Case cmbAcc19.Name
                    txtAcc19.Text = ""
                Case cmbAcc22.Name
                    txtAcc22.Text = ""
                Case cmbAcc24.Name
                    txtAcc24.Text = ""
                Case cmbAcc2.Name
                    txtAcc2.Text = ""
            End Select
        End Try
        ' Closing the reader frees DBYear, since a connection normally allows only one open
        ' reader. Without this, the next Leave lookup or the OK update on the same connection
        ' would fail.
        drGBI.Close()
    End Sub
End Class
