' Maintains the KALAM rows that pair an item code with an Anbar code: a filtered grid on tab 0 and
' an entry panel on tab 1. The shared status value (Show, New or Edit) decides which buttons
' EnabledForm shows and which fields it unlocks, so each handler sets status before calling it.
' btnOK_Click turns the panel into an INSERT or UPDATE on DBYear and then reloads through SetData.
' The filter boxes on tab 0 rebuild dvMojodi.RowFilter and call SetNumArzesh after each change.
' Code boxes are resolved to names either by a lookup query on Leave or by a popup dialog whose
' Closed handler copies returnCode and returnTitle.
Imports Class_Library
Imports CrystalDecisions.CrystalReports.Engine
Imports الماس


Partial Public Class strMojodi
    Inherits clsForm

#Region " Functions & Procedures "

    ''' <summary>
    ''' Unlocks or locks the entry fields, then picks the button set from the current status rather
    ''' than from b: Show gives New, Edit and Delete, while New or Edit gives OK and Cancel. Any
    ''' other status leaves the buttons as they were. txtName, txtVahedKoli and txtArz are not
    ''' touched here.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)

        cmbtp2Anbar.Enabled = b
        txtCode.Enabled = b

        txtArzesh.ReadOnly = Not b
        txtAdress.ReadOnly = Not b
        txtSefaresh.ReadOnly = Not b
        txtMoj.ReadOnly = Not b
        txtMojKoli.ReadOnly = Not b
        txtMin.ReadOnly = Not b
        txtMax.ReadOnly = Not b
        txtArzArzesh.ReadOnly = Not b


        If status = Type.Show Then
            btnOK.Visible = False
            btnCancel.Visible = False
            btnNew.Visible = True
            btnEdit.Visible = True
            btnDelete.Visible = True
        ElseIf status = Type.New Or status = Type.Edit Then
            btnOK.Visible = True
            btnCancel.Visible = True
            btnNew.Visible = False
            btnEdit.Visible = False
            btnDelete.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Empties the entry panel before a new record is typed. txtZarib and pnlVahed2 are not reset
    ''' here.
    ''' </summary>
    Private Sub ClearForm()
        cmbtp2Anbar.Text = ""
        txttp2NameAnbar.Text = ""
        lblvahed.Text = ""
        txtCode.Text = ""
        txtName.Text = ""
        txtArzesh.Text = ""
        txtSefaresh.Text = ""
        txtMojKoli.Text = ""
        txtMin.Text = ""
        txtVahedKoli.Text = ""
        txtAdress.Text = ""
        txtArz.Text = ""
        txtMoj.Text = ""
        txtArzArzesh.Text = ""
        ' Unlike the other boxes, txtMax gets the number 0, which VB converts to the text "0".
        txtMax.Text = 0
        lblArzSymbol.Text = ""

        txtCode.Focus()

        ' grpInf follows whatever enabled state grpKindHsb currently has.
        grpInf.Enabled = grpKindHsb.Enabled

    End Sub

#End Region


    ''' <summary>
    ''' Opens the selected row read-only; the check on status stops SetInf from overwriting a record
    ''' that is being typed or edited.
    ''' </summary>
    Private Sub grdMojodi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMojodi.DoubleClick

        'view Information if Enabled 
        If status = Type.New Or status = Type.Edit Then Exit Sub
        ' Changing the tab fires tabpage_SelectedIndexChanged before SetInf runs.
        tabpage.SelectedIndex = 1
        SetInf()
        EnabledForm(False)

    End Sub

    Private Sub frmMojodi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        status = Type.Show : tabpage.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Each shortcut fires only while its button is visible, so the keyboard follows the same
    ''' status rules as the buttons; F3 search has no such guard.
    ''' </summary>
    Private Sub frmMojodi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F3 Then
            btnSearch_Click(Nothing, Nothing)
        End If


    End Sub

    Public Overrides Sub btnHelp_Click()
        System.Windows.Forms.Help.ShowHelp(Me, HelpURL, "URL/پارامتر/تعيين%20موجودي%20اوليه%20انبار.htm")
    End Sub

    ''' <summary>
    ''' Only the move to tab 1 in Show status with rows present does anything: it locks the panel.
    ''' The New branch and the tab 0 branch are empty.
    ''' </summary>
    Private Sub tabpage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabpage.SelectedIndexChanged

        If tabpage.SelectedIndex = 1 Then
            ' VB's And does not short-circuit, so dsMojodi.Tables(0) and dvMojodi are read even
            ' when status is not Show.
            If status = Type.Show And dsMojodi.Tables(0).Rows.Count > 0 And dvMojodi.Count > 0 Then
                EnabledForm(False)
            ElseIf status = Type.New Then
            End If

        ElseIf tabpage.SelectedIndex = 0 Then

        End If

    End Sub

    ''' <summary>
    ''' Checks the name boxes, not the code boxes. A name is filled only when a lookup or popup
    ''' resolves the code, so a code that matched nothing fails here.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txttp2NameAnbar.Text = "" Then
            MessageBox.ShowMessage(".كد انبار را وارد نمایید", MessageBox.MessageDlgType.OK)
            cmbtp2Anbar.Focus()
            Return False
        End If
        If txtName.Text = "" Then
            MessageBox.ShowMessage(".كد كالا را وارد نمایید", MessageBox.MessageDlgType.OK)
            txtCode.Focus()
            Return False
        End If


        Return True

    End Function

    ''' <summary>
    ''' Needs add permission. It clears the panel, switches to New, and copies the tab 0 Anbar into
    ''' tab 1 when that code had resolved to a name.
    ''' </summary>
    Public Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If Not sysAccess.U_ADD Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        ClearForm()
        status = Type.New
        tabpage.SelectedIndex = 1
        EnabledForm(True)

        ' The test uses the resolved name, not the code text, so an unresolved filter code is not
        ' carried over.
        If txttp1NameAnbar.Text <> "" Then

            cmbtp2Anbar.Text = cmbtp1Anbar.Text
            txttp2NameAnbar.Text = txttp1NameAnbar.Text

            txtCode.Focus()

        Else
            cmbtp2Anbar.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Needs edit permission. It loads the current row when the panel is empty or the list tab is
    ''' showing; if both hold, SetInf runs twice. The code pair is then locked because it forms the
    ''' WHERE key of the UPDATE.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        status = Type.Edit

        If txtCode.Text = "" Then SetInf()

        If tabpage.SelectedIndex = 0 Then
            tabpage.SelectedIndex = 1 : SetInf()
        End If

        ' pnlVahed2 is shown only for K_Vahed = 2, the same case in which btnOK_Click writes
        ' KM_MojKol.
        If KindVahed.K_Vahed <> 2 Then
            pnlVahed2.Visible = False
        Else
            pnlVahed2.Visible = True
        End If


        EnabledForm(True)

        ' EnabledForm(True) has just enabled these two boxes, so they must be disabled after it,
        ' not before.
        cmbtp2Anbar.Enabled = False
        txtCode.Enabled = False

        txtMojKoli.Focus()

        If status = Type.Edit Then
            ' When the PM_F13 setting is true, txtMoj stays read-only during an edit, and the
            ' UPDATE writes back the value that was loaded.
            If Prn_Msg.rowStr("PM_F13") = True Then
                txtMoj.ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Needs delete permission. It deletes the KALAM row keyed by the KM_Code and KM_Anbar of the
    ''' grid's current row, but only after the user confirms. It then reloads, and any database
    ''' error is shown as a message.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If Not sysAccess.U_Del Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        ' The grid row number is used as an index into dvMojodi, so it points into the filtered
        ' view rather than the underlying table.
        Dim intDialog As Integer = dvMojodi.Item(grdMojodi.CurrentCell.RowNumber).Item("KM_Code")


        If MessageBox.ShowMessage(Question_DelMojodi(intDialog), MessageBox.MessageDlgType.Question) = System.Windows.Forms.DialogResult.OK Then


            Try

                Dim DelCmd As New SqlClient.SqlCommand("Delete From KALAM Where Km_Code = @Code and KM_Anbar = @Anbar", DBYear)
                DelCmd.Parameters.AddWithValue("@Code", intDialog)
                DelCmd.Parameters.AddWithValue("@Anbar", dvMojodi.Item(grdMojodi.CurrentCell.RowNumber).Item("KM_Anbar"))
                DelCmd.ExecuteNonQuery()

                SetData()
                SetInf()


            Catch dbE As Exception
                MessageBox.ShowMessage(dbE.Message, MessageBox.MessageDlgType.OK)
            End Try

        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Validation runs before any command is built, so an unresolved code never reaches the
        ' database.
        If Not CheckInformation() Then Exit Sub

        Try
            Dim cmd As New SqlClient.SqlCommand("", DBYear)

            If status = Type.New Then

                ' K_Vahed = 2 is the only case that lists KM_MojKol and adds @MojKol. The other
                ' INSERT does not name that column, and the other UPDATE leaves it unchanged.
                If KindVahed.K_Vahed = 2 Then

                    cmd.CommandText = ("INSERT INTO KALAM" & _
                                        " (KM_Code" & _
                                        ", KM_Anbar" & _
                                        ", KM_Arzesh" & _
                                        ", KM_Sefaresh" & _
                                        ", KM_MojKol" & _
                                        ", KM_Moj" & _
                                        ", KM_MinMoj" & _
                                        ", KM_Radif" & _
                                        " , KM_ArzArzesh" & _
                                        ",KM_MaxMoj " & _
                                        ", KM_KindArz) Values (@Code, @Anbar, @Arzesh, @Sefaresh, @MojKol, @Moj, @MinMoj, @Radif, @ArzArzesh, @MaxMoj, @KindArz)")
                    cmd.Parameters.AddWithValue("@MojKol", txtMojKoli.ValueOfMoney)

                Else


                    cmd.CommandText = "INSERT INTO KALAM" & _
                                            " ( KM_Code" & _
                                            ", KM_Anbar" & _
                                            ", KM_Arzesh" & _
                                            ", KM_Sefaresh" & _
                                            ", KM_Moj" & _
                                            ", KM_MinMoj" & _
                                            ", KM_Radif" & _
                                            ", KM_ArzArzesh" & _
                                            " ,KM_MaxMoj" & _
                                            ", KM_KindArz" & _
                                            " ) Values (" & _
                                            "@Code, @Anbar, @Arzesh, @Sefaresh, @Moj, @MinMoj, @Radif, @ArzArzesh, @MaxMoj, @KindArz)"
                End If
            Else


                If KindVahed.K_Vahed = 2 Then

                    cmd.CommandText = "UPDATE KALAM SET " & _
                    "  KM_MojKol = @MojKol" & _
                    ",  KM_Moj= @Moj" & _
                    ", KM_Arzesh = @Arzesh" & _
                    ", KM_MinMoj = @MinMoj" & _
                    ", KM_Sefaresh = @Sefaresh" & _
                    ", KM_Radif = @Radif" & _
                    ", KM_ArzArzesh = @ArzArzesh" & _
                    ", KM_MaxMoj = @MaxMoj" & _
                    ", KM_KindArz = @KindArz" & _
                                        " WHERE Km_Code = @Code and Km_Anbar = @Anbar"
                    cmd.Parameters.AddWithValue("@MojKol", txtMojKoli.ValueOfMoney)
                Else

                    cmd.CommandText = "UPDATE KALAM SET " & _
                        "  KM_Moj= @Moj" & _
                    ", KM_Arzesh = @Arzesh" & _
                    ", KM_MinMoj = @MinMoj" & _
                    ", KM_Sefaresh = @Sefaresh" & _
                    ", KM_Radif = @Radif" & _
                        ", KM_ArzArzesh = @ArzArzesh" & _
                        ", KM_MaxMoj = @MaxMoj" & _
                    ", KM_KindArz = @KindArz" & _
                                        " WHERE Km_Code = @Code and Km_Anbar = @Anbar"


                End If

            End If

            ' These parameters are shared by all four command texts and are added after the text
            ' is chosen. SQL Server binds parameters by name, so the order of the AddWithValue
            ' calls does not matter.
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Anbar", cmbtp2Anbar.Text)
            cmd.Parameters.AddWithValue("@Arzesh", txtArzesh.ValueOfMoney)
            cmd.Parameters.AddWithValue("@Sefaresh", txtSefaresh.ValueOfMoney)
            cmd.Parameters.AddWithValue("@Moj", txtMoj.ValueOfMoney)
            cmd.Parameters.AddWithValue("@MinMoj", txtMin.ValueOfMoney)
            ' KM_Radif is stored from the trimmed txtAdress text.
            cmd.Parameters.AddWithValue("@Radif", Trim(txtAdress.Text))
            cmd.Parameters.AddWithValue("@ArzArzesh", txtArzArzesh.ValueOfMoney)
            cmd.Parameters.AddWithValue("@MaxMoj", txtMax.ValueOfMoney)
            ' lblArzSymbol.Tag holds the KindArz value, and 0 is written when no tag is set.
            cmd.Parameters.AddWithValue("@KindArz", IIf(lblArzSymbol.Tag Is Nothing, 0, lblArzSymbol.Tag))

            cmd.ExecuteNonQuery()
            ' status returns to Show before EnabledForm, so the Show button set comes back.
            status = Type.Show
            SetData()
            EnabledForm(False)

        Catch sqlE As SqlClient.SqlException
            ' SQL Server raises error 2627 on a primary key or unique constraint violation, which
            ' here means the code pair already exists. Exceptions other than SqlException are not
            ' caught here.
            Select Case sqlE.Number
                Case 2627
                    MessageBox.ShowMessage(".كالا در این انبار وجود دارد", MessageBox.MessageDlgType.OK)
                    txtCode.Focus()
                Case Else
                    MessageBox.ShowMessage(sqlE.Number & " : " & sqlE.Message, MessageBox.MessageDlgType.OK)
            End Select
        End Try

    End Sub
    ''' <summary>
    ''' Both Edit and New return to Show and to the list without undoing the typed values. In Show
    ''' status on tab 1, it only returns to the list.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If status = Type.Edit Then

            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0

        ElseIf status = Type.New Then

            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0

        ElseIf status = Type.Show And tabpage.SelectedIndex = 1 Then
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        End If

    End Sub

    Private Sub txtGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpKala.DropDown
        ' Opens the group picker on cmbtp1GrpKala; PopupMenuGrp_Closed handles its result.
        PopupMenuGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GruhKala, "", 2, cmbtp1GrpKala)
    End Sub

    Private Sub PopupMenuGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuGrp.Closed

        ' An empty returnCode means no choice was made: the filter stays as it was, but the dialog
        ' is still disposed and SetNumArzesh still runs.
        If PopupMenuGrp.returnCode <> "" Then
            cmbtp1GrpKala.Text = PopupMenuGrp.returnCode
            txttp1NameGrp.Text = PopupMenuGrp.returnTitle

            ' The filter compares the code text unquoted. The Anbar condition is appended only
            ' when the tab 0 Anbar code has resolved to a name.
            dvMojodi.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
            If txttp1NameAnbar.Text <> "" Then
                dvMojodi.RowFilter &= "and Km_Anbar = " & cmbtp1Anbar.Text

            End If


        End If
        PopupMenuGrp.Dispose()

        SetNumArzesh()
    End Sub

    ''' <summary>
    ''' When the group box is left empty, only the Anbar condition remains, or no filter at all.
    ''' Otherwise the code is looked up in GorohK, and the reader is closed once the lookup succeeds
    ''' or fails.
    ''' </summary>
    Private Sub cmbtp1GrpKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpKala.Leave
        If cmbtp1GrpKala.Text = "" Then
            txttp1NameGrp.Text = ""
            dvMojodi.RowFilter = IIf(txttp1NameAnbar.Text <> "", " Km_Anbar = " & cmbtp1Anbar.Text, "")

        Else

            Dim LeaveCmd As New SqlClient.SqlCommand("SELECT GK_Code, GK_Name FROM GorohK WHERE Gk_Code = @Code", DBYear)
            LeaveCmd.Parameters.AddWithValue("@Code", cmbtp1GrpKala.Text)
            Dim LeaveRead As SqlClient.SqlDataReader = LeaveCmd.ExecuteReader

            Try
                txttp1NameGrp.Text = ""
                LeaveRead.Read()
                ' If no row matched, Read returned False and this indexing throws. The Catch then
                ' clears the group code, which is how an unknown code is rejected.
                txttp1NameGrp.Text = LeaveRead(1)

                dvMojodi.RowFilter = " K_Goroh = " & cmbtp1GrpKala.Text
                If txttp1NameAnbar.Text <> "" Then
                    dvMojodi.RowFilter &= "and Km_Anbar = " & cmbtp1Anbar.Text
                End If

            Catch dbE As Exception
                cmbtp1GrpKala.Text = ""
            End Try

            LeaveRead.Close()

        End If

        SetNumArzesh()

    End Sub

    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.DropDown
        ' The item picker is narrowed by the tab 0 group code and by the tab 1 Anbar code,
        ' converted with Money2Int.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, cmbtp1GrpKala.Text, Money2Int(cmbtp2Anbar.Text), txtCode)
    End Sub

    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed

        If PopupMenuKala.returnCode <> "" Then
            txtCode.Text = PopupMenuKala.returnCode
            txtName.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()


    End Sub

    ''' <summary>
    ''' Resolves the item code to its name, unit label, txtVahedKoli and txtZarib, writing "" for
    ''' DBNull. For an unknown code the exception is swallowed: txtName stays empty, which
    ''' CheckInformation rejects, and lblvahed keeps its previous text.
    ''' </summary>
    Public Sub txtcode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave

        If txtCode.Text = "" Then
            txtName.Text = ""
            txtVahedKoli.Text = ""
            txtZarib.Text = ""
        Else

            Dim LeaveCmd As New SqlClient.SqlCommand("SELECT K_Code, K_Name ,K_Vahed ,K_Vahedkoli, k_Zarib  FROM KALA WHERE  K_Code = @Code", DBYear)
            LeaveCmd.Parameters.AddWithValue("@Code", txtCode.Text)
            Dim LeaveRead As SqlClient.SqlDataReader = LeaveCmd.ExecuteReader

            Try
                txtName.Text = ""
                LeaveRead.Read()
                txtName.Text = LeaveRead(1)
                lblvahed.Text = LeaveRead(2)
                txtVahedKoli.Text = IIf(LeaveRead(3) Is DBNull.Value, "", LeaveRead(3))
                txtZarib.Text = IIf(LeaveRead(4) Is DBNull.Value, "", LeaveRead(4))

            Catch dbE As Exception
            End Try

            LeaveRead.Close()

        End If
    End Sub


    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp2Anbar.DropDown
        ' Anbar picker for the entry panel; PopupMenutp2Anbar_Closed copies its result.
        PopupMenutp2Anbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbtp2Anbar)
    End Sub


    Private Sub PopupMenutp2Anbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenutp2Anbar.Closed

        If PopupMenutp2Anbar.returnCode <> "" Then
            cmbtp2Anbar.Text = PopupMenutp2Anbar.returnCode
            txttp2NameAnbar.Text = PopupMenutp2Anbar.returnTitle
        End If
        PopupMenutp2Anbar.Dispose()
    End Sub

    ''' <summary>
    ''' An unknown code keeps its text, but its name is cleared, so CheckInformation blocks the
    ''' save. The tab 0 filter boxes instead clear the code itself.
    ''' </summary>
    Private Sub cmbtp2Anbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp2Anbar.Leave
        If cmbtp2Anbar.Text = "" Then
            txttp2NameAnbar.Text = ""

        Else

            Dim LeaveCmd As New SqlClient.SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
            LeaveCmd.Parameters.AddWithValue("@Code", cmbtp2Anbar.Text)
            Dim LeaveRead As SqlClient.SqlDataReader = LeaveCmd.ExecuteReader

            Try
                txttp2NameAnbar.Text = ""
                LeaveRead.Read()
                txttp2NameAnbar.Text = LeaveRead(1)


            Catch dbE As Exception
                txttp2NameAnbar.Text = ""
            End Try

            LeaveRead.Close()

        End If
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1Anbar.DropDown
        ' Anbar picker for the tab 0 filter; PopupMenu_Closed applies the result to dvMojodi.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbtp1Anbar)
    End Sub


    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed

        If PopupMenu.returnCode <> "" Then
            cmbtp1Anbar.Text = PopupMenu.returnCode
            txttp1NameAnbar.Text = PopupMenu.returnTitle
            ' Starts the filter from the Anbar code and adds the group condition only when the
            ' group code had resolved to a name.
            dvMojodi.RowFilter = " KM_Anbar = " & cmbtp1Anbar.Text
            If txttp1NameGrp.Text <> "" Then
                dvMojodi.RowFilter &= "and K_Goroh = " & cmbtp1GrpKala.Text

            End If
        End If
        PopupMenu.Dispose()

        SetNumArzesh()

    End Sub

    ''' <summary>
    ''' Mirror of cmbtp1GrpKala_Leave for the Anbar filter: an empty box leaves only the group
    ''' condition, and an unknown code is cleared by the Catch.
    ''' </summary>
    Private Sub cmbtp1Anbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1Anbar.Leave
        If cmbtp1Anbar.Text = "" Then
            txttp1NameAnbar.Text = ""
            dvMojodi.RowFilter = IIf(txttp1NameGrp.Text <> "", " K_Goroh = " & cmbtp1GrpKala.Text, "")

        Else

            Dim LeaveCmd As New SqlClient.SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
            LeaveCmd.Parameters.AddWithValue("@Code", cmbtp1Anbar.Text)
            Dim LeaveRead As SqlClient.SqlDataReader = LeaveCmd.ExecuteReader

            Try
                txttp1NameAnbar.Text = ""
                LeaveRead.Read()
                txttp1NameAnbar.Text = LeaveRead(1)

                dvMojodi.RowFilter = " KM_Anbar = " & cmbtp1Anbar.Text
                If txttp1NameGrp.Text <> "" Then
                    dvMojodi.RowFilter &= "and K_Goroh = " & cmbtp1GrpKala.Text

                End If

            Catch dbE As Exception
                cmbtp1Anbar.Text = ""
            End Try

            LeaveRead.Close()

        End If

        SetNumArzesh()

    End Sub

    'Print

    Public Overrides Sub btnPrint_Click()
        ' Does nothing when the list is empty or printing is disabled. It also does nothing while
        ' indxRpt is set, which keeps a second report from starting over one that is loading.
        If dsMojodi.Tables(0).Rows.Count = 0 Or Not btnPrintEnabled Then Exit Sub
        If Not indxRpt Is Nothing Then Exit Sub

        If Not sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        ' Builds WhereCluse from the same tab 0 filters as the grid and uses the same
        ' resolved-name checks. The group clause carries a trailing "and" for joining the Anbar
        ' clause.
        WhereCluse = " WHERE " & IIf(txttp1NameGrp.Text <> "", " K_Goroh = " & cmbtp1GrpKala.Text & " and", "") & IIf(txttp1NameAnbar.Text = "", "", " KM_Anbar = " & cmbtp1Anbar.Text)

        ' indxRpt and WhereCluse are both set before OpenReport is called.
        indxRpt = frmMain.StartLoadReport("موجودی اولیه انبار")

        OpenReport()

    End Sub

End Class
