' Builds and shows a per-person currency account report. On load, the form fills the currency list
' and, when exactly one active center exists, preselects that center. The OK button checks
' permission and the person code, and re-reads the person's details through txtCode_Leave, which
' also fills the shared tel and address fields. It then binds the filters to the Arz_HsbPrsnsT
' procedure and hands off to OpenReport. OpenReport fills a DataSet, feeds it and the header texts
' into rptArzHsbPrsn, and shows the result in sysViewReport. The lookup popups write the chosen
' codes back into the center and person boxes.
Imports Class_Library.MessageBox
Imports الماس

Public Class CurrencyPersonReportForm
    ''' <summary>
    ''' The command text starts empty; btnOK_Click sets the text and replaces the parameters on
    ''' every run before OpenReport fills from this adapter.
    ''' </summary>
    Dim sda As New SqlClient.SqlDataAdapter("", DBYear)
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuTo As dlgAccMenuCode
    ''' <summary>
    ''' txtCode_Leave sets these, and OpenReport reads them to print the phone and address lines in
    ''' the report header.
    ''' </summary>
    Dim tel, address As String
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    Dim newThread As System.Threading.Thread
    ''' <summary>
    ''' KindSanad and cArz take the combo texts in btnOK_Click, so the header shows the selections
    ''' the query was built from.
    ''' </summary>
    Dim KindSanad As String
    Dim cArz As String

    Private Sub CurrencyPersonReportForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 maps to the "A" document kind in btnOK_Click.
        cmbKindSanad.SelectedIndex = 0
        CheckForMarkazCount()

        ' AddItem stores each currency code as the item tag, which btnOK_Click later reads through
        ' IteamTag as @Arz.
        Dim cmd As New SqlClient.SqlCommand("SELECT A_Name, A_Code From Arz ", DBBase)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        ' Errors are swallowed, so the form still opens when, for example, there are no currencies
        ' and SelectedIndex = 0 fails.
        Try
            Do While rd.Read
                CurrencyCombo.AddItem(CStr(rd(0)), rd(1))
            Loop
            CurrencyCombo.SelectedIndex = 0
        Catch
        End Try
        rd.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If the user's U_List permission is off, a message is shown and nothing runs.
        If Not sysAccess.U_List Then
            ShowMessage("!این کاربر اجازه چاپ ندارید")
            Exit Sub
        End If

        If Me.txtCode.Text = "" Then
            ShowMessage(".عنوان شخص را وارد نمایید")
            txtCode.Focus()
            Exit Sub
        End If

        ' The leave handler is called directly so the title, tel and address match the typed code
        ' even if focus never left the box.
        Call txtCode_Leave(Nothing, Nothing)

        sda.SelectCommand.CommandText = "EXEC Arz_HsbPrsnsT "
        sda.SelectCommand.CommandText += "@DateTo, @DateFrom, @Code, @Markaz, @HasDateFrom, @KindSanad, @Arz"
        sda.SelectCommand.Parameters.Clear()
        ' A date that still contains the mask character "_" counts as not entered, and the login
        ' period is used instead. For example, "1402/__/__" falls back to sysLogin.DateE.
        sda.SelectCommand.Parameters.AddWithValue("@DateTo", IIf(InStr(Me.txtDateTo.Text, "_") > 0, sysLogin.DateE, Me.txtDateTo.Text))
        sda.SelectCommand.Parameters.AddWithValue("@DateFrom", IIf(InStr(Me.txtDateFrom.Text, "_") > 0, sysLogin.DateF, Me.txtDateFrom.Text))
        sda.SelectCommand.Parameters.AddWithValue("@Code", IIf(Me.txtCode.Text = "", 0, Me.txtCode.Text))
        sda.SelectCommand.Parameters.AddWithValue("@Markaz", IIf(Me.cmbMarkaz.Text = "", 0, Me.cmbMarkaz.Text))
        ' This uses the same "_" test as @DateFrom, so the procedure is told whether the start
        ' date was actually given.
        sda.SelectCommand.Parameters.AddWithValue("@HasDateFrom", IIf(InStr(Me.txtDateFrom.Text, "_") > 0, 0, 1))
        ' The index maps to a kind code: 0 gives "A", 1 gives "H", 2 gives "N", and any other
        ' index gives "F".
        sda.SelectCommand.Parameters.AddWithValue("@KindSanad", IIf(Me.cmbKindSanad.SelectedIndex = 0, "A", IIf(Me.cmbKindSanad.SelectedIndex = 1, "H", IIf(Me.cmbKindSanad.SelectedIndex = 2, "N", "F"))))
        sda.SelectCommand.Parameters.AddWithValue("@Arz", Me.CurrencyCombo.IteamTag)

        KindSanad = Me.cmbKindSanad.Text
        ' CommandTimeout is in seconds.
        Me.sda.SelectCommand.CommandTimeout = 10000
        cArz = CurrencyCombo.Text
        ' The returned item marks the report as loading. Each outcome of OpenReport passes it to
        ' EndLoadReport.
        indxRpt = frmMain.StartLoadReport(Me.Text)
        Call OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            Dim sdt As New DataSet
            ' The first table returned by the procedure is the only data source bound to the
            ' report.
            Me.sda.Fill(sdt)

            ' With no rows, the user gets an information message, the loading mark is ended and no
            ' report is built.
            If sdt.Tables(0).Rows.Count = 0 Then
                ShowMessage(".اطلاعاتی موجود نمی باشد", MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing : Me.newThread = Nothing
                Exit Sub
            End If

            ' These two objects are reused for every report parameter. Each block sets the value,
            ' adds it, then applies the collection to one named field.
            Dim ParamterValues As New CrystalDecisions.Shared.ParameterValues
            Dim ParamterDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim rpt As New rptArzHsbPrsn
            rpt.Database.Tables(0).SetDataSource(sdt.Tables(0))

            ParamterDiscreteValue.Value = KindVahed.K_Float
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(ParamterValues)

            ' An empty phone or address gives an empty parameter, so no label is printed for it.
            ParamterDiscreteValue.Value = IIf(tel = "", "", "تلفن: " & tel)
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvTel").ApplyCurrentValues(ParamterValues)
            ParamterDiscreteValue.Value = IIf(address = "", "", "آدرس: " & address)
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvAddress").ApplyCurrentValues(ParamterValues)

            ' The person line reads "title - code". It is empty only when no code is set, which
            ' btnOK_Click already prevents.
            ParamterDiscreteValue.Value = IIf(Not Me.txtCode.Text = "", Me.txtTitleFrom.Text & " - " & Me.txtCode.Text, "")
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvName").ApplyCurrentValues(ParamterValues)

            ParamterDiscreteValue.Value = "نوع ارز" & " " & "(" & cArz & ")"
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("ArzName").ApplyCurrentValues(ParamterValues)

            ' An empty center prints the all-centers text; otherwise it prints "code / name".
            ParamterDiscreteValue.Value = ("نام مرکز" & ": " & IIf(Me.cmbMarkaz.Text = "", "همه مراکز", Me.cmbMarkaz.Text & " / " & Me.txtMarkaz.Text))
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(ParamterValues)

            ParamterDiscreteValue.Value = clsGeneralModule.DateTime()
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvDateDay").ApplyCurrentValues(ParamterValues)

            ParamterDiscreteValue.Value = ("نوع اسناد" & ": " & KindSanad)
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("KindSanad").ApplyCurrentValues(ParamterValues)

            ' Dates still containing "_" print as empty rather than as the login-period fallback.
            ParamterDiscreteValue.Value = (IIf(InStr(Me.txtDateFrom.Text, "_") = 0, Me.txtDateFrom.Text, ""))
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(ParamterValues)
            ParamterDiscreteValue.Value = (IIf(InStr(Me.txtDateTo.Text, "_") = 0, Me.txtDateTo.Text, ""))
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(ParamterValues)

            ' The Prn_Msg.rowAcc flags decide whether the company name, header text and footer
            ' text appear. A single space is sent when a flag is off.
            If Prn_Msg.rowAcc("PM_Title") Then
                ParamterDiscreteValue.Value = sysLogin.CompanyName
            Else
                ParamterDiscreteValue.Value = " "
            End If
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ParamterValues)

            If Prn_Msg.rowAcc("PM_up_Yes") = True Then
                ParamterDiscreteValue.Value = Prn_Msg.rowAcc("PM_up_txt")
            Else
                ParamterDiscreteValue.Value = " "
            End If
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(ParamterValues)

            If Prn_Msg.rowAcc("PM_dn_Yes") = True Then
                ParamterDiscreteValue.Value = Prn_Msg.rowAcc("PM_dn_txt")
            Else
                ParamterDiscreteValue.Value = " "
            End If
            ParamterValues.Add(ParamterDiscreteValue)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(ParamterValues)

            ' The loading mark is ended before the viewer is shown. The viewer keeps the report as
            ' its source.
            Dim showRpt As New sysViewReport("")
            showRpt.CrView.ShowExportButton = True
            showRpt.CrView.ReportSource = rpt
            showRpt.Text = Me.Text
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            showRpt.Show()
            showRpt = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Me.newThread = Nothing
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        ' This opens the center lookup bound to cmbMarkaz; the choice arrives in
        ' PopupMenuMarkaz_Closed.
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, Me.cmbMarkaz)
    End Sub

    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode means nothing was picked, so the current values stay.
        If PopupMenuMarkaz.returnCode <> "" Then
            Me.txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            Me.cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If Me.cmbMarkaz.Text = "" Then
            Me.txtMarkaz.Text = ""
            Exit Sub
        End If

        ' A typed center code is checked against the Markaz table. With no match, reading rd(0)
        ' throws and the catch leaves the code empty.
        Dim cmd As New SqlClient.SqlCommand("SELECT  Z_Name,Z_Code FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            ' The code is cleared first, so it is only restored from a row that was actually read.
            Me.cmbMarkaz.Text = ""
            rd.Read()
            Me.txtMarkaz.Text = rd(0)
            Me.cmbMarkaz.Text = rd(1)
        Catch
            Me.cmbMarkaz.Text = ""
        End Try

        rd.Close()
    End Sub

    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.DropDown
        ' This opens the customer lookup bound to txtCode; PopupMenu_Closed copies back the code
        ' and title.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Customer, "", 2, Me.txtCode)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            Me.txtCode.Text = PopupMenu.returnCode
            Me.txtTitleFrom.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        If Me.txtCode.Text = "" Then
            Me.txtTitleFrom.Text = ""
            Exit Sub
        End If

        ' Customers are read from the year database (DBYear), unlike centers and currencies, which
        ' come from DBBase.
        Dim cmd As New SqlClient.SqlCommand("SELECT M_Code, M_Name, M_Tel1, M_Tel2, M_Mobil, M_Address FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.txtCode.Text)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            ' These are reset first, so an unknown code leaves the title, phone and address empty
            ' while the typed code stays.
            Me.txtTitleFrom.Text = "" : tel = "" : address = ""
            rd.Read()
            Me.txtCode.Text = rd("M_Code")
            Me.txtTitleFrom.Text = rd("M_Name")
            address = rd("M_Address").ToString
            tel = rd("M_Tel1").ToString
            ' Non-empty numbers are joined with " - ". For example, Tel1 "111", Tel2 "" and Mobil
            ' "999" give "111 - 999"; an empty Tel1 with Tel2 "222" and no mobile gives "222".
            If tel = "" Then
                tel = rd("M_Tel2").ToString
            Else
                If rd("M_Tel2").ToString <> "" Then
                    tel += " " & "-" & " "
                    tel += rd("M_Tel2").ToString
                End If
            End If
            If tel = "" Then
                tel = rd("M_Mobil").ToString
            Else
                If rd("M_Mobil").ToString <> "" Then
                    tel += " " & "-" & " "
                    tel += rd("M_Mobil").ToString
                End If
            End If
        Catch

        End Try

        rd.Close()
    End Sub

    Private Sub CheckForMarkazCount()
        ' Only centers with Z_Flag = 1 are counted. With exactly one, it is prefilled; with zero
        ' or several, the box stays blank, which the report treats as all centers.
        Dim x As New SqlClient.SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim y As New DataSet
        Try
            x.Fill(y)
            If y.Tables(0).Rows.Count = 1 Then
                Me.cmbMarkaz.Text = y.Tables(0).Rows(0)(0)
                Me.txtMarkaz.Text = y.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub

End Class
