' Builds and shows a stock-on-hand report, either per item or per item group. On the report
' button, the form checks print permission and builds a parameterized SQL SELECT from the chosen
' options. It stores that text in the shared command and commandParams fields and reads an
' optional currency rate. OpenReport then fills a DataSet from DBYear, picks a Crystal report
' class and pushes the display parameters before showing the viewer. Option choices persist
' through SaveSetting/GetSetting under "rpt" plus the form name, and Load_Info restores them when
' the form loads. Popup pickers and Leave handlers turn typed warehouse and group codes into their
' names.
Imports الماس

Public Class rptfrmStrMojodi

#Region "private Sub"
    'Save Info
    Private Sub Save_Info()
        ' Setting "0" stores the quantity filter as a code: 0 all, 1 positive, 2 negative, 4
        ' greater-than, and 3 for anything else (the less-than option). Load_Info maps the same
        ' codes back, so both sides must change together.
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name, "0", IIf(rbAll.Checked, 0, IIf(rbPos.Checked, 1, IIf(rbNeg.Checked, 2, IIf(rbbig.Checked, 4, 3)))))
        ' 0 means without price; any other state is stored as 1.
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name, "1", IIf(WOPrice.Checked, 0, 1))
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name, "2", IIf(rbAvgVzn.Checked, 0, 1))
        ' Sort order: 0 code, 1 name, 2 for the remaining option.
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name, "3", IIf(rbCode.Checked, 0, IIf(rbName.Checked, 1, 2)))
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name, "4", IIf(rbZarib.Checked, 0, IIf(rbVorodi.Checked, 1, 2)))
    End Sub

    'Load Info
    Private Sub Load_Info()
        Dim savedValue As Int32
        ' GetSetting returns text, with "0" when the key is missing, so a first run selects the
        ' first option in each group; the text is converted implicitly to Int32.
        savedValue = GetSetting(ProgramRegEdit, "rpt" & Me.Name, "0", "0")
        If savedValue = 0 Then
            rbAll.Checked = True
        ElseIf savedValue = 1 Then
            rbPos.Checked = True
        ElseIf savedValue = 2 Then
            rbNeg.Checked = True
        ElseIf savedValue = 4 Then
            rbbig.Checked = True
        Else
            ' Any value other than 0, 1, 2 or 4 selects the less-than option, including the 3
            ' written by Save_Info.
            rbLess.Checked = True
        End If

        savedValue = GetSetting(ProgramRegEdit, "rpt" & Me.Name, "1", "0")
        If savedValue = 0 Then
            WOPrice.Checked = True
        Else
            WPrice.Checked = True
        End If

        savedValue = GetSetting(ProgramRegEdit, "rpt" & Me.Name, "2", "0")
        If savedValue = 0 Then
            rbAvgVzn.Checked = True
        Else
            rbEndPrice.Checked = True
        End If

        savedValue = GetSetting(ProgramRegEdit, "rpt" & Me.Name, "3", "0")
        If savedValue = 0 Then
            rbCode.Checked = True
        ElseIf savedValue = 1 Then
            rbName.Checked = True
        Else
            rbFani.Checked = True
        End If

        savedValue = GetSetting(ProgramRegEdit, "rpt" & Me.Name, "4", "0")
        If savedValue = 0 Then
            rbZarib.Checked = True
        ElseIf savedValue = 1 Then
            rbVorodi.Checked = True
        Else
            rbVKoli.Checked = True
        End If

        'Add data to combo
        Dim cmdCust As New SqlClient.SqlCommand("SELECT A_Name, A_Code From Arz ", DBBase)
        ' The reader is opened outside the Try, so a failing query escapes to the form's Load.
        ' Once open, it is closed whether or not reading fails.
        Dim readerCust As SqlClient.SqlDataReader = cmdCust.ExecuteReader
        Try
            ' The first entry, tagged 0, is a "none" placeholder. btnOK_Click treats SelectedIndex
            ' 0 as no conversion and keeps cArz at 1.
            cmbArz.AddItem("هیچکدام", 0)
            While readerCust.Read
                cmbArz.AddItem(CStr(readerCust(0)), readerCust(1))
            End While
            ' Read errors are swallowed, so the combo may be left partly filled.
            cmbArz.SelectedIndex = 0
        Catch
        End Try
        readerCust.Close()

        'Setting Arz Combo
        grpArz.Visible = WPrice.Checked And KindVahed.K_Vahed = 1

    End Sub

    'btnOk_Click
    Dim command As String
    ''' <summary>
    ''' Rebuilt on every click; OpenReport reads both command and commandParams, so they must be set
    ''' before it runs.
    ''' </summary>
    Dim commandParams As List(Of SqlClient.SqlParameter)
    ''' <summary>
    ''' Holds the loading item returned by StartLoadReport so that EndLoadReport can close it on
    ''' every exit path of OpenReport.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        ' The loading indicator starts before the query is built.
        indxRpt = frmMain.StartLoadReport("موجودی كالا")

        'Make Query
        commandParams = New List(Of SqlClient.SqlParameter)
        ' All six parameters are always added, whether or not the SQL text uses them. Val turns
        ' empty or non-numeric text into 0, e.g. Val("") = 0.
        commandParams.Add(New SqlClient.SqlParameter("@Anbar", Val(cmbAnbar.Text)))
        ' The date goes in as raw text, including an unfilled mask; OpenReport only swaps in
        ' today's date for the printed title.
        commandParams.Add(New SqlClient.SqlParameter("@DateTo", txtDateTo.Text))
        commandParams.Add(New SqlClient.SqlParameter("@FromGrp", Val(txtFromGrp.Text)))
        commandParams.Add(New SqlClient.SqlParameter("@ToGrp", Val(txtToGrp.Text)))
        commandParams.Add(New SqlClient.SqlParameter("@Less", Val(txtLess.Text)))
        commandParams.Add(New SqlClient.SqlParameter("@Big", Val(txtbig.Text)))

        ' With no warehouse typed, the literal -1 is passed to the SQL functions instead of
        ' @Anbar.
        Dim AnbarStr As String = IIf(cmbAnbar.Text = "", " -1 ", "@Anbar")
        ' Group columns are added only when rd_kala is not checked. KM_MojKol is the KalaM sum,
        ' filtered by warehouse when one is given. The exception is K_Vahed 2 without rbZarib,
        ' which calls getMojodiKoli with a fixed mask date. The price column comes from AvgVazni
        ' or GetLastKharid. The Where clause always ends with "and ", which is trimmed next.
        command = "Select " + IIf(rd_kala.Checked, "", " K_Goroh,GK_Name,") + "K_Code as KM_Code ,K_Name ,K_Vahed ,K_VahedKoli, " & _
                   IIf(KindVahed.K_Vahed = 2, IIf(rbZarib.Checked, "(Select Sum(KM_MojKol) From KalaM Where KM_Code = K_Code " & IIf(cmbAnbar.Text = "", "", "and KM_Anbar = @Anbar") & ")", "dbo.getMojodiKoli(K_Code, 1 ,'____/__/__') "), "(Select Sum(KM_MojKol) From KalaM Where KM_Code = K_Code " & IIf(cmbAnbar.Text = "", "", "and KM_Anbar = @Anbar") & ")") & " As KM_MojKol, K_Zarib, K_Fani, " & _
                   "dbo.getMojodi(K_Code, " & IIf(cmbAnbar.Text = "", " -1 ", "@Anbar") & " ,@DateTo) as KM_Moj , " & _
                                "dbo." & IIf(rbAvgVzn.Checked, "AvgVazni", "GetLastKharid") & "(K_Code," & IIf(cmbAnbar.Text = "", " -1 ", "@Anbar") & ",@DateTo)  as KM_Arzesh " & _
                                IIf(WOPrice.Checked, ",(Select Top 1 KM_Radif From KalaM Where KM_Code = K_Code) As K_AddressAnbar ", "") & _
                             IIf(rd_kala.Checked, " From Kala ", " From dbo.Kala INNER JOIN dbo.GorohK ON dbo.Kala.K_Goroh = dbo.GorohK.GK_Code ") & _
                                "Where K_Log = 1 and " & _
                                IIf(txtFromGrp.Text = "", "", " K_Goroh >= @FromGrp and ") + _
                                IIf(txtToGrp.Text = "", "", " K_Goroh <= @ToGrp and ")

        ' Dropping the last four characters removes the trailing "and ". For example, with no
        ' group bounds "...Where K_Log = 1 and " becomes "...Where K_Log = 1 ". GROUP BY is added
        ' only for rd_kala.
        command = command.Substring(0, command.Length - 4) & IIf(rd_kala.Checked, " Group by K_Code, K_Name, K_Vahed, K_VahedKoli, K_Zarib, K_Fani ", "")

        ' The all-values option adds no HAVING. The less-than and greater-than options compare
        ' with @Less and @Big; e.g. txtLess "5" keeps items whose summed stock is below 5.
        If rbPos.Checked Then
            command = command & " having sum( dbo.getMojodi(K_Code," & AnbarStr & ",@DateTo)) > 0 "
        ElseIf rbNeg.Checked Then
            command = command & " having sum(dbo.getMojodi(K_Code," & AnbarStr & ",@DateTo)) < 0 "
        ElseIf rbLess.Checked Then
            command = command & " having sum(dbo.getMojodi(K_Code, " & AnbarStr & ",@DateTo)) < @Less"
        ElseIf rbbig.Checked Then
            command = command & " having sum(dbo.getMojodi(K_Code, " & AnbarStr & ",@DateTo)) > @Big"
        End If

        ' The third sort option falls through to K_Fani.
        command += " Order by " & IIf(rbCode.Checked, "K_Code ", IIf(rbName.Checked, "K_Name ", "K_Fani "))

        If rd_group_kala.Checked Then
            ' Group mode discards the item query built above but still uses the same parameter
            ' list. " and " is inserted only when both bounds are filled.
            command = "SELECT      GK_Code as KM_Code, GK_Name as K_Name, dbo.GetMojodi_Group(GK_Code," & IIf(cmbAnbar.Text = "", " -1 ", "@Anbar") & ",@DateTo) AS KM_MojKol " & _
                    " FROM dbo.GorohK  " & _
                    " where " & _
       IIf(txtFromGrp.Text = "", "", "  GK_Code  >= @FromGrp  ") + _
       IIf(txtToGrp.Text = "", "", IIf(txtFromGrp.Text = "", " ", " and ") & " GK_Code  <= @ToGrp")

            ' With neither bound filled, the text ends in "where ", and those six characters are
            ' cut so the SQL stays valid.
            If command.Substring(command.Length - 6, 6) = "where " Then
                command = command.Substring(0, command.Length - 6)
            End If

            command &= " ORDER BY GK_Code"
        End If

        'Get Arz
        cArz = 1
        ' The rate and label are reset on each click so a previous currency choice does not carry
        ' over.
        cKindArz = ""
        ' A rate is looked up only when the combo is visible and a real currency, not the
        ' placeholder, is selected.
        If cmbArz.Visible = True And cmbArz.SelectedIndex > 0 Then
            Dim cmd As New SqlClient.SqlCommand("Select A_Equal From FentedorMain..Arz Where A_Code = @Code", DBBase)
            cmd.Parameters.AddWithValue("@Code", cmbArz.IteamTag)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                reader.Read()
                ' If no row comes back, the exception is swallowed and cArz stays 1.
                cArz = CDbl(reader(0))
                cKindArz = "نوع ارز: " & cmbArz.Text
            Catch
            End Try

            reader.Close()
        End If

        'Open Report
        OpenReport()

        ' Runs after OpenReport, which catches its own errors, so options are saved even when the
        ' report is empty or fails.
        Save_Info()

    End Sub

    'OpenReport
    Dim newThread As System.Threading.Thread
    Private Sub OpenReport()

        newThread = Nothing
        Dim DS As DataSet

        Try

            ' The report query runs on DBYear, while the currency lookups use DBBase.
            Dim DA As New SqlClient.SqlDataAdapter(command, DBYear)

            ' CommandTimeout is in seconds.
            DA.SelectCommand.CommandTimeout = 30000
            ' A SqlParameter can belong to only one parameter collection; because btnOK_Click
            ' builds a new list each click, each adapter gets fresh objects.
            DA.SelectCommand.Parameters.AddRange(commandParams.ToArray())

            'setting DataSets
            DS = New DataSet
            DA.Fill(DS)

            'Setting report
            If DS.Tables(0).Rows.Count = 0 Then
                ' With an empty result, the user is told, the loading indicator ends and no viewer
                ' opens.
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.OK)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If

            Dim CRD As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim xPV As New CrystalDecisions.Shared.ParameterValues
            Dim xDPV As New CrystalDecisions.Shared.ParameterDiscreteValue

            ' Group mode uses rptStrMojGroup, and the without-price option uses the WO classes.
            ' K_Vahed 2 picks the two-unit layout; every other value picks the single-unit one.
            If rd_group_kala.Checked Then
                CRD = New rptStrMojGroup
            ElseIf WOPrice.Checked Then
                ' Only the report class matching K_Vahed is constructed.
                CRD = If(KindVahed.K_Vahed = 2, New rptStrMojWO, New rptStrMojWO_1Vahed)
            Else
                CRD = If(KindVahed.K_Vahed = 2, New rptStrMoj, New rptStrMoj_1Vahed)
            End If

            ' Only the first table of the DataSet is bound.
            CRD.Database.Tables(0).SetDataSource(DS.Tables(0))
            ' One discrete value and one value list are reused for every field. Each value is set
            ' and added just before its ApplyCurrentValues call, so that order matters. K_Float is
            ' sent only for priced or group reports.
            If WPrice.Checked Or rd_group_kala.Checked Then
                xDPV.Value = KindVahed.K_RGHM
                xPV.Add(xDPV)
                CRD.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(xPV)
            End If
            xDPV.Value = KindVahed.K_RGHM
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(xPV)

            ' True only for the without-price report with the rbVKoli option.
            xDPV.Value = IIf(WOPrice.Checked And rbVKoli.Checked, True, False)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvVKoli").ApplyCurrentValues(xPV)

            ' A date still holding "_" counts as unfilled, so the title shows sysInfo.today while
            ' the query still receives the raw text.
            xDPV.Value = IIf(InStr(txtDateTo.Text, "_") > 0, sysInfo.today, txtDateTo.Text)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(xPV)

            ' Shown as "code / title"; empty when no lower bound was given.
            xDPV.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(xPV)

            xDPV.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(xPV)

            xDPV.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(xPV)

            ' The label follows the same option order as the filter, and the limit options include
            ' the typed number.
            xDPV.Value = IIf(rbAll.Checked, "كلیه مقادیر", IIf(rbNeg.Checked, "موجودی منفی", IIf(rbPos.Checked, "موجودی دار", IIf(rbbig.Checked, "بیشتر از مقدار " & txtbig.Text, "كمتر از مقدار " & txtLess.Text))))
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvKala").ApplyCurrentValues(xPV)

            xDPV.Value = IIf(WPrice.Checked, 1, 0)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("list").ApplyCurrentValues(xPV)

            ' Currency values are sent for priced K_Vahed 1 reports and for every K_Vahed 3
            ' report. In the K_Vahed 3 case the rate is 1 unless the combo supplied one.
            If (WPrice.Checked And KindVahed.K_Vahed = 1) Or (KindVahed.K_Vahed = 3) Then
                xDPV.Value = cArz
                xPV.Add(xDPV)
                CRD.DataDefinition.ParameterFields("pvArz").ApplyCurrentValues(xPV)

                xDPV.Value = cKindArz
                xPV.Add(xDPV)
                CRD.DataDefinition.ParameterFields("pvKindArz").ApplyCurrentValues(xPV)
            End If

            xDPV.Value = IIf(rbVorodi.Checked, 1, 0)
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("vorodi").ApplyCurrentValues(xPV)

            xDPV.Value = IIf(rbAvgVzn.Checked, "میانگین وزنی", "آخرین خرید")
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvPrice").ApplyCurrentValues(xPV)

            'For Mtn_Message
            xDPV.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(xPV)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                xDPV.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                xDPV.Value = " "
            End If
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(xPV)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                xDPV.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                xDPV.Value = " "
            End If
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(xPV)

            ' Bold is sent as 1 or 0 from the PM_Big flag.
            If Prn_Msg.rowStr("PM_Big") = True Then
                xDPV.Value = 1
            Else
                xDPV.Value = 0
            End If
            xPV.Add(xDPV)
            CRD.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(xPV)

            Dim newReport As New sysViewReport("")
            newReport.CrView.ShowExportButton = True
            newReport.CrView.ReportSource = CRD
            newReport.Text = "موجودی كالا"
            ' The loading indicator is ended before the viewer is shown.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newReport.Show()
            newReport = Nothing

        Catch ex As Exception
            ' On any error the loading indicator still ends, and the message box shows the
            ' exception text.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        newThread = Nothing

    End Sub

    'Check Anbar
    Private Sub CheckForAnbarCount()
        ' When exactly one warehouse has A_Flag = 1, its code and name are prefilled; errors are
        ' ignored and the fields stay empty.
        Dim DA As New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim DS As New DataSet
        Try
            DA.Fill(DS)
            If DS.Tables(0).Rows.Count = 1 Then
                Me.cmbAnbar.Text = DS.Tables(0).Rows(0).Item(0)
                Me.txtAnbar.Text = DS.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    'Arz
    Dim cArz As Double
    Dim cKindArz As String

#End Region

    'McmbAnbarSearch
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' A new picker is created on each drop-down and bound to cmbAnbar.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' Code and name are copied only when a code was chosen; the picker is disposed either way.
        If PopupMenu.returnCode <> "" Then
            Me.txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        ' An empty code clears the name and skips the lookup.
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cmdKalaId As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmdKalaId.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim readerKala As SqlClient.SqlDataReader = cmdKalaId.ExecuteReader
        Try
            ' If no row matches, reading the column throws and the handler clears the name and
            ' sets the code to "0". btnOK_Click then passes @Anbar as 0 rather than -1.
            readerKala.Read()
            txtAnbar.Text = readerKala(0)
            cmbAnbar.Text = readerKala(1)

        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = 0
        End Try
        readerKala.Close()
    End Sub

    Private Sub rbLess_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLess.CheckedChanged
        ' The less-than limit can be edited only while that option is selected.
        If rbLess.Checked Then
            txtLess.ReadOnly = False
        Else
            txtLess.ReadOnly = True
        End If
    End Sub

    Private Sub rptfrmStrMojodi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The single-warehouse prefill runs before the saved options and currency list are loaded.
        CheckForAnbarCount()
        Load_Info()

        'Setting GroupB
        grp2Vahed.Visible = IIf(KindVahed.K_Vahed = 2, True, False)

    End Sub

#Region "Setting Goroh"

    'Goroh_Kala
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kala, "", 2, txtFromGrp)
    End Sub

    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        ' The To picker is built like the From picker but with 8 instead of 2 as its third
        ' argument.
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kala, "", 8, txtToGrp)
    End Sub

    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            ' The Leave handler is called directly to check the chosen code and refresh its title.
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim cmdKalaId As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdKalaId.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim readerKala As SqlClient.SqlDataReader = cmdKalaId.ExecuteReader
        Try
            ' The title is cleared before Read, so an unknown code leaves it empty while the typed
            ' code stays as it is.
            txtTitleFromGrp.Text = ""
            readerKala.Read()
            txtTitleFromGrp.Text = readerKala(0)
            txtFromGrp.Text = readerKala(1)
        Catch
        End Try
        readerKala.Close()
    End Sub

    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim cmdKalaId As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdKalaId.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim readerKala As SqlClient.SqlDataReader = cmdKalaId.ExecuteReader
        Try
            ' As with the From box, an unknown code leaves the title empty.
            txtTitleToGrp.Text = ""
            readerKala.Read()
            txtTitleToGrp.Text = readerKala(0)
            txtToGrp.Text = readerKala(1)
        Catch

        End Try
        readerKala.Close()
    End Sub

#End Region

    ''' <summary>
    ''' The currency group is shown only for priced reports with K_Vahed 1, the same rule Load_Info
    ''' applies at start.
    ''' </summary>
    Private Sub Price_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WOPrice.CheckedChanged, WPrice.CheckedChanged
        'Setting Arz Combo
        grpArz.Visible = WPrice.Checked And KindVahed.K_Vahed = 1
    End Sub

    Private Sub rbbig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbbig.CheckedChanged
        ' The greater-than limit can be edited only while that option is selected.
        If rbbig.Checked Then
            txtbig.ReadOnly = False
        Else
            txtbig.ReadOnly = True
        End If
    End Sub

    Private Sub rd_group_kala_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd_group_kala.CheckedChanged

    End Sub
End Class
