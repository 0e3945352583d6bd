' Collects filter choices on a form, builds a parameterised SQL query over Factor1 joined to
' Moshtari and Factor2, and shows the rows in the rptStrPorsant Crystal report. Each code combo
' box (cmbAnbar, cmbMarkaz, cmbPrsn, cmbPPrsn) is paired with a title text box. A lookup dialog
' fills both boxes on DropDown and Closed, and the Leave handlers check a typed code against its
' table, clearing both boxes when no row matches. On load both kind items are checked, and Markaz
' and Anbar are pre-filled when only one flagged row exists. The report button checks print
' rights, registers a loading entry with frmMain and calls OpenReport, which ends that entry on
' every exit path.
Imports الماس
Imports الماس.clsGeneralModule

Public Class rptfrmStrPorsant
    ''' <summary>
    ''' Each popup field is WithEvents, so assigning a new dlgAccMenuCode in a DropDown handler
    ''' rebinds the matching Closed handler to that instance.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    ''' <summary>
    ''' Item returned by frmMain.StartLoadReport. OpenReport passes it back to frmMain.EndLoadReport
    ''' and clears it on the no-data, success and error paths.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    ''' <summary>
    ''' In this class it is only ever set to Nothing, at the exits of OpenReport.
    ''' </summary>
    Dim newThread As Threading.Thread

    ''' <summary>
    ''' Returns False and moves focus to cmbPPrsn when it is empty.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If cmbPPrsn.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان كالا را وارد نمایید")
            cmbPPrsn.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' The check comes before StartLoadReport, so a refused user leaves no loading entry to
        ' end.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید")
            Exit Sub
        End If

        indxRpt = frmMain.StartLoadReport("پورسانت")
        OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            Dim Filter As String
            With Me
                ' Each filled filter adds a condition ending in 'and ', so the kind group can
                ' follow directly. A date joins only when its text contains no underscore. The
                ' group opens with ' ( ' and lists the checked kinds; with both checked it reads '
                ' ( F_Kind = 10   Or  F_Kind = 6 '.
                Filter = " Where " + IIf(Not .cmbAnbar.Text = "", " F_Anbar = @Anbar and ", "") + _
                IIf(Not .cmbMarkaz.Text = "", " F_Mrkaz = @Markaz and ", "") + _
                IIf(Not .cmbPrsn.Text = "", " F_Moshtari = @Prsn and ", "") + _
                IIf(Not .cmbPPrsn.Text = "", " F_Porsant = @PPrsn and ", "") + _
                IIf(InStr(.txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") & _
                IIf(InStr(.txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and ", "") & _
                " ( " & IIf(.chSadere.GetItemChecked(0), " F_Kind = 10  " + " Or ", "") & _
                IIf(.chSadere.GetItemChecked(1), " F_Kind = 6 ", "")
            End With

            ' With only kind 10 checked the text ends in ' Or ', which is cut before the group is
            ' closed. With only kind 6 checked nothing is cut.
            If Filter.Substring(Len(Filter) - 4, 4) = " Or " Then Filter = Filter.Substring(0, Len(Filter) - 4)
            Filter = Filter + " ) "

            ' All six parameters are added whatever the filter holds, so the command text can
            ' refer to any of them.
            Dim DAdapter As New SqlClient.SqlDataAdapter("", DBYear)
            DAdapter.SelectCommand.Parameters.AddWithValue("@Anbar", Me.cmbAnbar.Text)
            DAdapter.SelectCommand.Parameters.AddWithValue("@Markaz", Me.cmbMarkaz.Text)
            DAdapter.SelectCommand.Parameters.AddWithValue("@Prsn", Me.cmbPrsn.Text)
            DAdapter.SelectCommand.Parameters.AddWithValue("@PPrsn", Me.cmbPPrsn.Text)
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateFrom", Me.txtDateFrom.Text)
            DAdapter.SelectCommand.Parameters.AddWithValue("@DateTo", Me.txtDateTo.Text)
            ' Factor2 supplies no columns. Joining it keeps only Factor1 rows with at least one
            ' matching Factor2 row, and Distinct collapses the repeats that extra matches produce.
            ' The CASE turns F_Kind into a label, with an empty string for unlisted kinds.
            DAdapter.SelectCommand.CommandText = " SELECT   Distinct " + _
            " dbo.Factor1.F_Date AS Date, " + _
            "  CASE F_Kind WHEN 1 THEN 'فاكتور خرید' " + _
            "WHEN 2 " + _
            "THEN 'انتقال كالا(رسیده)  ' " + _
            " WHEN 3 " + _
            "THEN ' حواله تعدیل اضافه انبار' " + _
            "WHEN 4 " + _
            "THEN ' قبض برگشت مصرف كالا' " + _
            " WHEN 5 THEN 'رسید تولید' " + _
            "WHEN 6 THEN 'مرجوع فاكتور فروش' " + _
            " WHEN 7 THEN 'رسید انبار' " + _
            "WHEN 10 " + _
            "THEN 'فاكتور فروش' " + _
            " WHEN 11 " + _
            "THEN 'حواله انتقالی كالا (ارسالی) ' " + _
            "WHEN 12 " + _
            "THEN 'حواله تعدیل كسری انبار ' " + _
            "WHEN 13 THEN 'حواله مصرف كالا ' " + _
            "WHEN 14 " + _
            "THEN 'مرجوع فاكتور خرید ' " + _
            " WHEN 15 " + _
            "THEN 'فروش امانی' " + _
            "WHEN 16 " + _
            "THEN 'حواله انبار' " + _
            "WHEN 20 " + _
            "THEN  'پیش فاكتور فروش ' " + _
            " WHEN 21 " + _
            "THEN 'سفارش خرید كالا' " + _
            "ELSE " + _
            "'' END AS KindP,   dbo.Factor1.F_No AS NoP, dbo.Moshtari.M_Name AS NamePrsn,  dbo.Factor1.F_MabKol as F_Mab   , F_MabPorsant as P_Mab " + _
            " FROM Factor1 " + _
            " INNER JOIN  dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code" + _
            "  INNER JOIN  dbo.Factor2 ON dbo.Factor1.F_Factor = dbo.Factor2.FK_Factor "

            ' Don't remove spaces at begining and end of line.

            If Not Filter = " Where " Then
                ' When no kind is checked the group is the empty ' (  ) '. It is replaced by both
                ' kinds, so the report then covers 10 and 6 as if both were ticked.
                If Filter.Substring(Len(Filter) - 6, 6) = " (  ) " Then
                    Filter = Filter.Substring(0, Len(Filter) - 6)
                    Filter = Filter + " ( F_Kind = 10 or F_Kind = 6 ) "
                ElseIf Filter.Substring(Len(Filter) - 4, 4) = "and " Then
                    Filter = Filter.Substring(0, Len(Filter) - 4)
                End If
                If Filter.Substring(Len(Filter) - 4, 4) = " Or " Then Filter = Filter.Substring(0, Len(Filter) - 4)
                DAdapter.SelectCommand.CommandText += Filter
            End If

            Dim Ds As New DataSet
            ' Fill runs the query on DBYear. Any SQL or connection error goes to the Catch, which
            ' ends the loading entry and shows the message.
            DAdapter.Fill(Ds)

            ' With no rows the user is told, the loading entry is ended, and the method returns
            ' before any report object is built.
            If Ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.OK)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing

                Exit Sub
            End If
            Dim Pv As New CrystalDecisions.Shared.ParameterValues
            Dim paramField01 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim Rpt As New rptStrPorsant
            ' The report's first table is bound directly to the fetched DataTable, so the aliases
            ' Date, KindP, NoP, NamePrsn, F_Mab and P_Mab are the names the report reads.
            Rpt.Database.Tables(0).SetDataSource(Ds.Tables(0))

            paramField01.Value = KindVahed.K_Float
            Pv.Add(paramField01)

            ' The same ParameterDiscreteValue and ParameterValues serve every report parameter.
            ' For each one the value is changed and added, then applied to the named field.
            Rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(Pv)

            With Me
                ' A date that still contains an underscore is sent as an empty string, matching
                ' the filter rule that left it out of the query.
                paramField01.Value = IIf(InStr(.txtDateFrom.Text, "_") = 0, .txtDateFrom.Text, "") : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(Pv)

                paramField01.Value = IIf(InStr(.txtDateTo.Text, "_") = 0, .txtDateTo.Text, "") : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(Pv)

                paramField01.Value = Me.txtPrsn.Text : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(Pv)

                ' An empty code gives an 'all' caption; otherwise the code and title are joined as
                ' 'code / title'.
                paramField01.Value = IIf(.cmbAnbar.Text = "", "همه انبارها", .cmbAnbar.Text & " / " & .txtAnbar.Text) : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(Pv)

                paramField01.Value = IIf(.cmbMarkaz.Text = "", "همه مراکز", .cmbMarkaz.Text & " / " & .txtMarkaz.Text) : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(Pv)

                paramField01.Value = Me.txtPPrsn.Text : Pv.Add(paramField01)
                Rpt.DataDefinition.ParameterFields("pvP_Prsn").ApplyCurrentValues(Pv)
            End With

            ' The company name appears only when PM_Title in Prn_Msg.rowStr is true; otherwise a
            ' single space is passed.
            paramField01.Value = IIf(Prn_Msg.rowStr.Item("PM_Title"), sysLogin.CompanyName, " ") : Pv.Add(paramField01)
            Rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(Pv)

            ' Header and footer text come from Prn_Msg.rowStr only when their Yes flags are set,
            ' else a single space.
            If Prn_Msg.rowStr.Item("PM_up_Yes") = True Then paramField01.Value = Prn_Msg.rowStr.Item("PM_up_txt") Else paramField01.Value = " "
            Pv.Add(paramField01)
            Rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(Pv)

            If Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then paramField01.Value = Prn_Msg.rowStr.Item("PM_dn_txt") Else paramField01.Value = " "
            Pv.Add(paramField01)
            Rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(Pv)

            ' PM_Big becomes 1 or 0 for the Bold parameter.
            If Prn_Msg.rowStr.Item("PM_Big") = True Then paramField01.Value = 1 Else paramField01.Value = 0
            Pv.Add(paramField01)
            Rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(Pv)

            'Here I create an Instance and show it.
            Dim Report As New sysViewReport("")
            Report.CrView.ShowExportButton = True
            Report.CrView.ReportSource = Rpt
            ' The loading entry is ended before the viewer is shown.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            Report.Show()
            Report = Nothing

        Catch ex As Exception
            ' A failure ends the loading entry the same way, so frmMain is not left showing a
            ' report in progress.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        ' This line is outside the Try, so the no-data Exit Sub skips it; that path clears
        ' newThread itself.
        newThread = Nothing
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        ' A new dialog is built on each DropDown, and the WithEvents field hooks its Closed event.
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, Me.cmbMarkaz)
    End Sub

    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode means nothing was chosen, and the current code and title are left as
        ' they are.
        If PopupMenuMarkaz.returnCode <> "" Then
            Me.txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            Me.cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        ' The dialog is disposed on every close; the next DropDown creates a fresh one.
        PopupMenuMarkaz.Dispose()
    End Sub

    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If Me.cmbMarkaz.Text = "" Then
            Me.txtMarkaz.Text = ""
            Return
        End If

        ' Markaz codes are looked up in DBBase, while the Anbar and Moshtari lookups use DBYear.
        Dim CMD As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code = @Code", DBBase)
        CMD.Parameters.AddWithValue("@Code", Me.cmbMarkaz.Text)
        Dim Reader As SqlClient.SqlDataReader = CMD.ExecuteReader()

        Try
            ' With no matching row, Read returns False and reading Item throws, so the Catch
            ' clears both boxes. On a match the code is rewritten as stored in the table.
            Reader.Read()
            Me.cmbMarkaz.Text = Reader.Item(0).ToString()
            Me.txtMarkaz.Text = Reader.Item(1).ToString()
        Catch
            Me.txtMarkaz.Text = ""
            Me.cmbMarkaz.Text = ""
        End Try

        Reader.Close()

    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, Me.cmbAnbar)
    End Sub

    Private Sub PopupMenu1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            Me.txtAnbar.Text = PopupMenu.returnTitle
            Me.cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If Me.cmbAnbar.Text = "" Then
            Me.txtAnbar.Text = ""
            Return
        End If

        ' Columns come name first and code second, the reverse of the Markaz lookup, and the Item
        ' indexes below follow that order.
        Dim CMD As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        CMD.Parameters.AddWithValue("@Code", Me.cmbAnbar.Text)
        Dim Reader As SqlClient.SqlDataReader = CMD.ExecuteReader()

        Try
            Me.txtAnbar.Text = ""
            Reader.Read()
            Me.txtAnbar.Text = Reader.Item(0).ToString()
            Me.cmbAnbar.Text = Reader.Item(1).ToString()
        Catch
            Me.txtAnbar.Text = ""
            Me.cmbAnbar.Text = ""
        End Try
        Reader.Close()
    End Sub

    Private Sub CheckForAnbarCount()

        ' Anbar is pre-filled only when exactly one row has A_Flag = 1. Zero or several rows leave
        ' the boxes untouched, and errors are ignored.
        Dim DAdapter As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim Ds As New DataSet
        Try
            DAdapter.Fill(Ds)
            If Ds.Tables(0).Rows.Count = 1 Then
                Me.cmbAnbar.Text = Ds.Tables(0).Rows(0).Item(0)
                Me.txtAnbar.Text = Ds.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try

    End Sub

    Private Sub CheckForMarkazCount()
        ' Same rule as CheckForAnbarCount, but it reads Markaz rows with Z_Flag = 1 from DBBase.
        Dim DAdapter As New SqlClient.SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim Ds As New DataSet
        Try
            DAdapter.Fill(Ds)
            If Ds.Tables(0).Rows.Count = 1 Then
                Me.cmbMarkaz.Text = Ds.Tables(0).Rows(0).Item(0)
                Me.txtMarkaz.Text = Ds.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try

    End Sub

    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        ' cmbPrsn and cmbPPrsn both pick from the Moshtari bank, but each has its own dialog field
        ' and Closed handler.
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 2, Me.cmbPrsn)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            Me.cmbPrsn.Text = PopupMenuPrsn.returnCode
            Me.txtPrsn.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If Me.cmbPrsn.Text = "" Then
            Me.txtPrsn.Text = ""
            Return
        End If

        Dim CMD As New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        CMD.Parameters.AddWithValue("@Code", Me.cmbPrsn.Text)
        Dim Reader As SqlClient.SqlDataReader = CMD.ExecuteReader()

        Try
            Reader.Read()
            ' Item values are assigned without ToString here. A failed read or conversion ends in
            ' the Catch, which clears both boxes.
            Me.cmbPrsn.Text = Reader.Item(0)
            Me.txtPrsn.Text = Reader.Item(1)
        Catch
            Me.cmbPrsn.Text = ""
            Me.txtPrsn.Text = ""
        End Try

        Reader.Close()
    End Sub

    Private Sub cmbKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPPrsn.DropDown
        ' Uses the Moshtari bank like cmbPrsn, so both filters choose from the same code list.
        PopupMenuKala = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 2, Me.cmbPPrsn)
    End Sub

    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnCode <> "" Then
            Me.cmbPPrsn.Text = PopupMenuKala.returnCode
            Me.txtPPrsn.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub

    Private Sub cmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPPrsn.Leave
        If Me.cmbPPrsn.Text = "" Then
            Me.txtPPrsn.Text = ""
            Return
        End If

        Dim CMD As New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        CMD.Parameters.AddWithValue("@Code", Me.cmbPPrsn.Text)
        Dim Reader As SqlClient.SqlDataReader = CMD.ExecuteReader()

        Try
            Reader.Read()
            Me.cmbPPrsn.Text = Reader.Item(0)
            Me.txtPPrsn.Text = Reader.Item(1)
        Catch
            Me.cmbPPrsn.Text = ""
            Me.txtPPrsn.Text = ""
        End Try

        Reader.Close()
    End Sub

    Private Sub Chekedlist()
        ' Checks items 0 and 1 of chSadere, which OpenReport reads as F_Kind 10 and F_Kind 6.
        For IntRowCheck As Integer = 0 To 1
            chSadere.SetItemChecked(IntRowCheck, True)
        Next
    End Sub
  
    ''' <summary>
    ''' Kinds are ticked first, then Markaz and Anbar are pre-filled. Each pre-fill runs
    ''' independently, and a failure in one does not stop the other.
    ''' </summary>
    Private Sub rptfrmStrKhasKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Chekedlist()
        CheckForMarkazCount()
        CheckForAnbarCount()
    End Sub

    Private Sub cmbPPrsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPPrsn.Load

    End Sub
End Class
