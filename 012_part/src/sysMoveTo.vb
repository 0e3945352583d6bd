' Lists the pending items of the current financial year (checks of chosen kinds, or installments
' with an empty GH_DateV) and copies them into another year's database, chosen by ledger and year.
' The constructor fixes the mode. Load sets the title, the source table and a shared WHERE clause,
' then LoadYearInfo fills the ledger list and the grid. Picking a ledger refills the year list. OK
' then runs an INSERT ... SELECT on the current year's connection inside a transaction. The grid
' query and the copy share the tblName and where fields, so the rows listed are the rows copied,
' apart from the extra filters on checks.
Imports Component_Library
Imports الماس

Partial Public Class sysMoveTo
    Inherits clsForm

    ''' <summary>
    ''' Set once in the constructor. Every later branch, from the help topic to the copy SQL,
    ''' switches on this mode.
    ''' </summary>
    Private mFormName As FormName
    ''' <summary>
    ''' Index of the grid table style to use: 0 for checks, and 1 when Load switches to the
    ''' installment mode.
    ''' </summary>
    Private Indx As Integer = 0
    ''' <summary>
    ''' Holds the grid rows. LoadYearInfo clears and refills it on each call, so it always reflects
    ''' the last query.
    ''' </summary>
    Private dsHdr As New DataSet
    Private dv As New DataView
    ''' <summary>
    ''' Source table, and also the target table name in the other database. Only the Ghest mode
    ''' replaces the default.
    ''' </summary>
    Private tblName As String = "[Check]"
    ''' <summary>
    ''' WHERE clause shared by the grid query and the copy. In MoveSanads mode it stays Nothing,
    ''' which VB concatenates as an empty string, so neither query is filtered.
    ''' </summary>
    Private where As String

    ''' <summary>
    ''' The mode must be stored before InitializeComponent, because Load reads it later to shape the
    ''' form.
    ''' </summary>
    Public Sub New(ByVal pFormName As FormName)
        MyBase.New()

        ' initialize any additional data
        mFormName = pFormName

        ' this call is required by the Windows Form Designer
        InitializeComponent()

    End Sub

    Public Enum FormName
        Ghest
        MoveCheckD
        MoveCheckP
        MoveSanads
    End Enum
    ''' <summary>
    ''' Opens the help page for the current mode. MoveSanads has no case, so the button does nothing
    ''' in that mode.
    ''' </summary>
    Public Overrides Sub btnHelp_Click()
        Select Case mFormName
            Case FormName.MoveCheckD
                Call Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/دريافت-پرداخت/انتقال%20چک%20هاي%20دريافتي.htm")
            Case FormName.MoveCheckP
                Call Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/دريافت-پرداخت/انتقال%20چک%20هاي%20پرداختي.htm")
            Case FormName.Ghest
                Call Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/دريافت-پرداخت/انتقال%20اقساط%20سررسيد%20نشده.htm")
        End Select
    End Sub
    Private Sub sysMoveTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mFormName
            Case FormName.MoveCheckD
                Me.Text = "انتقال چک های دریافتي"
                ' These C_Kind codes match the received-check labels in the CASE expression of the
                ' grid query.
                where = " Where C_Kind in (1, 2, 4)"
            Case FormName.MoveCheckP
                Me.Text = "انتقال چک های پرداختي"
                where = " Where C_Kind in (6, 9)"
            Case FormName.Ghest
                Me.Text = "انتقال اقساط سررسید نشده"
                tblName = "Ghest"
                ' An installment counts as pending when its date is still the blank input mask or
                ' is empty after trimming.
                where = " Where GH_DateV = '____/__/__' or ltrim(GH_DateV) = ''"
                Indx = 1
            Case FormName.MoveSanads
                Me.Text = "انتقال اسناد بین دفاتر مالی"

                ' Only this mode restyles the buttons, group box and combos. It leaves tblName and
                ' where at their defaults.
                btnCancel.SchemeColor = MaskButton.Scheme.MediumGoldenRod
                btnCreate.SchemeColor = MaskButton.Scheme.MediumGoldenRod
                grpBox.ForeColor = Color.FromArgb(0, 70, 213)
                btnOK.SchemeColor = MaskButton.Scheme.MediumGoldenRod
                cmbDaftar.FlatComboStyle = CustomComboBox.styles.Light
                txtYear.FlatComboStyle = CustomComboBox.styles.Standard
        End Select

        grdHdr.Tip = الماس.clsGeneralModule.Tip
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

        ' Runs after where and tblName are set, because the grid query is built from them.
        Call LoadYearInfo()
    End Sub
    ''' <summary>
    ''' Fills the ledger combo from the base database, then fills the grid from the current year's
    ''' database with the mode's query. The same adapter is reused by swapping its command text and
    ''' connection.
    ''' </summary>
    Private Sub LoadYearInfo()
        Dim dsTmp As New DataSet
        Dim dadTmp As _
            New SqlClient.SqlDataAdapter("SELECT D_ID, D_Name FROM SysDaftar ", الماس.clsGeneralModule.DBBase)
        Dim row As DataRow

        dadTmp.Fill(dsTmp)
        Call cmbDaftar.ClearItems()

        For Each row In dsTmp.Tables(0).Rows
            Call cmbDaftar.AddItem(row.Item("D_Name"), row.Item("D_ID"))
            ' Reset on every row, so the first ledger ends up selected whenever at least one row
            ' exists.
            cmbDaftar.SelectedIndex = 0
        Next

        If mFormName = FormName.Ghest Then
            dadTmp.SelectCommand.CommandText = _
                "Select * From Ghest Inner Join " _
                    & "Moshtari On GH_Moshtari = M_Code " & where

        Else
            ' Adds display columns: a bank name taken from the joined bank table, or bank plus
            ' branch text when the join finds nothing, a status label per C_Kind, and C_IsArz,
            ' which is 1 for any positive currency type.
            dadTmp.SelectCommand.CommandText = _
                "Select ((C_Check)) As C_Check, C_DateC, C_Mab, " _
                    & "Case" _
                        & " When BA_Code Is null Then C_Bank + ' ' + C_Shobeh Else BA_Name End AS Bank, " _
                    & "Case C_Kind When 0 Then 'وصول شد'" _
                        & " When 1 Then 'در جریان وصول'" _
                        & " When 2 Then 'واگذاری'" _
                        & " When 3 Then 'خرج شد'" _
                        & " When 4 Then 'برگشت شده'" _
                        & " When 5 Then 'مرجوع شده'" _
                        & " When 6 Then 'درجریان پرداخت' " _
                        & " When 7 Then 'پرداخت شده'" _
                        & " When 8 Then 'باطل شده'" _
                        & " When 9 Then 'امانی - تضمینی'" _
                    & " End As C_KindName, " _
                    & "Case When C_ArzType > 0 Then 1 Else 0 End As C_IsArz, " _
                    & "C_Hesab, C_Name " _
                & "From [Check] " _
                & "Left Outer Join FentedorMain..Bank On C_Bank = BA_Code " _
                & where _
                & " Order By C_DateC "
        End If

        ' The ledger list came from the base connection, but the grid data comes from the current
        ' year's connection.
        dadTmp.SelectCommand.Connection = الماس.clsGeneralModule.DBYear
        dsHdr.Clear()
        Call dadTmp.Fill(dsHdr)

        Dim Sum As Double
        Dim rowHdr As DataRow
        If mFormName = FormName.Ghest Then
            lblSum.Visible = False
            lblCount.Visible = False
            Label4.Visible = False
            Label3.Visible = False
        Else
            For Each rowHdr In dsHdr.Tables(0).Rows
                ' Assumes every C_Mab is non-null. For example, amounts 1000, 2500 and 500 give a
                ' sum of 4000, formatted by Float2Money, with a count of 3.
                Sum += rowHdr("C_Mab")
            Next
            lblSum.Text = Class_Library.Functions.Float2Money(CStr(Sum))
            lblCount.Text = dsHdr.Tables(0).Rows.Count
        End If


        dv.Table = dsHdr.Tables(0)
        grdHdr.DataSource = dv
        ' A table style applies only when its MappingName equals the filled table's name, so the
        ' chosen style is bound to whatever name Fill gave the table.
        grdHdr.TableStyles(Indx).MappingName = dsHdr.Tables(0).TableName

    End Sub
    ''' <summary>
    ''' Creating a year needs the add-database right. After the dialog returns OK, the ledger list
    ''' and grid are reloaded so a new year can be offered.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        If Not الماس.clsGeneralModule.sysAccess.U_Add_DB Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه ایجاد سال مالی را ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        Dim tmpChoseYear As New dlgSysChoseYear

        If tmpChoseYear.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Call tmpChoseYear.Dispose()

            Call Me.LoadYearInfo()
            Call txtYear.Focus()
        End If

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtYear.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".لطفا سال مالي جديد را، براي انتقال ايجاد نماييد", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If

        ' The target database name joins a fixed prefix, the chosen year and the ledger tag. For
        ' example, year 1402 and tag 3 give FentedorACC14023.
        Dim tmpNewDBName As String = "FentedorACC" & txtYear.Text & cmbDaftar.IteamTag()
        ' The target table is reached with database..table naming on the current year's
        ' connection, so both databases must be on the same server.
        Dim cmd As _
            New SqlClient.SqlCommand("Insert Into " & tmpNewDBName & ".." & tblName, الماس.clsGeneralModule.DBYear)
        ' Both check inserts run under this one transaction, so they commit together or roll back
        ' together.
        Dim sqlTrans As SqlClient.SqlTransaction = الماس.clsGeneralModule.DBYear.BeginTransaction

        cmd.Transaction = sqlTrans

        If mFormName = FormName.MoveCheckD Or mFormName = FormName.MoveCheckP Then
            ' The first insert copies checks whose C_Hesab2 is null or exists in the target's
            ' Onvan. The second copies the rest, writing the source account title into C_Name and
            ' nulling C_Hesab2. A null C_Hesab2 fails "Not ... In" in the second, so no check
            ' qualifies for both. Both skip any C_Check already in the target.
            cmd.CommandText &= _
                " (C_Check, C_DateC, C_Bank, C_Shobeh, C_NoJary, C_Mab, " _
                    & "C_ArzMab, C_ArzType, C_DateV, C_Kind, C_Flag, C_Sharh, C_Name, " _
                    & "C_Hesab, C_Hesab2, C_Shahrestan ) " _
                & "Select C_Check, C_DateC, C_Bank, C_Shobeh, C_NoJary, C_Mab, " _
                    & "C_ArzMab, C_ArzType, C_DateV, C_Kind, C_Flag, C_Sharh, C_Name, " _
                    & "C_Hesab, C_Hesab2, C_Shahrestan From " _
                & tblName & where _
                & " and Not C_Check In (Select C_Check From " & tmpNewDBName & ".." & tblName & ")" _
                & " and ((C_Hesab2 Is Null) or (C_Hesab2 In (Select O_Acc From " & tmpNewDBName & "..Onvan) )) ; " _
            & "Insert Into " & tmpNewDBName & ".." & tblName _
                & " (C_Check, C_DateC, C_Bank, C_Shobeh, C_NoJary, C_Mab, " _
                    & "C_ArzMab, C_ArzType, C_DateV, C_Kind, C_Flag, C_Sharh, C_Name, " _
                    & "C_Hesab, C_Hesab2, C_Shahrestan ) " _
                & "Select C_Check, C_DateC, C_Bank, C_Shobeh, C_NoJary, C_Mab, " _
                    & "C_ArzMab, C_ArzType, C_DateV, C_Kind, C_Flag, C_Sharh, O_Name, " _
                    & "C_Hesab, null, C_Shahrestan From " _
                & tblName _
                & " Left Outer Join Onvan On C_Hesab2 = O_Acc " _
                & where _
                & " and Not C_Check In (Select C_Check From " & tmpNewDBName & ".." & tblName & ")" _
                & " and Not C_Hesab2 In (Select O_Acc From " & tmpNewDBName & "..Onvan) "
        Else
            ' Copies whole rows by column position, so the two Ghest tables must share a column
            ' layout. There is no duplicate filter here, so existing rows raise error 2627.
            cmd.CommandText &= " Select * From " & tblName & where
        End If

        Try
            cmd.ExecuteNonQuery()
            sqlTrans.Commit()

            Class_Library.MessageBox.ShowMessage(".اطلاعات انتقال داده شد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.Close()

        Catch er As SqlClient.SqlException
            ' In SQL Server, 2627 is a primary or unique key violation and 547 is a constraint
            ' conflict, such as a missing customer or account row in the target.
            If er.Number = 2627 Then
                Class_Library.MessageBox.ShowMessage(".سال مالی انتخاب شده، حاوی اطلاعات است", Class_Library.MessageBox.MessageDlgType.Warning)
            ElseIf er.Number = 547 Then
                If mFormName = FormName.Ghest Then
                    Class_Library.MessageBox.ShowMessage(".قبل از انتقال، لطفا کدینگ مشتری را منتقل نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
                Else
                    Class_Library.MessageBox.ShowMessage(".قبل از انتقال، لطفا کدینگ سرفصل حسابداری را منتقل نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
                End If
            Else
                Class_Library.MessageBox.ShowMessage(er.Number & er.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End If

            ' Only a SqlException reaches this rollback.
            sqlTrans.Rollback()
        Finally
            sqlTrans.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Refills the year list for the chosen ledger. Administrators see every distinct year of that
    ''' ledger. Other users see only years of companies linked to their user, newest first. When the
    ''' ledger is the one they are logged into, the current year is left out, so data cannot be
    ''' moved onto itself.
    ''' </summary>
    Private Sub cmbDaftar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaftar.SelectedIndexChanged
        Dim dsTmp As New DataSet
        Dim dadTmp As New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBBase)
        Dim row As DataRow

        If الماس.clsGeneralModule.sysLogin.IsAdministrator Then
            dadTmp.SelectCommand.CommandText = _
                "Select Distinct Y_Year From SysYear " _
                    & " Inner Join UserCompany On Y_Company = C_ID " _
                & "Where Y_Daftar = @Daftar"
            dadTmp.SelectCommand.Parameters.AddWithValue("@Daftar", cmbDaftar.IteamTag)
        Else
            dadTmp.SelectCommand.CommandText = _
                "Select * From SysYear Inner Join UserCompany On Y_Company = C_ID " _
                    & " Where U_No = @UserID and Y_Daftar = @Daftar"
            dadTmp.SelectCommand.Parameters.AddWithValue("@UserID", الماس.clsGeneralModule.sysLogin.UserID)
            dadTmp.SelectCommand.Parameters.AddWithValue("@Daftar", cmbDaftar.IteamTag)
            If cmbDaftar.IteamTag() = الماس.clsGeneralModule.sysLogin.DaftarCode Then
                dadTmp.SelectCommand.CommandText &= " and Y_Year <> @YearMali"
                dadTmp.SelectCommand.Parameters.AddWithValue("@YearMali", الماس.clsGeneralModule.sysLogin.YearMali)
            End If
            dadTmp.SelectCommand.CommandText &= " ORDER BY Y_Year DESC"
        End If
        dadTmp.Fill(dsTmp)

        txtYear.Items.Clear()
        For Each row In dsTmp.Tables(0).Rows
            txtYear.Items.Add(row.Item("Y_Year"))
            ' Selects the first year. If no rows come back, txtYear stays empty and OK refuses to
            ' run.
            txtYear.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' The handler does nothing.
    ''' </summary>
    Private Sub grdHdr_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdHdr.Navigate
        Exit Sub
    End Sub
End Class
