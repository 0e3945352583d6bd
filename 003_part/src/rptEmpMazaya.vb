' Runs a payroll report form in three modes chosen by the frmName value given to the constructor.
' The user fills code boxes by typing or through dlgEmpMenuCode popups, and each Leave handler
' checks the code against the database and shows its name. The print button checks access and the
' inputs, builds a SQL batch into cmd, and calls OpenReport. OpenReport fills a DataSet from cmd,
' merges its tables in Status mode, binds the data to one of three Crystal report classes with
' parameters, and opens a sysViewReport window. Each code box's Tag holds the last code that a
' lookup confirmed, and isFrom tells the popup Closed handlers which box of a From/To pair to
' fill.
Imports Class_Library
Imports الماس

Public Class rptEmpMazaya
    Dim fName As frmName
    ''' <summary>
    ''' The mode is stored before InitializeComponent so that the Load handler and OpenReport can
    ''' read it later.
    ''' </summary>
    Public Sub New(ByVal formName As frmName)
        MyBase.New()
        Me.fName = formName
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Only Status mode changes the caption. The caption also matters later, because Text is passed
    ''' to StartLoadReport and copied to the viewer window.
    ''' </summary>
    Private Sub rptEmpMazaya_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If fName = frmName.Status Then
            Me.Text = "صورت وضعیت حقوق"
        End If
    End Sub
#Region "variables"
    ''' <summary>
    ''' none selects rptHghMazaya and Kol selects rptHghMazayaKol, both with a one-table query.
    ''' Status selects rptHghStatus, with a three-statement batch and the row merge in OpenReport.
    ''' </summary>
    Public Enum frmName
        none
        Kol
        Status
    End Enum
#End Region
#Region "Check Information"
    Private Function CheckInformation()

        If txtPCodeFrom.Text <> "" And txtPNameFrom.Text = "" Then
            MessageBox.ShowMessage("!کد شخص معتبر نمی باشد", MessageBox.MessageDlgType.Warning)
            txtPCodeFrom.Focus()
            Return False
        ElseIf txtVCodeFrom.Text <> "" And txtVNameFrom.Text = "" Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد واحد"), MessageBox.MessageDlgType.Warning)
            txtVCodeFrom.Focus()
            Return False
        ElseIf txtVCodeTo.Text <> "" And txtVNameTo.Text = "" Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد واحد"), MessageBox.MessageDlgType.Warning)
            txtVCodeTo.Focus()
            Return False
        ElseIf txtEstkhdam.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد استخدام"), MessageBox.MessageDlgType.Warning)
            txtEstkhdam.Focus()
            Return False
        ElseIf txtEstkhdamName.Text = "" Then
            MessageBox.ShowMessage(clsMessages.NotValidX("کد استخدام"), MessageBox.MessageDlgType.Warning)
            txtEstkhdam.Focus()
            Return False
        End If

        Return True
    End Function
