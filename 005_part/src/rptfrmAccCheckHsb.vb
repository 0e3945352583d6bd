' Builds and shows a grouped check report, filtered by account code, counterpart code, check kind
' and date range. The user picks codes through dlgAccMenuAcc popups or types them, and the Leave
' handlers fill in the matching names. btnOK_Click turns the filled fields into a WHERE clause
' plus a dictionary of SQL parameter values, and stores header strings in shared fields. It then
' registers a loading item with the main form and calls OpenReport, which runs the query, binds
' data and parameters to the Crystal report and opens a viewer. The indxRpt field is a busy flag:
' OpenReport clears it on empty, success and error, and btnOK_Click does nothing while it is set.
Imports الماس

Public Class rptfrmAccCheckHsb
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread
    Dim where, param As String
    Dim Acc2 As String
    ''' <summary>
    ''' Maps each placeholder written into where to its value, so user text reaches SQL only as
    ''' parameters; cleared at the start of each run.
    ''' </summary>
    Dim whereValues As New Dictionary(Of String, String)

    Private Function IndxKindCheck() As String
        ' The -1 seed keeps the list non-empty, so the IN clause stays valid SQL even with no box
        ' checked; for example chk0 and chk3 give "-1, 0, 3" after the trailing ", " is cut.
        Dim StrIndx As String = "-1, "
        If chk0.Checked = True Then
            StrIndx = StrIndx & "0, "
        End If
        If chk1.Checked = True Then
            StrIndx = StrIndx & "1, "
        End If
        If chk2.Checked = True Then
            StrIndx = StrIndx & "2, "
        End If
        If chk3.Checked = True Then
            StrIndx = StrIndx & "3, "
        End If
        If chk4.Checked = True Then
            StrIndx = StrIndx & "4, "
        End If
        If chk5.Checked = True Then
            StrIndx = StrIndx & "5, "
        End If
        If chk6.Checked = True Then
            StrIndx = StrIndx & "6, "
        End If
        If chk7.Checked = True Then
            StrIndx = StrIndx & "7, "
        End If
        If chk8.Checked = True Then
            StrIndx = StrIndx & "8, "
        End If
        If chk9.Checked = True Then
            StrIndx = StrIndx & "9, "
        End If
        Return StrIndx.Substring(0, StrIndx.Length - 2)
    End Function
    Private WithEvents PopupCode1 As dlgAccMenuAcc
    Private Sub txtAcc1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc1.DropDown
        ' The first argument is passed as a comma-separated string of codes; the second popup gets
        ' "10" instead, so the two boxes are offered different lists.
        PopupCode1 = New dlgAccMenuAcc("1, 2, 3, 4, 5", sender)
    End Sub
    Private WithEvents PopupCode2 As dlgAccMenuAcc
    Private Sub txtAcc2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc2.DropDown
        PopupCode2 = New dlgAccMenuAcc("10", sender)
    End Sub
    Private Sub PopopCode1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode1.Closed
        ' An empty returnTitle is taken as no choice, leaving the boxes unchanged; the dialog is
        ' disposed either way.
        If PopupCode1.returnTitle <> "" Then
            txtAccName1.Text = PopupCode1.returnTitle
            txtAcc1.Text = PopupCode1.returnCode
        End If
        PopupCode1.Dispose()
    End Sub
    Private Sub PopopCode2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode2.Closed
        If PopupCode2.returnTitle <> "" Then
            txtAccName2.Text = PopupCode2.returnTitle
            txtAcc2.Text = PopupCode2.returnCode
        End If
        PopupCode2.Dispose()
    End Sub
    Private Sub txtAcc1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc1.Leave
        If txtAcc1.Text = "" Then
            txtAccName1.Text = ""
            Exit Sub
        End If
        ' Only rows with O_Sub = '0' count as a match for the typed code.
        Dim cmdFindRecord As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = '0'", DBYear)
        cmdFindRecord.Parameters.AddWithValue("@Acc", txtAcc1.Text)
        Dim drFind As SqlClient.SqlDataReader = cmdFindRecord.ExecuteReader
        Try
            ' The name is cleared first, so a code with no row leaves it empty: Read returns
            ' False, Item(0) throws, and the empty Catch swallows that.
            txtAccName1.Text = ""
            drFind.Read()
            txtAccName1.Text = drFind.Item(0)
        Catch
        End Try
        drFind.Close()

    End Sub

    Private Sub txtAcc2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc2.Leave
        If txtAcc2.Text = "" Then
            txtAccName2.Text = ""
            Exit Sub
        End If
        Dim cmdFindRecord As New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = '0'", DBYear)
        cmdFindRecord.Parameters.AddWithValue("@Acc", txtAcc2.Text)
        Dim drFind As SqlClient.SqlDataReader = cmdFindRecord.ExecuteReader
        Try
            txtAccName2.Text = ""
            drFind.Read()
            txtAccName2.Text = drFind.Item(0)
        Catch
        End Try
        drFind.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If indxRpt IsNot Nothing Then
            Exit Sub
        End If
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If


        ' Seeding with C_Mab > 0 keeps where non-empty, and each clause ends in "and " so the last
        ' one can be trimmed off in one place.
        where = "C_Mab > 0 and "
        whereValues.Clear()

        If chkAll.Checked = False Then
            where &= IIf(IndxKindCheck() = "", "", "C_Kind in (" & IndxKindCheck() & " ) and ")
        End If

        ' The filter depends on the code box. A code with no matching Onvan row still filters,
        ' so the report finds no rows for it.
        If txtAcc1.Text <> "" Then
            where &= "C_Hesab = @Hesab and "
            whereValues("@Hesab") = txtAcc1.Text
        End If

        If txtAcc2.Text <> "" Then
            where &= "C_Hesab2 = @Hesab2 and "
            whereValues("@Hesab2") = txtAcc2.Text
        End If

        ' A masked date still holding "_" is incomplete and is skipped. Dates are compared as
        ' text, so the filter relies on a fixed-width date format.
        If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then
            where &= "C_DateC >= @DateFrom and "
            whereValues("@DateFrom") = txtDateFrom.Text
        End If
        If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then
            where &= "C_DateC <= @DateTo and "
            whereValues("@DateTo") = txtDateTo.Text
        End If

        If Not where = "" Then
            ' Cutting 4 characters removes the final "and ", e.g. "C_Mab > 0 and C_Hesab = @Hesab
            ' and " becomes " Where C_Mab > 0 and C_Hesab = @Hesab ". The leading space separates
            ' it from "O_Acc" in the query.
            where = " Where " & where.Substring(0, where.Length - 4)
        End If

        ' These header lines are empty when their code box is empty, so the report shows nothing
        ' for an unused filter.
        param = IIf(txtAcc1.Text = "", "", "کد حساب :    " & txtAcc1.Text & "      " & txtAccName1.Text)

        Acc2 = IIf(txtAcc2.Text = "", "", "کد شخص  :    " & txtAcc2.Text & "      " & txtAccName2.Text)

        ' The returned item both marks the report as loading in the main form and blocks repeat
        ' clicks until OpenReport clears it.
        indxRpt = clsGeneralModule.frmMain.StartLoadReport("حساب چکها")

        OpenReport()
    End Sub
    Public Sub OpenReport()
        Try
            ' #Region "inisial"

            Dim myDataSet As New DataSet
            Dim sysView As sysViewReport
            Dim rpt As New rptAccCheckHsb
            Dim mypvs As New CrystalDecisions.Shared.ParameterValues
            Dim mypv As New CrystalDecisions.Shared.ParameterDiscreteValue

            ' #End Region

            '#Region " Load Data "


            Dim Com As New SqlClient.SqlDataAdapter
            ' Rows are grouped per account, kind and name, with a count and amount sum per group.
            ' The CASE maps kind codes 0 to 9, the same codes as chk0 to chk9, to display labels.
            Com = New SqlClient.SqlDataAdapter("Select C_Hesab, O_Name, C_Kind, Case C_Kind When 0 Then 'وصول شد' When 1 Then 'در جریان وصول' When 2 Then 'واگذاری' When 3 Then 'خرج شد' When 4 Then 'برگشت شده' When 5 Then 'مرجوع شده' When 6 Then 'درجریان پرداخت'  When 7 Then 'پرداخت شد' When 8 Then 'باطل شده' When 9 Then 'امانی - تضمینی' End As KindName, Count(*) As Cnt, Sum(C_Mab) As Mab From [Check] Join Onvan On C_Hesab = O_Acc" & where & " Group By C_Hesab, C_Kind, O_Name", DBYear)
            ' Adds exactly the placeholders btnOK_Click wrote into where, so the text and the
            ' parameters stay in step.
            For Each kv As KeyValuePair(Of String, String) In whereValues
                Com.SelectCommand.Parameters.AddWithValue(kv.Key, kv.Value)
            Next
            Com.Fill(myDataSet)
            ' An empty result ends the loading item and frees the busy flag before the message,
            ' since Exit Try skips the later cleanup.
            If myDataSet.Tables(0).Rows.Count = 0 Then
                clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                Exit Try
            End If
            rpt.Database.Tables.Item(0).SetDataSource(myDataSet.Tables(0))
            ' Each report parameter is set by changing mypv.Value, adding it to mypvs and applying
            ' mypvs to the named field, in the order shown.
            mypv.Value = KindVahed.K_Float
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(mypvs)

            ' The dates get the same "_" check as the filter, so an incomplete date is shown as
            ' blank.
            mypv.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(mypvs)

            mypv.Value = param
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("Parameter").ApplyCurrentValues(mypvs)
            mypv.Value = Acc2
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("Acc2").ApplyCurrentValues(mypvs)

            mypv.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(mypvs)


            ' The PM_Title flag from the print settings row decides whether the company name heads
            ' the report.
            mypv.Value = IIf(Prn_Msg.rowCbn("PM_Title"), sysLogin.CompanyName, "")
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(mypvs)
            '#End Region

            '#Region " Show Report "
            mypv.Value = clsGeneralModule.DateTime()
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(mypvs)

            ' Header and footer text are used only when their flags are on; otherwise a single
            ' space is passed.
            If Prn_Msg.rowCbn("PM_up_Yes") Then
                mypv.Value = Prn_Msg.rowCbn("PM_up_txt")
            Else
                mypv.Value = " "
            End If
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(mypvs)

            If Prn_Msg.rowCbn("PM_dn_Yes") Then
                mypv.Value = Prn_Msg.rowCbn("PM_dn_txt")
            Else
                mypv.Value = " "
            End If
            mypvs.Add(mypv)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(mypvs)


            sysView = New sysViewReport("")
            sysView.CrView.ReportSource = rpt
            sysView.Text = "گردش حساب چکها"
            ' The loading item is closed and the busy flag cleared before showing the viewer, so a
            ' new report can start while this one is open.
            clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            sysView.Show()
            sysView = Nothing
            '#End Region

        Catch ex As Exception
            ' On any error the flag is still cleared, so the form never stays locked after a
            ' failure.
            clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, vbOKOnly + vbCritical, "General Error")
        End Try
        newThread = Nothing

    End Sub

    Private Sub chkAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        ' Turning chkAll on checks all ten kinds. Turning it off leaves them as they are, so
        ' single kinds can be cleared one at a time.
        If chkAll.Checked = True Then
            chk0.Checked = True
            chk1.Checked = True
            chk2.Checked = True
            chk3.Checked = True
            chk4.Checked = True
            chk5.Checked = True
            chk6.Checked = True
            chk7.Checked = True
            chk8.Checked = True
            chk9.Checked = True
            chkAll.Checked = True
        End If
    End Sub

    Private Sub chk3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk3.CheckedChanged, chk1.CheckedChanged, chk2.CheckedChanged, chk0.CheckedChanged, chk9.CheckedChanged, chk8.CheckedChanged, chk7.CheckedChanged, chk6.CheckedChanged, chk5.CheckedChanged, chk4.CheckedChanged
        ' Keeps chkAll in step with the ten boxes: on only when all are checked. Because chkAll
        ' unchecked means IndxKindCheck is used, this decides whether the kind filter applies.
        If Not (chk0.Checked And chk1.Checked And chk2.Checked And chk3.Checked And chk4.Checked And chk5.Checked And chk6.Checked And chk7.Checked And chk8.Checked And chk9.Checked) Then
            chkAll.Checked = False
        Else
            chkAll.Checked = True
        End If
    End Sub

    Private Sub rptfrmAccCheckHsb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
