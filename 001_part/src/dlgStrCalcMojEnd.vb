' A dialog that collects a date, an optional Anbar code and three account codes, resolves each
' code to its name from the DBYear database, validates the set and passes it to a strCalcMojEnd
' dialog. Codes arrive either typed into a box, whose Leave handler looks up the name, or picked
' from a popup, whose Closed handler copies the code and title back. Choosing an Anbar code also
' fills txtMojS, txtMojE and txtAcc from that row and re-resolves their names. The name boxes
' double as validity flags: CheckInformation treats a non-empty code with an empty name as
' invalid. On load, a sole active Anbar row is filled in automatically.
Imports System.Data.SqlClient
Imports الماس

Public Class dlgStrCalcMojEnd

    ''' <summary>
    ''' Declared WithEvents so the Closed handlers below fire; each DropDown replaces the field with
    ''' a fresh popup, and the matching Closed handler disposes it.
    ''' </summary>
    Private WithEvents PopupAnbar As dlgAccMenuCode
    Private WithEvents PopupAcc As dlgAccMenuAcc
    Private WithEvents PopupMojE As dlgAccMenuAcc
    Private WithEvents PopupMojS As dlgAccMenuAcc

    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        Me.PopupAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.UserData, "", 0, Me.txtAnbar)
    End Sub
    Private Sub txtAcc1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc.DropDown
        Me.PopupAcc = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Onvan, "", 2, Me.txtAcc)
    End Sub
    Private Sub txtMojS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMojS.DropDown
        Me.PopupMojS = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Moein, "", 0, Me.txtMojS)
    End Sub
    Private Sub txtMojE_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMojE.DropDown
        Me.PopupMojE = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Moein, "", 0, Me.txtMojE)
    End Sub

    ''' <summary>
    ''' An empty returnTitle means nothing was picked, so the boxes keep their text; the popup is
    ''' disposed in both cases. Calling txtAnbar_Leave afterwards reloads the three account codes
    ''' from the chosen row.
    ''' </summary>
    Private Sub PopupAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnbar.Closed
        If Me.PopupAnbar.returnTitle <> "" Then
            Me.txtAnbar.Text = Me.PopupAnbar.returnCode
            Me.txtAnbarName.Text = Me.PopupAnbar.returnTitle
            txtAnbar_Leave(Nothing, Nothing)
        End If
        Me.PopupAnbar.Dispose()
    End Sub
    ''' <summary>
    ''' Same pattern as PopupAnbar_Closed, without a follow-up lookup, since the title already fills
    ''' the name box.
    ''' </summary>
    Private Sub PopupAcc_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAcc.Closed
        If Me.PopupAcc.returnTitle <> "" Then
            Me.txtAcc.Text = Me.PopupAcc.returnCode
            Me.txtAccName.Text = Me.PopupAcc.returnTitle
        End If
        Me.PopupAcc.Dispose()
    End Sub
    Private Sub PopupMojE_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMojE.Closed
        If Me.PopupMojE.returnTitle <> "" Then
            Me.txtMojE.Text = Me.PopupMojE.returnCode
            Me.txtMojEName.Text = Me.PopupMojE.returnTitle
        End If
        Me.PopupMojE.Dispose()
    End Sub
    Private Sub PopupMojS_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMojS.Closed
        If Me.PopupMojS.returnTitle <> "" Then
            Me.txtMojS.Text = Me.PopupMojS.returnCode
            Me.txtMojSName.Text = Me.PopupMojS.returnTitle
        End If
        Me.PopupMojS.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the name and three account codes for the entered code among Anbar rows with A_Flag
    ''' = 1, then re-resolves the names of whichever account codes are present.
    ''' </summary>
    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        If Me.txtAnbar.Text = "" Then
            Me.txtAnbarName.Text = ""
        Else
            Dim Cmd As New SqlClient.SqlCommand("SELECT A_Name, A_Acc9, A_Acc19, A_Acc24 FROM Anbar WHERE A_Flag = 1 and A_code = @Code", DBYear)
            Cmd.Parameters.AddWithValue("@Code", Me.txtAnbar.Text)
            Dim Reader As SqlClient.SqlDataReader = Cmd.ExecuteReader
            Try
                ' The name is cleared before Read, so when no row matches, Read returns False,
                ' Reader.Item throws into the empty Catch, and the name stays empty, which
                ' CheckInformation reports as an invalid code. In that case the account boxes keep
                ' their previous values.
                Me.txtAnbarName.Text = ""
                Reader.Read()
                Me.txtAnbarName.Text = Reader.Item("A_Name").ToString
                Me.txtMojS.Text = Reader.Item("A_Acc9").ToString
                Me.txtMojE.Text = Reader.Item("A_Acc19").ToString
                Me.txtAcc.Text = Reader.Item("A_Acc24").ToString
            Catch
            End Try
            Reader.Close()
        End If

        ' These lookups run even when txtAnbar is empty, so codes typed earlier are checked again
        ' against the current name boxes.
        If Me.txtMojS.Text <> "" Then
            txtMojS_Leave(Nothing, Nothing)
        End If

        If Me.txtMojE.Text <> "" Then
            txtMojE_Leave(Nothing, Nothing)
        End If

        If Me.txtAcc.Text <> "" Then
            txtAcc_Leave(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Only Onvan rows with O_InUsed = 0 are accepted; the name comes from the second column
    ''' (Title).
    ''' </summary>
    Private Sub txtAcc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc.Leave
        If Me.txtAcc.Text = "" Then
            Me.txtAccName.Text = ""
        Else
            Dim cmd1 As New SqlClient.SqlCommand("Select O_Acc AS Code, O_Name AS Title FROM Onvan Where O_ACC = @Acc and O_InUsed = 0", DBYear)
            cmd1.Parameters.AddWithValue("@Acc", Me.txtAcc.Text)
            Dim Reader1 As SqlClient.SqlDataReader = cmd1.ExecuteReader
            Try
                Me.txtAccName.Text = ""
                Reader1.Read()
                Me.txtAccName.Text = CType(Reader1(1), String)
            Catch
            End Try
            Reader1.Close()
        End If
    End Sub

    ''' <summary>
    ''' txtMojE_Leave and txtMojS_Leave use the same filter (O_Sub = 0 and O_Moein not null), so a
    ''' change to one query belongs in both.
    ''' </summary>
    Private Sub txtMojE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMojE.Leave
        If Me.txtMojE.Text = "" Then
            Me.txtMojEName.Text = ""
        Else
            Dim cmd As New SqlClient.SqlCommand("SELECT O_Name From Onvan Where O_Sub = 0 and not (O_Moein is null) and O_Acc = @Acc", DBYear)
            cmd.Parameters.AddWithValue("@Acc", Me.txtMojE.Text)
            Dim Reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                Me.txtMojEName.Text = ""
                Reader.Read()
                Me.txtMojEName.Text = CType(Reader(0), String)
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    Private Sub txtMojS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMojS.Leave
        If Me.txtMojS.Text = "" Then
            Me.txtMojSName.Text = ""
        Else
            Dim cmd As New SqlClient.SqlCommand("SELECT O_Name From Onvan Where O_Sub = 0 and not (O_Moein is null) and O_Acc = @Acc", DBYear)
            cmd.Parameters.AddWithValue("@Acc", Me.txtMojS.Text)
            Dim Reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                Me.txtMojSName.Text = ""
                Reader.Read()
                Me.txtMojSName.Text = CType(Reader(0), String)
            Catch
            End Try
            Reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure wins: it shows a message, focuses the offending
    ''' box and falls through to the final Return False. An underscore in the date counts as an
    ''' unfilled mask position.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If InStr(Me.txtDate.Text, "_") > 0 Or InStr(Me.txtDate.Text, "0000") > 0 Then
            Class_Library.MessageBox.ShowMessage(EnterX("تاریخ را وارد نمایید"), Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtDate.Focus()
        ElseIf Me.txtDate.Text > sysLogin.DateE Or Me.txtDate.Text < sysLogin.DateF Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ وارد شده، خارج از سال مالی می باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtDate.Focus()
        ElseIf Me.txtAnbar.Text <> "" And Me.txtAnbarName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد انبار معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtAnbar.Focus()
        ElseIf Me.txtAnbar.Text <> "" And Me.txtMojS.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtMojS.Focus()
        ElseIf Me.txtMojS.Text <> "" And Me.txtMojSName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtMojS.Focus()
        ElseIf Me.txtAnbar.Text <> "" And Me.txtMojE.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtMojE.Focus()
        ElseIf Me.txtMojE.Text <> "" And Me.txtMojEName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtMojE.Focus()
        ElseIf Me.txtAcc.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtAcc.Focus()
        ElseIf Me.txtAccName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtAcc.Focus()
        Else
            ' With no Anbar code, every Anbar row must have A_Acc9 and A_Acc19 set; a single row
            ' missing either blocks the run. Finally closes the reader even on the early Return
            ' False, and an exception during the read leads to Return True.
            If Me.txtAnbar.Text = "" Then
                Dim cmd2 As New SqlClient.SqlCommand("Select * From Anbar Where A_Acc9 is null or A_Acc19 is null or A_Acc9 = '' or A_Acc19 = ''", DBYear)
                Dim Reader2 As SqlClient.SqlDataReader = cmd2.ExecuteReader
                Try
                    If Reader2.Read Then
                        Class_Library.MessageBox.ShowMessage(".کد حساب موجودی اولیه و یا پایان دوره برای یک و یا چند انبار تعریف نشده است", Class_Library.MessageBox.MessageDlgType.Information)
                        Return False
                    End If
                Catch ex As Exception
                Finally
                    Reader2.Close()
                End Try
            End If

            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' The form values go into strCalcMojEnd.data, and that dialog is shown modally; this dialog
    ''' then closes with OK whatever the second one did.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub

        Dim dlgEffect As New strCalcMojEnd
        dlgEffect.data.IsLastKharid = Me.rdbKharid.Checked
        ' -1 marks "no Anbar code", so an empty box gives -1 and "12" gives "12". IIf evaluates
        ' both branches, which is harmless here because both are plain values.
        dlgEffect.data.AnbarCode = IIf(Me.txtAnbar.Text = "", -1, Me.txtAnbar.Text)
        dlgEffect.data.AnbarName = Me.txtAnbarName.Text
        dlgEffect.data.ToDate = Me.txtDate.Text
        dlgEffect.data.accSodZian = Me.txtAcc.Text
        dlgEffect.data.accFirst = Me.txtMojS.Text
        dlgEffect.data.accEnd = Me.txtMojE.Text
        dlgEffect.data.shrh = Me.txtShrh.Text
        dlgEffect.ShowDialog()
        dlgEffect = Nothing

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Enter moves focus only from txtShrh (to btnOK) and from the two radio buttons (to txtAnbar);
    ''' other keys and controls are left as they are. F1 opens the help page under HelpURL.
    ''' </summary>
    Private Sub dlgStrCalcMojEnd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.ActiveControl Is Me.txtShrh Then
                Me.btnOK.Focus()
            ElseIf Me.ActiveControl Is Me.rdbKharid Or Me.ActiveControl Is Me.rdbVazni Then
                Me.txtAnbar.Focus()
            End If
        ElseIf e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, HelpURL, "URL/ورودی%20مالی/محاسبه%20موجودی%20انتهای%20دوره%20انبار.htm")
        End If
    End Sub

    ''' <summary>
    ''' CheckForAnbarCount runs first, so a sole Anbar row fills the account boxes before the date
    ''' defaults to sysLogin.DateE, the upper bound CheckInformation enforces.
    ''' </summary>
    Private Sub dlgStrCalcMojEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CheckForAnbarCount()
        Me.txtDate.Text = sysLogin.DateE
    End Sub

    ''' <summary>
    ''' Fills the code only when exactly one row has A_Flag = 1; with zero or several rows txtAnbar
    ''' stays empty for the user. Any failure while loading is ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim dadpt As New SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dap As New DataTable
        Try
            dadpt.Fill(dap)
            If dap.Rows.Count = 1 Then
                ' For example, one row with code 3 sets txtAnbar to "3", and the Leave call then
                ' loads its name and account codes.
                Me.txtAnbar.Text = dap.Rows(0)(0)
                Me.txtAnbar_Leave(Nothing, Nothing)
            End If
        Catch
        End Try
    End Sub

    Private Sub txtShrh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShrh.TextChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub txtDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub
End Class
