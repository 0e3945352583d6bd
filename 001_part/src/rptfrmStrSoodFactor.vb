' Lists invoices with F_Kind = 10 and, for each one, the sum over its lines of quantity times the
' gap between line price and dbo.AvgVazni. The report button checks print permission and marks a
' load in progress, then OpenReport runs the filtered query, passes the rows and header parameters
' to an rptStrSoodFactor document, and shows it in a sysViewReport window. Three code boxes
' (cmbPrsn, cmbPrsnPor, cmbAnbar) supply the query filters, and their title boxes supply the
' printed header. Each pair is filled from a dlgAccMenuCode picker or by looking up a typed code
' when focus leaves the box. indxRpt is set while a report loads and is cleared on every exit path
' of OpenReport.
Imports الماس

Public Class rptfrmStrSoodFactor
    ''' <summary>
    ''' Load-indicator item returned by StartLoadReport. While it is not Nothing, further report
    ''' clicks are ignored.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

    Private WithEvents PopupMenuAnbar As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report is still loading, so a second click must not start another load.
        If Not indxRpt Is Nothing Then
            Exit Sub
        End If

        ' The permission check runs before indxRpt is set, so refusing leaves no load indicator
        ' behind.
        If Not الماس.clsGeneralModule.sysAccess.U_List = True Then Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning) : Exit Sub

        indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("سود فاکتور")
        OpenReport()
    End Sub
    Private Sub OpenReport()
        Dim ds As DataSet
        Dim frm As sysViewReport
        Dim dpvStart As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim pVal As CrystalDecisions.Shared.ParameterValues
        Dim rptDoc As rptStrSoodFactor
        Try
            Dim adp As SqlClient.SqlDataAdapter
            Dim WhereIsRePo As String

            ' A date filter is skipped when a "_" is left in the masked text. A partly typed
            ' date adds no filter.
            WhereIsRePo = " Where F_Kind = 10 and " & _
            IIf(Not cmbPrsnPor.Text = "", " F_Porsant = @Porsant and ", "") & _
            IIf(Not cmbPrsn.Text = "", " F_Moshtari = @Moshtari and ", "") & _
            IIf(Not cmbAnbar.Text = "", " F_anbar = @Anbar and ", "") & _
            IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") & _
            IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and ", "")

            ' Drops the final four characters, "and ". With no optional filters, " Where F_Kind =
            ' 10 and " becomes " Where F_Kind = 10 ".
            WhereIsRePo = WhereIsRePo.Substring(0, Len(WhereIsRePo) - 4)

            adp = New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
            ' All five parameters are bound whatever the filters are. Filtering depends only on
            ' which clauses the WHERE text contains.
            adp.SelectCommand.Parameters.AddWithValue("@Porsant", cmbPrsnPor.Text)
            adp.SelectCommand.Parameters.AddWithValue("@Moshtari", cmbPrsn.Text)
            adp.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
            adp.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            adp.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            ' Grouping by the invoice columns gives one row per invoice. F_Sood sums FK_Num *
            ' (FK_Mab - AvgVazni) over its lines. For example, 3 units at 100 against an AvgVazni
            ' of 80 add 60.
            adp.SelectCommand.CommandText = " SELECT Distinct F_Date AS Date, 'فاکتور فروش' AS KindP, F_No AS NoP, F_MabKol AS F_MabKhales, F_Mab AS F_Mab, " & _
                                            " F_MabPorsant as P_Mab, Sum(FK_Num *( FK_Mab - dbo.AvgVazni(K_Code , F_Anbar , F_Date))) AS F_Sood " & _
                                            " FROM Factor1 Join Factor2 On F_Factor = FK_Factor Join Kala On K_Code = FK_Kala " & WhereIsRePo & " Group By F_No, F_MabKol, F_Mab, F_MabPorsant, F_Date " & _
                                            " Order by F_Date, F_No "
            ' CommandTimeout is in seconds, so the query may run for hours before it fails.
            adp.SelectCommand.CommandTimeout = 10000
            ds = New DataSet
            adp.Fill(ds)

            ' With no rows, the indicator is ended and indxRpt cleared here, so the button works
            ' again without opening an empty report.
            If ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Exit Sub
            End If

            ' One ParameterValues collection and one discrete value object serve every parameter
            ' field below. Each field gets the current value and then ApplyCurrentValues.
            pVal = New CrystalDecisions.Shared.ParameterValues()
            dpvStart = New CrystalDecisions.Shared.ParameterDiscreteValue()

            rptDoc = New rptStrSoodFactor

            rptDoc.Database.Tables(0).SetDataSource(ds.Tables(0))

            dpvStart.Value = الماس.clsGeneralModule.KindVahed.K_Float
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(pVal)

            ' The date is printed only when no "_" is left anywhere, the test the query filter
            ' uses.
            dpvStart.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(pVal)

            ' A blank store title is sent as a single space rather than an empty string.
            dpvStart.Value = IIf(txtAnbar.Text = "", " ", txtAnbar.Text)
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(pVal)

            dpvStart.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(pVal)


            dpvStart.Value = txtPrsn.Text
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(pVal)

            dpvStart.Value = txtPrsnPor.Text
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvP_Prsn").ApplyCurrentValues(pVal)

            ' The four Prn_Msg switches decide the header. The company name and the upper and
            ' lower texts fall back to a single space, and Bold is sent as 1 or 0.
            If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_Title") = True Then
                dpvStart.Value = الماس.clsGeneralModule.sysLogin.CompanyName
            Else
                dpvStart.Value = " "
            End If
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pVal)

            If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_up_Yes") = True Then
                dpvStart.Value = الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_up_txt")
            Else
                dpvStart.Value = " "
            End If
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pVal)

            If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then
                dpvStart.Value = الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_dn_txt")
            Else
                dpvStart.Value = " "
            End If
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pVal)

            If الماس.clsGeneralModule.Prn_Msg.rowStr.Item("PM_Big") = True Then
                dpvStart.Value = 1
            Else
                dpvStart.Value = 0
            End If
            pVal.Add(dpvStart)
            rptDoc.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(pVal)

            frm = New sysViewReport("")
            frm.CrView.ReportSource = rptDoc
            frm.Text = "سود فاکتور"

            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            frm.Show()

            frm = Nothing
        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        Finally
        End Try
        newThread = Nothing
    End Sub

    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPrsn.DropDown
        ' Opens the KalaPrsn picker anchored to cmbPrsn. Its Closed event is handled by
        ' PopupMenu_Closed.
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.KalaPrsn, "", 2, cmbPrsn)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuPrsn.Closed
        ' An empty returnCode means nothing was picked, so the current code and title stay as they
        ' are.
        If Not PopupMenuPrsn.returnCode = "" Then
            cmbPrsn.Text = PopupMenuPrsn.returnCode
            txtPrsn.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' Checks a typed code against Moshtari when focus leaves the box. An empty box just clears the
    ''' title.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If cmbPrsn.Text = "" Then
            txtPrsn.Text = ""
            Exit Sub
        End If

        Dim Sql As SqlClient.SqlCommand
        Dim DrCode As SqlClient.SqlDataReader

        Sql = New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", الماس.clsGeneralModule.DBYear)
        Sql.Parameters.AddWithValue("@Code", cmbPrsn.Text)
        DrCode = Sql.ExecuteReader
        Try
            ' If Read finds no row, Item throws and the Catch clears both boxes. An unknown code
            ' therefore leaves no filter and no header name.
            DrCode.Read()
            ' The matched code goes to Tag here. cmbKala_Leave writes it back to Text instead.
            cmbPrsn.Tag = DrCode.Item(0)
            txtPrsn.Text = DrCode.Item(1)
        Catch
            cmbPrsn.Text = ""
            txtPrsn.Text = ""
        End Try
        DrCode.Close()
    End Sub

    Private Sub cmbKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsnPor.DropDown
        ' Uses the same KalaPrsn picker as cmbPrsn. This box feeds the F_Porsant filter and the
        ' pvP_Prsn header parameter.
        PopupMenuKala = New dlgAccMenuCode(dlgAccMenuCode.BankName.KalaPrsn, "", 2, cmbPrsnPor)
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If Not PopupMenuKala.returnCode = "" Then
            cmbPrsnPor.Text = PopupMenuKala.returnCode
            txtPrsnPor.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub
    ''' <summary>
    ''' Same Moshtari lookup as txtCode_Leave, applied to cmbPrsnPor and txtPrsnPor.
    ''' </summary>
    Private Sub cmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsnPor.Leave
        If cmbPrsnPor.Text = "" Then
            txtPrsnPor.Text = ""
            Exit Sub
        End If
        Dim Sql As SqlClient.SqlCommand
        Dim DrCodeP As SqlClient.SqlDataReader

        Sql = New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", الماس.clsGeneralModule.DBYear)
        Sql.Parameters.AddWithValue("@Code", cmbPrsnPor.Text)
        DrCodeP = Sql.ExecuteReader
        Try
            DrCodeP.Read()
            cmbPrsnPor.Text = DrCodeP.Item(0)
            txtPrsnPor.Text = DrCodeP.Item(1)
        Catch
            cmbPrsnPor.Text = ""
            txtPrsnPor.Text = ""
        End Try
        DrCodeP.Close()
    End Sub

    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenuAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenuAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar.Closed
        ' Errors while reading the picker's result or disposing it are swallowed, so a failed pick
        ' leaves the boxes unchanged.
        Try
            If Not PopupMenuAnbar.returnCode = "" Then
                txtAnbar.Text = PopupMenuAnbar.returnTitle
                cmbAnbar.Text = PopupMenuAnbar.returnCode
            End If
            PopupMenuAnbar.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a typed store code in Anbar. A missing code clears both boxes, and any other error
    ''' also shows a message.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        Try
            If cmbAnbar.Text = "" Then
                txtAnbar.Text = ""
                Exit Sub
            End If

            Dim Sql As SqlClient.SqlCommand
            Dim DrCode As SqlClient.SqlDataReader

            ' Name comes first and code second here, the reverse of the Moshtari lookups, which is
            ' why Item(0) goes to txtAnbar.
            Sql = New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", الماس.clsGeneralModule.DBYear)
            Sql.Parameters.AddWithValue("@Code", cmbAnbar.Text)
            DrCode = Sql.ExecuteReader
            Try
                DrCode.Read()
                txtAnbar.Text = DrCode.Item(0).ToString
                cmbAnbar.Text = DrCode.Item(1).ToString
            Catch
                txtAnbar.Text = ""
                cmbAnbar.Text = ""
            End Try
            DrCode.Close()
        Catch ex As Exception
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub rptfrmStrSoodFactor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
