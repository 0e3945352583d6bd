' Lists cheques in a grid, joining each cheque with its payment rows, bank and account holder, and
' narrows the list by cheque number and a cheque date range. SetDataTable binds the table to the
' grid once at load, through a view that cannot add or delete rows. btnRefresh_Click then rebuilds
' the query and refills that same table. Typing in the date boxes, pressing Enter, opening the
' drop-down and picking a cheque from the popup all lead back to btnRefresh_Click. The popup's
' Closed handler passes its chosen code to the Leave handler, which looks the cheque up before
' refreshing.
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports الماس

Public Class misCheck
    Private dtCbtAnbar As New DataTable("dtCbtAnbar")
    Private dvCbtAnbar As New DataView
    Private cm As CurrencyManager
    Private i As Integer
    Private styleIndx As Short
    Private nEndNum As Integer
    Private WithEvents PopupCheck As dlgAccMenuCheck
    ''' <summary>
    ''' One adapter serves the whole form. Each call to btnRefresh_Click overwrites its command text
    ''' and clears its parameters, so nothing from an earlier filter carries over.
    ''' </summary>
    Dim sdaSelectITM As New SqlClient.SqlDataAdapter("", clsGeneralModule.DBYear)

    Private Sub SetDataTable()
        With dtCbtAnbar.Columns
            .Add("ردیف")
            .Add("برگه")
            .Add("نوع برگه")
            .Add("تاریخ چک")
            .Add("شماره چک")
            .Add("مبلغ")
            .Add("وضعیت چک")
            .Add("نام بانک و شعبه")
            .Add("حسابداری")
            .Add("نام شخص")
        End With
        styleIndx = 0
        dvCbtAnbar.Table = dtCbtAnbar
        ' The view forbids adding and deleting rows, so the grid can neither add nor remove rows.
        dvCbtAnbar.AllowDelete = False
        dvCbtAnbar.AllowNew = False
        grdCbtAnbar.DataSource = dvCbtAnbar
        ' The first grid table style is mapped to the table name "dtCbtAnbar", and that name must
        ' match for the style to apply.
        grdCbtAnbar.TableStyles.Item(styleIndx).MappingName = dvCbtAnbar.Table.TableName
        grdCbtAnbar.SetColumnSize = styleIndx

        cm = Me.BindingContext.Item(dvCbtAnbar)
        btnRefreshEnabled = True
    End Sub

    ''' <summary>
    ''' When the Anbar query returns exactly one row with A_Flag = 1, its first column goes into the
    ''' cheque box and the list refreshes. With zero or several rows nothing changes, and any error
    ''' is swallowed.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim sdaSelectAnbar As New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", clsGeneralModule.DBYear)
        Dim dtsAnbar As New DataSet
        Try
            sdaSelectAnbar.Fill(dtsAnbar)
            If dtsAnbar.Tables(0).Rows.Count = 1 Then
                Me.cmbCheck.Text = dtsAnbar.Tables(0).Rows(0).Item(0)
                btnRefresh_Click()
            End If
        Catch
        End Try
    End Sub

    Private Sub misCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        ' The table must be bound to the grid before the first refresh fills it.
        SetDataTable()

        btnRefresh_Click()
        grdCbtAnbar.Tip = clsGeneralModule.Tip

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub cmbCheck_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCheck.EnabledChanged

    End Sub

    Private Sub cmbCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCheck.KeyDown
        ' F2 moves focus to the grid and Enter reloads with the current filter, while other keys
        ' fall through.
        If e.KeyCode = System.Windows.Forms.Keys.F2 Then
            grdCbtAnbar.Focus()
            Exit Sub
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            btnRefresh_Click()
            Exit Sub
        End If

    End Sub

    Public Overrides Sub btnRefresh_Click()
        Try
            ' Status text comes from the payment row's P2_KindC when one exists, else from the
            ' cheque's C_Kind. The bank shows BA_Name when the code matches a Bank row, else
            ' C_Bank and C_Shobeh joined. The amount is P2_Mab when positive, else C_Mab. The name
            ' is C_Name with no payment row, else the Onvan title of P1_Acc2 when there is no
            ' customer, else the customer's name. radif starts at 0 and is renumbered after the
            ' fill.
            sdaSelectITM.SelectCommand.CommandText = "Select 0 as radif,C_Check As C_Check, " & _
                " Case (Case When P2_KindC is null Then C_Kind Else P2_KindC End) When 0 Then 'وصول شد' When 1 Then 'در جریان وصول' When 2 Then" & _
                " 'واگذاری' When 3 Then 'خرج شد' When 4 Then 'برگشت شده' When 5 Then 'مرجوع شده' When 6 Then 'درجریان پرداخت'  When 7 Then " & _
                " 'پرداخت شد' When 8 Then 'باطل شده' When 9 Then 'امانی - تضمینی' End As C_KindName, Case When BA_Code Is null Then C_Bank + ' ' + C_Shobeh Else BA_Name End AS C_BnkShobe, " & _
                " Case P2_Kind When 1 Then 'دریافت' When 2 Then 'پرداخت'" & _
                " When 3 Then 'انتقال حساب اشخاص' When 4 Then 'وصول و واگذاری چک دریافتی' When 5 Then 'پراخت چکهای سررسید شده' " & _
                " When 6 Then 'انتقال به حسابها' When 8 Then 'پرداخت چکهای مدت دار' End As BName," & _
                " Case When Not P2_No is null Then (Right('   '+STR(P2_No),6)) Else '' End As BNo, " & _
                " Case When ( C_Sanad is null ) or ( C_Sanad = 0 ) Then Ltrim(P1_Sanad) When P1_Sanad is null Then" & _
                " LTrim(C_Sanad) Else Ltrim(C_Sanad)  End As C_Sanad, " & _
                " Case When P2_Mab > 0 Then P2_Mab Else C_Mab End As Mab, " & _
                " Case When P2_No is null Then C_Name When P1_Moshtari is null Then ( Select O_Name From Onvan Where O_Acc = P1_Acc2 ) Else" & _
                " (Select M_Name From Payment1 Inner Join Moshtari On P1_Moshtari = M_Code Where P1_No = P2_No and P1_Kind = P2_Kind) End As Name, * " & _
                " From [Check] Left Outer Join Payment2 On C_Check = P2_Check Left Outer Join FentedorMain..Bank On C_Bank = BA_Code " & _
                " Left Outer Join Payment1 On P1_Kind = P2_Kind and P1_No = P2_No "
            sdaSelectITM.SelectCommand.Parameters.Clear()
            Dim Where As String
            ' The fixed "1 = 1 and" prefix lets every filter be appended with a trailing "and".
            ' The final trim therefore always removes an "and", even when no filter is set.
            Where = " WHERE 1 = 1 and " + IIf(Me.cmbCheck.Text = "", "", "  C_Check = @Check and ")
            If Me.cmbCheck.Text <> "" Then
                sdaSelectITM.SelectCommand.Parameters.AddWithValue("@Check", cmbCheck.Text)
            End If

            ' A date that still holds an underscore counts as not fully typed and adds no
            ' condition, and an empty box adds none either.
            If InStr(txtDateFrom.Text, "_") = 0 Then
                If txtDateFrom.Text <> "" Then
                    Where = Where + "C_DateC >= @DateFrom and "
                    sdaSelectITM.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                End If
            End If
            If InStr(txtDateTo.Text, "_") = 0 Then
                If txtDateTo.Text <> "" Then
                    Where = Where + "C_DateC <= @DateTo and "
                    sdaSelectITM.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
                End If
            End If

            ' Every condition added above ends in "and ", so cutting the last four characters
            ' drops the final "and". For example " WHERE 1 = 1 and   C_Check = @Check and " becomes
            ' " WHERE 1 = 1 and   C_Check = @Check ".
            Where = Where.Substring(0, Where.Length() - 4)
            sdaSelectITM.SelectCommand.CommandText += Where + " Order By P1_DateU, P1_TimeU"
            Me.Cursor = Cursors.WaitCursor
            ' Clearing first keeps each refresh from adding its rows onto the previous result.
            dtCbtAnbar.Clear()
            sdaSelectITM.Fill(dtCbtAnbar)
            Dim i As Integer
            i = 1
            ' Rows are numbered 1, 2, 3 and on in the query's P1_DateU, P1_TimeU order, replacing
            ' the 0 the query placed there.
            For Each m_row As DataRow In dtCbtAnbar.Rows
                m_row("Radif") = i
                i += 1
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnRefresh_Click()
    End Sub

    Private Sub cmbCheck_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCheck.DropDown
        ' The popup receives the combo as its second argument. Its choice arrives later through
        ' PopupCheck_Closed, while the list refreshes at once with the current text.
        PopupCheck = New dlgAccMenuCheck("", sender)
        btnRefresh_Click()
        Exit Sub
    End Sub

    Private Sub PopupCheck_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCheck.Closed
        ' An empty return code means nothing was chosen, so the text is left alone, and the popup
        ' is disposed either way.
        If PopupCheck.returnCode <> "" Then
            cmbCheck.Text = PopupCheck.returnCode
            cmbCheck_Leave(Nothing, Nothing)
        End If
        PopupCheck.Dispose()
    End Sub

    Private Sub cmbCheck_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCheck.Leave
        ' An empty box needs no lookup and leaves the cheque filter off.
        If Me.cmbCheck.Text = "" Then
            Me.cmbCheck.Text = ""
            Exit Sub
        End If
        Dim cmdSelectCode As New SqlClient.SqlCommand("Select *,Case C_Kind When 0 Then 'وصول شد' When 1 Then 'در جریان وصول' " & _
                    " When 2 Then 'انتقال به حساب' When 3 Then 'خرج شد' When 4 Then 'برگشت شده' When 5 Then 'مرجوع شده'" & _
                    " When 6 Then 'درجریان پرداخت' " & _
                    " When 7 Then 'پرداخت شد' End As C_KindName From [Check] Left Outer Join FentedorMain..Arz On A_Code = C_ArzType Where C_Check = @Check", clsGeneralModule.DBYear)
        cmdSelectCode.Parameters.AddWithValue("@Check", Me.cmbCheck.Text)
        ' Only failures after the reader opens are caught. If no cheque matches, Read returns
        ' False and Item(0) throws, so the catch closes the reader without refreshing and the
        ' typed text stays.
        Dim drMoshtari As SqlClient.SqlDataReader = cmdSelectCode.ExecuteReader
        Try
            drMoshtari.Read()
            ' The text is replaced with the first column of the matching Check row.
            Me.cmbCheck.Text = drMoshtari.Item(0)
            drMoshtari.Close()
            btnRefresh_Click()
        Catch
            drMoshtari.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each keystroke in either date box reloads the list, and partial dates are skipped by the
    ''' underscore test in btnRefresh_Click.
    ''' </summary>
    Private Sub txtDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.TextChanged, txtDateFrom.TextChanged
        btnRefresh_Click()
    End Sub

    Private Sub cmbCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCheck.Load

    End Sub
End Class
