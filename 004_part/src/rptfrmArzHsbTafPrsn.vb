' Builds a currency account report for one person: the form collects a date range, person code,
' Markaz code, currency and document kind, runs one of four stored procedures, and shows the rows
' in a Crystal report. btnOK_Click validates the input, chooses the procedure text, binds the
' parameters and stores the currency and kind texts in fields. OpenReport then fills the shared
' DataSet and passes the header and footer values to the report. Popup dialogs and Leave handlers
' keep each code box paired with its title box, and Load fills the currency list and may preset
' the Markaz.
Imports System.Data.SqlClient
Imports الماس
Imports الماس.clsGeneralModule
Public Class rptfrmArzHsbTafPrsn
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each popup is created anew on every dropdown, and its Closed handler copies the chosen code
    ''' and title back.
    ''' </summary>
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTo As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Created with empty command text against DBYear. btnOK_Click sets the parameters and
    ''' OpenReport sets the text before each fill.
    ''' </summary>
    Dim sda As New SqlDataAdapter("", DBYear)
    Dim dsSelectNews As New DataSet
    ''' <summary>
    ''' Loading indicator returned by StartLoadReport. Each path through OpenReport passes it to
    ''' EndLoadReport.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread
    ''' <summary>
    ''' Snapshot of the choices at click time, used later by OpenReport.
    ''' </summary>
    Dim cmd, cArz, cKindSanad As String

    ''' <summary>
    ''' Only the person code is required. Dates, Markaz and currency may stay blank.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان شخص را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            txtCode.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The permission check runs before validation, so a user without print rights gets no
        ' field warnings.
        If Not sysAccess.U_List Then Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning) : Exit Sub
        If Not CheckInf() Then Exit Sub
        ' rbRiz picks between the two procedure pairs and chArzKind picks within a pair. With both
        ' unchecked, the text is "EXEC Arz_HsbPrsnsKhasKoli @DateFrom, @DateTo, @Code, @Markaz,
        ' @Arz".
        If rbRiz.Checked Then
            cmd = IIf(chArzKind.Checked, "EXEC Arz_HsbPrsns ", "EXEC Arz_HsbPrsnsKhas ") & "@DateFrom, @DateTo, @Code, @Markaz, @Arz"
        Else
            cmd = IIf(chArzKind.Checked, "EXEC Arz_HsbPrsnsKoli ", "EXEC Arz_HsbPrsnsKhasKoli ") & "@DateFrom, @DateTo, @Code, @Markaz, @Arz"
        End If
        ' The adapter is reused across clicks, so old parameters must go before the same names are
        ' added again.
        sda.SelectCommand.Parameters.Clear()
        sda.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        sda.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        sda.SelectCommand.Parameters.AddWithValue("@Code", IIf(txtCode.Text = "", 0, txtCode.Text))
        ' A blank Markaz is sent as -1 and any other entry as its text.
        sda.SelectCommand.Parameters.AddWithValue("@Markaz", IIf(cmbMarkaz.Text = "", -1, cmbMarkaz.Text))
        ' The selected item's tag (the A_Code loaded in Load) is sent, not the shown name, and 0
        ' when nothing is shown.
        sda.SelectCommand.Parameters.AddWithValue("@Arz", IIf(Trim(cmbArz.Text) = "", 0, cmbArz.IteamTag))
        cArz = cmbArz.Text
        cKindSanad = cmbKindSanad.Text
        indxRpt = frmMain.StartLoadReport("حساب ارزی اشخاص")
        OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            ' Fill adds rows to existing tables, so without this, rows from an earlier run would
            ' stay in the report.
            dsSelectNews.Clear()
            sda.SelectCommand.CommandText = cmd
            sda.Fill(dsSelectNews)
            ' An empty result closes the indicator and shows a message instead of an empty report.
            If dsSelectNews.Tables(0).Rows.Count = 0 Then
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                Exit Sub
            End If
            Dim cryView As sysViewReport
            Dim aniValues As New CrystalDecisions.Shared.ParameterValues
            Dim aniValue As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim cryRpt As New rptArzHsbTafPrsn
            ' Only the first result table is bound to the report.
            cryRpt.Database.Tables(0).SetDataSource(dsSelectNews.Tables(0))

            ' The person title is shown only when a code was entered.
            aniValue.Value = IIf(txtCode.Text <> "", txtTitleFrom.Text, "")
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("pvName").ApplyCurrentValues(aniValues)

            aniValue.Value = cArz
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("ArzName").ApplyCurrentValues(aniValues)

            ' The Markaz is shown as code and title together, for example "12 / " followed by the
            ' title, or empty when no code is set.
            aniValue.Value = IIf(cmbMarkaz.Text = "", "", cmbMarkaz.Text & " / " & txtMarkaz.Text)
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(aniValues)

            aniValue.Value = cKindSanad
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("KindSanad").ApplyCurrentValues(aniValues)

            ' A date text that contains an underscore is treated as unfilled and sent as an empty
            ' string. The same rule applies to DateTo.
            aniValue.Value = (IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, ""))
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(aniValues)

            aniValue.Value = (IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, ""))
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(aniValues)

            ' The company name is printed only when the PM_Title setting is true. Otherwise a
            ' single space is sent.
            aniValue.Value = (IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " "))
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(aniValues)

            ' Header text comes from PM_up_txt only when PM_up_Yes is set. The footer below
            ' follows the same rule with the PM_dn fields.
            If Prn_Msg.rowAcc("PM_up_Yes") = True Then
                aniValue.Value = Prn_Msg.rowAcc("PM_up_txt")
            Else
                aniValue.Value = " "
            End If
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(aniValues)

            If Prn_Msg.rowAcc("PM_dn_Yes") = True Then
                aniValue.Value = Prn_Msg.rowAcc("PM_dn_txt")
            Else
                aniValue.Value = " "
            End If
            aniValues.Add(aniValue)
            cryRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(aniValues)

            cryView = New sysViewReport("")
            cryView.CrView.ShowExportButton = True
            cryView.CrView.ReportSource = cryRpt
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            cryView.Text = "گزارش ارزی حساب اشخاص"
            cryView.Show()
            cryView = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        ' Opens the code picker for the Markaz list. The result arrives in PopupMenuMarkaz_Closed.
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub

    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode means nothing was chosen, so both boxes keep their values.
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If
        ' Checks the typed code against the Markaz table. cmbMarkaz is cleared first, so with an
        ' unknown code Read returns false, Item throws, and the Catch leaves both boxes empty.
        Dim cmd As New SqlCommand("SELECT  Z_Name,Z_Code FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim rd As SqlDataReader = cmd.ExecuteReader
        Try
            cmbMarkaz.Text = ""
            rd.Read()
            txtMarkaz.Text = rd.Item(0)
            cmbMarkaz.Text = rd.Item(1)
        Catch
            txtMarkaz.Text = ""
        End Try
        rd.Close()
    End Sub

    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 2, txtCode)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtCode.Text = PopupMenu.returnCode
            txtTitleFrom.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        If txtCode.Text = "" Then
            txtTitleFrom.Text = ""
            Exit Sub
        End If
        ' Looks up the person in DBYear, unlike the Markaz lookup in DBBase. With an unknown code,
        ' the typed code stays but the title stays empty.
        Dim cmd As New SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtCode.Text)
        Dim rd As SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleFrom.Text = ""
            rd.Read()
            ' Tag receives the stored M_Code, while the report uses the Text.
            txtCode.Tag = rd.Item(0)
            txtTitleFrom.Text = rd.Item(1)
        Catch
        End Try
        rd.Close()
    End Sub

    Private Sub rptfrmArzHsbTafPrsn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first document kind is the default.
        cmbKindSanad.SelectedIndex = 0

        Dim cmd As New SqlCommand("SELECT A_Name, A_Code From Arz ", DBBase)
        Dim rd As SqlDataReader = cmd.ExecuteReader
        Try
            While rd.Read()
                ' Each item keeps A_Code as its tag, which btnOK_Click sends as @Arz. With no
                ' rows, setting SelectedIndex throws and the Catch ignores it.
                cmbArz.AddItem(CStr(rd.Item(0)), rd.Item(1))
            End While
            cmbArz.SelectedIndex = 0
        Catch
        End Try
        rd.Close()

        CheckForMrkazCount()
    End Sub

    Private Sub CheckForMrkazCount()
        ' The Markaz is preset only when exactly one row has Z_Flag = 1. With zero or several
        ' rows, the box stays empty.
        Dim sdaTmp As New SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dsTmp As New DataSet
        Try
            sdaTmp.Fill(dsTmp)
            If dsTmp.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = dsTmp.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = dsTmp.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub
End Class
