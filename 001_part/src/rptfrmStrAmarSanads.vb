' Runs the Str_AmarSanads procedure for an Anbar code, a Markaz code and a date range, then shows
' the rows in an rptStrAmarSanads report inside a new sysViewReport window. On load, each code box
' is filled in ahead of time when exactly one flagged row exists. Each code box can be filled from
' a dlgAccMenuCode popup opened on dropdown, or checked against its table when focus leaves it.
' indxRpt holds the load item returned by frmMain.StartLoadReport until EndLoadReport is called,
' and each exit path of OpenReport clears it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Threading

Imports الماس
Imports الماس.clsGeneralModule

Public Class rptfrmStrAmarSanads
    ''' <summary>
    ''' Load item from frmMain.StartLoadReport. While it is set a report is being built, so
    ''' btnOK_Click ignores further clicks.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private Sub btnOK_Click(ByVal sender As Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnReport.Click
        ' Blocks a second report while one is still loading. The field is reset only by
        ' OpenReport's exit paths.
        If Not indxRpt Is Nothing Then
            Exit Sub
        End If
        ' The access check runs before StartLoadReport, so a refused user never leaves a load item
        ' behind.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport _
                      ("آمار اسناد")
        Call OpenReport()
    End Sub


    Private newThread As Thread

    Private Sub OpenReport()
        ' An empty Anbar or Markaz box is sent as 0. The dates are sent as raw text from the
        ' inputs.
        Dim sqlCmd As New SqlDataAdapter("EXEC Str_AmarSanads @Anbar, @Markaz, @DateFrom, @DateTo", DBYear)
        sqlCmd.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(Me.cmbAnbar.Text = "", 0, Me.cmbAnbar.Text))
        sqlCmd.SelectCommand.Parameters.AddWithValue("@Markaz", IIf(Me.cmbMarkaz.Text = "", 0, Me.cmbMarkaz.Text))
        sqlCmd.SelectCommand.Parameters.AddWithValue("@DateFrom", Me.txtDateFrom.Text)
        sqlCmd.SelectCommand.Parameters.AddWithValue("@DateTo", Me.txtDateTo.Text)
        Dim dsRpt As New DataSet()
        Try
            ' On a fill error the cursor is reset, the load item is ended and indxRpt is cleared,
            ' so the button works again.
            sqlCmd.Fill(dsRpt)
        Catch ex As System.Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical Or _
                   MsgBoxStyle.OkOnly, "General Error")
            Exit Sub
        End Try
        ' Only the first result table is checked. With no rows, a message is shown and the load
        ' item is ended without building a report.
        If dsRpt.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage _
                    (".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If
        ' One discrete value and one values collection are shared by every parameter below. Each
        ' step sets Value, adds it to the collection and applies the collection to one named
        ' field.
        Dim cryParamValues As New ParameterValues()
        Dim cryDiscreteValue As New ParameterDiscreteValue

        Dim rpt As New rptStrAmarSanads

        Try
            rpt.Database.Tables(0).SetDataSource(dsRpt.Tables(0))

            ' K_Float and K_RGHM come straight from KindVahed in clsGeneralModule.
            cryDiscreteValue.Value = الماس.clsGeneralModule.KindVahed.K_Float
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(cryParamValues)

            cryDiscreteValue.Value = الماس.clsGeneralModule.KindVahed.K_RGHM
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(cryParamValues)


            ' InStr returns 1 when the text starts with "_". A date input whose text begins with
            ' an underscore is sent to the report as an empty string, and any other text is sent
            ' unchanged.
            cryDiscreteValue.Value = IIf(InStr(Me.txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(cryParamValues)

            cryDiscreteValue.Value = IIf(InStr(Me.txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(cryParamValues)


            ' Builds the label as code, " / ", then title. For example, code 5 with title X gives
            ' "5 / X". An empty code gives a fixed label instead.
            cryDiscreteValue.Value = IIf(Me.cmbAnbar.Text = "", "همه انبارها", Me.cmbAnbar.Text & " / " & Me.txtAnbar.Text)
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(cryParamValues)

            cryDiscreteValue.Value = IIf(Me.cmbMarkaz.Text = "", "همه مراکز", Me.cmbMarkaz.Text & " / " & Me.txtMarkaz.Text)
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(cryParamValues)

            ' The flags in Prn_Msg.rowStr decide whether the company name, the top text and the
            ' bottom text are shown. Otherwise a single space is used.
            cryDiscreteValue.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(cryParamValues)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                cryDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                cryDiscreteValue.Value = " "
            End If
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(cryParamValues)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                cryDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                cryDiscreteValue.Value = " "
            End If
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(cryParamValues)

            ' The PM_Big flag reaches the report as 1 or 0 in the Bold field.
            If Prn_Msg.rowStr("PM_Big") = True Then
                cryDiscreteValue.Value = 1
            Else
                cryDiscreteValue.Value = 0
            End If
            cryParamValues.Add(cryDiscreteValue)
            rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(cryParamValues)

            ' The load item is ended and cleared before Show. Dropping the local reference does
            ' not close the viewer window.
            Dim MyReportViewer As New sysViewReport("")
            MyReportViewer.CrView.ReportSource = rpt
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MyReportViewer.Show()
            MyReportViewer = Nothing
        Catch ex As System.Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical Or _
                   MsgBoxStyle.OkOnly, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgAccMenuCode
    ''' <summary>
    ''' A new popup is created on every dropdown and tied to cmbMarkaz. Its Closed event is handled
    ''' below.
    ''' </summary>
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode leaves both boxes as they were. The popup is disposed each time
        ' because the next dropdown creates a new one.
        If PopupMenuMarkaz.returnCode <> "" Then
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    ''' <summary>
    ''' Looks the code up in Markaz on DBBase and rewrites both boxes from the row found. If no row
    ''' matches, Read returns False and Item throws. The catch then sets the code to 0 and clears
    ''' the title. The reader is closed after either outcome.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then txtMarkaz.Text = "" : Exit Sub
        Dim cmdChk As New SqlCommand("SELECT  Z_Code ,Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmdChk.Parameters.AddWithValue("@Code", Me.cmbMarkaz.Text)
        Dim drChk As SqlDataReader = cmdChk.ExecuteReader
        Try
            drChk.Read()
            txtMarkaz.Text = drChk.Item(1)
            cmbMarkaz.Text = drChk.Item(0)
        Catch ex As System.Exception
            txtMarkaz.Text = ""
            cmbMarkaz.Text = 0
        End Try
        drChk.Close()
    End Sub
    ''' <summary>
    ''' This handler is wired to cmbAnbar.DropDown and opens the Anbar popup for cmbAnbar.
    ''' </summary>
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
    ''' Same lookup as for Markaz, but against Anbar on DBYear. When no row matches, both boxes are
    ''' cleared instead of the code being set to 0.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub
        Dim cmdChk As New SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
        cmdChk.Parameters.AddWithValue("@Code", Me.cmbAnbar.Text)
        Dim drChk As SqlDataReader = cmdChk.ExecuteReader
        Try
            drChk.Read()
            txtAnbar.Text = drChk.Item(1)
            cmbAnbar.Text = drChk.Item(0)
        Catch ex As System.Exception
            cmbAnbar.Text = ""
            txtAnbar.Text = ""
        End Try
        drChk.Close()
    End Sub

    ''' <summary>
    ''' Fills Anbar first, then Markaz, before the user can type.
    ''' </summary>
    Private Sub rptfrmStrAmarSanads_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CheckForAnbarCount()
        Call CheckForMarkazCount()
    End Sub

    ''' <summary>
    ''' Reads the Anbar rows with A_Flag = 1. The boxes are filled only when exactly one row comes
    ''' back. Zero or several rows leave them empty, and errors are swallowed, so loading never
    ''' fails here.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim SqlCmd As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dsFill As New DataSet()
        Try
            SqlCmd.Fill(dsFill)
            If dsFill.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = dsFill.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = dsFill.Tables(0).Rows(0).Item(1)
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same rule for Markaz rows with Z_Flag = 1, read from DBBase instead of DBYear.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim SqlCmd As New SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dsFill As New DataSet()
        Try
            SqlCmd.Fill(dsFill)
            If dsFill.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = dsFill.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = dsFill.Tables(0).Rows(0).Item(1)
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub txtDateFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load

    End Sub

    Private Sub txtDateTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub

End Class
