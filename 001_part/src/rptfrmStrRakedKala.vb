' Builds a Crystal Reports listing of Kala rows that have no Factor1/Factor2 line of F_Kind 10
' under the entered Anbar, Markaz and start-date filters and whose Mojodi is above zero. The
' report button runs checkInf and then OpenReport, which fills a DataSet from one SQL batch, binds
' it to rptStrRakedKala, sets its parameters and opens it in a sysViewReport window. Each code box
' has a DropDown handler that opens a dlgAccMenuCode picker, a Closed handler that copies the
' picked code and title back, and a Leave handler that checks the typed code against its table and
' fills the title. On load, the Anbar and Markaz boxes are pre-filled when exactly one active row
' exists.
Imports Class_Library.MessageBox
Imports System.Data.SqlClient
Imports الماس

Public Class rptfrmStrRakedKala
    ''' <summary>
    ''' Each picker is created anew on every DropDown and disposed in its own Closed handler, so
    ''' each field holds only the dialog that is currently open.
    ''' </summary>
    Dim WithEvents PopupMenuFGrp As dlgAccMenuCode
    Dim WithEvents PopupMenuTGrp As dlgAccMenuCode
    Dim WithEvents PopupMenu As dlgAccMenuCode
    Dim WithEvents PopupMenuKala As dlgAccMenuCode
    Dim WithEvents PopupMenuMarkaz As dlgAccMenuCode

    ''' <summary>
    ''' Holds the progress item returned by frmMain.StartLoadReport while a report is loading, and
    ''' acts as a busy flag; every exit from OpenReport resets it to Nothing.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread
    ''' <summary>
    ''' Only an empty cmbAnbar blocks the report here; group, Markaz and date filters are optional.
    ''' </summary>
    Private Function checkInf() As Boolean
        If cmbAnbar.Text = "" Then
            ShowMessage(".كد انبار را وارد نمایید", MessageDlgType.Information)
            cmbAnbar.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If Not checkInf() Then Exit Sub
        ' A second click while indxRpt is still set is ignored, so one report load runs at a time.
        If Not indxRpt Is Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            ShowMessage("!این کاربر اجازه چاپ ندارید", MessageDlgType.Information)
            Exit Sub
        End If

        ' StartLoadReport must come before OpenReport because OpenReport passes indxRpt back to
        ' EndLoadReport on every path.
        indxRpt = frmMain.StartLoadReport("کالاهای راکد")
        OpenReport()

    End Sub

    Private Sub OpenReport()
        '-----------------------------------------
        Dim I_Anbar As Integer
        Dim pvDate As String
        '------------------------------------------
        Dim dst As DataSet
        Dim sysrp As sysViewReport
        '------------------------------------------
        Dim crpvl1 As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim crpv1 As CrystalDecisions.Shared.ParameterValues
        Dim rptDoc As rptStrRakedKala
        Dim adp As SqlDataAdapter
        Dim strGoroh As String
        '-------------------------------------------
        Try
            Dim cm As SqlClient.SqlCommand
            ' #tmpK lives on the DBYear connection, so a table left from an earlier run would make
            ' the later Create Table fail; the error from dropping a missing table is ignored.
            Try
                cm = New SqlClient.SqlCommand("drop Table #tmpK", DBYear)
                cm.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            '-------------------------------------------
            I_Anbar = IIf(cmbAnbar.Text.Trim = "", -1, cmbAnbar.Text)
            ' Each group condition ends in "and " because the Kala WHERE clause continues with
            ' "Not K_Code In"; with both boxes empty the clause starts directly with that test.
            strGoroh = IIf(txtFromGrp.Text = "", "", " K_Goroh >= @FromGrp and ") + _
                    IIf(txtToGrp.Text = "", "", " K_Goroh <= @ToGrp and ")
            ' Every piece ends in "and ", and later the last four characters are cut off. Example:
            ' Anbar 3 with no Markaz and no date gives "F_Anbar = 3 and ", which becomes "F_Anbar
            ' = 3 " inside the sub-query.
            pvDate = IIf(I_Anbar > -1, "F_Anbar = " & I_Anbar & " and ", "") & _
                  IIf(cmbMarkaz.Text = "", "", " F_Mrkaz = @Markaz and ") & _
                  IIf(txtDateFrom.Text = "____/__/__", "", " F_Date >= @DateFrom and ")
            '--------------------------------------------
            adp = New SqlClient.SqlDataAdapter("", DBYear)
            ' All four parameters are always added, even when their condition is left out; SQL
            ' Server ignores parameters the batch does not use.
            adp.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
            adp.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)
            adp.SelectCommand.Parameters.AddWithValue("@Markaz", cmbMarkaz.Text)
            adp.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            ' The first statements copy into #tmpK the Kala rows in the group range whose K_Code
            ' has no Factor2 line joined to a Factor1 row of F_Kind 10 matching pvDate, together
            ' with dbo.GetMojodi for the selected Anbar.
            adp.SelectCommand.CommandText = "Create Table #tmpK(K_Code int, K_Name nvarchar(60), " + _
                "K_Vahed nvarchar(8),Mojodi Float)" + _
            "Insert Into #tmpK " + _
                "Select K_Code, K_Name, K_Vahed, dbo.GetMojodi(K_Code, " & I_Anbar & " ,'____/__/__') From Kala " + _
                "Where " & strGoroh + " Not K_Code In " + _
                "(Select Distinct FK_Kala From Factor1 Inner Join Factor2 " + _
                "On FK_Factor = F_Factor Where F_Kind = 10 and " & _
                pvDate.Substring(0, pvDate.Length - 4) & " )"

            ' The final SELECT is the only one that returns rows, so it becomes dst.Tables(0). It
            ' keeps rows with Mojodi > 0 and adds the last-date and last-amount function results
            ' that the report reads under the aliases Code, Name, Vahed, Moj, EndDateKh, EndMabKh,
            ' EndDateF and MabF.
            adp.SelectCommand.CommandText += _
                " Select K_Code AS Code, K_Name AS Name, K_Vahed AS Vahed, " + _
                "   Mojodi AS Moj, dbo.GetLastDateKharid(K_Code, " & I_Anbar & ", '____/__/__') as EndDateKh, " + _
                "   dbo.GetLastKharid(K_Code, " & I_Anbar & " ,'____/__/__') as EndMabKh, " + _
                "dbo.GetLastDateForoshAnbar( K_Code, " & I_Anbar & " , '____/__/__' ) as EndDateF, " + _
                "   dbo.GetLastForosh(K_Code, " & I_Anbar & " ,'____/__/__') as MabF From #tmpK " + _
               "Where Mojodi > 0 Order by K_Code"

            ' The scalar functions run once per row for each of the four extra columns, so the
            ' timeout is raised to 100 seconds from the default 30.
            adp.SelectCommand.CommandTimeout = 100
            dst = New DataSet
            adp.Fill(dst)
            ' With no rows, the progress item is closed and cleared before leaving, so the button
            ' works again.
            If dst.Tables(0).Rows.Count = 0 Then
                ShowMessage(".اطلاعاتی موجود نمی باشد", MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Exit Sub
            End If
            ' One ParameterDiscreteValue and one ParameterValues object are shared by every report
            ' parameter below; each step sets the value, adds it and applies the collection to one
            ' named field.
            crpv1 = New CrystalDecisions.Shared.ParameterValues()
            crpvl1 = New CrystalDecisions.Shared.ParameterDiscreteValue()
            rptDoc = New rptStrRakedKala
            rptDoc.Database.Tables(0).SetDataSource(dst.Tables(0))

            crpvl1.Value = KindVahed.K_Float
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crpv1)

            crpvl1.Value = KindVahed.K_RGHM
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crpv1)


            crpvl1.Value = الماس.clsGeneralModule.DateTime()
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(crpv1)

            ' InStr returns 1 when the masked date still starts with "_", meaning no date was
            ' typed, so the report gets an empty string.
            crpvl1.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crpv1)

            ' The caption combines the Anbar code and title, such as "3 / " plus txtAnbar.Text.
            crpvl1.Value = IIf(cmbAnbar.Text = "", "همه انبارها", _
                                          cmbAnbar.Text & " / " & txtAnbar.Text)
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crpv1)

            ' The Prn_Msg flags decide whether the company name and the header and footer texts
            ' are printed; a single space is passed when they are off.
            crpvl1.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crpv1)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                crpvl1.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                crpvl1.Value = " "
            End If
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crpv1)


            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                crpvl1.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                crpvl1.Value = " "
            End If
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crpv1)

            ' Bold receives 1 or 0 depending on PM_Big.
            If Prn_Msg.rowStr("PM_Big") = True Then
                crpvl1.Value = 1
            Else
                crpvl1.Value = 0
            End If
            crpv1.Add(crpvl1)
            rptDoc.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crpv1)
            ' The progress item is closed before the viewer is shown, so the busy flag is already
            ' clear while the report window is open.
            sysrp = New sysViewReport("")
            sysrp.CrView.ReportSource = rptDoc
            sysrp.Text = "کالاهای راکد"

            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            sysrp.Show()
            sysrp = Nothing
        Catch expr As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            MsgBox(expr.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try

        newThread = Nothing
    End Sub
    ''' <summary>
    ''' The Markaz picker is bound to cmbMarkaz and starts with an empty filter.
    ''' </summary>
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub
    ''' <summary>
    ''' Code and title are copied only when the dialog returns a code; cancelling leaves the boxes
    ''' as they were.
    ''' </summary>
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub
    ''' <summary>
    ''' Markaz is looked up on DBBase, while Anbar and GorohK use DBYear.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz " + _
                                            "WHERE Z_Code =  @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        ' When no row matches, Read returns False and reading rd(0) throws; the Catch then leaves
        ' the title empty but keeps the typed code.
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtMarkaz.Text = ""
            rd.Read()
            cmbMarkaz.Text = rd(0).ToString
            txtMarkaz.Text = rd(1).ToString
        Catch
            txtMarkaz.Text = ""
        End Try
        rd.Close()

    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike the Markaz check, an unknown Anbar code clears the code box too, so checkInf then
    ''' blocks the report.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar " + _
                                            "WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        ' On a match the code box is rewritten with the stored A_Code, putting the typed value
        ' into the form the table holds.
        Try
            rd.Read()
            txtAnbar.Text = rd(0).ToString
            cmbAnbar.Text = rd(1).ToString
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        rd.Close()
    End Sub


    ''' <summary>
    ''' Fills the Anbar boxes only when exactly one A_Flag = 1 row exists; with none or several, the
    ''' user must pick one, and database errors are ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim adp As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dst As New DataSet
        Try
            adp.Fill(dst)
            If dst.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = dst.Tables(0).Rows(0)(0)
                txtAnbar.Text = dst.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same one-row rule as CheckForAnbarCount, but for Markaz rows with Z_Flag = 1 on DBBase.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim adp As New SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dst As New DataSet
        Try
            adp.Fill(dst)
            If dst.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = dst.Tables(0).Rows(0)(0)
                txtMarkaz.Text = dst.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub
    Private Sub rptfrmStrRakedKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForAnbarCount()
        CheckForMarkazCount()
    End Sub
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohKala, "", 2, txtFromGrp)
    End Sub

    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohKala, "", 8, txtToGrp)
    End Sub
    ''' <summary>
    ''' After copying the picked group, the Leave check runs so the code and title are rewritten
    ''' from GorohK.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            Call txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            Call txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    ''' <summary>
    ''' The title is cleared before the read, so an unknown group code leaves a blank title but
    ''' keeps the typed code, which still filters K_Goroh in OpenReport.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK " + _
                                            "WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleFromGrp.Text = ""
            rd.Read()
            txtTitleFromGrp.Text = rd(0)
            txtFromGrp.Text = rd(1)
        Catch
        End Try
        rd.Close()
    End Sub
    ''' <summary>
    ''' Mirrors txtFromGrp_Leave for the upper bound of the K_Goroh range.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK " + _
                                            "WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            rd.Read()
            txtTitleToGrp.Text = rd(0)
            txtToGrp.Text = rd(1)
        Catch
        End Try
        rd.Close()
    End Sub

End Class
