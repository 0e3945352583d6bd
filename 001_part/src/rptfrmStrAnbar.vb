' Builds stock-document reports from a filter form, in one of two modes. In list mode, btnOK_Click
' turns the form's filters into a WHERE clause and SQL parameters and stores them in Command and
' CommandParams. OpenReport then fills a DataSet from DBYear and binds it to rptStrAnbar. In
' single-document mode (RadioButton2), OpenReport1 fetches one document by number and GetKind in
' five result sets, picks a layout from Prn_Msg and KindVahed settings, and either prints directly
' or opens a viewer. The code boxes use popup pickers and Leave lookups that keep each code box in
' step with its name box.
Imports الماس

Public Class rptfrmStrAnbar

    ''' <summary>
    ''' Progress item returned by frmMain.StartLoadReport. In OpenReport, each exit path (no rows,
    ''' success, error) hands it back to frmMain.EndLoadReport.
    ''' </summary>
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    Dim newThread As System.Threading.Thread

    ''' <summary>
    ''' Written by btnOK_Click and read by OpenReport, so both must be set in that order before
    ''' OpenReport runs.
    ''' </summary>
    Dim Command As String
    Dim CommandParams As List(Of SqlClient.SqlParameter)

    ''' <summary>
    ''' Each DropDown handler assigns a new dialog to its field, and WithEvents attaches the
    ''' matching Closed handler to it. The Closed handler then disposes that dialog.
    ''' </summary>
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Maps a combo position to an F_Kind value through SelectedIndex - 1. For example, index 1
    ''' gives 1, index 7 gives 7, index 8 falls to Case Else and gives 10, index 9 gives 2, index 15
    ''' gives 20 and index 16 gives 21. The function is untyped, so it returns Object, and callers
    ''' concatenate that value straight into SQL text.
    ''' </summary>
    Private Function GetKind()
        Select Case cmbKindSanad.SelectedIndex - 1
            Case 0, 1, 2, 3, 4, 5, 6
                Return cmbKindSanad.SelectedIndex
            Case 8
                Return 2
            Case 14
                Return 20
            Case 15
                Return 21

            Case Else
                Return cmbKindSanad.SelectedIndex + 2
        End Select

    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim StrSearch As String

        ' The same U_List permission gates both the list report and the single-document report.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Single-document mode needs a real kind, because OpenReport1 always filters on F_Kind.
        ' Index 0 is rejected here, while list mode reads index 0 as "any kind".
        If RadioButton2.Checked Then
            If cmbKindSanad.SelectedIndex < 1 Then
                Class_Library.MessageBox.ShowMessage("نوع سند انتخاب نشده است", Class_Library.MessageBox.MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If
            OpenReport1()
            Exit Sub
        End If

        ' Every clause ends in " and " except the F_Kind clause, which is always last. The
        ' trailing " and " is trimmed below. With no filter at all, the text stays exactly " Where
        ' " and is not appended. Index 2 filters on F_Anbar2 instead of F_Anbar. The date fields
        ' are masked, and a "_" left anywhere means the date was not fully entered, so that
        ' bound is dropped. The tax option needs both F_maliat and F_avarez to be above zero. When
        ' no other option is checked, rbPSanad applies and the filter is a non-null F_MabPorsant.
        ' F_Kind is added as a literal from GetKind, not as a parameter.
        StrSearch = " Where " & IIf(cmbAnbar.Text <> "", IIf(cmbKindSanad.SelectedIndex = 2, " F_Anbar2 = @Anbar and ", " F_Anbar = @Anbar and "), "") & _
                                IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") & _
                                IIf(cmbPrsn.Text <> "", " F_Moshtari = @Prsn and ", "") & _
                                IIf(rbAll.Checked, "", IIf(rbBSanad.Checked, " F_MabPorsant is null  and ", IIf(rbAvazrez.Checked, " F_maliat>0 and F_avarez>0  and ", IIf(rbKosorat.Checked, " F_kosor>0   and ", IIf(rbEzafat.Checked, "   F_ezafat>0  and ", " not(F_MabPorsant is null )  and "))))) & _
                                IIf(InStr(txtDateFrom.Text, "_") <> 0, "", " F_Date >= @DateFrom and ") & _
                                IIf(InStr(txtDateTo.Text, "_") <> 0, "", " F_Date <= @DateTo and ") & _
                                IIf(cmbKindSanad.SelectedIndex = 0, "", " F_Kind = " & GetKind())
        ' All five parameters are always added, even when their clause was left out, so OpenReport
        ' can attach them without knowing which filters were used. They take the raw text of the
        ' boxes.
        CommandParams = New List(Of SqlClient.SqlParameter)
        CommandParams.Add(New SqlClient.SqlParameter("@Anbar", cmbAnbar.Text))
        CommandParams.Add(New SqlClient.SqlParameter("@Markaz", cmbMarkaz.Text))
        CommandParams.Add(New SqlClient.SqlParameter("@Prsn", cmbPrsn.Text))
        CommandParams.Add(New SqlClient.SqlParameter("@DateFrom", txtDateFrom.Text))
        CommandParams.Add(New SqlClient.SqlParameter("@DateTo", txtDateTo.Text))
        ' The join with Factor2 repeats each header once per line, and DISTINCT folds those
        ' repeats back to one row per document. Kind 2 gets a different label when combo index 2
        ' is chosen. Index 9 also maps to kind 2, but it keeps the other label and filters on
        ' F_Anbar. Kinds not listed get an empty label. AvrzMlt counts NULL as 0, so F_Maliat 90
        ' with F_Avarez NULL gives 90.
        Command = _
        "SELECT distinct F_Kind,CASE F_Kind WHEN 1 THEN 'فاكتور خرید' WHEN 2 THEN '" & IIf(cmbKindSanad.SelectedIndex = 2, "انتقال كالا(رسیده)", "انتقالی كالا (ارسالی)") & "' WHEN 3 THEN ' حواله اضافه ' WHEN 4 THEN ' قبض برگشت' " & _
                                " WHEN 5 THEN 'رسید تولید'" & _
                                " WHEN 6 THEN 'مرجوع فروش' WHEN 7 THEN 'رسید انبار' WHEN 10 THEN 'فاكتور فروش' WHEN 12 THEN 'تعدیل كسر' WHEN 13 THEN 'حواله مصرف' " & _
                        " WHEN 14 THEN 'مرجوع خرید ' WHEN 15 THEN 'فروش امانی' WHEN 16 THEN 'حواله انبار' WHEN 20 THEN  'پیش فاكتور ' WHEN 21 THEN 'سفارش خرید ' ELSE '' END as Kind , dbo.Factor1.F_No AS No, dbo.Factor1.F_Date AS Date, " & _
        " dbo.Moshtari.M_Name AS Moshtari, dbo.Factor1.F_Mab AS MabKol, dbo.Factor1.F_MabKol AS MabKhales, CASE WHEN Fk_Arz IS NULL  " & _
        " THEN 0 ELSE 1 END AS Arz, F_Kosor, F_Ezafat, (Case When F_Maliat is null Then 0 Else F_Maliat End)+(Case When F_Avarez is null Then 0 Else F_Avarez End) As AvrzMlt " & _
        " From  Factor2 Join Factor1 On Factor2.FK_Factor = Factor1.F_Factor left Outer JOIN " & _
                " dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code "
        If StrSearch <> " Where " Then
            ' Example: with only a center code entered, the text ends in " F_Mrkaz = @Markaz and
            ' ", so it is cut back to " F_Mrkaz = @Markaz ". When a kind is chosen the text ends
            ' with a number, so nothing is cut.
            If StrSearch.Substring(Len(StrSearch) - 4, 4) = "and " Then StrSearch = StrSearch.Substring(0, Len(StrSearch) - 4)
            Command &= StrSearch
        End If

        indxRpt = frmMain.StartLoadReport("اسناد انبار")
        OpenReport()

    End Sub

    ''' <summary>
    ''' Reads Command and CommandParams as btnOK_Click left them. The null check lets the method run
    ''' with no parameter list attached.
    ''' </summary>
    Private Sub OpenReport()
        Dim da As New SqlClient.SqlDataAdapter(Command, DBYear)
        If CommandParams IsNot Nothing Then da.SelectCommand.Parameters.AddRange(CommandParams.ToArray())
        Dim ds As New DataSet()
        da.Fill(ds)

        ' Only result set 0 is used. An empty result shows a message and ends the progress item
        ' before any report object is built.
        If ds.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If
        ' Each parameter below follows the same steps. One shared discrete value is overwritten,
        ' added to the same ParameterValues collection, and applied to the named field.
        Dim crParameterValues As New CrystalDecisions.Shared.ParameterValues()
        Dim crParameterDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue()
        Dim oRpt As New rptStrAnbar
        Try
            oRpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            crParameterDiscreteValue.Value = KindVahed.K_Float
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crParameterValues)

            ' Blanked under the same "_" rule the WHERE clause uses, so the printed range matches
            ' the filter that was actually applied.
            crParameterDiscreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(crParameterValues)


            crParameterDiscreteValue.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(crParameterValues)

            ' Prints "code / name" when a store code is set, otherwise a fixed all-stores label.
            ' pvMarkaz below works the same way.
            crParameterDiscreteValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = txtPrsn.Text
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = IIf(cmbMarkaz.Text = "", "همه مراکز", cmbMarkaz.Text & " / " & txtMarkaz.Text)
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(crParameterValues)

            ' The company name appears only when the PM_Title print setting is on.
            crParameterDiscreteValue.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParameterValues)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt") Else crParameterDiscreteValue.Value = " "
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crParameterValues)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt") Else crParameterDiscreteValue.Value = " "
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crParameterValues)

            ' The PM_Big setting is turned into 1 or 0 for the Bold field.
            If Prn_Msg.rowStr("PM_Big") = True Then crParameterDiscreteValue.Value = 1 Else crParameterDiscreteValue.Value = 0
            crParameterValues.Add(crParameterDiscreteValue)
            oRpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crParameterValues)

            Dim frmV As New الماس.sysViewReport("")
            frmV.CrView.ShowExportButton = True
            frmV.CrView.ReportSource = oRpt
            ' The progress item is ended only after the viewer has its report source, just before
            ' the form is shown.
            frmMain.EndLoadReport(indxRpt)
            frmV.Text = Me.Text
            frmV.Show()
            frmV = Nothing
        Catch ex As Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Loads one document chosen by the number in txt_from_F_Faktor and by GetKind, then prints or
    ''' previews it. Any exception inside the outer Try ends the progress item and shows the
    ''' message.
    ''' </summary>
    Public Sub OpenReport1()
        Dim GTitle As String = "g".Substring(0, 1)
        Try
            ' The batch returns five result sets in a fixed order: 0 is the header, 1 the lines
            ' ordered by FK_Radif, 2 the additions (KA_Kind 1), 3 the deductions and 4 the company
            ' row. In the header, a NULL F_Moshtari means the counterpart is the second store, so
            ' its code and name are shown. Otherwise the customer is shown with a title prefix
            ' chosen by M_Onvan. M_Economy is a real column only when PM_F32 is set.
            Dim da As New SqlClient.SqlDataAdapter("SELECT F_No, Case F_Kind When 1 Then 'فاکتور خرید' When 2 Then 'انتقال کالا' When 3 Then 'تعدیل اضافه' " & _
             "When 4 Then 'قبض برگشت' When 5 Then 'ورودی تولید' When 6 Then 'مرجوع فروش' When 7 Then 'رسید انبار' When 10 Then 'فاکتور فروش' When 12 Then 'تعدیل کسر' When 13 Then 'حواله مصرف'" & _
             " When 14 Then 'مرجوع خرید' When 16 Then 'حواله انبار' When 15 Then 'فروش امانی' When 20 Then 'پیش فاکتور' When 21 Then 'سفارش خرید' End As F_KindName , F_Serial, Z_Name, F_Date, Anbar.A_Name, " & _
             "F_Kind, lTrim(Str(Case When F_Moshtari is null Then Anbar2.A_Code Else M1.M_Code End)) As AccCode2, " & _
             "Case When F_Moshtari is null Then Anbar2.A_Name Else (Case M1.M_Onvan When 0 Then 'آقای ' When 1 Then 'خانم ' When 2 Then 'شرکت ' When 3 Then 'موسسه ' When 4 Then 'حاج آقا ' When 5 Then '' Else 'فروشگاه ' End ) + M1.M_Name End As AccName2, F_DateU, F_TimeU," & _
             " F_NoPay, F_KindPay, M1.M_Tel1, M1.M_Tel2, M1.M_Mobil, M1.M_Address, F_Kosor, F_Ezafat, Case When P1_Sum is null Then 0 Else P1_Sum End AS P1_Sum, 99999999999 As MandeHesab, M1.M_Acc, " & _
             "Case When Kosor.O_Name is null Then 'کسورات' + ':' Else Rtrim(Kosor.O_Name) + ':' End AS Kosorat, " & _
             "Rtrim(Ezaf.O_Name) + ':' AS Ezafat, F_Porsant, M2.M_Name As PorsantName, U_Name, " & IIf(Prn_Msg.rowStr("PM_F32"), "Case When M1.M_Economy is null Then '' Else M1.M_Economy End", "''") & " AS M_Economy " & _
             ", M1.M_Post, M1.M_City, M1.M_Ostan, M1.M_Meli, Case When F_Maliat is null Then 0 Else F_Maliat End AS F_Maliat, Case When F_Avarez is null Then 0 Else F_Avarez End AS F_Avarez, F_DriverName " & _
             " FROM Factor1 Left Outer Join FentedorMain..Markaz on Z_Code = F_Mrkaz Left Outer Join Anbar On F_Anbar = A_Code Left Outer Join Anbar As Anbar2 On Anbar2.A_Code = F_Anbar2 " & _
             "Left Outer Join Moshtari AS M1 On M1.M_Code = F_Moshtari Left Outer Join Payment1 On P1_No = F_NoPay and P1_Kind = F_KindPay  " & _
             " Left Outer Join Onvan AS Kosor On Kosor.O_Acc = F_AccKosorat Left Outer Join Onvan AS Ezaf On Ezaf.O_Acc = F_AccEzafat Left Outer Join Moshtari As M2 On M2.M_Code = F_Porsant " & _
             "Left Outer Join FentedorMain..[User] On U_No = F_User " & _
             " WHERE F_no = " & Val(txt_from_F_Faktor.Text) & " and f_kind=" & GetKind() & "; " & _
             "Select FK_Radif as Radif,FK_Kala,K_Name as FK_Name, FK_Sharh as FK_Shrh, FK_Num, FK_NumKoli, K_Vahed as FK_Vahed, " & _
             "Case FK_V When 0 Then 0 Else FK_Tol End As FK_TolAbzar," & _
             "Case FK_V When 0 Then FK_Tol Else 0 End As FK_Tol, FK_Arze " & _
            " , FK_Tdad,FK_Mab As FK_Mab,FK_Mab*FK_Num as FK_Sum, K_Zarib as FK_T2Baste " & _
            ", Case When FK_Modat = 1 Then 'نقد' Else '' End As FK_Modat, FK_Modat As B_Modat, K_Fani, (Case When K_Vazn is null Then 0 Else K_Vazn End) * FK_Num AS K_Vazn, FK_Mab / FK_Arz As FK_Arz, FK_Arz * FK_Num AS FK_SumArz, " & _
            "A_Symbol, Case When FK_Kdarsad is null Then 0 Else FK_Kdarsad End As FK_Kdarsad, K_VahedKoli, Case When FK_Maliat is null Then 0 Else (FK_Maliat+FK_Avarez) End AS FK_Maliat " & _
            " From Factor2 Join Kala On FK_Kala = K_Code Left Outer Join FentedorMain..Arz On FK_KindArz = A_Code Where FK_Factor In (Select F_Factor From Factor1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind() & ") Order By FK_Radif" & _
            ";Select RTrim(KA_Name) + Case When L_Darsad > 0 Then ' ' + LTRIM(L_Darsad) + '%' Else '' End + ':' As KA_Name, KA_Kind, Case When L_Sabet > 0 Then L_Sabet Else L_Darsad * F_Mab / 100 End AS Mab " & _
            "From KAFactorL Join KAFactor On L_KA = KA_Factor join Factor1 On F_Factor = L_Factor" & _
            " Where KA_Kind = 1 and L_Factor In (Select F_Factor From Factor1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind() & ")" & _
            ";Select RTrim(KA_Name) + Case When L_Darsad > 0 Then ' ' + LTRIM(L_Darsad) + '%' Else '' End + ':' As KA_Name, KA_Kind, -Case When L_Sabet > 0 Then L_Sabet Else L_Darsad * F_Mab / 100 End AS Mab " & _
            "From KAFactorL Join KAFactor On L_KA = KA_Factor join Factor1 On F_Factor = L_Factor" & _
            " Where KA_Kind = 0 and L_Factor In (Select F_Factor From Factor1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind() & ")  " & _
            "Union " & _
            " Select Distinct 'تخفیف کالا:', 0, -F_Kosor From Factor1 Join Factor2 On F_Factor = FK_Factor Where FK_Kdarsad > 0 and FK_Factor In (Select F_Factor From Factor1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind() & "); " & _
            "Select C_Name, C_Economy, C_Sabt, C_Address, C_City, C_Ostan, C_Post, C_Tel From FentedorMain..sysCompany Where C_ID = " & sysLogin.CompanyID, DBYear)
            ' An addition's amount is L_Sabet when that is positive, else L_Darsad * F_Mab / 100.
            ' For example, 9 percent of 2,000,000 gives 180,000, labelled with the name, then "
            ' 9%:". Deductions are negated, and the UNION adds one negated F_Kosor row when any
            ' line has FK_Kdarsad > 0.
            Dim ds As New DataSet()
            Dim Shrh As String = ""
            Dim Radif As Integer = 0
            da.Fill(ds)
            ' Without a header row there is nothing to print. Result sets 1 to 4 are not examined
            ' in that case.
            If ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If
            For Each dr As Data.DataRow In ds.Tables(1).Rows
                Radif += 1
                If dr("FK_Shrh").ToString <> "" Then Shrh &= "       " & Radif & " )    " & Trim(dr("FK_Shrh")) & vbCr
            Next
            ' When no line has a note, Radif is reset to 0, so the padding rules below treat the
            ' document as having no notes.
            If Shrh <> "" Then Shrh = "ملاحظات ردیف:" & vbCr & Shrh Else Radif = 0
            Dim F_KindF As Object = ds.Tables(0).Rows(0)("F_Kind")
            ' Padding applies only to the kinds listed here. F_KindF is an Object, so these
            ' comparisons use late binding.
            If F_KindF = 1 OrElse F_KindF = 4 OrElse F_KindF = 5 OrElse F_KindF = 6 OrElse F_KindF = 10 OrElse F_KindF = 13 OrElse F_KindF = 14 OrElse F_KindF = 15 OrElse F_KindF = 21 Then

                ' This local flag is true only when both PM_F2 and PM_F3 are set. In that case,
                ' Radif 0 or 1 gets three leading line breaks and any other count gets one.
                Dim PM_F2 As Boolean = Prn_Msg.rowStr("PM_F2") AndAlso Prn_Msg.rowStr("PM_F3")
                If PM_F2 Then
                    If Radif = 2 Or Radif = 3 Then Shrh = vbCr & Shrh Else If Radif = 1 Or Radif = 0 Then Shrh = vbCr & vbCr & vbCr & Shrh Else Shrh = vbCr & Shrh
                ElseIf Prn_Msg.rowStr("PM_F3") Then
                    If Radif = 0 Then Shrh = vbCr & vbCr & Shrh
                ElseIf Prn_Msg.rowStr("PM_F2") Then
                    If Radif = 0 Then Shrh = vbCr & Shrh
                End If
            End If
            Dim PrintMoshtari As Boolean = False
            Dim PrintLastMande As Boolean = False
            Dim Standard As Boolean = RadioButton3.Checked
            Dim crParameterValues As New CrystalDecisions.Shared.ParameterValues()
            Dim crParameterDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue()
            ' Only the report object chosen below is constructed. Standard (RadioButton3) picks by K_Vahed.
            ' Otherwise PM_F23 picks the 8 cm layouts. After that, K_Vahed 1, 2 or other picks the
            ' layout, with PM_F29 and PM_F31 choosing the variants.
            Dim This_RPT As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(PrintMoshtari, If(Prn_Msg.rowStr("PM_F35"), New rptStr8cmEstandardLeft, New rptStr8cmEstandard), If(Standard, If(KindVahed.K_Vahed = 1, New rptStr1VEstandard, New rptStr2VEstandard), If(PrintLastMande, If(KindVahed.K_Vahed = 1, New rptStr1VArz, New rptStr2VArz), If(Prn_Msg.rowStr("PM_F23"), If(Prn_Msg.rowStr("PM_F35"), New rptStr8cmEstandardLeft, New rptStr8cmEstandard), If(KindVahed.K_Vahed = 1, If(Prn_Msg.rowStr("PM_F29"), New rptStr1VFani, If(Prn_Msg.rowStr("PM_F31"), New rptStr1VDrsd, New rptStr1V)), If(KindVahed.K_Vahed = 2, If(Prn_Msg.rowStr("PM_F31"), New rptStr2VDrsd, New rptStr2V), New rptStr3V))))))
            ' The layouts take the lines in their table 0 and the header in their table 1, the
            ' reverse of the result-set order. Both sub-reports must exist in whichever layout was
            ' chosen.
            This_RPT.Database.Tables(0).SetDataSource(ds.Tables(1))
            This_RPT.Database.Tables(1).SetDataSource(ds.Tables(0))
            This_RPT.OpenSubreport("rptStrFactorKA.rpt").SetDataSource(ds.Tables(2))
            This_RPT.OpenSubreport("rptStrFactorKA.rpt - 01").SetDataSource(ds.Tables(3))
            ' The company result set is bound only for these layouts. The other layouts are given
            ' no third table.
            If Standard Or PrintMoshtari Then This_RPT.Database.Tables(2).SetDataSource(ds.Tables(4))

            crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_F26")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("WriteVazn").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = KindVahed.K_Float
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crParameterValues)

            ' Any failure while setting PrintUserName is ignored and the report carries on. A
            ' failure on any other parameter goes to the outer handler instead.
            Try
                crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_F27")
                crParameterValues.Add(crParameterDiscreteValue)
                This_RPT.DataDefinition.ParameterFields("PrintUserName").ApplyCurrentValues(crParameterValues)
            Catch ex As Exception
            End Try

            crParameterDiscreteValue.Value = KindVahed.K_RGHM
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crParameterValues)

            ' Prints a label followed by sysLogin.Economy, or nothing when that value is empty.
            crParameterDiscreteValue.Value = IIf(sysLogin.Economy <> "", "کد اقتصادی: " & sysLogin.Economy, "")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("SabtNo").ApplyCurrentValues(crParameterValues)

            ' MeliNo, PrintMande and PrintLastMande always get fixed values here.
            crParameterDiscreteValue.Value = ""
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("MeliNo").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = 0
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("PrintMande").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = 0
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("PrintLastMande").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_F13")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("PrintSumTdad").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_F14")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("PrintSumNaghdi").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = Shrh
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("Shrh").ApplyCurrentValues(crParameterValues)
            ' The date and time text is built from flags. PM_F34 adds ShamsiFullDate of F_DateU,
            ' and PM_F33 adds ShToMi of it, joined by " - " when both are on. If either is on, " -
            ' " and F_TimeU follow. With both on, the result reads "full - converted - time".
            crParameterDiscreteValue.Value = IIf(Prn_Msg.rowStr("PM_F34"), Class_Library.clsDate.ShamsiFullDate(ds.Tables(0).Rows(0)("F_DateU").ToString), "") & IIf(Prn_Msg.rowStr("PM_F34") And Prn_Msg.rowStr("PM_F33"), " - ", "") & IIf(Prn_Msg.rowStr("PM_F33"), Class_Library.clsDate.ShToMi(ds.Tables(0).Rows(0)("F_DateU").ToString), "") & IIf(Prn_Msg.rowStr("PM_F34") Or Prn_Msg.rowStr("PM_F33"), " - " & ds.Tables(0).Rows(0)("F_TimeU").ToString, "")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParameterValues)


            ' An empty-looking header falls back to a single space here, while the footer below
            ' falls back to "".
            If Prn_Msg.rowStr("PM_up_Yes") Then
                crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                crParameterDiscreteValue.Value = " "
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crParameterValues)

            crParameterDiscreteValue.Value = ""
            If Prn_Msg.rowStr("PM_dn_Yes") Then crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            crParameterValues.Add(crParameterDiscreteValue)
            This_RPT.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crParameterValues)

            PrintLastMande = False : Standard = False : PrintMoshtari = False

            ' The viewer is given the statement that raises F_Print for this document. It is built
            ' even on the direct-print path, where it is never shown.
            Dim frmV As New الماس.sysViewReport("Update Factor1 Set F_Print = F_Print + 1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind())
            frmV.CrView.ReportSource = This_RPT

            ' If either PM_F17 or PM_F20 is set, the report goes straight to the printer: two
            ' copies if PM_F18 is set, otherwise one, collated, pages 1 to 1. F_Print is then
            ' raised here, and any error from that update is ignored.
            If Prn_Msg.rowStr("PM_F17") Or Prn_Msg.rowStr("PM_F20") Then
                This_RPT.PrintToPrinter(IIf(Prn_Msg.rowStr("PM_F18"), 2, 1), True, 1, 1)
                Try
                    Dim cmd3 As New SqlClient.SqlCommand("Update Factor1 Set F_Print = F_Print + 1 Where F_No = " & Val(txt_from_F_Faktor.Text) & " and F_Kind = " & GetKind(), DBYear)
                    cmd3.ExecuteNonQuery()

                Catch ex1 As Exception

                End Try
            Else
                ' On the preview path, the progress item is ended before the viewer opens.
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                frmV.Show()
                frmV = Nothing
            End If

        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    Private Sub cmbMoshtari_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        ' Opens a picker for cmbPrsn. The Closed event of the new dialog fills both the code box
        ' and the name box.
        PopupMenuPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.SecondAcc, "", 2, cmbPrsn)
    End Sub

    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        ' An empty returnCode leaves both boxes unchanged. The dialog is disposed either way.
        If PopupMenuPrsn.returnCode <> "" Then
            txtPrsn.Text = PopupMenuPrsn.returnTitle
            cmbPrsn.Text = PopupMenuPrsn.returnCode
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' Checks a typed code against Moshtari. An unknown code makes Read return False, the Item
    ''' access then throws, and the Catch clears both boxes. The combo therefore keeps only codes
    ''' that exist.
    ''' </summary>
    Private Sub cmbprsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If cmbPrsn.Text = "" Then
            txtPrsn.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT  M_Code, M_Name FROM Moshtari WHERE M_Code =  @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbPrsn.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            cmbPrsn.Text = dr.Item(0)
            txtPrsn.Text = dr.Item(1)
        Catch : cmbPrsn.Text = "" : txtPrsn.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub

    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    ''' <summary>
    ''' Same check as the person lookup, but it runs on DBBase against Markaz.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            cmbMarkaz.Text = dr.Item(0)
            txtMarkaz.Text = dr.Item(1)
        Catch : cmbMarkaz.Text = "" : txtMarkaz.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    ''' <summary>
    ''' The code box is cleared before reading, and the Catch also clears it, so an unknown store
    ''' code leaves both boxes empty. On a match, the name comes from column 0 and the code from
    ''' column 1.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            cmbAnbar.Text = ""
            dr.Read()
            txtAnbar.Text = dr.Item(0)
            cmbAnbar.Text = dr.Item(1)

        Catch : txtAnbar.Text = "" : cmbAnbar.Text = ""
        End Try
        dr.Close()
    End Sub

    ''' <summary>
    ''' Pre-fills the store only when exactly one Anbar row has A_Flag = 1. Zero rows, several rows
    ''' and errors all leave the boxes untouched.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim da As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = ds.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as CheckForAnbarCount, applied to Markaz rows with Z_Flag = 1 on DBBase.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim da As New SqlClient.SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim ds As New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = ds.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = ds.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    Private Sub rptfrmStrAnbar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 means "any kind" in list mode. Single-document mode refuses it until another
        ' kind is picked.
        cmbKindSanad.SelectedIndex = 0
        CheckForAnbarCount()
        CheckForMarkazCount()

    End Sub


    ''' <summary>
    ''' Single-document mode shows GroupBox6 and disables grpGoroh. RadioButton1 reverses both
    ''' settings.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            GroupBox6.Visible = True
            grpGoroh.Enabled = False
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            GroupBox6.Visible = False
            grpGoroh.Enabled = True
        End If
    End Sub

    Private Sub txtDateFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load

    End Sub

    Private Sub txtDateTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub
End Class
