' A Windows form that builds a monthly sales report per customer. For each customer with invoices
' or returns, SQL works out twelve monthly net amounts, filtered by warehouse, product group
' range, one product code, date range, customer group range and customer code range. The report
' button checks the user's print right and registers a loading entry with frmMain. OpenReport then
' runs the query from GetCommandText, turns null months into zero, drops rows that are zero in
' every month, and gives the table and heading values to a Crystal report shown in a viewer form.
' DropDown handlers open picker dialogs, their Closed handlers copy the chosen code and title
' back, and Leave handlers look up a typed code to fill its title. indxRpt is set while a report
' loads, and every exit path of OpenReport resets it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس
Public Class rptfrmStrMISForoshPrsn

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Report kinds. GetCommandText and the cmbMoshtari picker and lookup branch on the value
    ''' chosen here.
    ''' </summary>
    Public Enum RptName
        RptForoshPrsn
    End Enum

    ''' <summary>
    ''' Set once by the constructor. It selects the query text and decides whether cmbMoshtari is
    ''' treated as a product code or a customer code.
    ''' </summary>
    Private cName As RptName

    Private dbName1 As String ' Like "[09]"
    Private dbName2 As String
    Private year1 As String ' Like "[1387]"
    Private year2 As String

    Private mande As String

    ''' <summary>
    ''' Loading entry returned by frmMain.StartLoadReport. While it is not Nothing, a further click
    ''' is ignored, and it must go back to frmMain.EndLoadReport before being cleared.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As System.Threading.Thread

    Public Sub New(ByVal rptName As RptName)
        ' Stored before InitializeComponent, so the kind is already known when designer-wired
        ' events run.
        cName = rptName

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub
#Region "Form Events"
    Private Sub rptfrmStrMojFirst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the warehouse filter ahead of time when only one active warehouse exists.
        CheckForAnbarCount()
    End Sub
#End Region

#Region "Report"

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report is still loading, so a second click is dropped rather than starting a second
        ' query.
        If Not (indxRpt Is Nothing) Then Exit Sub

        ' The check comes before StartLoadReport, so a refused user leaves no loading entry behind
        ' to end.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.OK)
            Exit Sub
        End If

        ' The form caption, minus its first six characters, names the loading entry. For example,
        ' a 20-character caption passes its last 14 characters. A caption shorter than six
        ' characters makes Substring throw here, before OpenReport's Try.
        indxRpt = frmMain.StartLoadReport(Text.Substring(6, Text.Length - 6))

        ' Runs on the UI thread right after the click, so the form is busy until the query and
        ' report setup finish.
        OpenReport()
    End Sub

    ''' <summary>
    ''' Builds the SQL text with named placeholders. A condition is added only when its field is
    ''' filled, while OpenReport binds all ten parameters either way, so unused ones are only
    ''' declared. An unknown report kind returns an empty string.
    ''' </summary>
    Private Function GetCommandText() As String
        Dim vahed As Integer
        Dim CommandText As String

        Select Case cName
            Case RptName.RptForoshPrsn


                ' Column order is M_Code, M_Name, then Mab1 to Mab12 from the loop, then M_Goroh.
                ' OpenReport and the report rely on the names Mab1 to Mab12.
                CommandText = "Select M_Code, M_Name, "

                For vahed = 1 To 12
                    ' One correlated subquery per month: invoices (F_Kind 10) add FK_Num * FK_Mab
                    ' and returns (F_Kind 6) subtract it. For example, 3 × 100 invoiced and 1 ×
                    ' 100 returned in the same month gives 200. The month is matched on characters
                    ' 6 and 7 of F_Date, since SQL SubString is 1-based. The date filters apply
                    ' only when the masked text has no "_", so an empty or partly typed mask
                    ' adds none. cmbMoshtari holds a product code here, so it filters FK_Kala.
                    CommandText += "(Select Sum( (Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - (Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Kala On K_Code = FK_Kala Where F_Kind In (6, 10) and F_Moshtari = M_Code and SubString(F_Date, 6, 2) = '" & Functions.SetCode(vahed.ToString, 2) & "' " & _
                                                            CStr(IIf(cmbAnbar.Text <> "", " and F_Anbar = @Anbar", "")) & _
                                                            CStr(IIf(txtFromGrpKala.Text <> "", " and K_Goroh >= @FromGrpKala", "")) & _
                                                            CStr(IIf(txtToGrpKala.Text <> "", " and K_Goroh <= @ToGrpKala", "")) & _
                                                            CStr(IIf(cmbMoshtari.Text <> "", " and FK_Kala = @Kala", "")) & _
                                                            CStr(IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= @DateFrom", "")) & _
                                                            CStr(IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= @DateTo", "")) & _
                                                            ") AS 'Mab" & vahed & "', "

                Next

                ' The outer list is every customer appearing on any kind 6 or 10 record in
                ' Factor1, with no date, warehouse or product filter. So a customer with no sales
                ' inside the chosen filters still gets a row, with null months that OpenReport
                ' later removes. Group and code ranges narrow that list, ordered by customer code.
                CommandText += "M_Goroh From Moshtari  Where M_Code In (Select Distinct F_Moshtari From Factor1 Where F_Kind In (6, 10)) " & _
                                                        CStr(IIf(txtFromGrp.Text <> "", " and M_Goroh >= @FromGrp", "")) & _
                                                        CStr(IIf(txtToGrp.Text <> "", " and M_Goroh <= @ToGrp", "")) & _
                                                        CStr(IIf(txtFromPrsn.Text <> "", " and M_Code >= @FromPrsn", "")) & _
                                                        CStr(IIf(txtToPrsn.Text <> "", " and M_Code <= @ToPrsn", "")) & _
                                                        " Order By M_Code"

                Return CommandText
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Runs the query, cleans the rows, sets the report's data and heading parameters, and shows
    ''' the viewer. On success, on an empty result and on any exception, it ends the loading entry
    ''' and clears indxRpt, so the button works again.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim xdp As New SqlDataAdapter(GetCommandText, DBYear)
            Dim xdt As New DataTable("tbl")
            ' Allows 600 seconds, since each customer row runs twelve correlated subqueries.
            xdp.SelectCommand.CommandTimeout = 600
            ' Values are bound as the raw text of the fields. A date mask still holding "_" is
            ' bound as well, but GetCommandText added no condition that uses it.
            With xdp.SelectCommand.Parameters
                .AddWithValue("@Anbar", cmbAnbar.Text)
                .AddWithValue("@FromGrpKala", txtFromGrpKala.Text)
                .AddWithValue("@ToGrpKala", txtToGrpKala.Text)
                .AddWithValue("@Kala", cmbMoshtari.Text)
                .AddWithValue("@DateFrom", txtDateFrom.Text)
                .AddWithValue("@DateTo", txtDateTo.Text)
                .AddWithValue("@FromGrp", txtFromGrp.Text)
                .AddWithValue("@ToGrp", txtToGrp.Text)
                .AddWithValue("@FromPrsn", txtFromPrsn.Text)
                .AddWithValue("@ToPrsn", txtToPrsn.Text)
            End With
            xdp.Fill(xdt)

            Dim findPishYear As New SqlDataAdapter("", DBYear)

            Dim xdr As DataRow     ' for change mablagh Sefr
            Dim vahed As Integer
            ' Sum over no matching rows gives NULL, which reads as an empty string here and is set
            ' to 0. For example, a customer with sales only in month 3 gets 0 in the other eleven
            ' months.
            For Each xdr In xdt.Rows
                For vahed = 1 To 12
                    If xdr("Mab" & vahed).ToString = "" Then xdr("Mab" & vahed) = 0
                Next
            Next

            ' Rows are gathered by Select first and removed in a separate loop, so the Rows
            ' collection is not changed while being enumerated. A customer whose invoices and
            ' returns cancel out in every month is removed too, because each month nets to 0.
            Dim rowArr() As DataRow = xdt.Select("Mab1 = 0 and Mab2 = 0 and Mab3 = 0 and Mab4 = 0 and Mab5 = 0 and Mab6 = 0 and Mab7 = 0 and Mab8 = 0 and Mab9 = 0 and Mab10 = 0 and Mab11 = 0 and Mab12 = 0")

            Dim i As Integer
            For i = 0 To rowArr.Length - 1
                xdr = rowArr(i)
                xdt.Rows.Remove(xdr)
            Next

            ' Nothing left to print, so it shows a message and ends the loading entry before
            ' returning, without building a report.
            If xdt.Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If

            Dim uParameterValues As New CrystalDecisions.Shared.ParameterValues
            Dim uParameterDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue
            ' The report's first table takes xdt, so the report's field names must match the
            ' query's column aliases.
            Dim objRpt As New rptStrMISForoshPrsn

            ' Each parameter below is set and then applied to its named report field at once, in
            ' this order. A name must match a parameter defined in the report.
            objRpt.Database.Tables(0).SetDataSource(xdt)

            '******Set Report Paramters*******
            uParameterDiscreteValue.Value = KindVahed.K_Float
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(uParameterValues)

            uParameterDiscreteValue.Value = KindVahed.K_RGHM
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(uParameterValues)

            ' A date field with any "_" is treated as unset. The same test decides whether
            ' GetCommandText adds the date condition, so the heading matches the filter.
            uParameterDiscreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(uParameterValues)

            uParameterDiscreteValue.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(uParameterValues)

            ' An empty warehouse code prints a fixed "all" text. Otherwise the heading is the code
            ' and its title, as in "02 / title".
            uParameterDiscreteValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(uParameterValues)

            ' pvFrom and pvTo show the customer group range from txtFromGrp and txtToGrp. The
            ' product group range has no heading parameter.
            uParameterDiscreteValue.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(uParameterValues)
            uParameterDiscreteValue.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(uParameterValues)

            ' Blank when no code is chosen. Otherwise it is a label followed by the cmbMoshtari
            ' code and the txtMoshtari title.
            uParameterDiscreteValue.Value = IIf(cmbMoshtari.Text = "", "", "مشتری: " & cmbMoshtari.Text & " / " & txtMoshtari.Text)
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(uParameterValues)

            ' Prn_Msg.rowStr holds print settings. PM_Title decides whether the company name heads
            ' the report, and a single space is passed when it does not.
            uParameterDiscreteValue.Value = IIf(CBool(Prn_Msg.rowStr("PM_Title")) = True, sysLogin.CompanyName, " ")
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(uParameterValues)

            'اضافه شدن متن بلند بالای گزارش
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                uParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                uParameterDiscreteValue.Value = " "
            End If
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(uParameterValues)

            'اضافه شدن متن بلند زیر گزارش
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                uParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                uParameterDiscreteValue.Value = " "
            End If
            uParameterValues.Add(uParameterDiscreteValue)
            objRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(uParameterValues)

            '******Show Report*******
            Dim frmRpt As New sysViewReport("")
            ' The viewer shows the report, and the viewer form takes the caption of this form.
            frmRpt.CrView.ReportSource = objRpt
            frmRpt.Text = Text
            ' The loading entry ends before Show, since the viewer is shown modeless and this
            ' method returns at once.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frmRpt.Show()

            frmRpt = Nothing

        Catch ex As Exception
            ' Any failure in building the query, filling, cleaning or setting report parameters
            ' lands here. The loading entry is released so another report can start, and the
            ' exception message is shown.
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally


        End Try
        newThread = Nothing
    End Sub

#End Region

#Region "Kala"

#Region "Define PopupMenus"

    ''' <summary>
    ''' Each field holds the picker dialog created by a DropDown handler. WithEvents lets the
    ''' matching Closed handler fill the filter fields, and each Closed handler disposes its dialog.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private WithEvents PopupMenuKala2 As dlgStrMenuKala
    Private WithEvents PopupMenuFKala As dlgStrMenuKala
    Private WithEvents PopupMenuTKala As dlgStrMenuKala
    Private WithEvents PopupMenuFGrpP As dlgAccMenuCode
    Private WithEvents PopupMenuTGrpP As dlgAccMenuCode
    Private WithEvents PopupMenuFPrsn As dlgAccMenuCode
    Private WithEvents PopupMenuTPrsn As dlgAccMenuCode
    Private WithEvents PopupMenu As dlgAccMenuCode

#End Region

#Region "Faal Kala"

    ''' <summary>
    ''' The customer group range pickers use BankName.Kala and anchor to the sending control. The
    ''' From and To pickers differ only in their numeric argument.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrpP = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kala, "", 2, sender)

    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrpP = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kala, "", 8, sender)

    End Sub


    ''' <summary>
    ''' The product group range pickers use BankName.Kol, and their Closed handlers fill
    ''' txtFromGrpKala and txtToGrpKala.
    ''' </summary>
    Private Sub txtFromGrpKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrpKala.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kol, "", 2, sender)
    End Sub

    Private Sub txtTOGrpKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrpKala.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kol, "", 8, sender)
    End Sub


    ''' <summary>
    ''' An empty return code leaves the fields unchanged. Otherwise the code and title are copied,
    ''' and the Leave handler re-reads the title from GorohK and replaces the code with its stored
    ''' form.
    ''' </summary>
    Private Sub PopupMenuFGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrpKala.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrpKala.Text = PopupMenuFGrp.returnTitle
            txtFromGrpKala_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()

    End Sub


    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrpKala.Text = PopupMenuTGrp.returnCode
            txtTitleToGrpKala.Text = PopupMenuTGrp.returnTitle
            txtToGrpKala_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    ''' <summary>
    ''' The same flow for the customer group range, checked against GorohM through txtFromGrp_Leave
    ''' and txtToGrp_Leave.
    ''' </summary>
    Private Sub PopupMenuFGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrpP.Closed
        If PopupMenuFGrpP.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrpP.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrpP.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)

        End If
        PopupMenuFGrpP.Dispose()
    End Sub
    Private Sub PopupMenuTGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrpP.Closed
        If PopupMenuTGrpP.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrpP.returnCode
            txtTitleToGrp.Text = PopupMenuTGrpP.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrpP.Dispose()
    End Sub

    ''' <summary>
    ''' Clears the title first, then reads one row. If the code is not in GorohM, Read finds no row,
    ''' reading a column throws, and the empty Catch leaves the title blank and the typed code as it
    ''' was, so it still filters.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleFromGrp.Text = ""
            xRec.Read()
            txtTitleFromGrp.Text = CStr(xRec(0))
            txtFromGrp.Text = CStr(xRec(1))
        Catch

        End Try
        ' The reader is closed outside the Try, so the shared DBYear connection is free again for
        ' the next command even after a failed lookup.
        xRec.Close()
    End Sub
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            xRec.Read()
            txtTitleToGrp.Text = CStr(xRec(0))
            txtToGrp.Text = CStr(xRec(1))
        Catch

        End Try
        xRec.Close()
    End Sub


    ''' <summary>
    ''' The same lookup as txtFromGrp_Leave, but against GorohK for the product group range. An
    ''' unknown code keeps its text and a blank title.
    ''' </summary>
    Private Sub txtFromGrpKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrpKala.Leave
        If txtFromGrpKala.Text = "" Then
            txtTitleFromGrpKala.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtFromGrpKala.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleFromGrpKala.Text = ""
            xRec.Read()
            txtTitleFromGrpKala.Text = CStr(xRec(0))
            txtFromGrpKala.Text = CStr(xRec(1))
        Catch

        End Try
        xRec.Close()
    End Sub
    Private Sub txtToGrpKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrpKala.Leave
        If txtToGrpKala.Text = "" Then
            txtTitleToGrpKala.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtToGrpKala.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleToGrpKala.Text = ""
            xRec.Read()
            txtTitleToGrpKala.Text = CStr(xRec(0))
            txtToGrpKala.Text = CStr(xRec(1))
        Catch

        End Try
        xRec.Close()
    End Sub


#End Region



#Region "Faal Kala From To"

    ''' <summary>
    ''' The customer code range pickers use BankName.Prsn and anchor to their own text box,
    ''' whichever control raised the event.
    ''' </summary>
    Private Sub txtFromKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.DropDown
        PopupMenuFPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Prsn, "", 2, txtFromPrsn)
    End Sub

    Private Sub txtToKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.DropDown
        PopupMenuTPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Prsn, "", 2, txtToPrsn)
    End Sub
    Private Sub PopupMenuFKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFKala.Closed
        If PopupMenuFKala.returnCode <> "" Then
            txtFromPrsn.Text = PopupMenuFKala.returnCode
            txtTitleFromPrsn.Text = PopupMenuFKala.returnTitle
            txtFromKala_Leave(Nothing, Nothing)

        End If
        PopupMenuFKala.Dispose()
    End Sub
    Private Sub PopupMenuTKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTKala.Closed
        If PopupMenuTKala.returnCode <> "" Then
            txtToPrsn.Text = PopupMenuTKala.returnCode
            txtTitleToPrsn.Text = PopupMenuTKala.returnTitle
            txtToKala_Leave(Nothing, Nothing)
        End If
        PopupMenuTKala.Dispose()
    End Sub
    ''' <summary>
    ''' Copies the chosen customer and runs txtFromKala_Leave, which checks it against Moshtari and
    ''' reloads the name.
    ''' </summary>
    Private Sub PopupMenuFPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFPrsn.Closed
        If PopupMenuFPrsn.returnCode <> "" Then
            txtFromPrsn.Text = PopupMenuFPrsn.returnCode
            txtTitleFromPrsn.Text = PopupMenuFPrsn.returnTitle
            txtFromKala_Leave(Nothing, Nothing)

        End If
        PopupMenuFPrsn.Dispose()
    End Sub
    Private Sub PopupMenuTPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTPrsn.Closed
        If PopupMenuTPrsn.returnCode <> "" Then
            txtToPrsn.Text = PopupMenuTPrsn.returnCode
            txtTitleToPrsn.Text = PopupMenuTPrsn.returnTitle
            txtToKala_Leave(Nothing, Nothing)
        End If
        PopupMenuTPrsn.Dispose()
    End Sub
    ''' <summary>
    ''' Looks up the customer code in Moshtari. On no match the title stays blank and the typed code
    ''' is kept, so it still bounds the M_Code range.
    ''' </summary>
    Private Sub txtFromKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.Leave
        If txtFromPrsn.Text = "" Then
            txtTitleFromPrsn.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select M_Name ,M_Code From Moshtari Where M_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtFromPrsn.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleFromPrsn.Text = ""
            xRec.Read()
            txtTitleFromPrsn.Text = CStr(xRec(0))
            txtFromPrsn.Text = CStr(xRec(1))
        Catch

        End Try
        xRec.Close()

    End Sub
    Private Sub txtToKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.Leave
        If txtToPrsn.Text = "" Then
            txtTitleToPrsn.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("Select M_Name ,M_Code From Moshtari Where M_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", txtToPrsn.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtTitleToPrsn.Text = ""
            xRec.Read()
            txtTitleToPrsn.Text = CStr(xRec(0))
            txtToPrsn.Text = CStr(xRec(1))
        Catch

        End Try
        xRec.Close()
    End Sub

#End Region

#Region "Anbar"

    ''' <summary>
    ''' The warehouse picker uses BankName.Anbar, and PopupMenu_Closed copies the chosen code and
    ''' name into cmbAnbar and txtAnbar.
    ''' </summary>
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbAnbar.Text = PopupMenu.returnCode
            txtAnbar.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnCode <> "" Then
            cmbAnbar.Text = PopupMenuKala.returnCode
            txtAnbar.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike the other lookups, a code missing from Anbar clears both the code and the name. The
    ''' warehouse filter is then dropped: GetCommandText sees an empty cmbAnbar and omits the
    ''' F_Anbar condition.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand("SELECT A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            xRec.Read()
            txtAnbar.Text = CStr(xRec(0))
            cmbAnbar.Text = CStr(xRec(1))
        Catch
            cmbAnbar.Text = ""
            txtAnbar.Text = ""

        End Try
        xRec.Close()
    End Sub

#End Region

#Region "Faal Code"

    ''' <summary>
    ''' For RptForoshPrsn, the field takes a product from dlgStrMenuKala. For any other kind it
    ''' opens a customer picker.
    ''' </summary>
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.DropDown
        If (cName = RptName.RptForoshPrsn) Then
            PopupMenuKala2 = New dlgStrMenuKala(cmbMoshtari)
        Else
            PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Prsn, "", 2, cmbMoshtari)
        End If
    End Sub
    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            cmbMoshtari.Text = PopupMenuPrsn.returnCode
            txtMoshtari.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    Private Sub PopupMenuKala2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala2.Closed
        If PopupMenuKala2.returnCode <> "" Then
            cmbMoshtari.Text = PopupMenuKala2.returnCode
            txtMoshtari.Text = PopupMenuKala2.returnTitle
        End If
        PopupMenuKala2.Dispose()
    End Sub
    ''' <summary>
    ''' The lookup table follows cName: Kala for RptForoshPrsn, otherwise Moshtari. Both queries
    ''' return the code first and the name second, matching the two assignments below.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.Leave
        If cmbMoshtari.Text = "" Then
            txtMoshtari.Text = ""
            Exit Sub
        End If
        Dim sqlCmd As New SqlClient.SqlCommand(CStr(IIf(cName = RptName.RptForoshPrsn, _
                                                        "Select K_Code, K_Name From Kala Where K_Code = @Code", _
                                                        "Select M_Code, M_Name From Moshtari Where M_Code = @Code")), DBYear)
        sqlCmd.Parameters.AddWithValue("@Code", cmbMoshtari.Text)

        Dim xRec As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
        Try
            txtMoshtari.Text = ""
            xRec.Read()
            ' On no match the empty Catch keeps the typed code and a blank title, so
            ' GetCommandText still filters FK_Kala by that text.
            cmbMoshtari.Text = CStr(xRec(0))
            txtMoshtari.Text = CStr(xRec(1))
        Catch
        End Try
        xRec.Close()
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Reads warehouses with A_Flag = 1. Exactly one fills the warehouse filter and its name. None
    ''' or several leave it blank, which means all warehouses, and a failed query is ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim sql As String = "SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 "
        Dim ad As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sql, DBYear)
        Dim ds As DataSet = New DataSet
        Try
            ad.Fill(ds)

            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = CStr(ds.Tables(0).Rows(0)(0))
                txtAnbar.Text = CStr(ds.Tables(0).Rows(0)(1))
            End If
        Catch

        End Try
    End Sub


    Private Sub txtDateTo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub

    Private Sub txtFromPrsn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.Load

    End Sub
End Class
