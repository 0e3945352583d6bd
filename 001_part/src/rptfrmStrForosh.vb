' Builds a sales or purchase summary report from filters the user enters on this form: warehouse,
' center, date range, product group and product bounds, customer group and customer bounds, and
' visitor. Each code box has a name box beside it, filled either from a popup picker (DropDown,
' then Closed) or from a lookup when the box loses focus. The report only trusts codes whose name
' box is non-empty. btnReport_Click checks permission and the warehouse code, then stores the
' WHERE fragment, the extra join and the caption strings in fields. It then calls OpenReport,
' which reads those fields to build one of three SQL queries, fills a DataSet, binds it to the
' matching Crystal report and shows it in a viewer. OpenReport therefore depends on
' btnReport_Click having set those fields first.
Imports COMexcel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Imports Component_Library
Imports الماس
Public Class rptfrmStrForosh
    ''' <summary>
    ''' Item returned by frmMain.StartLoadReport in btnReport_Click. OpenReport hands it back to
    ''' EndLoadReport on both the success and the error path, then clears it.
    ''' </summary>
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    Dim newThread As Threading.Thread
    ''' <summary>
    ''' Filter conditions shared by every subquery in OpenReport. Each piece starts with " and ", so
    ''' the whole string can follow an existing condition. It is empty when no filter applies.
    ''' </summary>
    Dim WhereCluse As String
    ''' <summary>
    ''' Either an extra join for the subqueries or an empty string. It is set in btnReport_Click and
    ''' concatenated right after "Factor1 Join Factor2 On ..." in each subquery.
    ''' </summary>
    Dim JoinString As String
    ''' <summary>
    ''' Caption listing the product-group and product bounds as the user typed the codes. It is sent
    ''' to the report parameter FromToKala.
    ''' </summary>
    Dim fromToKala As String
    ''' <summary>
    ''' Caption listing the customer-group and customer bounds by code. It is sent to
    ''' FromToMoshtari.
    ''' </summary>
    Dim fromToMoshtari As String
    ''' <summary>
    ''' Visitor caption built from the visitor's name, not the code. It is empty when no visitor
    ''' code is entered.
    ''' </summary>
    Dim vizitor As String

    ''' <summary>
    ''' Runs once on load so a single active warehouse is preselected before the user touches the
    ''' form.
    ''' </summary>
    Private Sub rptfrmForosh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call CheckForAnbarCount()
    End Sub

    ''' <summary>
    ''' Prefills the warehouse code and name only when exactly one warehouse has A_Flag = 1. With
    ''' zero or several matches both boxes stay as they are. Any query error is swallowed, leaving
    ''' the boxes empty.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        ' The adapter's Fill opens DBYear if it is closed and closes it again, so this works
        ' before any other query has run.
        Dim cmd As New SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet

        Try
            cmd.Fill(ds)

            ' Item(0) is A_Code and Item(1) is A_Name, in the order of the SELECT list.
            If ds.Tables(0).Rows.Count = 1 Then
                txtAnbar.Text = ds.Tables(0).Rows(0).Item(0)
                txtAnbarName.Text = ds.Tables(0).Rows(0).Item(1)
            End If

        Catch ex As Exception

        End Try

    End Sub

    '------------------  THIS IS RELATED TO PopUP TextBox  -------------------
    Private WithEvents PopupMenuAnbar As dlgAccMenuCode
    Private WithEvents PopupMenuMarkz As dlgAccMenuCode
    Private WithEvents PopupMenuGrpKala1 As dlgAccMenuCode
    Private WithEvents PopupMenuGrpKala2 As dlgAccMenuCode
    ''' <summary>
    ''' Both product pickers use dlgStrMenuKala. All other pickers use dlgAccMenuCode with different
    ''' BankName values.
    ''' </summary>
    Private WithEvents PopupMenuKala1 As dlgStrMenuKala
    Private WithEvents PopupMenuKala2 As dlgStrMenuKala
    Private WithEvents PopupMenuGrpMoshtari1 As dlgAccMenuCode
    Private WithEvents PopupMenuGrpMoshtari2 As dlgAccMenuCode
    Private WithEvents PopupMenuMoshtari1 As dlgAccMenuCode
    Private WithEvents PopupMenuMoshtari2 As dlgAccMenuCode
    ''' <summary>
    ''' The visitor picker draws from the Moshtari bank, which matches txtvizitor_Leave, where
    ''' visitor codes are also looked up in the Moshtari table.
    ''' </summary>
    Private WithEvents PopupMenuvizitor As dlgAccMenuCode

    ''' <summary>
    ''' One handler serves all eleven picker boxes and dispatches on the control's Name string.
    ''' Renaming a control without updating its Case means no popup opens. A new dialog is created
    ''' on every drop-down, replacing the previous instance in its WithEvents field. The sender is
    ''' passed in so the dialog is tied to the box that opened it.
    ''' </summary>
    Private Sub txt_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown, _
    txtMarkz.DropDown, txtGrpKala1.DropDown, txtGrpKala2.DropDown, txtKala1.DropDown, txtKala2.DropDown, txtGrpMoshtari1.DropDown, _
    txtGrpMoshtari2.DropDown, txtMoshtari1.DropDown, txtMoshtari2.DropDown, txtvizitor.DropDown

        ' The Handles list contains only PopupComboBox controls, so this cast holds for every
        ' event wired here.
        Dim txt As PopupComboBox = CType(sender, PopupComboBox)

        Select Case txt.Name
            Case "txtAnbar"
                PopupMenuAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 0, sender)

            Case "txtMarkz"
                PopupMenuMarkz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 0, sender)


            Case "txtGrpKala1"
                PopupMenuGrpKala1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohK, "", 0, sender)

            Case "txtGrpKala2"
                PopupMenuGrpKala2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohK, "", 0, sender)

            Case "txtGrpMoshtari1"
                PopupMenuGrpMoshtari1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohM, "", 0, sender)

            Case "txtGrpMoshtari2"
                PopupMenuGrpMoshtari2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohM, "", 0, sender)

            Case "txtKala1"
                PopupMenuKala1 = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, "", 0, sender)

            Case "txtKala2"
                PopupMenuKala2 = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, "", 0, sender)

            Case "txtMoshtari1"
                PopupMenuMoshtari1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, sender)

            Case "txtMoshtari2"
                PopupMenuMoshtari2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, sender)
            Case "txtvizitor"
                PopupMenuvizitor = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, sender)

        End Select
    End Sub

    ''' <summary>
    ''' Copies the chosen code and title back into the box pair that opened the popup. The sender is
    ''' cast to PopupComboBox and switched on its Name, so each dialog's Closed event must be raised
    ''' with that combo box as sender.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles PopupMenuAnbar.Closed, PopupMenuMarkz.Closed, PopupMenuGrpKala1.Closed, PopupMenuGrpKala2.Closed, _
                                            PopupMenuGrpMoshtari1.Closed, PopupMenuGrpMoshtari2.Closed, PopupMenuKala1.Closed, PopupMenuKala2.Closed, _
                                            PopupMenuMoshtari1.Closed, PopupMenuMoshtari2.Closed, PopupMenuvizitor.Closed

        Dim txt As PopupComboBox = CType(sender, PopupComboBox)

        Select Case txt.Name
            Case "txtAnbar"
                ' An empty returnTitle is treated as no selection: the existing code and name are
                ' kept and the dialog is not disposed here. Only a real pick fills the name box,
                ' which marks the code as valid for btnReport_Click.
                If PopupMenuAnbar.returnTitle <> "" Then
                    txtAnbar.Text = PopupMenuAnbar.returnCode
                    txtAnbarName.Text = PopupMenuAnbar.returnTitle
                    PopupMenuAnbar.Dispose()
                End If

            Case "txtMarkz"
                If PopupMenuMarkz.returnTitle <> "" Then
                    txtMarkz.Text = PopupMenuMarkz.returnCode
                    txtMarkzName.Text = PopupMenuMarkz.returnTitle
                    PopupMenuMarkz.Dispose()
                End If

            Case "txtGrpKala1"
                If PopupMenuGrpKala1.returnTitle <> "" Then
                    txtGrpKala1.Text = PopupMenuGrpKala1.returnCode
                    txtGrpKalaName1.Text = PopupMenuGrpKala1.returnTitle
                    PopupMenuGrpKala1.Dispose()
                End If

            Case "txtGrpKala2"
                If PopupMenuGrpKala2.returnTitle <> "" Then
                    txtGrpKala2.Text = PopupMenuGrpKala2.returnCode
                    txtGrpKalaName2.Text = PopupMenuGrpKala2.returnTitle
                    PopupMenuGrpKala2.Dispose()
                End If

            Case "txtGrpMoshtari1"
                If PopupMenuGrpMoshtari1.returnTitle <> "" Then
                    txtGrpMoshtari1.Text = PopupMenuGrpMoshtari1.returnCode
                    txtGrpMoshtariName1.Text = PopupMenuGrpMoshtari1.returnTitle
                    PopupMenuGrpMoshtari1.Dispose()
                End If

            Case "txtGrpMoshtari2"
                If PopupMenuGrpMoshtari2.returnTitle <> "" Then
                    txtGrpMoshtari2.Text = PopupMenuGrpMoshtari2.returnCode
                    txtGrpMoshtariName2.Text = PopupMenuGrpMoshtari2.returnTitle
                    PopupMenuGrpMoshtari2.Dispose()
                End If

            Case "txtKala1"
                If PopupMenuKala1.returnTitle <> "" Then
                    txtKala1.Text = PopupMenuKala1.returnCode
                    txtKalaName1.Text = PopupMenuKala1.returnTitle
                    PopupMenuKala1.Dispose()
                End If

            Case "txtKala2"
                If PopupMenuKala2.returnTitle <> "" Then
                    txtKala2.Text = PopupMenuKala2.returnCode
                    txtKalaName2.Text = PopupMenuKala2.returnTitle
                    PopupMenuKala2.Dispose()
                End If

            Case "txtMoshtari1"
                If PopupMenuMoshtari1.returnTitle <> "" Then
                    txtMoshtari1.Text = PopupMenuMoshtari1.returnCode
                    txtMoshtariName1.Text = PopupMenuMoshtari1.returnTitle
                    PopupMenuMoshtari1.Dispose()
                End If

            Case "txtMoshtari2"
                If PopupMenuMoshtari2.returnTitle <> "" Then
                    txtMoshtari2.Text = PopupMenuMoshtari2.returnCode
                    txtMoshtariName2.Text = PopupMenuMoshtari2.returnTitle
                    PopupMenuMoshtari2.Dispose()
                End If
            ' The visitor picker fills txtVizitorName. OpenReport adds the visitor condition based
            ' on the code box txtvizitor, not this name box.
            Case "txtvizitor"
                If PopupMenuvizitor.returnTitle <> "" Then
                    txtvizitor.Text = PopupMenuvizitor.returnCode
                    txtVizitorName.Text = PopupMenuvizitor.returnTitle
                    PopupMenuvizitor.Dispose()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each Leave handler follows the same pattern. An empty code clears the name. Otherwise the
    ''' name is fetched by code, and a failed lookup leaves the name empty so the code counts as
    ''' unset or invalid later.
    ''' </summary>
    Private Sub txtAnbar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        If txtAnbar.Text = "" Then
            txtAnbarName.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' Only active warehouses (A_Flag = 1) resolve, matching the list used by
        ' CheckForAnbarCount and the picker.
        cmdGrp = New SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and A_code = @Code", DBYear)
        cmdGrp.Parameters.AddWithValue("@Code", txtAnbar.Text)
        ' ExecuteReader runs outside the Try and requires DBYear to be open already. Unlike the
        ' adapter in CheckForAnbarCount, a command does not open the connection itself.
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            ' The name is cleared before reading. If no row matches, Read returns False, reading
            ' column 0 throws into the empty Catch, and the name stays "". A NULL name fails the
            ' same way.
            txtAnbarName.Text = ""
            readerGrp.Read()
            txtAnbarName.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    Private Sub txtMarkz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMarkz.Leave
        If txtMarkz.Text = "" Then
            txtMarkzName.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' The center name comes from the DBBase connection, while the other lookups in this form
        ' use DBYear.
        cmdGrp = New SqlCommand("SELECT Z_Name FROM Markaz WHERE Z_Flag = 1 and Z_code = @Code", DBBase)
        cmdGrp.Parameters.AddWithValue("@Code", txtMarkz.Text)
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            txtMarkzName.Text = ""
            readerGrp.Read()
            txtMarkzName.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    Private Sub txtKala1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala1.Leave
        If txtKala1.Text = "" Then
            txtKalaName1.Text = ""
            Exit Sub
        End If

        Dim cmdKala As SqlCommand

        ' Only products with K_Log = 1 resolve. A code for any other product leaves the name
        ' empty, so its bound is dropped from the report filters.
        cmdKala = New SqlCommand("SELECT K_Name FROM Kala WHERE K_Log = 1 and K_code = @Code", DBYear)
        cmdKala.Parameters.AddWithValue("@Code", txtKala1.Text)
        Dim readerKala As SqlDataReader = cmdKala.ExecuteReader

        Try
            txtKalaName1.Text = ""
            readerKala.Read()
            txtKalaName1.Text = readerKala(0)
        Catch
        End Try

        readerKala.Close()
    End Sub

    Private Sub txtKala2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala2.Leave
        If txtKala2.Text = "" Then
            txtKalaName2.Text = ""
            Exit Sub
        End If

        Dim cmdKala As SqlCommand

        ' Same lookup as txtKala1_Leave, but for the upper product bound.
        cmdKala = New SqlCommand("SELECT K_Name FROM Kala WHERE K_Log = 1 and K_code = @Code", DBYear)
        cmdKala.Parameters.AddWithValue("@Code", txtKala2.Text)
        Dim readerKala As SqlDataReader = cmdKala.ExecuteReader

        Try
            txtKalaName2.Text = ""
            readerKala.Read()
            txtKalaName2.Text = readerKala(0)
        Catch
        End Try

        readerKala.Close()
    End Sub

    Private Sub txtMoshtari1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMoshtari1.Leave
        If txtMoshtari1.Text = "" Then
            txtMoshtariName1.Text = ""
            Exit Sub
        End If

        Dim cmdMoshtari As SqlCommand

        ' Customer lookup restricted to M_Log = 1. An unmatched code leaves txtMoshtariName1
        ' empty, and the lower customer bound is then ignored.
        cmdMoshtari = New SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_code = @Code", DBYear)
        cmdMoshtari.Parameters.AddWithValue("@Code", txtMoshtari1.Text)
        Dim readerMoshtari As SqlDataReader = cmdMoshtari.ExecuteReader

        Try
            txtMoshtariName1.Text = ""
            readerMoshtari.Read()
            txtMoshtariName1.Text = readerMoshtari(0)
        Catch
        End Try

        readerMoshtari.Close()
    End Sub

    Private Sub txtMoshtari2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMoshtari2.Leave
        If txtMoshtari2.Text = "" Then
            txtMoshtariName2.Text = ""
            Exit Sub
        End If

        Dim cmdMoshtari As SqlCommand

        ' Same lookup as txtMoshtari1_Leave, for the upper customer bound.
        cmdMoshtari = New SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_code = @Code", DBYear)
        cmdMoshtari.Parameters.AddWithValue("@Code", txtMoshtari2.Text)
        Dim readerMoshtari As SqlDataReader = cmdMoshtari.ExecuteReader

        Try
            txtMoshtariName2.Text = ""
            readerMoshtari.Read()
            txtMoshtariName2.Text = readerMoshtari(0)
        Catch
        End Try

        readerMoshtari.Close()
    End Sub

    Private Sub txtGrpKala1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrpKala1.Leave
        If txtGrpKala1.Text = "" Then
            txtGrpKalaName1.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' Product groups have no flag condition, so any existing GK_Code resolves.
        cmdGrp = New SqlCommand("SELECT GK_Name FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdGrp.Parameters.AddWithValue("@Code", txtGrpKala1.Text)
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            txtGrpKalaName1.Text = ""
            readerGrp.Read()
            txtGrpKalaName1.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    Private Sub txtGrpKala2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrpKala2.Leave
        If txtGrpKala2.Text = "" Then
            txtGrpKalaName2.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' Same group lookup as txtGrpKala1_Leave, for the upper bound.
        cmdGrp = New SqlCommand("SELECT GK_Name FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdGrp.Parameters.AddWithValue("@Code", txtGrpKala2.Text)
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            txtGrpKalaName2.Text = ""
            readerGrp.Read()
            txtGrpKalaName2.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    Private Sub txtGrpMoshtari1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrpMoshtari1.Leave
        If txtGrpMoshtari1.Text = "" Then
            txtGrpMoshtariName1.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' Customer groups are looked up without a flag condition, like product groups.
        cmdGrp = New SqlCommand("SELECT GM_Name FROM GorohM WHERE GM_code = @Code", DBYear)
        cmdGrp.Parameters.AddWithValue("@Code", txtGrpMoshtari1.Text)
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            txtGrpMoshtariName1.Text = ""
            readerGrp.Read()
            txtGrpMoshtariName1.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    Private Sub txtGrpMoshtari2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrpMoshtari2.Leave
        If txtGrpMoshtari2.Text = "" Then
            txtGrpMoshtariName2.Text = ""
            Exit Sub
        End If

        Dim cmdGrp As SqlCommand

        ' Same lookup as txtGrpMoshtari1_Leave, for the upper customer-group bound.
        cmdGrp = New SqlCommand("SELECT GM_Name FROM GorohM WHERE GM_code = @Code", DBYear)
        cmdGrp.Parameters.AddWithValue("@Code", txtGrpMoshtari2.Text)
        Dim readerGrp As SqlDataReader = cmdGrp.ExecuteReader

        Try
            txtGrpMoshtariName2.Text = ""
            readerGrp.Read()
            txtGrpMoshtariName2.Text = readerGrp(0)
        Catch
        End Try

        readerGrp.Close()
    End Sub

    ''' <summary>
    ''' Only the warehouse box can block the report. For example, if txtAnbar holds "5" and no
    ''' active warehouse 5 exists, its name is "", so a message is shown, focus returns to the box
    ''' and False is returned. Invalid codes in other boxes are not reported; their filters are
    ''' simply left out because their name boxes are empty.
    ''' </summary>
    Private Function CheckInformation()
        If txtAnbar.Text <> "" And txtAnbarName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد انبار معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            txtAnbar.Focus()

        Else
            ' An empty warehouse code also passes, meaning no warehouse filter.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Prepares every field that OpenReport reads and then calls it on the UI thread. Users without
    ''' U_List access, or with an invalid warehouse code, stop here before any query runs.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        If CheckInformation() = False Then
            Exit Sub
        End If

        ' Each filter is included only when its name box is filled, i.e. when the code was
        ' resolved. The code boxes themselves are not checked here. A date bound is included when
        ' its masked text has no "_" left. InStr returns 0 for a complete date and a positive
        ' position while any placeholder remains, so a half-typed date drops that bound instead of
        ' sending a partial value.
        WhereCluse = IIf(txtAnbarName.Text <> "", " and F_Anbar = @Anbar", "") & _
                        IIf(txtMarkzName.Text <> "", " and F_Mrkaz = @Markaz", "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= @DateFrom", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= @DateTo", "")

        ' In product-group and product modes the subqueries receive the customer bounds, because
        ' OpenReport's outer query applies the product bounds directly on Kala. In person mode it
        ' is the reverse: the outer query filters customers, and the subqueries here receive the
        ' product bounds.
        If rdbgroup.Checked Then
            WhereCluse += IIf(txtGrpMoshtariName1.Text <> "", " and M_Goroh >= @GrpMoshtari1", "") & _
                            IIf(txtGrpMoshtariName2.Text <> "", " and M_Goroh <= @GrpMoshtari2", "") & _
                            IIf(txtMoshtariName1.Text <> "", " and F_Moshtari >= @Moshtari1", "") & _
                            IIf(txtMoshtariName2.Text <> "", " and F_Moshtari <= @Moshtari2", "")

        ElseIf rdbKala.Checked Then
            WhereCluse += IIf(txtGrpMoshtariName1.Text <> "", " and M_Goroh >= @GrpMoshtari1", "") & _
                             IIf(txtGrpMoshtariName2.Text <> "", " and M_Goroh <= @GrpMoshtari2", "") & _
                             IIf(txtMoshtariName1.Text <> "", " and F_Moshtari >= @Moshtari1", "") & _
                             IIf(txtMoshtariName2.Text <> "", " and F_Moshtari <= @Moshtari2", "")
        Else
            WhereCluse += IIf(txtGrpKalaName1.Text <> "", " and K_Goroh >= @GrpKala1", "") & _
                           IIf(txtGrpKalaName2.Text <> "", " and K_Goroh <= @GrpKala2", "") & _
                           IIf(txtKalaName1.Text <> "", " and FK_Kala >= @Kala1", "") & _
                           IIf(txtKalaName2.Text <> "", " and FK_Kala <= @Kala2", "")
        End If

        ' The subqueries join only Factor1 and Factor2. Product-group and product modes need
        ' Moshtari for M_Goroh, and person mode needs Kala for K_Goroh, so the join is added only
        ' when those group bounds are set.
        If (rdbgroup.Checked Or rdbKala.Checked) And (txtGrpMoshtariName1.Text <> "" Or txtGrpMoshtariName2.Text <> "") Then
            JoinString = "Join Moshtari On F_Moshtari = M_Code "
        ElseIf rdbAshkhas.Checked And (txtGrpKalaName1.Text <> "" Or txtGrpKalaName2.Text <> "") Then
            JoinString = "Join Kala On FK_Kala = K_Code "
        Else
            JoinString = ""
        End If

        ' Captions use the raw codes, not the names. LTrim makes an all-space box count as empty.
        ' A five-space gap is inserted only when both the text so far and the new piece are
        ' non-empty. For example, group-from "3" and product-to "20" give the from-group label
        ' with 3, five spaces, then the to-product label with 20.
        fromToKala = IIf(LTrim(txtGrpKala1.Text) <> "", "از گروه کالا: " & txtGrpKala1.Text, "")
        Dim Ttext As String

        Ttext = IIf(LTrim(txtGrpKala2.Text) <> "", "تا گروه کالا: " & txtGrpKala2.Text, "")
        fromToKala += IIf(fromToKala <> "" And Ttext <> "", "     ", "") & Ttext

        Ttext = IIf(LTrim(txtKala1.Text) <> "", "از کالا: " & txtKala1.Text, "")
        fromToKala += IIf(fromToKala <> "" And Ttext <> "", "     ", "") & Ttext

        Ttext = IIf(LTrim(txtKala2.Text) <> "", "تا کالا: " & txtKala2.Text, "")
        fromToKala += IIf(fromToKala <> "" And Ttext <> "", "     ", "") & Ttext


        ' The customer caption tests the codes without trimming, unlike the product caption above.
        fromToMoshtari = IIf(txtGrpMoshtari1.Text <> "", "از گروه مشتری: " & txtGrpMoshtari1.Text, "")

        Ttext = IIf(txtGrpMoshtari2.Text <> "", "تا گروه مشتری: " & txtGrpMoshtari2.Text, "")
        fromToMoshtari += IIf(fromToMoshtari <> "" And Ttext <> "", "     ", "") & Ttext

        Ttext = IIf(txtMoshtari1.Text <> "", "از مشتری: " & txtMoshtari1.Text, "")
        fromToMoshtari += IIf(fromToMoshtari <> "" And Ttext <> "", "     ", "") & Ttext

        Ttext = IIf(txtMoshtari2.Text <> "", "تا مشتری: " & txtMoshtari2.Text, "")
        fromToMoshtari += IIf(fromToMoshtari <> "" And Ttext <> "", "     ", "") & Ttext

        ' Uses Trim on the code to decide whether a visitor is set, but shows the looked-up name.
        vizitor = IIf(txtvizitor.Text.Trim <> "", "ویزیتور:" & txtVizitorName.Text, "")


        ' Starts the loading indicator under the title "فروش". The returned item is kept so
        ' OpenReport can end it.
        indxRpt = frmMain.StartLoadReport("فروش")
        OpenReport()

    End Sub

    ''' <summary>
    ''' Builds and runs one of three queries chosen by the radio buttons. Every outer row gets four
    ''' correlated subqueries. NumF and SumF sum FK_Num and FK_Num*FK_Mab over lines whose F_Kind
    ''' equals kindF. NumM and SumM do the same for kind. All four repeat WhereCluse, JoinString and
    ''' the optional visitor condition. The outer rows are limited to keys that have at least one
    ''' line of either kind passing WhereCluse.
    ''' </summary>
    Private Sub OpenReport()

        Try
            Dim cmd As New SqlDataAdapter("", DBYear)
            ' rdbKhrid selects which pair of F_Kind values is summed: 1 and 14 when checked,
            ' otherwise 10 and 6. These are fixed strings, so they are concatenated into the SQL
            ' rather than passed as parameters.
            Dim kindF As String = IIf(rdbKhrid.Checked, "1", "10")
            Dim kind As String = IIf(rdbKhrid.Checked, "14", "6")

            ' Group mode. The alias K_Code on GK_Code does not affect the subqueries: "FK_Kala =
            ' K_Code" binds to dbo.Kala.K_Code from the outer FROM. Expr2 keeps the product code
            ' in each row, so DISTINCT collapses the per-line join duplicates into one row per
            ' product, tagged with its group code and name. Each optional outer condition ends
            ' with " and ", so the fixed K_Code In (...) always completes the WHERE clause. With
            ' no filters it reads "Where  K_Code In (...)".
            If rdbgroup.Checked = True Then
                cmd.SelectCommand.CommandText = " Select DISTINCT GK_Code as K_Code,  dbo.GorohK.GK_Name as  K_Name ,'', " & _
                                                "(Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kindF & _
                                                "  and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumF " & _
                                                ", (Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kind & _
                                                " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumM " & _
                                                ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kindF & _
                                                " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumF " & _
                                                ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kind & _
                                                " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumM " & _
                                                ", dbo.Kala.K_Code AS Expr2" & _
                                                " FROM          dbo.Kala INNER JOIN " & _
                                                "  dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN " & _
                                                "   dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor  INNER JOIN " & _
                                                 "  dbo.GorohK ON dbo.Kala.K_Goroh = dbo.GorohK.GK_Code " & _
                                                " Where " & IIf(txtvizitor.Text <> "", "  F_porsant = @Vizitor and ", "") & _
                                                IIf(txtGrpKalaName1.Text <> "", "K_Goroh >= @GrpKala1 and ", "") & _
                                                IIf(txtGrpKalaName2.Text <> "", "K_Goroh <= @GrpKala2 and ", "") & _
                                                IIf(txtKalaName1.Text <> "", "K_Code >= @Kala1 and ", "") & _
                                                IIf(txtKalaName2.Text <> "", "K_Code <= @Kala2 and ", "") & _
                                                " K_Code In (Select FK_Kala From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind In (" & kindF & ", " & kind & ") " & WhereCluse & ")"

            ElseIf rdbKala.Checked = True Then
                ' Product mode. Like group mode but without GorohK: one row per product with its
                ' unit K_Vahed. The inner join through Factor2 and Factor1 repeats a product once
                ' per invoice line, and DISTINCT removes those repeats because the subquery totals
                ' are the same on each repeat. The join also makes F_porsant available to the
                ' outer visitor condition.
                cmd.SelectCommand.CommandText = " Select DISTINCT  K_Code, K_Name, K_Vahed , (Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kindF & "  and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumF " & _
                                                ", (Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kind & " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumM " & _
                                                ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kindF & " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumF " & _
                                                ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind = " & kind & " and FK_Kala = K_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumM " & _
                                                " FROM         dbo.Kala INNER JOIN " & _
                                                "  dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN " & _
                                                "   dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor " & _
                                                " Where " & IIf(txtvizitor.Text <> "", "  F_porsant = @Vizitor and ", "") & _
                                                IIf(txtGrpKalaName1.Text <> "", "K_Goroh >= @GrpKala1 and ", "") & _
                                                IIf(txtGrpKalaName2.Text <> "", "K_Goroh <= @GrpKala2 and ", "") & _
                                                IIf(txtKalaName1.Text <> "", "K_Code >= @Kala1 and ", "") & _
                                                IIf(txtKalaName2.Text <> "", "K_Code <= @Kala2 and ", "") & _
                                                " K_Code In (Select FK_Kala From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                                " Where F_Kind In (" & kindF & ", " & kind & ") " & WhereCluse & ")"

            Else
                ' Person mode. One row per customer. M_Hmkar values 1, 0 and 2 map to fixed
                ' labels, and any other value maps to ''. Only Factor1 is joined in the outer
                ' query, and the subqueries correlate on F_Moshtari = M_Code. JoinString joins
                ' Kala here when product-group bounds are set, so WhereCluse can test K_Goroh.
                cmd.SelectCommand.CommandText = " Select DISTINCT  M_Code, M_Name, Case M_Hmkar When 1 Then 'همکار' When 0 Then 'مشتری' When 2 Then 'عمده' Else '' End AS Kind, " & _
                                              "M_Goroh , (Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                              " Where F_Kind = " & kindF & " and F_Moshtari = M_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumF " & _
                                              ", (Select Sum(FK_Num) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                              " Where F_Kind = " & kind & " and F_Moshtari = M_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As NumM " & _
                                              ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                              " Where F_Kind = " & kindF & " and F_Moshtari = M_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumF " & _
                                              ", (Select Sum(FK_Num*FK_Mab) From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                              " Where F_Kind = " & kind & " and F_Moshtari = M_Code" & WhereCluse & IIf(txtvizitor.Text <> "", " and F_porsant = @Vizitor", "") & ") As SumM " & _
                                              " From  dbo.Moshtari INNER JOIN " & _
                                              "                     dbo.Factor1 ON dbo.Moshtari.M_Code = dbo.Factor1.F_Moshtari " & _
                                              " Where  " & IIf(txtvizitor.Text <> "", "  F_porsant = @Vizitor and ", "") & _
                                              IIf(txtGrpMoshtariName1.Text <> "", "M_Goroh >= @GrpMoshtari1 and ", "") & _
                                              IIf(txtGrpMoshtariName2.Text <> "", "M_Goroh <= @GrpMoshtari2 and ", "") & _
                                              IIf(txtMoshtariName1.Text <> "", "M_Code >= @Moshtari1 and ", "") & _
                                              IIf(txtMoshtariName2.Text <> "", "M_Code <= @Moshtari2 and ", "") & _
                                              " M_Code In (Select F_Moshtari From Factor1 Join Factor2 On F_Factor = FK_Factor " & JoinString & _
                                              " Where F_Kind In (" & kindF & ", " & kind & ") " & WhereCluse & ")"

            End If

            ' All thirteen parameters are added whichever query was built, so the SQL text may
            ' reference any subset of them. Val turns empty or non-numeric text into 0 and reads
            ' leading digits, e.g. Val("12a") = 12. The date bounds are passed as the raw mask
            ' text.
            With cmd.SelectCommand.Parameters
                .AddWithValue("@Anbar", Val(txtAnbar.Text))
                .AddWithValue("@Markaz", Val(txtMarkz.Text))
                .AddWithValue("@DateFrom", txtDateFrom.Text)
                .AddWithValue("@DateTo", txtDateTo.Text)
                .AddWithValue("@GrpKala1", Val(txtGrpKala1.Text))
                .AddWithValue("@GrpKala2", Val(txtGrpKala2.Text))
                .AddWithValue("@Kala1", Val(txtKala1.Text))
                .AddWithValue("@Kala2", Val(txtKala2.Text))
                .AddWithValue("@GrpMoshtari1", Val(txtGrpMoshtari1.Text))
                .AddWithValue("@GrpMoshtari2", Val(txtGrpMoshtari2.Text))
                .AddWithValue("@Moshtari1", Val(txtMoshtari1.Text))
                .AddWithValue("@Moshtari2", Val(txtMoshtari2.Text))
                .AddWithValue("@Vizitor", Val(txtvizitor.Text))
            End With

            Dim ds As New DataSet

            cmd.Fill(ds)

            ' SUM over no matching lines yields NULL, and DBNull.ToString is "", so such cells
            ' become 0. For example, a product sold only under kindF gets NumM = 0 and SumM = 0
            ' instead of blanks.
            For Each row As DataRow In ds.Tables(0).Rows
                If row.Item("NumF").ToString = "" Then
                    row.Item("NumF") = 0
                End If

                If row.Item("NumM").ToString = "" Then
                    row.Item("NumM") = 0
                End If

                If row.Item("SumF").ToString = "" Then
                    row.Item("SumF") = 0
                End If

                If row.Item("SumM").ToString = "" Then
                    row.Item("SumM") = 0
                End If
            Next

            ' A single ParameterValues and ParameterDiscreteValue pair is reused for every report
            ' parameter below: the value is set, added to the collection, and applied to the named
            ' field in turn.
            Dim vurparams As New CrystalDecisions.Shared.ParameterValues
            Dim vDiscreteParam As New CrystalDecisions.Shared.ParameterDiscreteValue
            ' Only the selected report class is constructed.
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(rdbgroup.Checked, New rptStrForoshGroupKala(), If(rdbKala.Checked, New rptStrForoshKala(), New rptStrForoshMoshtari()))
            'Set ‌Report DataSource
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            'Send Parameters ‌Values To Report

            vDiscreteParam.Value = kindF
            vurparams.Add(vDiscreteParam)
            ' Each field name must exist in the chosen report. A missing one throws and lands in
            ' the Catch, so no report is shown.
            rpt.DataDefinition.ParameterFields("pvKind").ApplyCurrentValues(vurparams)

            ' The warehouse and center parameters receive the looked-up names. They are empty when
            ' no valid code was resolved, matching the SQL filters above.
            vDiscreteParam.Value = txtAnbarName.Text
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("Anbar").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = txtMarkzName.Text
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("Markaz").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = fromToKala
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("FromToKala").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = vizitor
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("pvVizitor").ApplyCurrentValues(vurparams)


            vDiscreteParam.Value = fromToMoshtari
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("FromToMoshtari").ApplyCurrentValues(vurparams)


            ' The date parameters follow the same "_" rule as WhereCluse, so an incomplete date
            ' prints as blank just as it is left out of the query.
            vDiscreteParam.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = KindVahed.K_Float
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = KindVahed.K_RGHM
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(vurparams)

            ' The print timestamp comes from clsGeneralModule.DateTime at the moment the report is
            ' built.
            vDiscreteParam.Value = الماس.clsGeneralModule.DateTime()
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(vurparams)

            ' The company name is shown only when the PM_Title flag in Prn_Msg.rowStr is true.
            vDiscreteParam.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(vurparams)
            ' The header text is used when PM_up_Yes is set. Otherwise a single space is sent, not
            ' an empty string.
            If Prn_Msg.rowStr("PM_up_Yes") Then
                vDiscreteParam.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                vDiscreteParam.Value = " "
            End If
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(vurparams)

            vDiscreteParam.Value = ""
            ' The footer defaults to an empty string and is replaced by PM_dn_txt only when
            ' PM_dn_Yes is set.
            If Prn_Msg.rowStr("PM_dn_Yes") Then
                vDiscreteParam.Value = Prn_Msg.rowStr("PM_dn_txt")
            End If
            vurparams.Add(vDiscreteParam)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(vurparams)

            ' The viewer is opened non-modally with export enabled. The loading indicator is ended
            ' before Show. Setting f to Nothing only drops this local reference; the shown form
            ' stays open.
            Dim f As New sysViewReport("")
            f.CrView.ShowExportButton = True
            f.CrView.ReportSource = rpt
            f.Text = "فروش"

            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            f.Show()
            f = Nothing

        Catch ex As Exception

            ' Any failure in building, filling or binding still ends the loading indicator before
            ' the error message, so the indicator is never left running.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

        ' Runs after both the success and the error path.
        newThread = Nothing

    End Sub

    Private Sub txtDateFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load

    End Sub

    Private Sub txtDateTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub


    Private Sub txtMoshtari2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMoshtari2.Load

    End Sub

    ''' <summary>
    ''' Visitors are resolved from the Moshtari table with M_Log = 1, the same query used for
    ''' customers. An unmatched code leaves txtVizitorName empty, but the visitor filter in
    ''' OpenReport still applies because it checks txtvizitor itself.
    ''' </summary>
    Private Sub txtvizitor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvizitor.Leave
        If txtvizitor.Text = "" Then
            txtVizitorName.Text = ""
            Exit Sub
        End If

        Dim cmdMoshtari As SqlCommand

        cmdMoshtari = New SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_code = @Code", DBYear)
        cmdMoshtari.Parameters.AddWithValue("@Code", txtvizitor.Text)
        ' Like the other Leave handlers, this needs DBYear already open, because ExecuteReader
        ' sits outside the Try.
        Dim readerMoshtari As SqlDataReader = cmdMoshtari.ExecuteReader

        Try
            txtVizitorName.Text = ""
            readerMoshtari.Read()
            ' A missing row or a NULL name throws into the empty Catch, leaving the name cleared
            ' by the line above.
            txtVizitorName.Text = readerMoshtari(0)
        Catch
        End Try

        readerMoshtari.Close()
    End Sub

    Private Sub txtvizitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvizitor.Load

    End Sub
End Class