#End Region
#Region "Report Button"
    ''' <summary>
    ''' Written only by btnPrint_Click and read by OpenReport, so OpenReport has no query to run
    ''' until the print button has built one.
    ''' </summary>
    Dim cmd As String = ""
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The access flag is checked before any input check, so a user without it never sees input
        ' warnings.
        If sysAccess.U_List = False Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If CheckInformation() = False Then Exit Sub
        ' Each non-empty filter box adds one clause that names a SQL parameter. For example,
        ' unit-from 5 and person-to 20 give " and P1_Vhed >= @VCodeFrom and P1_Code <= @PCodeTo".
        ' Empty boxes add nothing, so the unused parameters are never referenced.
        Dim AddKind As String = IIf(txtMCodeFrom.Text <> "", " and P1_Markz = @MCode", "") & _
            IIf(txtVCodeFrom.Text <> "", " and P1_Vhed >= @VCodeFrom", "") & _
            IIf(txtVCodeTo.Text <> "", " and P1_Vhed <= @VCodeTo", "") & _
            IIf(txtPCodeFrom.Text <> "", " and P1_Code >= @PCodeFrom", "") & _
            IIf(txtPCodeTo.Text <> "", " and P1_Code <= @PCodeTo", "")

        ' Status mode sends three statements separated by semicolons, which become DataSet tables
        ' 0, 1 and 2. The other modes send one statement.
        If fName = frmName.Status Then
            ' Table 0 holds the employee rows, with MabDay taken from a subquery. The Replace
            ' points only this statement's centre filter at P_Markz from Personly; the later
            ' statements keep P1_Markz from Payment1. Table 1 unions the deduction-side rows,
            ' keyed by P2_Payment, with a K_Name label and Fil_Kind. Table 2 unions the
            ' addition-side rows with Fil_Code and empty columns that OpenReport fills. A negative
            ' P1_Mab_Hokm such as -500 goes to Table 1 as 500, while a positive one such as 300
            ' goes to Table 2 under Fil_Code 103.
            cmd = "Select P_Code, P_Family + ' ' + P_Name AS P_FullName, Pos_Name, P1_Kar, P1_No, " & _
                   "   (Select Maz_Mab From Mazaya Join Filed On Maz_No = Fil_Code and Maz_Year = Fil_Year Where Maz_Code = P_Code and Maz_Year = " & YearEmpIn & " and Maz_Mon = " & MonthEmpIn & " and Fil_HghMbna = 1) As MabDay, * From Personly Join Payment1 On P1_Code = P_Code Join Post On Pos_Code = P1_Post Join Estekhdam On ES_Code = P1_KindE  Where P_Active = 1 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_KindE = @Estkhdam" & AddKind.Replace("P1_Markz", "P_Markz") & _
                   "; Select P1_No As P2_Payment, 'مساعده' As K_Name, P1_Mosaede As P2_Mab, 0 As Fil_Kind From Payment1 " & _
                   "  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_Mosaede is not null and P1_Mosaede > 0 " & AddKind & _
                   " Union " & _
                   " Select P1_No As P2_Payment, 'بیمه' As K_Name, P1_Mab_Bimeh As P2_Mab, 0 As Fil_Kind From Payment1 " & _
                   "  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_Mab_Bimeh is not null and P1_Mab_Bimeh > 0 " & AddKind & _
                   " Union " & _
                   " Select P1_No As P2_Payment, 'مالیات' As K_Name, P1_Mab_Maliat As P2_Mab, 0 As Fil_Kind From Payment1 " & _
                   "  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_Mab_Maliat is not null and P1_Mab_Maliat > 0 " & AddKind & _
                   " Union " & _
                   " Select P2_Payment, Fil_Name As K_Name, P2_Mab, Fil_Kind  From Payment1 Join Payment2 On P1_No = P2_Payment Join Filed On Fil_Code = P2_Filed and Fil_Year = P2_Year and Fil_Ezaf = 0  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                   " Union " & _
                   " Select P2_Payment, V_Name As K_Name, P2_Mab, 0 AS Fil_Kind  From Payment1 Join Payment2 On P1_No = P2_Payment Join Vam On V_Code = P2_Vam  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                   " Union " & _
                   " Select P1_No As P2_Payment, 'کاهش حکم' As K_Name, -P1_Mab_Hokm As P2_Mab, 0 As Fil_Kind From Payment1 " & _
                   "  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_Mab_Hokm is not null and P1_Mab_Hokm < 0 " & AddKind & _
                  "; Select P2_Payment, Fil_Code, Fil_Name, P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, Fil_Kind   From Payment1 Join Payment2 On P1_No = P2_Payment Join Filed On Fil_Code = P2_Filed and Fil_Year = P2_Year and Fil_Ezaf = 1  Where P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                  " Union " & _
                  " Select P1_No As P2_Payment, 100 As Fil_Code, 'اضافه کار' As Fil_Name, P1_Mab_Ezafkar As P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, 0 As Fil_Kind   From Payment1 Join Personly On P1_Code = P_Code   Where P_Active = 1 and P1_Mab_Ezafkar > 0 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                  " Union " & _
                  " Select P1_No As P2_Payment, 101 As Fil_Code, 'شب کاری' As Fil_Name, P1_Mab_Shabkar As P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, 0 As Fil_Kind   From Payment1 Join Personly On P1_Code = P_Code   Where P_Active = 1 and P1_Mab_Shabkar > 0 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                  " Union " & _
                  " Select P1_No As P2_Payment, 101 As Fil_Code,  'تعطیل کاری  ('+ convert(nvarchar(3),P1_tatilkari,0) +' ساعت)' As Fil_Name, P1_Mab_tatilkari As P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, 0 As Fil_Kind   From Payment1 Join Personly On P1_Code = P_Code   Where P_Active = 1 and P1_Mab_tatilkari > 0 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                  " Union " & _
                  " Select P1_No As P2_Payment, 102 As Fil_Code, 'نوبت کاری' As Fil_Name, P1_Mab_Nobatkar As P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, 0 As Fil_Kind   From Payment1 Join Personly On P1_Code = P_Code   Where P_Active = 1 and P1_Mab_Nobatkar > 0 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind & _
                  " Union " & _
                  " Select P1_No As P2_Payment, 103 As Fil_Code, 'افزایش حکم' As Fil_Name, P1_Mab_Hokm As P2_Mab, Null As P2_MabM, '' AS K_Name, null AS P2_Mab2, Null As P2_MabM2, 0 As Fil_Kind   From Payment1 Join Personly On P1_Code = P_Code   Where P_Active = 1 and P1_Mab_Hokm > 0 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & AddKind
        Else
            ' Returns one row per active employee for the year and month, sorted by family name
            ' and then name. AddKind is used unchanged here, so the centre filter applies to
            ' P1_Markz.
            cmd = "Select P_Code, P_Family + ' ' + P_Name AS P_FullName, P1_Bimeh, Pos_Name, P_Mli, P_Shnas, P_Pdar, P_DateE, P_DateEGH, P1_Kar, P_Gens, ES_Bimeh, ES_Bikary, ES_Karfarma,  " & _
                  " (Select Maz_Mab From Mazaya Join Filed On Maz_No = Fil_Code and Maz_Year = Fil_Year Where Maz_Code = P_Code and Maz_Year = " & YearEmpIn & " and Maz_Mon = " & MonthEmpIn & " and Fil_HghMbna = 1) As MabDay, " & _
                  "  P1_MabMazaya, P1_Mab_BimehMazaya, P1_Mab_KolMazaya, P1_Mab_Bimeh, P1_Mab_BimehKarfarma, P1_Mab_BimehBikari, P1_Mosaede, P1_MabKosorat, P1_MabPrdkhti, P1_Mab_Maliat, P1_Mab_MaliatM From Personly Join Payment1 On P1_Code = P_Code Join Post On Pos_Code = P1_Post Join Estekhdam On ES_Code = P1_KindE  Where P_Active = 1 and P1_Year = " & YearEmpIn & " and P1_Mon = " & MonthEmpIn & " and P1_KindE = @Estkhdam" & AddKind & _
                  " Order By P_Family, P_Name"
        End If
        ' The item returned here is kept in indxRpt, and OpenReport passes it back to
        ' EndLoadReport on both its success and error paths.
        indxRpt = frmMain.StartLoadReport(Text)
        OpenReport()
    End Sub
