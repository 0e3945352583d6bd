' Searches several kinds of records at once (accounting vouchers, invoices, receipt and payment
' slips, and cargo in and out) by date range, amount and description text, then opens the detail
' form for the chosen result. The search builds one SQL query per record kind and fills them all
' into the shared table dt, one after another. dv wraps dt and feeds the grid, and cm follows the
' grid's current row. The view handler reads KindType and KindNo from that row to decide which
' form to open. The Load handler must run before searching or viewing, because it wires dt, dv,
' the grid and cm together.
Imports الماس

Public Class sysSearchInSanads

    ''' <summary>
    ''' Holds the combined results of every query in one search; each Fill appends to it, so it is
    ''' cleared at the start of each search.
    ''' </summary>
    Private dt As New dsMain.SearchInSanadsDataTable
    Private dv As New DataView
    ''' <summary>
    ''' Taken from the form's BindingContext for dv, the same binding the grid uses, so its Position
    ''' is the grid's selected row.
    ''' </summary>
    Private cm As CurrencyManager

    Private Sub accSearchInSanads_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+Enter opens the selected result, the same as double-clicking the grid.
        If e.Control And e.KeyCode = Keys.Enter Then
            Call btnView_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Refresh reruns the search with whatever filters are currently entered.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        Call btnSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub accSearchInSanads_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbKind.SelectedIndex = 0
        cmbMab.SelectedIndex = 0
        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        grdSearch.DataSource = dv
        ' Points the grid's predefined table style at the results table name so its column layout
        ' is applied to this data.
        grdSearch.TableStyles.Item(0).MappingName = dv.Table.TableName
        grdSearch.Tip = Tip
        cm = BindingContext(dv)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.UseWaitCursor = True
        Try
            dt.Clear()
            ' The adapter starts with an empty command on the DBYear connection; its CommandText
            ' is replaced before each Fill, while the parameters added below stay on the command
            ' and are reused by every query.
            Dim da As New SqlClient.SqlDataAdapter("", DBYear)
            Dim DF, DTo, Where, OP As String
            ' A masked date that still contains "_" is incomplete and is treated as no bound, so
            ' an empty date mask adds no date condition.
            DF = IIf(InStr(txtDateFrom.Text, "_") > 0, "", txtDateFrom.Text)
            DTo = IIf(InStr(txtDateTo.Text, "_") > 0, "", txtDateTo.Text)
            ' Where is empty only when all four filters are blank; in that case no query runs, dt
            ' stays empty and the view button is hidden.
            Where = IIf(txtMab.Text = "" And txtShrh.Text = "" And DF = "" And DTo = "", "", " Where ")
            OP = " = "
            ' Index 0 and any unlisted index keep "="; indexes 1 to 4 pick <, >, <= or >= for
            ' comparing amounts with @Mab.
            Select Case cmbMab.SelectedIndex
                Case 1
                    OP = " < "
                Case 2
                    OP = " > "
                Case 3
                    OP = " <= "
                Case 4
                    OP = " >= "
            End Select

            ' @DF and @DT are always added but only referenced when non-empty; @Mab is added only
            ' when an amount is entered, matching the only case where the SQL uses it.
            da.SelectCommand.Parameters.AddWithValue("@DF", DF)
            da.SelectCommand.Parameters.AddWithValue("@DT", DTo)
            If txtMab.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            ' The description is wrapped in % so Like matches it anywhere in the text, e.g. "rent"
            ' becomes "%rent%".
            da.SelectCommand.Parameters.AddWithValue("@Shrh", "%" & txtShrh.Text & "%")

            If Where <> "" Then
                ' cmbKind index 0 runs every kind; indexes 1 to 4 run only vouchers, invoices,
                ' payment slips or cargo respectively.
                If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 1 Then
                    ' Inside this block Where is never empty, so the Where branch is always taken.
                    ' Each active filter adds a condition ending in " and ".
                    da.SelectCommand.CommandText = " Select 0 AS Radif, 'S' As  KindType, '-1' AS KindNo, 'سند حسابداری' As Kind, Sanad.S_Sanad AS No, S_Date AS [Date], Sharh As Shrh, Bed+Bes As Mab, 0 " & _
                                                   " From Sanad Inner Join SanadITM On Sanad.S_Sanad = SanadITM.S_Sanad " & _
                                                   IIf(Where = "", "    ", " Where " & _
                                                   IIf(DF = "", "", " S_Date >= @DF and ") & _
                                                   IIf(DTo = "", "", " S_Date <= @DT and ") & _
                                                   IIf(txtMab.Text = "", "", " Bed+Bes " & OP & "@Mab and ") & _
                                                   IIf(txtShrh.Text = "", "", " Sharh Like @Shrh and "))
                    ' Drops the last four characters, "and ", from the final condition. At least
                    ' one condition exists whenever this block runs, so the cut always lands on
                    ' that trailer, e.g. " S_Date >= @DF and " becomes " S_Date >= @DF ".
                    da.SelectCommand.CommandText = da.SelectCommand.CommandText.Substring(0, da.SelectCommand.CommandText.Length - 4)
                    da.Fill(dt)
                End If
                If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 2 Then
                    ' KindType 'F' and the numeric F_Kind are returned so that the view handler
                    ' and KindOfFactor can choose the invoice form; F_Factor is carried through as
                    ' the key that form loads.
                    da.SelectCommand.CommandText = " Select 0 AS Radif, 'F' As KindType, F_Kind AS KindNo, CASE F_Kind " & _
                                                   "When 20 Then 'پيش فاکتور' When 21 Then 'سفارش خرید کالا' When 1 Then 'فاکتور خريد کالا' " & _
                                                   "When 2 Then 'انتقال کالا' When 3 Then 'تعديل اضافه کالا'  When 4 Then 'قبض برگشت کالا' " & _
                                                   "When 5 Then 'ورود توليد' When 6 Then 'مرجوع فروش کالا' When 10 Then 'فاکتور فروش کالا' " & _
                                                   "When 11 Then 'حواله انتقالي' When 15 Then 'فروش امانی کالا'  When 12 Then 'تعديل کسر کالا' " & _
                                                   "When 13 Then 'حواله مصرف کالا' When 14 Then 'مرجوع خريد کالا' END AS Kind, F_No AS No, F_Date As Date, " & _
                                                   "FK_Sharh AS Shrh, FK_Mab AS Mab, F_Factor " & _
                                                   " From Factor1 Inner Join Factor2 On F_Factor = FK_Factor " & _
                                                   IIf(Where = "", "    ", " Where " & _
                                                   IIf(DF = "", "", " F_Date >= @DF and ") & _
                                                   IIf(DTo = "", "", " F_Date <= @DT and ") & _
                                                   IIf(txtMab.Text = "", "", " FK_Mab " & OP & "@Mab and ") & _
                                                   IIf(txtShrh.Text = "", "", " (FK_Sharh Like @Shrh or  F_DriverName Like @Shrh) and "))
                    ' Removes the trailing "and " in the same way as the voucher query.
                    da.SelectCommand.CommandText = da.SelectCommand.CommandText.Substring(0, da.SelectCommand.CommandText.Length - 4)
                    da.Fill(dt)
                End If
                If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 3 Then
                    ' KindType 'DP' with P1_Kind as KindNo; the view handler branches on that
                    ' number, and No comes from P2_No.
                    da.SelectCommand.CommandText = " Select 0 AS Radif, 'DP' As KindType, P1_Kind AS KindNo, Case P1_Kind " & _
                                                   "When 1 Then 'برگه دریافت' When 2 Then 'برگه پرداخت' When 3 Then 'برگه انتقال حساب اشخاص' " & _
                                                   "When 4 Then 'وصول و واگذاري چک دريافتي' When 5 Then 'پراخت چکهاي سررسيد شده' " & _
                                                   " When 6 Then 'انتقال به حسابها' When 7 Then 'دفترچه قسط' When 8 Then 'پرداخت چک های مدت دار' " & _
                                                   "End As Kind, P2_No As No, P1_Date As Date, P2_Shrh As Shrh, P2_Mab As Mab, 0  " & _
                                                   "From Payment1 Inner Join Payment2 On P1_Kind = P2_Kind and P1_No = P2_No " & _
                                                   IIf(Where = "", "    ", " Where " & _
                                                   IIf(DF = "", "", " P1_Date >= @DF and ") & _
                                                   IIf(DTo = "", "", " P1_Date <= @DT and ") & _
                                                   IIf(txtMab.Text = "", "", " P2_Mab " & OP & "@Mab and ") & _
                                                   IIf(txtShrh.Text = "", "", " P2_Shrh Like @Shrh and "))
                    da.SelectCommand.CommandText = da.SelectCommand.CommandText.Substring(0, da.SelectCommand.CommandText.Length - 4)
                    da.Fill(dt)
                End If
                If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 4 Then
                    ' Cargo input rows come from Bar1 alone, without a join. A second query, for
                    ' output rows from Bar2, appends to the same table, and both use KindType 'B'.
                    da.SelectCommand.CommandText = " SELECT   0 AS Radif, 'B' As KindType ,  -1  AS KindNo," & _
                                                    "'ورودی بار' As Kind,B_No as no, B_Date As Date,B_sharh as Shrh, " & _
                                                    "B_Mab as Mab,0 FROM         dbo.Bar1 " & _
                                                    "Where" & _
                                                     IIf(DF = "", "", " B_Date >= @DF and ") & _
                                                     IIf(DTo = "", "", " B_Date <= @DT and ") & _
                                                     IIf(txtMab.Text = "", "", " B_Mab " & OP & "@Mab and ") & _
                                                     IIf(txtShrh.Text = "", "", " B_Sharh Like @Shrh and ")
                    da.SelectCommand.CommandText = da.SelectCommand.CommandText.Substring(0, da.SelectCommand.CommandText.Length - 4)
                    da.Fill(dt)
                    ' The output query filters on B2_DateF. It reuses the same parameters, and its
                    ' trailing "and " is removed again before filling.
                    da.SelectCommand.CommandText = " SELECT   0 AS Radif, 'B' As KindType , -1  AS KindNo, " & _
                                                   "'خروجی بار' As Kind,B2_No as no, B2_Datef As Date,B2_sharh as Shrh, " & _
                                                   "B2_Mab as Mab,0 FROM         dbo.Bar2 " & _
                                                    "Where" & _
                                                     IIf(DF = "", "", " B2_DateF >= @DF and ") & _
                                                     IIf(DTo = "", "", " B2_DateF <= @DT and ") & _
                                                     IIf(txtMab.Text = "", "", " B2_Mab " & OP & "@Mab and ") & _
                                                     IIf(txtShrh.Text = "", "", " B2_Sharh Like @Shrh and ")
                    da.SelectCommand.CommandText = da.SelectCommand.CommandText.Substring(0, da.SelectCommand.CommandText.Length - 4)
                    da.Fill(dt)
                End If
            End If
            Dim i As Integer
            ' Numbers rows 1, 2, 3 and so on in the order they were filled, continuing across
            ' kinds, so Radif is a running count over the combined results.
            For Each rr As dsMain.SearchInSanadsRow In dt.Rows
                i += 1
                rr("Radif") = i
            Next
            btnView.Visible = Me.dt.Rows.Count > 0

        Catch ex As Exception
            ' A failing query reports its message and skips the numbering, so rows filled by
            ' earlier queries remain without Radif values.
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
        ' This sits outside the Try, and the Catch only reports errors, so the wait cursor is cleared
        ' even when a query fails.
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Does nothing when there are no results or the button is hidden; this also covers calls
        ' from the double-click and Ctrl+Enter handlers.
        If dt.Rows.Count = 0 Or Not btnView.Visible Then Exit Sub
        ' cm.Position indexes dv, and the row is read from dv at that position, so any sort
        ' applied through the grid is followed.
        If Me.dv(cm.Position).Item("KindType") = "F" Then
            With frmMain
                ' KindOfFactor reads KindNo from the same current row to choose the invoice form's
                ' mode before F_Factor is set.
                .frmFactor = New strFactor(KindOfFactor)
                .frmFactor.MdiParent = frmMain
                .frmFactor.F_Factor = dv(cm.Position).Item("F_Factor")
                .frmFactor.Show()
            End With
        ElseIf Me.dv(cm.Position).Item("KindType") = "S" Then
            With frmMain
                .frmSanad = New accSanad()
                .frmSanad.MdiParent = frmMain
                ' For vouchers the No column holds Sanad.S_Sanad, which is passed as the voucher
                ' key.
                .frmSanad.S_Sanad = dv(cm.Position).Item("No")
                .frmSanad.Show()
            End With
        ElseIf Me.dv(cm.Position).Item("KindType") = "B" Then
            ' Unlike the other branches, the cargo form is not kept in a field of frmMain; a new
            ' instance is shown directly with B_NO set from No.
            With New TelveVik.barInputOutput(TelveVik.barInputOutput.Type.Show)
                .MdiParent = frmMain
                .B_NO = dv(cm.Position).Item("No")
                .Show()
            End With
        ElseIf Me.dv(cm.Position).Item("KindType") = "DP" Then
            ' KindNo holds P1_Kind; the cases follow the labels in the payment query's CASE, and
            ' each form gets P2_No through P_No.
            Select Case dv(cm.Position).Item("KindNo")
                Case 1 'D
                    With frmMain
                        ' Receipts (1) and payments (2) share cbnDP, told apart by the constructor
                        ' argument 0 or 1.
                        .frmD = New cbnDP(0)
                        .frmD.MdiParent = frmMain
                        .frmD.P_No = dv(cm.Position).Item("No")
                        .frmD.Show()
                    End With
                Case 2  'P
                    With frmMain
                        .frmP = New cbnDP(1)
                        .frmP.MdiParent = frmMain
                        .frmP.P_No = dv(cm.Position).Item("No")
                        .frmP.Show()
                    End With
                Case 3  'Ashkhas
                    With frmMain
                        ' Kinds 3, 6 and 8 all open cbnEnteghal, with arguments 0, 1 and 2
                        ' respectively, each stored in a different frmMain field.
                        .frmAshkhas = New cbnEnteghal(0)
                        .frmAshkhas.MdiParent = frmMain
                        .frmAshkhas.P_No = dv(cm.Position).Item("No")
                        .frmAshkhas.Show()
                    End With
                Case 4  'CheckD
                    With frmMain
                        ' Kinds 4 and 5 both use cbnCheckDP, with arguments 0 and 1, and share the
                        ' single frmCheckDP field.
                        .frmCheckDP = New cbnCheckDP(0)
                        .frmCheckDP.MdiParent = frmMain
                        .frmCheckDP.P_No = dv(cm.Position).Item("No")
                        .frmCheckDP.Show()
                    End With
                Case 5  'CheckP
                    With frmMain
                        .frmCheckDP = New cbnCheckDP(1)
                        .frmCheckDP.MdiParent = frmMain
                        .frmCheckDP.P_No = dv(cm.Position).Item("No")
                        .frmCheckDP.Show()
                    End With
                Case 6  'hesabha
                    With frmMain
                        .frmHesabha = New cbnEnteghal(1)
                        .frmHesabha.MdiParent = frmMain
                        .frmHesabha.P_No = dv(cm.Position).Item("No")
                        .frmHesabha.Show()
                    End With
                Case 7 'DaftarcheGhesat
                Case 8 'پرداخت چکهای مدت دار
                    With frmMain
                        .frmPCheckM = New cbnEnteghal(2)
                        .frmPCheckM.MdiParent = frmMain
                        .frmPCheckM.P_No = dv(cm.Position).Item("No")
                        .frmPCheckM.Show()
                    End With
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Maps the current row's F_Kind to the invoice form's kind; the numbers match the CASE labels
    ''' in the invoice query, e.g. 10 is a sales invoice and 20 a pre-invoice.
    ''' </summary>
    Private Function KindOfFactor() As strFactor.FactorKinds
        Select Case dv(cm.Position).Item("KindNo")
            Case 1
                Return strFactor.FactorKinds.BuyFactor
            Case 2
                Return strFactor.FactorKinds.Transfer
            Case 3
                Return strFactor.FactorKinds.EditP
            Case 4
                Return strFactor.FactorKinds.GhabzBarBargasht
            Case 5
                Return strFactor.FactorKinds.Tolid
            Case 6
                Return strFactor.FactorKinds.MorjoeSale
            Case 10
                Return strFactor.FactorKinds.SaleFactor
            Case 11
                Return strFactor.FactorKinds.Havale
            Case 12
                Return strFactor.FactorKinds.EditM
            Case 13
                Return strFactor.FactorKinds.HavaleMasraf
            Case 14
                Return strFactor.FactorKinds.MorjoeKharid
            Case 15
                Return strFactor.FactorKinds.amani
            Case 20
                Return strFactor.FactorKinds.PishFactor
            Case 21
                Return strFactor.FactorKinds.SefareshKharid
        End Select
    End Function

    ''' <summary>
    ''' Double-clicking the grid opens the selected result through the view handler.
    ''' </summary>
    Private Sub grdSearch_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdSearch.DoubleClick
        Call btnView_Click(Nothing, Nothing)
    End Sub

    Public Overrides Sub btnHelp_Click()
        ' Opens the help page for this search form under HelpURL.
        Help.ShowHelp(Me, HelpURL, "URL/امکانات/جستجو%20در%20اسناد.htm")
    End Sub

    Private Sub txtShrh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShrh.TextChanged

    End Sub
End Class
