' A dialog that creates a new financial year for a company and ledger. On load it fills the
' company list from SysCompany and suggests a year. Changing the company refills the ledger list.
' On OK, IsCompleteInformation validates the inputs before CreateDataBase touches the server.
' CreateDataBase resolves or inserts the ledger, builds the database name, attaches or creates
' that database, then records the year through cmdInsYear. The field txtDate is shared by Load and
' the validation, so Load must run first.
Imports System.Data.SqlClient
Public Class dlgSysChoseYear

    ''' <summary>
    ''' Holds the text txtDateE shows at load, before any edit; IsCompleteInformation treats a date
    ''' box still equal to it as not entered.
    ''' </summary>
    Private txtDate As String

    Private Sub dlgAccChoseYear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataSet
        Dim da As SqlDataAdapter
        txtDate = txtDateE.Text

        ' Each company row adds its name with C_ID as the tag, which later queries read back
        ' through IteamTag.
        da = New SqlDataAdapter("Select * From SysCompany ", الماس.DBBase)
        dt.Clear()
        da.Fill(dt)
        For Each row As DataRow In dt.Tables(0).Rows
            cmbCompanyName.AddItem(row("C_Name"), row("C_ID"))
            ' This runs on every row, so the first company ends up selected; with no rows the
            ' combo stays empty.
            cmbCompanyName.SelectedIndex = 0
        Next

        Try

        Catch ex As Exception

        End Try
       
        ' Both insert commands share the main connection; their parameter values are filled in
        ' CreateDataBase.
        cmdInsDaftar.Connection = الماس.DBBase
        cmdInsYear.Connection = الماس.DBBase
        ' With a year already logged in, the next one is suggested, e.g. YearMali 1402 gives 1403;
        ' otherwise the first four characters of GetDate's text are used.
        If الماس.sysLogin.YearMali > 0 Then
            txtYear.Text = 1 + الماس.sysLogin.YearMali
        Else
            txtYear.Text = الماس.GetDate.ToString.Substring(0, 4)
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validation runs first, so a failed check leaves the database untouched.
        If Not IsCompleteInformation() Then Exit Sub
        Cursor = Cursors.WaitCursor
        ' DialogResult is set only when CreateDataBase returns True; the cursor is reset on both
        ' paths.
        If CreateDataBase() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Class_Library.MessageBox.ShowMessage("!سال مالی '" & txtYear.Text & "' ایجاد شد", Class_Library.MessageBox.MessageDlgType.Information)
        End If
        Cursor = Cursors.Default
    End Sub

    Private Function CreateDataBase() As Boolean
        ' This one command carries @DBName through the attach, lookup, drop and create steps
        ' below.
        Dim cmd As New SqlCommand("", الماس.DBBase)
        Dim DBName As String, DaftarID As Integer
        Try
            ' A non-numeric ledger tag throws here, and the function then returns False after a
            ' message.
            If cmbDaftar.SelectedIndex <> -1 AndAlso CDbl(cmbDaftar.IteamTag) <= 0 Then
                Class_Library.MessageBox.ShowMessage("دفتر انتخاب نشده است", 0)
                Exit Function
            End If
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage("دفتر انتخاب نشده است", 0)
            Exit Function
        End Try

        If cmbDaftar.SelectedIndex <> -1 AndAlso CDbl(cmbDaftar.IteamTag) <= 0 Then
            Class_Library.MessageBox.ShowMessage("دفتر انتخاب نشده است", 0)
            Exit Function
        End If
        ' The name is a fixed prefix, the four-digit year and then the ledger ID, e.g. year 1403
        ' and ledger 7 give the prefix followed by "14037".
        DBName = "FentedorACC" & txtYear.Text.Substring(0, 4)
        Try

            ' SelectedIndex -1 means the user typed a new ledger name; after the insert, the first
            ' parameter's value is read as the new ID.
            If cmbDaftar.SelectedIndex = -1 Then
                cmdInsDaftar.Parameters("@name").Value = cmbDaftar.Text
                cmdInsDaftar.ExecuteNonQuery()
                DaftarID = cmdInsDaftar.Parameters.Item(0).Value.ToString
            Else
                DaftarID = cmbDaftar.IteamTag
            End If

            DBName &= DaftarID.ToString
            cmd.Parameters.AddWithValue("@DBName", DBName)
            If الماس.DBBase.State = ConnectionState.Closed Then الماس.DBBase.Open()
            Try
                ' Attaching is tried first; any failure falls through to the lookup-and-create
                ' path in the Catch.
                cmd.CommandText = "Exec sys_AttachDB @DBName" '"فراخواني سال مالي
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                If الماس.DBBase.State = ConnectionState.Closed Then الماس.DBBase.Open()
                ' If the server still lists this name and its file exists, the year is reported as
                ' existing and the function returns False; if the file is gone, the catalog entry
                ' is dropped.
                cmd.CommandText = "SELECT * FROM master..sysdatabases Where name = @DBName"
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    Dim str As String = dr("filename")
                    dr.Close()
                    If System.IO.File.Exists(str) Then
                        Class_Library.MessageBox.ShowMessage("!سال مالی وارد شده، وجود دارد", Class_Library.MessageBox.MessageDlgType.Error)
                        Exit Function
                    Else
                        Try
                            cmd.CommandText = "Drop Database " & DBName
                            cmd.ExecuteNonQuery()
                        Catch ex1 As Exception
                            Class_Library.MessageBox.ShowMessage(ex1.Message, Class_Library.MessageBox.MessageDlgType.Error)
                        End Try

                    End If
                End If


                If الماس.DBBase.State = ConnectionState.Closed Then الماس.DBBase.Open()
                ' The reader is still open when the lookup found no row, and it must be closed
                ' before cmd runs another reader on the same connection.
                If Not dr.IsClosed Then dr.Close()
                ' The main database's folder is cut from its file path, and any file of that name
                ' there is deleted before sys_CreateDB runs.
                cmd.CommandText = "SELECT SubString(filename, 1, CharIndex(N'FentedorMain_Data.mdf', Lower(filename)) - 1) FROM master..sysdatabases Where name = 'FentedorMain' "
                dr = cmd.ExecuteReader
                If dr.Read Then
                    Dim str As String = dr.Item(0) & "FentedorACC.bak"
                    If System.IO.File.Exists(str) Then
                        System.IO.File.Delete(str)
                    End If
                End If
                dr.Close()

                cmd.CommandText = "Exec sys_CreateDB @DBName"
                cmd.ExecuteNonQuery()
            End Try

            ' Reached after a successful attach or create, this links ledger, year, dates, company
            ' and database name in one row.
            cmdInsYear.Parameters("@daftar").Value = DaftarID
            cmdInsYear.Parameters("@year").Value = txtYear.Text.Substring(0, 4)
            cmdInsYear.Parameters("@datef").Value = txtDateF.Text
            cmdInsYear.Parameters("@dateE").Value = txtDateE.Text
            cmdInsYear.Parameters("@Company").Value = cmbCompanyName.IteamTag()
            cmdInsYear.Parameters("@DBName").Value = DBName
            cmdInsYear.ExecuteNonQuery()
            ' When chkmoveCoding is unchecked, one batch empties these ten tables in the new
            ' database.
            If chkmoveCoding.Checked = False Then
                cmd.CommandText = "Delete From " & DBName & "..KalaM;Delete From " & DBName & "..Moshtari;Delete From " & DBName & "..Anbar;Delete From " & DBName & "..Kala;Delete From " & DBName & "..Vahed;Delete From " & DBName & "..KAFactor;Delete From " & DBName & "..Onvan;Delete From " & DBName & "..Goroh; Delete From " & DBName & "..GorohK; Delete From " & DBName & "..GorohM"
                cmd.ExecuteNonQuery()
            End If
            CreateDataBase = True

        Catch ex As SqlClient.SqlException

            ' 4060 reports no access. 3101, 1801 and 3141 report the year as existing, still try
            ' to record the year row while ignoring any failure, and return False. 2627, a
            ' unique-key violation, counts as success.
            Select Case ex.Number
                Case 4060
                    Class_Library.MessageBox.ShowMessage(".امکان دسترسی به اطلاعات سال مالی انتخاب شده، وجود ندارد", Class_Library.MessageBox.MessageDlgType.Error)
                Case 3101, 1801, 3141
                    Class_Library.MessageBox.ShowMessage("!سال مالی وارد شده، وجود دارد", Class_Library.MessageBox.MessageDlgType.Error)
                    Try
                        cmdInsYear.Parameters("@daftar").Value = DaftarID
                        cmdInsYear.Parameters("@year").Value = txtYear.Text.Substring(0, 4)
                        cmdInsYear.Parameters("@datef").Value = txtDateF.Text
                        cmdInsYear.Parameters("@dateE").Value = txtDateE.Text
                        cmdInsYear.Parameters("@Company").Value = cmbCompanyName.IteamTag()
                        cmdInsYear.Parameters("@DBName").Value = DBName
                        cmdInsYear.ExecuteNonQuery()
                    Catch ex10 As Exception

                    End Try

                Case 2627


                    CreateDataBase = True
                    Exit Function
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End Select
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
        End Try


    End Function

    ''' <summary>
    ''' The checks run in order and stop at the first failure, focusing that control; without
    ''' reaching Return True the function yields False. Dates are compared as text.
    ''' </summary>
    Private Function IsCompleteInformation() As Boolean
        If cmbDaftar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام دفتر را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            cmbDaftar.Focus()
        ElseIf cmbCompanyName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام موسسه را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            cmbCompanyName.Focus()
        ElseIf txtYear.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".سال مالی را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            txtYear.Focus()
        ElseIf txtDateF.Text = txtDate Then
            Class_Library.MessageBox.ShowMessage(".تاریخ شروع دوره را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            txtDateF.Focus()
        ElseIf txtDateE.Text = txtDate Then
            Class_Library.MessageBox.ShowMessage(".تاریخ پایان دوره را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            txtDateE.Focus()
        ElseIf txtDateE.Text <= txtDateF.Text Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Error)
            txtDateF.Focus()
        ElseIf txtDateF.Year <> txtYear.Text.Substring(0, 4) And txtDateE.Year <> txtYear.Text.Substring(0, 4) Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ با سال مالی مطابقت ندارد", Class_Library.MessageBox.MessageDlgType.Error)
            txtDateF.Focus()
        Else
            Return True
        End If
    End Function

    Private Sub lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl.Click

    End Sub

    Private Sub txtYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYear.ValueChanged
       
    End Sub

    ''' <summary>
    ''' The ledger list is rebuilt with only ledgers that already have a year under this company,
    ''' each tagged with D_ID. No rows leaves SelectedIndex at -1, so a typed name becomes a new
    ''' ledger.
    ''' </summary>
    Private Sub cmbCompanyName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompanyName.SelectedIndexChanged
        Dim dt As New DataSet
        Dim da As SqlDataAdapter
        cmbDaftar.ClearItems()
        cmbDaftar.Text = ""


        da = New SqlDataAdapter("SELECT Distinct D_ID, D_Name FROM SysDaftar Inner Join SysYear On Y_Daftar = D_ID where Y_Company=@CompanyID", الماس.DBBase)
        da.SelectCommand.Parameters.AddWithValue("@CompanyID", cmbCompanyName.IteamTag)
        da.Fill(dt)
        cmbDaftar.ClearItems()
        For Each row As DataRow In dt.Tables(0).Rows
            cmbDaftar.AddItem(row("D_Name"), row("D_ID"))
            cmbDaftar.SelectedIndex = 0
        Next
        Try

            cmbDaftar.SelectedItem = 0
        Catch ex As Exception
        End Try

    End Sub


    Private Sub txtDateE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateE.Load

    End Sub
End Class