#End Region
#Region "Open Report"
    Dim newThread As System.Threading.Thread
    Dim indxRpt As ToolStripItem
    Dim mCode As String = ""
    Dim mNameKar As String = ""
    Dim mAddress As String = ""
    Public Sub OpenReport()
        Try
            Dim ds As New DataSet
            'open data apadter and fill it
            Dim da As New SqlClient.SqlDataAdapter(cmd, DBEMP)
            ' All six parameters are always added from the box texts, even when AddKind left out
            ' their clauses. A parameter the SQL does not name has no effect.
            da.SelectCommand.Parameters.AddWithValue("@MCode", txtMCodeFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@VCodeFrom", txtVCodeFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@VCodeTo", txtVCodeTo.Text)
            da.SelectCommand.Parameters.AddWithValue("@PCodeFrom", txtPCodeFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@PCodeTo", txtPCodeTo.Text)
            da.SelectCommand.Parameters.AddWithValue("@Estkhdam", txtEstkhdam.Text)
            ' Filling from a multi-statement batch creates one table per SELECT in statement
            ' order, and the indexes 0, 1 and 2 below rely on that order.
            da.Fill(ds)
            If fName = frmName.Status Then
                Dim i As Integer = 0
                Dim MaxRow As Integer = 0
                Dim newRow As DataRow
                Dim dr() As DataRow
                Dim dr2() As DataRow
                ' For each payment in Table 0, the Table 1 rows are paired by position with the
                ' Table 2 rows of the same P2_Payment, so each report line shows one addition
                ' beside one deduction. For example, three Table 1 rows and two Table 2 rows fill
                ' the two existing rows and add one new row with Fil_Code 200.
                For Each tDr As DataRow In ds.Tables(0).Rows
                    If MaxRow < tDr("P_Code") Then MaxRow = tDr("P_Code")
                    dr = ds.Tables(1).Select("P2_Payment = " & tDr("P1_No"))
                    dr2 = ds.Tables(2).Select("P2_Payment = " & tDr("P1_No"))
                    For i = 0 To dr.Length - 1
                        If i < dr2.Length Then
                            dr2(i)("K_Name") = dr(i)("K_Name")
                            ' A Fil_Kind of 7 sends the amount to P2_MabM2 and zeroes P2_Mab2; any
                            ' other kind does the reverse. For example, Fil_Kind 7 with 1000 gives
                            ' P2_Mab2 = 0 and P2_MabM2 = 1000.
                            dr2(i)("P2_Mab2") = IIf(dr(i)("Fil_Kind") = 7, 0, dr(i)("P2_Mab"))
                            dr2(i)("P2_MabM2") = IIf(dr(i)("Fil_Kind") = 7, dr(i)("P2_Mab"), 0)
                        Else
                            ' A new row sets only the deduction side, Fil_Kind and Fil_Code.
                            ' Fil_Name and P2_Mab stay null, and P2_MabM is set to 0 by the next
                            ' loop.
                            newRow = ds.Tables(2).NewRow
                            newRow("Fil_Kind") = 0
                            newRow("Fil_Code") = 200
                            newRow("P2_Payment") = dr(i)("P2_Payment")
                            newRow("K_Name") = dr(i)("K_Name")
                            newRow("P2_Mab2") = IIf(dr(i)("Fil_Kind") = 7, 0, dr(i)("P2_Mab"))
                            newRow("P2_MabM2") = IIf(dr(i)("Fil_Kind") = 7, dr(i)("P2_Mab"), 0)
                            ds.Tables(2).Rows.Add(newRow)
                        End If
                    Next
                Next
                ' This second pass covers every Table 2 row, including those just added. A
                ' Fil_Kind 3 row moves its amount from P2_Mab to P2_MabM, so 800 becomes P2_Mab =
                ' 0 and P2_MabM = 800. Nulls in the deduction columns of unpaired rows become 0.
                For Each tDr As DataRow In ds.Tables(2).Rows
                    If tDr("Fil_Kind") = 3 Then
                        ' A null P2_Mab converts to an empty string, so it becomes 0 instead of
                        ' being copied as null.
                        tDr("P2_MabM") = IIf(tDr("P2_Mab").ToString = "", 0, tDr("P2_Mab"))
                        tDr("P2_Mab") = 0
                    Else
                        tDr("P2_MabM") = 0
                    End If
                    If tDr("P2_Mab2").ToString = "" Then tDr("P2_Mab2") = 0
                    If tDr("P2_MabM2").ToString = "" Then tDr("P2_MabM2") = 0
                Next
            End If
            'set value for parameter(s)
            Dim pvs As New CrystalDecisions.Shared.ParameterValues
            Dim pv As New CrystalDecisions.Shared.ParameterDiscreteValue
            'open report from crystal
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
            ' IIf evaluates all of its arguments, so every report class is created here and only
            ' the one that matches fName is kept.
            rpt = IIf(fName = frmName.none, New rptHghMazaya, IIf(fName = frmName.Kol, New rptHghMazayaKol, New rptHghStatus))
            ' In Status mode the report's second table is fed from the merged Table 2. Table 1
            ' reaches the report only through that merge.
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0)) 'Connect report to table
            If fName = frmName.Status Then rpt.Database.Tables(1).SetDataSource(ds.Tables(2)) 'Connect report to table
            ' The title is the mode's prefix followed by clsDate.Date2Str of a string built from
            ' YearEmpIn, a slash, and SetCode applied to MonthEmpIn + 1 with width argument 2.
            pv.Value = IIf(fName = frmName.Status, "صورت وضعیت حقوق ", "صورت حقوق و دستمزد و مزایای کارکنان در ") & _
                clsDate.Date2Str(YearEmpIn & "/" & SetCode(MonthEmpIn + 1, 2))
            pvs.Add(pv) 'Set parameter value(s)
            rpt.DataDefinition.ParameterFields("Today").ApplyCurrentValues(pvs)
            ' SystemName receives the company name only when the PM_Title flag on Prn_Msg.rowEMP
            ' is true; otherwise it receives an empty string.
            pv.Value = IIf(Prn_Msg.rowEMP("PM_Title"), sysLogin.CompanyName, "")
            pvs.Add(pv) 'Set parameter value(s)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pvs)
            ' mCode, mNameKar and mAddress come from txtMCodeFrom_Leave. They are empty when no
            ' centre code was entered or its lookup found no row.
            pv.Value = mCode
            pvs.Add(pv) 'Set parameter value(s)
            rpt.DataDefinition.ParameterFields("pvMCode").ApplyCurrentValues(pvs)
            pv.Value = mNameKar
            pvs.Add(pv) 'Set parameter value(s)
            rpt.DataDefinition.ParameterFields("pvMNameKar").ApplyCurrentValues(pvs)
            pv.Value = mAddress
            pvs.Add(pv) 'Set parameter value(s)
            rpt.DataDefinition.ParameterFields("pvMAddress").ApplyCurrentValues(pvs)

            'create new window
            Dim vr As New sysViewReport("")
            vr.CrView.ShowExportButton = True
            vr.CrView.ReportSource = rpt
            vr.Text = Me.Text
            ' The loading indicator is ended before the viewer is shown, and clearing indxRpt
            ' keeps the catch path from ending it a second time.
            frmMain.EndLoadReport(indxRpt) : indxRpt = Nothing
            vr.Show()
            vr = Nothing
        Catch ex As Exception
            ' A failure anywhere in the fill, the merge or the report setup lands here, ends the
            ' loading indicator and shows the exception message.
            frmMain.EndLoadReport(indxRpt) : indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
