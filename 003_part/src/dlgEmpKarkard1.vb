' Edits one Karkrd1 row for a person and month: a count of days worked, other day counts, and four
' amount fields (txtMab1–4), each paired with a date (txtDate1–4). The parent form passed to the
' constructor decides the mode: an empty code means insert, and any other code means edit the row
' under the parent's currency manager. OK runs CheckInformation, then AddRecord or EditRecord.
' Each of those refreshes the parent and returns True before the dialog closes. The person combo's
' Leave lookup and the four amount TextChanged handlers keep the name, center, unit and total
' boxes in step with what the user types.
Imports الماس
Imports Component_Library

Public Class dlgEmpKarkard1

#Region "Variables"

    ''' <summary>
    ''' Parent form, set by the constructor. Its code field selects add or edit mode, and its dv and
    ''' cm locate the row to edit. Its cmbCode and txtTitle seed add mode, and btnRefresh_Click is
    ''' called after every successful save. Load, btnOK_Click and both save methods dereference it,
    ''' so it must not be Nothing.
    ''' </summary>
    Private WithEvents frmHghParamtr As empHghParamt

    ''' <summary>
    ''' Recreated on every drop-down of cmbPrson. Its Closed event copies the chosen code and title
    ''' back into the dialog.
    ''' </summary>
    Private WithEvents PopupMenuP As dlgEmpMenuCode
    Private WithEvents PopupMenuV As dlgEmpMenuCode
    Private WithEvents PopupMenuM As dlgEmpMenuCode

#End Region

#Region "Teror"

    Public Sub New(ByVal Form As empHghParamt)

        frmHghParamtr = Form
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

