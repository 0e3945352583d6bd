' Produces a check serial-number report for a range of check numbers, with optional filters for
' kind and date. btnOK_Click validates the input, builds a parameterised query over the Check
' table joined to a bank table, and fills the shared dsPrint. When no kind filter is chosen, it
' adds a row for each number in the range that has no record. OpenReport then binds dsPrint to
' rptSerialCheck, sets its parameters from the form and the print settings, and shows it in a
' viewer. While indxRpt holds a progress item, btnOK_Click refuses to start another report.
Imports Component_Library
Imports Class_Library
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports Class_Library.clsDate
Imports الماس

Public Class rptfrmSerialCheck
    ''' <summary>
    ''' Filled by btnOK_Click and bound by OpenReport through its first table; it is cleared before
    ''' each fill so earlier results never mix in.
    ''' </summary>
    Dim dsPrint As New DataSet
    ''' <summary>
    ''' Progress item returned by frmMain.StartLoadReport; each success or error path hands it to
    ''' EndLoadReport and resets it to Nothing, which re-enables btnOK_Click.
    ''' </summary>
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    Dim newThread As Threading.Thread
    Private Sub rptfrmSerialCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 means no kind filter, which also turns on the padding of unrecorded numbers in
        ' btnOK_Click.
        cmbKindC.SelectedIndex = 0
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' A report is still loading, so a second click is ignored.
        If Not indxRpt Is Nothing Then Exit Sub

        If Not sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        If txtCheckFrom.Text = "" Then
            MessageBox.ShowMessage(EnterX("شماره چک"), MessageBox.MessageDlgType.Warning)
            txtCheckFrom.Focus()
            Exit Sub
        End If
        If txtCheckTo.Text = "" Then
            MessageBox.ShowMessage(EnterX("شماره چک"), MessageBox.MessageDlgType.Warning)
            txtCheckTo.Focus()
            Exit Sub
        End If
        ' Only the digit counts are compared, not the order: "1000" to "999" is rejected, while
        ' "1999" to "1000" passes and then yields an empty padding loop.
        If txtCheckTo.Text.Length <> txtCheckFrom.Text.Length Then
            MessageBox.ShowMessage(".بازه شماره چک ها معتبر نمی باشد", MessageBox.MessageDlgType.Warning)
            txtCheckFrom.Focus()
            Exit Sub
        End If
        Dim str As String
        Dim cmd1 As SqlDataAdapter

        ' Each fragment ends in " and ", so Substring(0, Length - 4) later drops the final "and ",
        ' e.g. "... C_DateC <= @DateTo and " becomes "... C_DateC <= @DateTo ".
        str = " Where C_Check >= @CheckFrom and C_Check <= @CheckTo and "
        ' Combo indexes map to stored kinds through GetKindIndx, e.g. index 2 adds "C_Kind = 7".
        If cmbKindC.SelectedIndex > 0 Then
            str = str & " C_Kind = " & GetKindIndx(cmbKindC.SelectedIndex) & " and "
        End If
        ' An underscore left in the masked date text marks an incomplete date, so that bound is
        ' left out of the filter.
        If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then
            str = str & "C_DateC >= @DateFrom and "
        End If
        If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then
            str = str & "C_DateC <= @DateTo and "
        End If
        Try
            indxRpt = frmMain.StartLoadReport("گزارش سریال چک")
            ' The CASE turns kind codes 0 to 9 into display names, and a check whose C_Bank
            ' matches no bank row shows its own bank and branch text instead of BA_Name.
            cmd1 = New SqlDataAdapter("Select C_Check As C_Check, " & _
                                      "Case C_Kind When 0 Then 'وصول شد' When 1 Then 'در جریان وصول' When 2 Then 'واگذاری' When 3 Then 'خرج شد' " & _
                                      "When 4 Then 'برگشت شده' When 5 Then 'مرجوع شده' When 6 Then 'درجریان پرداخت' " & _
                                      " When 7 Then 'پرداخت شد' When 8 Then 'باطل شده' " & _
                                      " When 9 Then 'امانی - تضمینی' End As C_KindName, " & _
                                      "Case When BA_Code Is null Then C_Bank + ' ' + C_Shobeh Else BA_Name End AS C_BnkShobe, " & _
                                      " C_DateC, C_Mab, C_Name, C_DateV, C_Sharh From [Check] Left Outer Join FentedorMain..Bank On C_Bank = BA_Code " & _
                                      str.Substring(0, str.Length - 4), DBYear)
            ' Convert.ToInt64 throws on non-numeric text, and the Catch below then ends the
            ' progress item and shows the message.
            cmd1.SelectCommand.Parameters.AddWithValue("@CheckFrom", Convert.ToInt64(txtCheckFrom.Text))
            cmd1.SelectCommand.Parameters.AddWithValue("@CheckTo", Convert.ToInt64(txtCheckTo.Text))
            cmd1.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            cmd1.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            dsPrint.Clear()
            cmd1.Fill(dsPrint)

            ' Adds a row for each number in the range with no record, holding only C_Check and a
            ' fixed label: for range 100 to 103 with rows for 100 and 102, rows 101 and 103 are
            ' appended at the end of the table. Each step runs a Select over the table, so the
            ' work grows with the size of the range.
            If cmbKindC.SelectedIndex = 0 Then
                Dim indx As Long
                Dim NewRow As DataRow
                For indx = Convert.ToInt64(txtCheckFrom.Text) To Convert.ToInt64(txtCheckTo.Text)
                    If dsPrint.Tables(0).Select("C_Check = " & indx).Length = 0 Then
                        NewRow = dsPrint.Tables(0).NewRow
                        NewRow.Item("C_Check") = indx
                        NewRow.Item("C_KindName") = "استفاده نشده"
                        dsPrint.Tables(0).Rows.Add(NewRow)
                    End If
                Next
            End If


        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
            Exit Sub
        End Try
        ' Swaps the query's progress item for one that covers building the report; OpenReport ends
        ' it.
        If indxRpt IsNot Nothing Then frmMain.EndLoadReport(indxRpt)
        indxRpt = frmMain.StartLoadReport(" سریال چک")
        OpenReport()
    End Sub


    ''' <summary>
    ''' Maps combo indexes 1, 2 and 3 to kind codes 6, 7 and 8; any other index gives -1.
    ''' </summary>
    Private Function GetKindIndx(ByVal indx As Integer) As Integer
        Select Case indx
            Case 1 : Return 6
            Case 2 : Return 7
            Case 3 : Return 8
            Case Else : Return -1
        End Select
    End Function

    Sub OpenReport()
        Try
            Dim _rptCbnCheck As New rptSerialCheck
            Dim _Params As New ParameterValues()
            Dim _param As New ParameterDiscreteValue()
            ' The report's first table takes the filled rows, including the padded ones.
            _rptCbnCheck.Database.Tables(0).SetDataSource(dsPrint.Tables(0))

            '========================================================= Rial/Tooman 
            _param = New ParameterDiscreteValue
            ' Passes the currency unit setting from KindVahed to the report.
            _param.Value = KindVahed.K_Float
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(_Params)

            _param = New ParameterDiscreteValue
            ' An incomplete masked date is sent as an empty string, matching the filter rule in
            ' btnOK_Click.
            _param.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(_Params)
            _param = New ParameterDiscreteValue
            _param.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(_Params)

            _param = New ParameterDiscreteValue
            _param.Value = txtCheckFrom.Text
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("CheckFrom").ApplyCurrentValues(_Params)

            _param = New ParameterDiscreteValue
            _param.Value = txtCheckTo.Text
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("CheckTo").ApplyCurrentValues(_Params)
            '========================================================= CompanyName 
            _param = New ParameterDiscreteValue
            ' The company name appears only when the PM_Title print setting is on.
            _param.Value = IIf(Prn_Msg.rowCbn("PM_Title"), sysLogin.CompanyName, "")
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(_Params)

            '========================================================= DateTime
            _param = New ParameterDiscreteValue
            ' The date part appears only with PM_F33; " - " and DateTime follow when PM_F33 or
            ' PM_F34 is set, so with only PM_F34 the value starts with " - ".
            _param.Value = IIf(Prn_Msg.rowStr("PM_F33"), ShToMi(GetDate), "") & _
                            IIf(Prn_Msg.rowStr("PM_F34") Or Prn_Msg.rowStr("PM_F33"), " - " & DateTime, "")

            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(_Params)

            '========================================================= Balanevis 
            If Prn_Msg.rowCbn("PM_up_Yes") Then
                _param = New ParameterDiscreteValue
                _param.Value = Prn_Msg.rowCbn("PM_up_txt")
            Else
                _param.Value = " "
            End If
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(_Params)
            '========================================================= Zirnevis 
            If Prn_Msg.rowCbn("PM_dn_Yes") Then
                _param = New ParameterDiscreteValue
                _param.Value = Prn_Msg.rowCbn("PM_dn_txt")
            Else
                _param.Value = " "
            End If
            _Params = New ParameterValues()
            _Params.Add(_param)
            _rptCbnCheck.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(_Params)

            Dim oReportView As New sysViewReport("")
            oReportView.CrView.ReportSource = _rptCbnCheck
            oReportView.Text = "گزارش سریال چک"
            ' The progress item is ended just before the viewer opens; after Show the viewer stays
            ' open without this local reference.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            oReportView.Show()
            oReportView = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    Private Sub txtDateFrom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load

    End Sub

    Private Sub txtDateTo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub
    Private Sub txtCheckFrom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckFrom.DropDown
        ' Opens a check picker for the start box; its choice arrives in PopupCheck_Closed.
        PopupCheck = New dlgAccMenuCheck("", sender)
    End Sub
    Private Sub txtCheckFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCheckFrom.KeyDown
    End Sub
    Private Sub txtCheckFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckFrom.Leave
    End Sub
    Private Sub txtCheckFrom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckFrom.Load

    End Sub
    Private WithEvents PopupCheck As dlgAccMenuCheck
    Private Sub PopupCheck_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCheck.Closed
        ' An empty returnCode leaves the box unchanged; the picker is disposed here, and each
        ' dropdown creates a new one.
        If PopupCheck.returnCode <> "" Then Me.txtCheckFrom.Text = PopupCheck.returnCode
        PopupCheck.Dispose()
    End Sub


    Private WithEvents PopupCheck1 As dlgAccMenuCheck
    Private Sub PopupCheck1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCheck1.Closed
        ' Same handling for the end box, fed by the picker opened in txtCheckTo_DropDown.
        If PopupCheck1.returnCode <> "" Then Me.txtCheckTo.Text = PopupCheck1.returnCode
        PopupCheck1.Dispose()
    End Sub

    Private Sub txtCheckTo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckTo.DropDown
        PopupCheck1 = New dlgAccMenuCheck("", sender)
    End Sub
End Class
