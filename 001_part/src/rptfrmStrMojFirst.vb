' Builds and shows a Crystal report of rows from KalaM joined to Kala, filtered by an optional
' K_Goroh range and an optional KM_Anbar code taken from the form. Clicking btnReport registers a
' loading entry with frmMain. OpenReport then fills a DataSet from the SQL that GetCommandText
' builds and binds it to one of two report classes chosen by K_Vahed. It sets the header, footer
' and caption parameters and opens a sysViewReport window. The Leave and popup Closed handlers
' look each typed code up in GorohK or Anbar and fill the matching title box, whose text later
' goes into the report's captions.
Imports Class_Library.MessageBox
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Public Class rptfrmStrMojFirst


    ''' <summary>
    ''' PopupMenuFGrp and PopupMenuTGrp fill the lower and upper group bounds, and PopupMenu fills
    ''' cmbAnbar. Each is created anew on its drop-down and disposed in its own Closed handler.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Holds the entry returned by StartLoadReport while a report is being produced. While it is
    ''' not Nothing, further clicks are ignored. Each exit path inside OpenReport passes it to
    ''' EndLoadReport and sets it back to Nothing.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As Threading.Thread

    ''' <summary>
    ''' Pre-fills the Anbar fields when exactly one flagged Anbar row exists.
    ''' </summary>
    Private Sub rptfrmStrMojFirst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForAnbarCount()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report marked as still loading blocks a second run.
        If Not indxRpt Is Nothing Then Exit Sub
        ' Users without U_List access get a message, and no loading entry is created.
        If Not الماس.clsGeneralModule.sysAccess.U_List Then Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information) : Exit Sub
        indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("موجودي اول دوره كالا")
        OpenReport()
    End Sub
    ''' <summary>
    ''' Only parameter placeholders go into the SQL. OpenReport adds the values under the same three
    ''' non-empty tests, so the two methods must stay in step.
    ''' </summary>
    Private Function GetCommandText() As String
        Dim str As String

        ' With K_Vahed = 2 the query also returns MojKol and Zarib, the extra columns bound by
        ' rptStrMojFirst. Any other value uses the shorter list for rptStrMojFirst_1Vahed.
        If الماس.clsGeneralModule.KindVahed.K_Vahed = 2 Then  '---  if 2 Vahed is open
            str = " SELECT KM_Anbar as CodeAnbar, KM_Code as Code, K_Name as Name, K_Vahed as Vahed, KM_Moj as Moj, KM_Arzesh as Arzesh " & _
                  ", KM_MojKol as MojKol, K_Zarib as Zarib  FROM KalaM JOIN Kala ON KM_Code = K_Code "
        Else
            str = " SELECT KM_Anbar as CodeAnbar, KM_Code as Code, K_Name as Name, K_Vahed as Vahed, KM_Moj as Moj, KM_Arzesh as Arzesh" & _
                " FROM KalaM JOIN Kala ON KM_Code = K_Code "
        End If

        ' Each non-empty filter appends a condition ending in "and ". For example, with txtFromGrp
        ' and cmbAnbar filled, str2 becomes " Where  K_Goroh >= @FromGrp and  KM_Anbar = @Anbar
        ' and ".
        Dim str2 As String = " Where " & _
                             IIf(txtFromGrp.Text <> "", " K_Goroh >= @FromGrp and ", "") & _
                             IIf(txtToGrp.Text <> "", " K_Goroh <= @ToGrp and ", "") & _
                             IIf(cmbAnbar.Text <> "", " KM_Anbar = @Anbar and ", "")

        ' With no filter, str2 is still exactly " Where " and nothing is appended, so every joined
        ' row is selected. Otherwise the trailing "and " is cut so the clause ends on the last
        ' condition.
        If str2 <> " Where " Then
            If str2.Substring(Len(str2) - 4, 4) = "and " Then
                str2 = str2.Substring(0, Len(str2) - 4)
            End If
            str += str2
        End If
        Return str
    End Function
    ''' <summary>
    ''' Runs the query on DBYear and stops with a message if the query fails or returns no rows.
    ''' Otherwise it builds the report and opens the viewer. Each of these branches ends the loading
    ''' entry so btnReport can run again.
    ''' </summary>
    Private Sub OpenReport()
        Dim DA As New Data.SqlClient.SqlDataAdapter(GetCommandText, الماس.clsGeneralModule.DBYear)
        ' Parameters are added under the same Text <> "" tests used in GetCommandText, so every
        ' placeholder in the SQL gets a value.
        If txtFromGrp.Text <> "" Then DA.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
        If txtToGrp.Text <> "" Then DA.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)
        If cmbAnbar.Text <> "" Then DA.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
        Dim mydataset As New DataSet
        Try
            DA.Fill(mydataset)
        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Exit Sub
        End Try

        If mydataset.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
        Else
            Dim pv As New CrystalDecisions.Shared.ParameterValues, p As New CrystalDecisions.Shared.ParameterDiscreteValue
            ' Only the report class matching K_Vahed is created.
            Dim myreport As ReportDocument = If(الماس.clsGeneralModule.KindVahed.K_Vahed = 2, New rptStrMojFirst, New rptStrMojFirst_1Vahed)
            Try
                ' The result table is bound to the report's first table, so the SELECT aliases
                ' must match the field names that report expects.
                myreport.Database.Tables(0).SetDataSource(mydataset.Tables(0))

                p.Value = الماس.clsGeneralModule.KindVahed.K_Float
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(pv)

                p.Value = الماس.clsGeneralModule.KindVahed.K_RGHM
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(pv)

                ' A range caption joins code and title. For example, code 10 gives "10 / "
                ' followed by txtTitleFromGrp. An empty bound gives an empty caption.
                p.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(pv)

                p.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(pv)


                ' With no cmbAnbar code, a fixed caption is printed instead of a code and title.
                p.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(pv)


                ' The header, top text and bottom text follow the PM_ flags in Prn_Msg.rowStr. A
                ' disabled flag sends a single space rather than an empty string.
                If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_Title") = True Then
                    p.Value = الماس.clsGeneralModule.sysLogin.CompanyName
                Else
                    p.Value = " "
                End If

                pv.Add(p)
                myreport.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pv)

                If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_up_Yes") = True Then
                    p.Value = الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_up_txt")
                Else
                    p.Value = " "
                End If

                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pv)

                If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then
                    p.Value = الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_dn_txt")
                Else
                    p.Value = " "
                End If
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pv)

                p.Value = الماس.clsGeneralModule.sysInfo.today
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(pv)

                ' Bold receives 1 when PM_Big is True and 0 otherwise.
                If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_Big") = True Then
                    p.Value = 1
                Else
                    p.Value = 0
                End If
                pv.Add(p)
                myreport.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(pv)


                ' The loading entry is ended before Show. After the window opens, only the local
                ' viewer reference is dropped.
                Dim viewer As New الماس.sysViewReport("")
                viewer.CrView.ReportSource = myreport
                viewer.Text = Me.Text
                الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                viewer.Show()
                viewer = Nothing
            Catch ex As Exception
                ' A failure while setting parameters or opening the viewer turns off the wait
                ' cursor and ends the loading entry. It then shows the exception text.
                Me.UseWaitCursor = False
                الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Finally
            End Try
            newThread = Nothing
        End If

    End Sub
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub

    ''' <summary>
    ''' The code and title are copied only when the dialog returned a code, so cancelling keeps the
    ''' previous values. The dialog is disposed in both cases.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbAnbar.Text = PopupMenu.returnCode
            txtAnbar.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    ''' <summary>
    ''' Checks a typed code against Anbar. ExecuteReader needs DBYear to be open already, because
    ''' nothing here opens it.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
        Else
            Dim sqlcmd As New Data.SqlClient.SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", الماس.clsGeneralModule.DBYear)
            sqlcmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
            Dim mydata As Data.SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            Try
                ' When no row matches, Read returns False and reading Item throws, so the Catch
                ' clears both boxes. A match replaces the typed text with the stored A_Code.
                mydata.Read()
                txtAnbar.Text = mydata.Item(1)
                cmbAnbar.Text = mydata.Item(0)
            Catch
                cmbAnbar.Text = ""
                txtAnbar.Text = ""
            End Try
            ' The reader is closed on both outcomes, so the connection is free for the next
            ' command.
            mydata.Close()
        End If
    End Sub
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 2, txtFromGrp)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 8, txtToGrp)
    End Sub
    ''' <summary>
    ''' After a pick, txtFromGrp_Leave reads the group again from GorohK, so the code and title
    ''' shown come from the table.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike cmbAnbar_Leave, a code with no GorohK row stays as typed and is still used as a
    ''' filter. Its title ends up empty, because it is cleared before the read that fails.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
        Else
            Dim sqlcmd As New Data.SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
            sqlcmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
            Dim mydata As Data.SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            Try
                txtTitleFromGrp.Text = ""
                mydata.Read()
                txtTitleFromGrp.Text = mydata.Item(0)
                txtFromGrp.Text = mydata.Item(1)
            Catch
            End Try
            mydata.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as txtFromGrp_Leave, applied to the upper bound and its title box.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
        Else
            Dim sqlcmd As New Data.SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
            sqlcmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
            Dim mydata As Data.SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            Try
                txtTitleToGrp.Text = ""
                mydata.Read()
                txtTitleToGrp.Text = mydata.Item(0)
                txtToGrp.Text = mydata.Item(1)
            Catch
            End Try
            mydata.Close()
        End If
    End Sub
    ''' <summary>
    ''' Fills cmbAnbar and txtAnbar only when exactly one Anbar row has A_Flag = 1. With none or
    ''' several, the box stays empty, so the report covers every KM_Anbar value unless the user
    ''' picks one. Query errors are ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim sqlDa As New Data.SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", الماس.clsGeneralModule.DBYear)
        Dim mydataset As New DataSet
        Try
            sqlDa.Fill(mydataset)
            If mydataset.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = mydataset.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = mydataset.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try

    End Sub

    Private Sub cmbAnbar_Load(sender As System.Object, e As System.EventArgs) Handles cmbAnbar.Load

    End Sub
End Class