#End Region
#Region "Dialogs"
    ''' <summary>
    ''' Each popup is declared WithEvents so that its Closed handler runs. Every dropdown assigns a
    ''' new dialog to the field, replacing the previous one.
    ''' </summary>
    Private WithEvents PopupMarkz As dlgEmpMenuCode
    Private WithEvents PopupVahed As dlgEmpMenuCode
    Private WithEvents PopupPerson As dlgEmpMenuCode
    Private WithEvents PopupFiled As dlgEmpMenuCode
    Private WithEvents PopupEstkhdam As dlgEmpMenuCode
#End Region
#Region "Popup"
    Private Sub txtMarkzCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMCodeFrom.DropDown
        PopupMarkz = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Markz, sender)
        ' isFrom is shared by the centre, unit and person popups and is set on each dropdown. The
        ' centre has only a From box, so it is always True here.
        isFrom = IIf(sender Is txtMCodeFrom, True, False)
    End Sub
    ''' <summary>
    ''' Read by the Closed handlers to choose between the From and To box of the pair that opened
    ''' the popup.
    ''' </summary>
    Dim isFrom As Boolean = True
    Private Sub txtVahedCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCodeTo.DropDown, txtVCodeFrom.DropDown
        PopupVahed = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Vahed, sender)
        isFrom = IIf(sender Is txtVCodeFrom, True, False)
    End Sub
    Private Sub txtCodes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCodeFrom.DropDown, txtPCodeTo.DropDown
        PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, sender)
        isFrom = IIf(sender Is txtPCodeFrom, True, False)
    End Sub
    ''' <summary>
    ''' isFrom is not set here, because the employment code has a single box.
    ''' </summary>
    Private Sub txtEstkhdam_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEstkhdam.DropDown
        PopupEstkhdam = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Estekhdam, sender)
    End Sub

    ''' <summary>
    ''' An empty returnTitle means nothing was picked, and the boxes are left unchanged. mCode,
    ''' mNameKar and mAddress are not updated here; only txtMCodeFrom_Leave sets them.
    ''' </summary>
    Private Sub PopupMarkz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMarkz.Closed
        If PopupMarkz.returnTitle <> "" AndAlso isFrom = True Then
            txtMCodeFrom.Text = PopupMarkz.returnCode
            ' Storing the code in Tag records it as confirmed, matching what a successful lookup
            ' would leave.
            txtMCodeFrom.Tag = PopupMarkz.returnCode
            txtMNameFrom.Text = PopupMarkz.returnTitle
        End If
        PopupMarkz.Dispose()
    End Sub
    Private Sub SubPopupVahed_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupVahed.Closed
        If PopupVahed.returnTitle <> "" Then
            If isFrom Then
                txtVCodeFrom.Text = PopupVahed.returnCode
                txtVCodeFrom.Tag = PopupVahed.returnCode
                txtVNameFrom.Text = PopupVahed.returnTitle
            Else
                txtVCodeTo.Text = PopupVahed.returnCode
                txtVCodeTo.Tag = PopupVahed.returnCode
                txtVNameTo.Text = PopupVahed.returnTitle
            End If
        End If
        PopupVahed.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the person box chosen by isFrom and sets Tag to the code. The Leave call that follows
    ''' then finds Text equal to Tag and returns without a query.
    ''' </summary>
    Private Sub SubPopupPerson_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
        If PopupPerson.returnTitle <> "" Then
            If isFrom Then
                txtPCodeFrom.Text = PopupPerson.returnCode
                txtPCodeFrom.Tag = PopupPerson.returnCode
                txtPNameFrom.Text = PopupPerson.returnTitle
                Call txtPCodeFrom_Leave(Nothing, Nothing)
            Else
                txtPCodeTo.Text = PopupPerson.returnCode
                txtPCodeTo.Tag = PopupPerson.returnCode
                txtPNameTo.Text = PopupPerson.returnTitle
                Call txtPCodeTo_Leave(Nothing, Nothing)
            End If
        End If
        PopupPerson.Dispose()
    End Sub
    ''' <summary>
    ''' Despite its name, this handler handles PopupEstkhdam. It sets the code and name but not Tag,
    ''' so the next Leave of txtEstkhdam still runs its lookup.
    ''' </summary>
    Private Sub SubPopupMarkz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupEstkhdam.Closed
        If PopupEstkhdam.returnTitle <> "" Then
            txtEstkhdam.Text = PopupEstkhdam.returnCode
            txtEstkhdamName.Text = PopupEstkhdam.returnTitle
        End If
        PopupEstkhdam.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike the other Leave handlers, this one has no Tag check, so it queries on every leave
    ''' with a non-empty code and refreshes the three report values each time. An empty box clears
    ''' the name, the Tag and those values.
    ''' </summary>
    Private Sub txtMCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMCodeFrom.Leave
        If txtMCodeFrom.Text = "" Then
            txtMCodeFrom.Tag = ""
            Me.txtMNameFrom.Text = ""
            mCode = "" : mNameKar = "" : mAddress = ""
            Exit Sub
        End If
        Dim da As New SqlClient.SqlCommand("SELECT Mar_Code AS Code, Mar_Name AS Title, * FROM Markz WHERE Mar_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtMCodeFrom.Text)
        Dim dr As SqlClient.SqlDataReader
        ' The command uses DBEMP as it stands, and ExecuteReader needs that connection to be open
        ' already.
        dr = da.ExecuteReader
        Try
            txtMNameFrom.Text = ""
            txtMCodeFrom.Tag = ""
            mCode = "" : mNameKar = "" : mAddress = ""
            ' The result of Read is ignored. When no row matches, reading a column throws, the
            ' empty Catch swallows the error, and the values cleared just above remain. That empty
            ' name is what marks an unknown code.
            dr.Read()
            txtMNameFrom.Text = dr("Title")
            txtMCodeFrom.Tag = dr("Code")
            ' These columns come through the * in the query. ToString turns a database null into
            ' an empty string.
            mCode = dr("Mar_No").ToString
            mNameKar = dr("Mar_NameKar").ToString
            mAddress = dr("Mar_Address").ToString
        Catch
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as the centre lookup, but the Tag check skips the query when the text equals
    ''' the last confirmed code, for example when focus leaves a box whose code was not changed.
    ''' </summary>
    Private Sub txtVCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCodeFrom.Leave
        If txtVCodeFrom.Text = "" Then
            txtVCodeFrom.Tag = ""
            Me.txtVNameFrom.Text = ""
            Exit Sub
        End If
        If txtVCodeFrom.Text = txtVCodeFrom.Tag Then Exit Sub
        Dim da As New SqlClient.SqlCommand("SELECT Vah_Code AS Code, Vah_Name AS Title FROM Vahed WHERE Vah_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtVCodeFrom.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = da.ExecuteReader
        Try
            txtVNameFrom.Text = ""
            txtVCodeFrom.Tag = ""
            dr.Read()
            txtVNameFrom.Text = dr("Title")
            txtVCodeFrom.Tag = dr("Code")
        Catch
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mirrors txtVCodeFrom_Leave for the upper bound of the unit range.
    ''' </summary>
    Private Sub txtVCodeTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCodeTo.Leave
        If txtVCodeTo.Text = "" Then
            txtVCodeTo.Tag = ""
            Me.txtVNameTo.Text = ""
            Exit Sub
        End If
        If txtVCodeTo.Text = txtVCodeTo.Tag Then Exit Sub
        Dim da As New SqlClient.SqlCommand("SELECT Vah_Code AS Code, Vah_Name AS Title FROM Vahed WHERE Vah_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtVCodeTo.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = da.ExecuteReader
        Try
            txtVNameTo.Text = ""
            txtVCodeTo.Tag = ""
            dr.Read()
            txtVNameTo.Text = dr("Title")
            txtVCodeTo.Tag = dr("Code")
        Catch
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Looks up the person's family name and name. An unknown code leaves txtPNameFrom empty, which
    ''' CheckInformation rejects.
    ''' </summary>
    Private Sub txtPCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCodeFrom.Leave
        If txtPCodeFrom.Text = "" Then
            txtPCodeFrom.Tag = ""
            Me.txtPNameFrom.Text = ""
            Exit Sub
        End If
        If txtPCodeFrom.Text = txtPCodeFrom.Tag Then Exit Sub
        Dim da As New SqlClient.SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly WHERE P_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtPCodeFrom.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = da.ExecuteReader
        Try
            txtPNameFrom.Text = ""
            txtPCodeFrom.Tag = ""
            dr.Read()
            txtPNameFrom.Text = dr("Title")
            txtPCodeFrom.Tag = dr("Code")
        Catch
        End Try
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mirrors txtPCodeFrom_Leave for the upper bound of the person range.
    ''' </summary>
    Private Sub txtPCodeTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCodeTo.Leave
        If txtPCodeTo.Text = "" Then
            txtPCodeTo.Tag = ""
            Me.txtPNameTo.Text = ""
            Exit Sub
        End If
        If txtPCodeTo.Text = txtPCodeTo.Tag Then Exit Sub
        Dim da As New SqlClient.SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly WHERE P_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtPCodeTo.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = da.ExecuteReader
        Try
            txtPNameTo.Text = ""
            txtPCodeTo.Tag = ""
            dr.Read()
            txtPNameTo.Text = dr("Title")
            txtPCodeTo.Tag = dr("Code")
        Catch
        End Try
        dr.Close()
    End Sub
    Private Sub txtEstkhdam_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEstkhdam.Leave
        ' Emptying the box clears only the name and leaves Tag as it was. If the same code is
        ' typed again, the Tag check then skips the lookup while the name stays empty, and
        ' CheckInformation rejects it.
        If txtEstkhdam.Text = "" Then txtEstkhdamName.Text = "" : Exit Sub
        If txtEstkhdam.Text = txtEstkhdam.Tag Then Exit Sub
        Dim da As New SqlClient.SqlCommand("SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam Where ES_Code = @Code", DBEMP)
        da.Parameters.AddWithValue("@Code", txtEstkhdam.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = da.ExecuteReader
        Try
            txtEstkhdamName.Text = ""
            txtEstkhdam.Tag = ""
            dr.Read()
            txtEstkhdamName.Text = dr("Title")
            txtEstkhdam.Tag = dr("Code")
        Catch
        End Try
        dr.Close()
    End Sub
#End Region
End Class