#Region "User Functions"

    Private Sub dlgEmpKarkard1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A nonzero K_Float makes the four amount boxes numeric with that many decimals. When it
        ' is zero, the masks keep their designer settings.
        If KindVahed.K_Float <> 0 Then
            txtMab1.MaskType = MaskTextBox.Type.Numeric
            txtMab1.MaxFloatLength = KindVahed.K_Float
            txtMab2.MaskType = MaskTextBox.Type.Numeric
            txtMab2.MaxFloatLength = KindVahed.K_Float
            txtMab3.MaskType = MaskTextBox.Type.Numeric
            txtMab3.MaxFloatLength = KindVahed.K_Float
            txtMab4.MaskType = MaskTextBox.Type.Numeric
            txtMab4.MaxFloatLength = KindVahed.K_Float
        End If

        If frmHghParamtr.code <> "" Then

            Dim row As DataRow
            ' The parent's currency manager Position is used as an index into the table's
            ' DefaultView. The row is therefore whatever that view holds at that index.
            row = frmHghParamtr.dv.Table.DefaultView.Item(frmHghParamtr.cm.Position).Row

            txtYear.Text = row("K_Year")
            ' K_Mon is used directly as the combo index, and both save paths write SelectedIndex
            ' back. The stored month value is therefore the combo's zero-based position.
            cmbMonth.SelectedIndex = row("K_Mon")
            cmbPrson.Text = row("K_Code").ToString()
            ' Runs the person lookup to fill txtPrson and the center and unit Tag codes. The next
            ' two lines then overwrite the center and unit names with the values stored in the
            ' row.
            cmbPrson_leave(Nothing, Nothing)
            txtMrkz.Text = row("Mar_Name")
            txtVhd.Text = row("Vah_Name")
            txtDay.Text = row("K_Karkrd")
            txtEzafKar.Text = row("K_EzafKar")
            txtShabDay.Text = row("K_ShabKar")
            txtNobatDay1.Text = row("K_NobatKar1")
            txtNobatDay2.Text = row("K_NobatKar2").ToString
            txtNobatDay3.Text = row("K_NobatKar3").ToString
            txt_tatilkari.Text = row("K_tatilkari")
            txtMab1.Text = row("K_Msd1")
            txtDate1.Text = row("K_Date1")
            txtMab2.Text = row("K_Msd2")
            txtDate2.Text = row("K_Date2")
            txtMab3.Text = row("K_Msd3")
            txtDate3.Text = row("K_Date3")
            txtMab4.Text = row("K_Msd4")
            txtDate4.Text = row("K_Date4")
            ' The person code is part of the Update's Where clause. Locking the combo keeps the
            ' edit aimed at the row that was loaded.
            cmbPrson.Enabled = False


        Else

            ' Add mode starts from the active year and month and the person currently selected on
            ' the parent form.
            txtYear.Text = YearEmpActive
            cmbMonth.SelectedIndex = MonthEmpActive
            cmbPrson.Text = frmHghParamtr.cmbCode.Text
            txtPrson.Text = frmHghParamtr.txtTitle.Text
            cmbPrson.Focus()

        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Validation runs first. A failed save returns without setting DialogResult, so the dialog
        ' stays open with the user's input intact.
        If CheckInformation() = False Then Exit Sub

        If frmHghParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Checks are made in order, and the first failure shows a message, focuses the field and
    ''' returns False. For each of the four slots, a nonzero amount needs a date with no '_' left in
    ''' it, and a complete date needs a nonzero amount. Example: txtMab2 = "0" with a fully typed
    ''' txtDate2 fails at the amount-2 message. An empty amount with an untouched date passes.
    ''' </summary>
    Private Function CheckInformation()

        If cmbPrson.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد پرسنل"))
            cmbPrson.Focus()
            Return False

        End If

        ' txtPrson is filled only when the lookup in cmbPrson_leave finds an active person. An
        ' empty title therefore means the typed code did not match.
        If txtPrson.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد پرسنل"))
            txtPrson.Focus()
            Return False

        End If

        ' Days worked is the only required count. The other count boxes may stay empty.
        If txtDay.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تعداد روز کارکرد"))
            txtDay.Focus()
            Return False

        End If

        If Not (txtMab1.Text = "" Or txtMab1.Text = "0") Then

            If InStr(txtDate1.Text, "_") > 0 Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده1"))
                txtDate1.Focus()
                Return False

            End If

        End If


        ' The reverse pairing check: a date with no '_' placeholder counts as entered and demands
        ' an amount.
        If InStr(txtDate1.Text, "_") = 0 Then

            If txtMab1.Text = "" Or txtMab1.Text = "0" Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده1"))
                txtMab1.Focus()
                Return False

            End If

        End If

        If Not (txtMab2.Text = "" Or txtMab2.Text = "0") Then

            If InStr(txtDate2.Text, "_") > 0 Then

                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده2"))
                txtDate2.Focus()
                Return False

            End If

        End If

        If InStr(txtDate2.Text, "_") = 0 Then

            If txtMab2.Text = "" Or txtMab2.Text = "0" Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده2"))
                txtMab2.Focus()
                Return False

            End If

        End If

        If Not (txtMab3.Text = "" Or txtMab3.Text = "0") Then

            If InStr(txtDate3.Text, "_") > 0 Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده3"))
                txtDate3.Focus()
                Return False

            End If

        End If

        If InStr(txtDate3.Text, "_") = 0 Then

            If txtMab3.Text = "" Or txtMab3.Text = "0" Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده3"))
                txtMab3.Focus()

                Return False

            End If

        End If

        If Not (txtMab4.Text = "" Or txtMab4.Text = "0") Then

            If InStr(txtDate4.Text, "_") > 0 Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده4"))
                txtDate4.Focus()

                Return False

            End If
        End If

        If InStr(txtDate4.Text, "_") = 0 Then

            If txtMab4.Text = "" Or txtMab4.Text = "0" Then
                Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده4"))
                txtMab4.Focus()

                Return False

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' The Insert lists no columns, so the nineteen values must match the column order of Karkrd1
    ''' exactly. Day counts go through Money2Int and amounts through Money2Float.
    ''' </summary>
    Private Function AddRecord()

        Try

            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand _
                                              (" Insert Into Karkrd1 Values (@K_Year,@K_Mon,@K_Code" _
                                               & ",@K_Karkrd,@K_EzafKar,@K_ShabKar,@K_NobatKar1,@K_NobatKar2,@K_NobatKar3" _
                                               & ",@K_Msd1,@K_Msd2,@K_Msd3,@K_Msd4" _
                                               & ",@K_Date1,@K_Date2,@K_Date3,@K_Date4" _
                                               & ",@K_KolMsd,@K_tatilkari)", DBEMP)

            ' The year comes from GetYear (first four characters of txtYear.Value) and the month
            ' from the combo index.
            cmd.Parameters.AddWithValue("@K_Year", GetYear())
            cmd.Parameters.AddWithValue("@K_Mon", cmbMonth.SelectedIndex)
            cmd.Parameters.AddWithValue("@K_Code", cmbPrson.Text)
            cmd.Parameters.AddWithValue("@K_Karkrd", Class_Library.Functions.Money2Int(txtDay.Text))
            cmd.Parameters.AddWithValue("@K_EzafKar", Class_Library.Functions.Money2Int(txtEzafKar.Text))
            cmd.Parameters.AddWithValue("@K_ShabKar", Class_Library.Functions.Money2Int(txtShabDay.Text))
            cmd.Parameters.AddWithValue("@K_NobatKar1", Class_Library.Functions.Money2Int(txtNobatDay1.Text))
            cmd.Parameters.AddWithValue("@K_NobatKar2", Class_Library.Functions.Money2Int(txtNobatDay2.Text))
            cmd.Parameters.AddWithValue("@K_NobatKar3", Class_Library.Functions.Money2Int(txtNobatDay3.Text))
            cmd.Parameters.AddWithValue("@K_Msd1", Class_Library.Functions.Money2Float(txtMab1.Text))
            cmd.Parameters.AddWithValue("@K_Msd2", Class_Library.Functions.Money2Float(txtMab2.Text))
            cmd.Parameters.AddWithValue("@K_Msd3", Class_Library.Functions.Money2Float(txtMab3.Text))
            cmd.Parameters.AddWithValue("@K_Msd4", Class_Library.Functions.Money2Float(txtMab4.Text))
            cmd.Parameters.AddWithValue("@K_Date1", txtDate1.Text)
            cmd.Parameters.AddWithValue("@K_Date2", txtDate2.Text)
            cmd.Parameters.AddWithValue("@K_Date3", txtDate3.Text)
            cmd.Parameters.AddWithValue("@K_Date4", txtDate4.Text)
            ' K_KolMsd is taken from txtTitleMab, which txtMab1_TextChanged keeps equal to the sum
            ' of the four amounts.
            cmd.Parameters.AddWithValue("@K_KolMsd", Class_Library.Functions.Money2Float(txtTitleMab.Text))
            cmd.Parameters.AddWithValue("@K_tatilkari", Class_Library.Functions.Money2Int(txt_tatilkari.Text))

            cmd.ExecuteNonQuery()
            ' The parent is refreshed before True is returned, so its grid already shows the new
            ' row when the dialog closes.
            frmHghParamtr.btnRefresh_Click()
            Return True

        Catch exp As SqlClient.SqlException

            Select Case exp.Number

                ' SQL Server error 2627 is a primary key or unique constraint violation: a
                ' matching row already exists. The user is sent back to the year box.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".سال وارد شده، تکراری می باشد")
                    txtYear.Focus()

                Case Else : Class_Library.MessageBox.ShowMessage(exp.Number & ":" & exp.Message)

            End Select

            ' Any SQL error returns False, and btnOK_Click then leaves the dialog open.
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Year, month and person code select the row, and every other column is overwritten. Unlike
    ''' AddRecord, the day counts go in as raw text, with empty shift-day boxes replaced by 0. The
    ''' server converts these strings to the column types. A failed conversion raises an exception,
    ''' which the Catch below reports.
    ''' </summary>
    Private Function EditRecord()

        Try

            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand _
                                              (" Update Karkrd1 Set    " & _
                                              "K_Karkrd = @K_Karkrd" & _
                                              ", K_EzafKar = @K_EzafKar" & _
                                              ", K_ShabKar = @K_ShabKar" & _
                                              ", K_NobatKar1 = @K_NobatKar1" & _
                                              ", K_NobatKar2 = @K_NobatKar2" & _
                                              ", K_NobatKar3 = @K_NobatKar3" & _
                                              ", K_Msd1 = @K_Msd1" & _
                                              ", K_Msd2 = @K_Msd2" & _
                                              ", K_Msd3 = @K_Msd3" & _
                                              ", K_Msd4 = @K_Msd4" & _
                                              ", K_Date1 = @K_Date1" & _
                                              ", K_Date2 = @K_Date2" & _
                                              ", K_Date3 = @K_Date3" & _
                                              ", K_Date4 = @K_Date4" & _
                                              ", K_KolMsd = @K_KolMsd" & _
                                              " , K_tatilkari = @K_tatilkari" & _
                                              " Where K_Year = @K_Year" & _
                                              " and K_Mon = @K_Mon" & _
                                              " and K_Code = @K_Code", DBEMP)

            cmd.Parameters.AddWithValue("@K_Karkrd", txtDay.Text)
            cmd.Parameters.AddWithValue("@K_EzafKar", txtEzafKar.Text)
            cmd.Parameters.AddWithValue("@K_ShabKar", txtShabDay.Text)
            ' IIf evaluates both branches, but both are plain values here. An empty box becomes
            ' the integer 0.
            cmd.Parameters.AddWithValue("@K_NobatKar1", IIf(txtNobatDay1.Text = "", 0, txtNobatDay1.Text))
            cmd.Parameters.AddWithValue("@K_NobatKar2", IIf(txtNobatDay2.Text = "", 0, txtNobatDay2.Text))
            cmd.Parameters.AddWithValue("@K_NobatKar3", IIf(txtNobatDay3.Text = "", 0, txtNobatDay3.Text))
            cmd.Parameters.AddWithValue("@K_Msd1", Class_Library.Functions.Money2Float(txtMab1.Text))
            cmd.Parameters.AddWithValue("@K_Msd2", Class_Library.Functions.Money2Float(txtMab2.Text))
            cmd.Parameters.AddWithValue("@K_Msd3", Class_Library.Functions.Money2Float(txtMab3.Text))
            cmd.Parameters.AddWithValue("@K_Msd4", Class_Library.Functions.Money2Float(txtMab4.Text))
            cmd.Parameters.AddWithValue("@K_Date1", txtDate1.Text)
            cmd.Parameters.AddWithValue("@K_Date2", txtDate2.Text)
            cmd.Parameters.AddWithValue("@K_Date3", txtDate3.Text)
            cmd.Parameters.AddWithValue("@K_Date4", txtDate4.Text)
            cmd.Parameters.AddWithValue("@K_KolMsd", Class_Library.Functions.Money2Float(txtTitleMab.Text))
            cmd.Parameters.AddWithValue("@K_tatilkari", txt_tatilkari.Text)
            cmd.Parameters.AddWithValue("@K_Year", GetYear())
            cmd.Parameters.AddWithValue("@K_Mon", cmbMonth.SelectedIndex)
            cmd.Parameters.AddWithValue("@K_Code", cmbPrson.Text)

            ' The affected-row count is not checked. If no row matches the key, nothing changes
            ' and the method still returns True.
            cmd.ExecuteNonQuery()
            frmHghParamtr.btnRefresh_Click()
            Return True


        Catch exp As Exception

            Class_Library.MessageBox.ShowMessage(exp.Message)

            Return False


        End Try

    End Function

    ''' <summary>
    ''' Each drop-down builds a fresh popup bound to cmbPrson. The Closed handler disposes it.
    ''' </summary>
    Private Sub cmbPrson_dropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrson.DropDown

        PopupMenuP = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, cmbPrson)

    End Sub

    Private Sub PopupMenuP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuP.Closed

        ' An empty returnCode means nothing was picked, and the combo keeps its current text.
        If PopupMenuP.returnCode <> "" Then

            cmbPrson.Text = PopupMenuP.returnCode
            txtPrson.Text = PopupMenuP.returnTitle
            ' Reruns the lookup so the center and unit fields match the picked person.
            cmbPrson_leave(Nothing, Nothing)

        End If

        PopupMenuP.Dispose()

    End Sub

    ''' <summary>
    ''' Resolves the typed code to an active person and fills the title, center and unit boxes. Load
    ''' and PopupMenuP_Closed also call it directly.
    ''' </summary>
    Private Sub cmbPrson_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrson.Leave

        If cmbPrson.Text = "" Then
            txtPrson.Text = ""
            txtMrkz.Text = ""
            txtVhd.Text = ""

        Else

            Dim Select_Comm As SqlClient.SqlCommand
            Dim Select_Reader As SqlClient.SqlDataReader


            ' The joins return a row only when the person has matching center and unit records and
            ' P_Active = 1.
            Select_Comm = New SqlClient.SqlCommand( _
                          "SELECT P_Code AS Code, P_Family + ' ' + P_Name  AS Title ," & _
                          "P_Markz, P_Vhed, Mar_Name, Vah_Name " & _
                          "FROM Markz JOIN   Personly ON Mar_Code = P_Markz INNER JOIN   Vahed ON P_Vhed = Vah_Code  " & _
                          "Where P_Active = 1 and  P_Code = @P_Code", DBEMP)
            Select_Comm.Parameters.AddWithValue("@P_Code", cmbPrson.Text)

            ' The reader is opened outside the Try. It is closed after the Try, whether or not
            ' reading succeeded.
            Select_Reader = Select_Comm.ExecuteReader

            Try

                ' Fields are cleared first. When no row is found, Read returns False, Item throws,
                ' and the empty Catch leaves them blank, which CheckInformation then rejects.
                txtPrson.Text = ""
                txtMrkz.Text = ""
                txtVhd.Text = ""

                Select_Reader.Read()
                txtPrson.Text = Select_Reader.Item(1)
                ' The combo text is replaced with the code exactly as stored in the database.
                cmbPrson.Text = Select_Reader.Item(0)
                ' The Tag properties hold the center and unit codes, and the Text properties hold
                ' their names.
                txtMrkz.Tag = Select_Reader.Item(2)
                txtVhd.Tag = Select_Reader.Item(3)
                txtMrkz.Text = Select_Reader.Item(4)
                txtVhd.Text = Select_Reader.Item(5)

            Catch
            End Try

            Select_Reader.Close()

        End If

    End Sub

    ''' <summary>
    ''' Shared by all four amount boxes. It re-sums every box on each change and formats the total
    ''' into txtTitleMab. Example: 1000, 250, 0 and 0 give a total of 1250, written back through
    ''' Float2Money.
    ''' </summary>
    Private Sub txtMab1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMab1.TextChanged, txtMab2.TextChanged, txtMab3.TextChanged, txtMab4.TextChanged
        txtTitleMab.Text = Class_Library.Functions.Float2Money(CDbl(Class_Library.Functions.Money2Float(txtMab1.Text)) + CDbl(Class_Library.Functions.Money2Float(txtMab2.Text)) + CDbl(Class_Library.Functions.Money2Float(txtMab3.Text)) + CDbl(Class_Library.Functions.Money2Float(txtMab4.Text)))
    End Sub

    ''' <summary>
    ''' Substring throws an exception when the string form of txtYear.Value has fewer than four
    ''' characters.
    ''' </summary>
    Private Function GetYear()
        Return txtYear.Value.ToString.Substring(0, 4)
    End Function

    Private Sub txtDate2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate2.Load

    End Sub

    Private Sub txtDate3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate3.Load

    End Sub

    Private Sub txtDate4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate4.Load

    End Sub
#End Region

End Class
