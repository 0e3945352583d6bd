Imports System.Data.SqlClient
Imports System.IO
Imports الماس

''' <summary>
''' Dialog for picking company, Daftar, fiscal year and Markaz, then opening that year's own
''' database on DBYear and publishing the choice through sysLogin. The lists cascade: Load fills
''' companies and centers, a company change fills Daftar, a Daftar change fills years with their
''' date ranges, and a year change shows that year's dates. After OK the choice is saved for next
''' time and the registration check runs against the year database.
''' </summary>
Public Class sysChoseYear

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Connection to the selected year's database. Login2DataBase reopens it on each OK, and
    ''' CheckForRegistery counts rows through it.
    ''' </summary>
    Public WithEvents DBYear As SqlConnection = New SqlConnection

    ''' <summary>
    ''' Parallel lists holding Y_DateF and Y_DateE for each cmbYear entry, in the same order, so a
    ''' year's list index also selects its dates.
    ''' </summary>
    Private aryDateF, aryDateE As New ArrayList
    ''' <summary>
    ''' _CompanyID is set by the Daftar handler and the other four by Company_Name. btnOK_Click
    ''' copies all of them into sysLogin.
    ''' </summary>
    Private _CompanyID, _CompanyEconomy, _CompanyKey, _CompanyWeb, _CompanyMali As String

#Region " Active "

    ''' <summary>
    ''' Registry key and value names assembled by Save. They are kept as fields so Save can set them
    ''' once and reuse them.
    ''' </summary>
    Dim REG_NAME As String
    Dim Reg_Val1, Reg_Val2, Reg_Val3, Reg_Val4, Reg_Val5 As String
    ''' <summary>
    ''' Written by SetFile and read by Save's file loop for the current folder.
    ''' </summary>
    Dim FILE_NAME1, FILE_NAME2, FILE_NAME3 As String

#End Region

    ''' <summary>
    ''' F1 opens this dialog's page in the help file.
    ''' </summary>
    Private Sub sysChoseYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F1) Then
            Help.ShowHelp(Me, HelpURL, "URL/پرونده/انتخاب%20سال%20مالي.htm")
        End If
    End Sub

    ''' <summary>
    ''' Only administrators whose user kind is Active_Server see the activation button.
    ''' </summary>
    Private Sub accChoseYear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = GetResIcon("الماس.Diamond.ico")
        If sysLogin.IsAdministrator And sysLogin.UserKind = UserKind.Active_Server Then
            MaskButton1.Visible = True
        End If
        ' Administrators get every company; other users get only the companies linked to their
        ' user number in UserCompany.
        Dim iAdapter As New SqlDataAdapter( _
        IIf(sysLogin.IsAdministrator, "Select * From SysCompany", _
           "Select * From SysCompany Inner Join UserCompany On SysCompany.C_ID = UserCompany.C_ID " & _
           "Where U_No = @UserID"), DBBase)
        ' The parameter is added in both cases even though the administrator query does not
        ' reference it.
        iAdapter.SelectCommand.Parameters.AddWithValue("@UserID", sysLogin.UserID)
        Dim iDataSet As New DataSet
        iAdapter.Fill(iDataSet)
        Dim iDataRow As DataRow

        cmbCompany.ClearItems()
        For Each iDataRow In iDataSet.Tables(0).Rows
            cmbCompany.AddItem(iDataRow("C_Name"), CStr(iDataRow("C_ID")))
            ' Selecting the first company raises cmbCompany_SelectedIndexChanged, which fills the
            ' Daftar list and, through it, the year list.
            cmbCompany.SelectedIndex = 0
        Next

        ' The adapter is reused for the second query; the @UserID parameter stays attached but the
        ' new text does not use it.
        iAdapter.SelectCommand.CommandText = "SELECT * FROM Markaz Where Z_Flag = 1"
        ' Clear removes the company rows, so after the refill Tables(0) holds only Markaz rows.
        iDataSet.Clear()
        iAdapter.Fill(iDataSet)

        cmbMarkz.ClearItems()
        For Each iDataRow In iDataSet.Tables(0).Rows
            cmbMarkz.AddItem(iDataRow("Z_Name"), CStr(iDataRow("Z_Code")))
            cmbMarkz.SelectedIndex = 0
        Next
        ' Runs last so the saved names can be looked up in lists that are already filled.
        Load_Setting()
    End Sub

    ''' <summary>
    ''' With no company selected, the Daftar list is emptied and no query runs.
    ''' </summary>
    Private Sub cmbCompany_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCompany.SelectedIndexChanged
        If cmbCompany.SelectedIndex = -1 Then
            cmbDaftar.ClearItems()
            Exit Sub
        End If
        ' Only Daftar entries with at least one SysYear row for this company are listed. Distinct
        ' collapses the repeats that several years would otherwise produce.
        Dim iAdapter As New SqlDataAdapter("SELECT Distinct D_ID, D_Name FROM SysDaftar Inner Join sysYear On Y_Daftar = D_ID " & _
         " Where Y_Company = @Company", DBBase)
        ' IteamTag is the C_ID string that Load stored as the selected item's tag.
        iAdapter.SelectCommand.Parameters.AddWithValue("@Company", cmbCompany.IteamTag)
        Dim iDataSet As New DataSet
        iAdapter.Fill(iDataSet)
        Dim iDataRow As DataRow

        cmbDaftar.ClearItems()
        For Each iDataRow In iDataSet.Tables(0).Rows
            cmbDaftar.AddItem(iDataRow("D_Name"), CStr(iDataRow("D_ID")))
            ' The last Daftar entry ends up selected, which triggers the year load.
            cmbDaftar.SelectedIndex = cmbDaftar.Items.Count - 1
        Next
    End Sub

    ''' <summary>
    ''' With no Daftar selected, only the year list is cleared; the date arrays keep their old
    ''' contents.
    ''' </summary>
    Private Sub cmbDaftar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaftar.SelectedIndexChanged
        If cmbDaftar.SelectedIndex = -1 Then
            cmbYear.Items.Clear()
            Exit Sub
        End If
        Dim iAdapter As New SqlDataAdapter("", DBBase)
        Dim iDataSet As New DataSet
        Dim iDataRow As DataRow

        ' Administrators see every year of this Daftar and company. Other users also need a
        ' UserCompany link, and their years arrive newest first.
        If sysLogin.IsAdministrator Then
            iAdapter.SelectCommand.CommandText = "Select Distinct Y_Year, Y_DateE, Y_DateF, Y_Company From SysYear " & _
             " Where Y_Daftar = @Daftar and Y_Company = @Company"
        Else
            iAdapter.SelectCommand.CommandText = "Select * From SysYear Inner Join UserCompany On Y_Company = C_ID " & _
             " Where U_No = @UserID and Y_Daftar = @Daftar and Y_Company = @Company  ORDER BY Y_Year DESC"

        End If
        ' All three parameters are added for both query texts; the administrator text ignores
        ' @UserID.
        iAdapter.SelectCommand.Parameters.AddWithValue("@UserID", sysLogin.UserID)
        iAdapter.SelectCommand.Parameters.AddWithValue("@Daftar", cmbDaftar.IteamTag)
        iAdapter.SelectCommand.Parameters.AddWithValue("@Company", cmbCompany.IteamTag)

        iAdapter.Fill(iDataSet)

        ' The year list, both arrays and the date boxes are reset together, so old dates cannot
        ' pair with a new year list.
        cmbYear.Items.Clear()
        aryDateE.Clear()
        aryDateF.Clear()
        txtDateE.Text = ""
        txtDateF.Text = ""
        For Each iDataRow In iDataSet.Tables(0).Rows
            cmbYear.Items.Add(iDataRow("Y_Year"))
            aryDateE.Add(iDataRow("Y_DateE"))
            aryDateF.Add(iDataRow("Y_DateF"))
            ' Every row shares the same Y_Company because of the filter, so the last row's value
            ' serves as the company ID.
            _CompanyID = iDataRow("Y_Company")
            ' The date boxes show the first row's dates until the year selection below replaces
            ' them.
            txtDateE.Text = aryDateE(0)
            txtDateF.Text = aryDateF(0)
        Next
        If cmbYear.Items.Count > 0 Then
            ' The last year is selected; for non-administrators that is the oldest, e.g. rows A,
            ' B, C arriving newest first give index 2, which is C. The selection raises cmbYear's
            ' handler to show that year's dates.
            cmbYear.SelectedIndex = cmbYear.Items.Count - 1
        End If

    End Sub


    ''' <summary>
    ''' cmbYear and the two arrays were filled in the same order, so one index serves all three.
    ''' </summary>
    Private Sub cmbYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYear.SelectedIndexChanged
        If cmbYear.SelectedIndex = -1 Then Exit Sub
        ' The date boxes take the chosen year's Y_DateF and Y_DateE values from the parallel
        ' arrays.
        txtDateF.Text = aryDateF(cmbYear.SelectedIndex)
        txtDateE.Text = aryDateE(cmbYear.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Validates the input, opens the year database, then publishes the choice to sysLogin.
    ''' Save_Setting and CheckForRegistery run whether or not the open succeeded.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not IsCompleteInformation() Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        If Login2DataBase() Then
            Me.DialogResult = DialogResult.OK
            sysLogin.YearMali = cmbYear.Text
            sysLogin.MarkzName = cmbMarkz.Text
            sysLogin.MarkzCode = cmbMarkz.IteamTag
            sysLogin.DaftarName = cmbDaftar.Text
            sysLogin.DaftarCode = cmbDaftar.IteamTag
            ' Company_Name also fills _CompanyEconomy, _CompanyKey, _CompanyWeb and _CompanyMali,
            ' so it must run before the lines that read those fields.
            sysLogin.CompanyName = Company_Name(_CompanyID)
            sysLogin.Economy = _CompanyEconomy
            sysLogin.CompanyID = CInt(_CompanyID)
            sysLogin.CompanyMali = _CompanyMali
            sysLogin.CompanyWeb = _CompanyWeb
            sysLogin.CompanyKey = _CompanyKey
            sysLogin.DateE = txtDateE.Text
            sysLogin.DateF = txtDateF.Text
            ' Fetches the year's flag and its first and last Sanad values for the chosen Daftar
            ' and year.
            Dim cmd As New SqlCommand("Select Y_Flag, Y_FirstSanad, Y_LastSanad From SysYear " & _
            " Where Y_Daftar = @Daftar and Y_Year = @Year", DBBase)
            cmd.Parameters.AddWithValue("@Daftar", cmbDaftar.IteamTag)
            cmd.Parameters.AddWithValue("@Year", cmbYear.Text)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' If Read finds no row, the first column access throws; the empty Catch swallows it
            ' and leaves the remaining sysLogin values unchanged.
            Try
                dr.Read()
                sysLogin.Y_Flag = dr(0)
                ' A NULL column is stored as -1.
                If dr(1) Is DBNull.Value Then
                    sysLogin.Y_FirstSanad = -1
                Else
                    sysLogin.Y_FirstSanad = dr(1)
                End If
                If dr(2) Is DBNull.Value Then
                    sysLogin.Y_LastSanad = -1
                Else
                    sysLogin.Y_LastSanad = dr(2)
                End If
            Catch ex As Exception
            Finally
                dr.Close()
            End Try
        End If
        Me.Cursor = Cursors.Default

        Save_Setting()
        CheckForRegistery()

    End Sub

    ''' <summary>
    ''' Builds the database name from a fixed prefix, the year text and the Daftar tag; for example,
    ''' year 1402 with tag 3 ends in "14023".
    ''' </summary>
    Private Function Login2DataBase() As Boolean
        sysLogin.DBName = "FentedorACC" & cmbYear.Text & cmbDaftar.IteamTag
        ' SqlConnection refuses a new ConnectionString while it is open, so the connection is
        ' closed first.
        If DBYear.State = ConnectionState.Open Then
            DBYear.Close()
        End If
        ' ConnString is joined directly to the database name, so it has to end where that name
        ' belongs.
        DBYear.ConnectionString = ConnString & sysLogin.DBName & ";Connect Timeout=100"
        ' DoEvents lets the wait cursor paint before the blocking Open call.
        Application.DoEvents()
        Try
            DBYear.Open()
            Return True
        Catch ex As SqlException
            ' SQL Server error 4060 means the database cannot be opened. The code then tries to
            ' attach it, and a successful attach counts as success.
            If ex.Number = 4060 Then
                If clsGeneralModule.AttachDB(sysLogin.DBName) Then
                    Return True
                Else
                    Class_Library.MessageBox.ShowMessage(".امکان دسترسی به اطلاعات سال مالی انتخاب شده، وجود ندارد", Class_Library.MessageBox.MessageDlgType.Warning)
                End If
            Else
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End If
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
        ' Every failure path, after its message, falls through to this line.
        Return False
    End Function

    ''' <summary>
    ''' Checks Daftar, then year, then Markaz, focusing the first empty one. Exit Function returns
    ''' the default value, False.
    ''' </summary>
    Private Function IsCompleteInformation() As Boolean

        If cmbDaftar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام دفتر را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbDaftar.Focus()
            Exit Function
        End If
        If cmbYear.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".سال مالی را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbYear.Focus()
            Exit Function
        End If
        If cmbMarkz.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام مرکز را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbMarkz.Focus()
            Exit Function
        End If
        Return True
    End Function

    ''' <summary>
    ''' Requires the right to add databases. Non-administrators must also have at least one
    ''' UserCompany row, although the check does not look at which company it is.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim dlg As dlgSysChoseYear

        If Not sysAccess.U_Add_DB Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه ایجاد سال مالی را ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If Not sysLogin.IsAdministrator Then
            Dim cmd As New SqlCommand("Select * From UserCompany Where U_No = @UserID", DBBase)
            cmd.Parameters.AddWithValue("@UserID", sysLogin.UserID)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If Not dr.Read Then
                Class_Library.MessageBox.ShowMessage(clsMessages.NotAllow_COMPANY(cmbCompany.Text), Class_Library.MessageBox.MessageDlgType.Warning)
                dr.Close()
                Exit Sub
            End If
            dr.Close()
        End If
        dlg = New dlgSysChoseYear

        ' After a successful create, all the lists are reloaded so the new year appears.
        If dlg.ShowDialog() = DialogResult.OK Then
            dlg.Dispose()
            accChoseYear_Load(Nothing, Nothing)
            cmbDaftar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' With an empty year list there is nothing to delete.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If cmbYear.Items.Count = 0 Then Exit Sub

        If Not sysAccess.U_Del_DB Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف سال مالی را ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        Dim sDBName As String
        If Not sysLogin.IsAdministrator Then
            Dim cmd As New SqlCommand("Select * From UserCompany Where U_No = @UserID", DBBase)
            cmd.Parameters.AddWithValue("@UserID", sysLogin.UserID)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If Not dr.Read Then
                Class_Library.MessageBox.ShowMessage(clsMessages.NotAllow_COMPANY(cmbCompany.Text), Class_Library.MessageBox.MessageDlgType.Warning)
                dr.Close()
                Exit Sub
            End If
            dr.Close()
        End If
        ' Uses the same naming rule as Login2DataBase, so the database that gets dropped is the
        ' one that year would open.
        sDBName = "FentedorACC" & cmbYear.Text & cmbDaftar.IteamTag
        If Class_Library.MessageBox.ShowMessage(clsMessages.Question_DelDB(cmbYear.Text), Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' The stored procedure drops the database first. The SysYear row pointing to it is
            ' deleted only after the drop succeeds.
            Dim cmdDrop As New SqlCommand("EXEC sys_DropDB @DBName", DBBase)
            cmdDrop.Parameters.AddWithValue("@DBName", sDBName)
            Try
                cmdDrop.ExecuteNonQuery()
                cmdDrop.CommandText = "Delete From SysYear Where Y_DBName = @DBName"
                cmdDrop.ExecuteNonQuery()
                Class_Library.MessageBox.ShowMessage(clsMessages.Information_DelDB(cmbYear.Text), Class_Library.MessageBox.MessageDlgType.Information)
                accChoseYear_Load(Nothing, Nothing)
            Catch ex As SqlException
                Dim cmdDel As SqlCommand
                ' SQL Server error 208 (invalid object name) still removes the catalog row and
                ' reloads the lists. 3702 means the database is in use. 50000 is the default
                ' number for a user-raised error, reported here as data still present.
                Select Case ex.Number
                    Case 208
                        Try
                            cmdDel = New SqlCommand("Delete From SysYear Where Y_DBName = @DBName", DBBase)
                            cmdDel.Parameters.AddWithValue("@DBName", sDBName)
                            cmdDel.ExecuteNonQuery()
                            accChoseYear_Load(Nothing, Nothing)
                        Catch exDel As Exception
                            Class_Library.MessageBox.ShowMessage(exDel.Message, Class_Library.MessageBox.MessageDlgType.Warning)
                        End Try
                    Case 3702
                        Class_Library.MessageBox.ShowMessage(clsMessages.InUse_DB(cmbYear.Text), Class_Library.MessageBox.MessageDlgType.Warning)
                    Case 50000
                        Class_Library.MessageBox.ShowMessage(clsMessages.EXIST_DATA_DB(cmbYear.Text), Class_Library.MessageBox.MessageDlgType.Warning)
                    Case Else
                        Class_Library.MessageBox.ShowMessage(ex.Number & ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
                End Select
            End Try
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Stores the four selections by their display text under section "1", keys "0" to "3";
    ''' Load_Setting reads back the same keys.
    ''' </summary>
    Private Sub Save_Setting()
        SaveSetting(ProgramRegEdit, "1", "0", cmbDaftar.Text)
        SaveSetting(ProgramRegEdit, "1", "1", cmbYear.Text)
        SaveSetting(ProgramRegEdit, "1", "2", cmbMarkz.Text)
        SaveSetting(ProgramRegEdit, "1", "3", cmbCompany.Text)
    End Sub

    ''' <summary>
    ''' Restores the selections in cascade order: company first, because its change reloads the
    ''' Daftar list, then Daftar, which reloads years, then year, then Markaz. FindStringExact
    ''' returns -1 for a missing name, which leaves the current selection in place.
    ''' </summary>
    Private Sub Load_Setting()
        Dim nI As Integer

        ' Any failure while restoring is swallowed so the dialog still opens.
        Try
            nI = cmbCompany.FindStringExact(GetSetting(ProgramRegEdit, "1", "3", ""))
            If nI >= 0 Then cmbCompany.SelectedIndex = nI

            nI = cmbDaftar.FindStringExact(GetSetting(ProgramRegEdit, "1", "0", ""))
            If nI >= 0 Then cmbDaftar.SelectedIndex = nI

            nI = cmbYear.FindStringExact(GetSetting(ProgramRegEdit, "1", "1", ""))
            If nI >= 0 Then cmbYear.SelectedIndex = nI

            nI = cmbMarkz.FindStringExact(GetSetting(ProgramRegEdit, "1", "2", ""))
            If nI >= 0 Then cmbMarkz.SelectedIndex = nI

            Try
                ' Font is read from section "2": name, size, and style as an integer. The defaults
                ' are tahoma, 10 and 1, which is FontStyle.Bold.
                SetFont = New Font(GetSetting(ProgramRegEdit, "2", "0", "tahoma").ToString(), CSng(GetSetting(ProgramRegEdit, "2", "1", "10")), CType(CInt(GetSetting(ProgramRegEdit, "2", "2", "1")), FontStyle))
            Catch ex As Exception
                ' If setting SetFont fails, the same font is assigned to the settings object
                ' instead; a failure there is ignored.
                Try
                    My.MySettings.Default.xFont = New Font(GetSetting(ProgramRegEdit, "2", "0", "tahoma").ToString(), CSng(GetSetting(ProgramRegEdit, "2", "1", "10")), CType(CInt(GetSetting(ProgramRegEdit, "2", "2", "1")), FontStyle))
                Catch
                End Try
            End Try
            My.MySettings.Default.tSize = New System.Drawing.Size(727, 36)

            ' Backup path is loaded together with the other saved preferences.
            sysInfo.backupPath = LoadBackupPath()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Returns the company name and, as a side effect, fills four company fields. A missing row or
    ''' a NULL column ends in the Catch and returns an empty name; any field set before the failure
    ''' keeps its new value.
    ''' </summary>
    Private Function Company_Name(ByVal ID As Integer) As String
        Dim cmd As New SqlCommand("Select C_Name,C_Economy, C_Key, C_Web, C_Mali From SysCompany Where C_ID = " & ID, DBBase)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            _CompanyEconomy = dr(1)
            _CompanyKey = dr(2)
            _CompanyWeb = dr(3)
            _CompanyMali = dr(4)
            Company_Name = dr(0)
        Catch ex As Exception
            Company_Name = ""
        Finally
            dr.Close()
        End Try
    End Function

#Region " REG_ACTIVE "

    ''' <summary>
    ''' Reads the registration status with a default client. A status of 0 or 1 gets a second
    ''' reading from a client built with the extra argument 1. For 0 or 1, row counts in the year
    ''' database decide whether the usage limit is reached. For the other statuses, HD must equal 3
    ''' or the application exits.
    ''' </summary>
    Private Sub CheckForRegistery()
        Dim ID As Integer

        Dim RG As New RegistryClient.RegistryClient(ProgramID)
        sysInfo.Registration = RG.FunR3(0)
        ID = RG.HD
        RG.Dispose()
        RG = Nothing

        Select Case sysInfo.Registration
            Case 0, 1
                RG = New RegistryClient.RegistryClient(ProgramID, 1)
                sysInfo.Registration = RG.FunR3(1)
                ID = RG.HD
                RG.Dispose()
                RG = Nothing
        End Select

        Select Case sysInfo.Registration
            Case 0, 1

                ' Counts rows in Sanaditm and then Sanad through DBYear, so the year database must
                ' be open here.
                Dim cmdD As New SqlCommand("Select Count(*) From Sanaditm", DBYear)
                Dim drD As SqlDataReader = cmdD.ExecuteReader
                drD.Read()
                Dim rD As Object = drD(0)
                drD.Close()

                Dim cmdP As New SqlCommand("Select Count(*) From Sanad", DBYear)
                Dim dr As SqlDataReader = cmdP.ExecuteReader
                dr.Read()

                ' The limit is reached when Sanad has more than 49 rows or Sanaditm more than 449.
                ' Int converts the string literals to numbers for the comparison.
                If (dr(0) > Int("49")) Or (rD > Int("449")) Then
                    dr.Close()
                    Class_Library.MessageBox.ShowMessage(".مهلت استفاده از برنامه تمام شده است. جهت ادامه با نرم افزار شرکت نمونه (02100000000) تماس بگیرید", Class_Library.MessageBox.MessageDlgType.Warning)
                    RG = New RegistryClient.RegistryClient(ProgramID)
                    RG.FormStatus(RegistryClient.RegistryClient.WizardState.GiveInfo)
                    RG.ShowDialog()
                    RG.Dispose()
                Else
                    ' Select Case True runs the first Case whose expression is True; both branches
                    ' close the reader.
                    Dim b As Boolean = True
                    Select Case b

                        Case dr(0) > Int("449")

                            dr.Close()
                            ShowRegisterForm(RG)

                        Case dr(0) <= Int("449")

                            dr.Close()
                    End Select
                End If
            Case الماس.clsGeneralModule.RegStatus.S
                ' Server status refuses to run when the database server is this machine, written
                ' either as "." or as its computer name.
                If DBBase.DataSource = "." Or My.Computer.Name = DBBase.DataSource Then
                    Class_Library.MessageBox.ShowMessage(".استفاده کنید ( Server ) از این کامپیوتر نمی توانید به عنوان کامپیوتر مستقل", Class_Library.MessageBox.MessageDlgType.Warning)
                    Application.Exit()
                Else
                    If ID <> 3 Then
                        Class_Library.MessageBox.ShowMessage(".اطلاعات رجیستر نرم افزار تغییر کرده است. لطفا برای ثبت مجدد ( رجسیتر ) با شرکت نمونه (02100000000) تماسی بگیرید", Class_Library.MessageBox.MessageDlgType.Warning)
                        Application.Exit()
                    End If
                End If
            ' Client status exits unless HD reported 3.
            Case الماس.clsGeneralModule.RegStatus.C
                If ID <> 3 Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعات رجیستر نرم افزار تغییر کرده است. لطفا برای ثبت مجدد(رجیستر) با نرم افزار شرکت نمونه (02100000000) تماسی بگیرید", Class_Library.MessageBox.MessageDlgType.Warning)
                    Application.Exit()
                End If
            ' Any other status follows the same rule: HD must be 3, or the application exits.
            Case Else
                If ID <> 3 Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعات رجیستر نرم افزار تغییر کرده است. لطفا برای ثبت مجدد(رجیستر) با نرم افزار شرکت نمونه (02100000000) تماسی بگیرید", Class_Library.MessageBox.MessageDlgType.Warning)
                    Application.Exit()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Shows the limit message and then the registration wizard in its GiveInfo state. The instance
    ''' passed in is replaced, not used.
    ''' </summary>
    Private Sub ShowRegisterForm(ByVal rg As RegistryClient.RegistryClient)
        Class_Library.MessageBox.ShowMessage(".مهلت استفاده از برنامه تمام شده است. جهت ادامه با نرم افزار شرکت نمونه (02100000000) تماس بگیرید", Class_Library.MessageBox.MessageDlgType.Warning)
        rg = New RegistryClient.RegistryClient(ProgramID)
        rg.FormStatus(RegistryClient.RegistryClient.WizardState.GiveInfo)
        rg.ShowDialog()
        rg.Dispose()
    End Sub

    ''' <summary>
    ''' Concatenates the trimmed serial numbers of all Win32_PhysicalMedia instances through WMI.
    ''' Any failure, including a missing serial, returns an empty string.
    ''' </summary>
    Function CPUID() As String
        Dim sGhadeh As String = ""
        Dim Myobject, item
        Try
            Myobject = GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_PhysicalMedia")
            For Each item In Myobject
                sGhadeh = sGhadeh & Trim(item.Serialnumber.ToString)
            Next
        Catch

            CPUID = ""
            Exit Function
        End Try
        CPUID = sGhadeh
    End Function

#End Region

#Region " Activate "

    ''' <summary>
    ''' Builds the serial from five boxes joined by dashes, box 5 first. The last dash appears only
    ''' when box 1 has text; for example, boxes 5 to 1 holding A, B, C, D and nothing give
    ''' "A-B-C-D".
    ''' </summary>
    Private Sub MaskButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskButton1.Click
        Dim actv As New dlgActive
        If actv.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Save( _
            IIf(actv.RadioButton1.Checked, "234396929972", "785146257914"), _
            IIf(actv.rdbServer.Checked, RegStatus.S, RegStatus.C), _
            actv.txtSerial5.Text.Trim + "-" + actv.txtSerial4.Text.Trim + "-" + _
            actv.txtSerial3.Text.Trim + "-" + _
            actv.txtSerial2.Text.Trim + IIf(actv.txtSerial1.Text.Trim = "", "", "-") + _
            actv.txtSerial1.Text.Trim, _
            GetHardID(), actv.txtCompanyName.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Writes activation data under HKEY_CLASSES_ROOT: a key named from Program_ID holding the
    ''' status, a zero, the processor ID, and the shifted serial and company name, plus an empty key
    ''' named from the shifted hardware ID. If the registry write fails, the same values go to VB
    ''' application settings instead. Three files are then written in each of two folders.
    ''' </summary>
    Private Function Save( _
    ByVal Program_ID As String, ByVal value As RegStatus, _
    ByVal serial As String, ByVal hardID As String, ByVal companyName As String) As Boolean
        Dim Reg As Microsoft.Win32.RegistryKey
        Dim fs As FileStream
        Dim sw As StreamWriter
        ' Key name built from characters of Program_ID; for example, "123456789012" gives
        ' "{567A345-5D718}".
        REG_NAME = "{" + Program_ID.Substring(4, 3) + "A" + Program_ID.Substring(2, 3) + "-5D718}"
        Reg_Val1 = "0000"
        Reg_Val2 = "0001"
        Reg_Val3 = "" ' wmiProcessorInfo
        Reg_Val4 = "0002"
        Reg_Val5 = "0003"
        Reg = Nothing
        fs = Nothing
        sw = Nothing
        Try
            Try
                ' A missing key is created and then reopened with write access.
                Reg = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                If Reg Is Nothing Then
                    Reg = Microsoft.Win32.Registry.ClassesRoot
                    Reg.CreateSubKey(REG_NAME)
                    Reg = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                End If
                Reg.SetValue(Reg_Val1, value)
                Reg.SetValue(Reg_Val2, 0)
                Reg.SetValue(Reg_Val3, wmiProcessorInfo)
                Reg.SetValue(Reg_Val4, Encrypt(serial))
                Reg.SetValue(Reg_Val5, Encrypt(companyName))
                Reg.Close()
                Reg = Nothing

                Reg = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("{" + Encrypt(hardID) + "}", True)
                If Reg Is Nothing Then
                    Reg = Microsoft.Win32.Registry.ClassesRoot
                    Reg.CreateSubKey("{" + Encrypt(hardID) + "}")
                End If
                Reg.Close()
                Reg = Nothing

            Catch ex As Exception

                ' In the fallback, the processor ID is stored under "0004", and the hardware key
                ' becomes a value name.
                SaveSetting(REG_NAME, "0", Reg_Val1, value)
                SaveSetting(REG_NAME, "0", Reg_Val2, 0)
                SaveSetting(REG_NAME, "0", "0004", wmiProcessorInfo)
                SaveSetting(REG_NAME, "0", Reg_Val4, Encrypt(serial))
                SaveSetting(REG_NAME, "0", Reg_Val5, Encrypt(companyName))
                SaveSetting(REG_NAME, "0", "{" + Encrypt(hardID) + "}", "")
            End Try

            Dim i As Byte
            ' Pass 1 writes into the system folder and pass 2 into common program files. Each pass
            ' writes the status, a zero and the shifted hardware ID.
            For i = 1 To 2

                SetFile(i, Program_ID)

                fs = New FileStream(FILE_NAME1, FileMode.OpenOrCreate)
                sw = New StreamWriter(fs)
                sw.WriteLine(CInt(value))
                sw.Close()
                fs.Close()
                sw = Nothing

                fs = New FileStream(FILE_NAME2, FileMode.OpenOrCreate)
                sw = New StreamWriter(fs)
                sw.WriteLine(0)
                sw.Close()
                fs.Close()
                sw = Nothing

                fs = New FileStream(FILE_NAME3, FileMode.OpenOrCreate)
                sw = New StreamWriter(fs)
                sw.WriteLine(Encrypt(hardID))
                sw.Close()
                fs.Close()
                sw = Nothing

            Next

            MsgBox(". ثبت (رجسیتر ) شد ' " & serial & " ' برنامه با شماره سریال ")
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Try
                Reg.Close()
                Reg = Nothing

                sw.Close()
                fs.Close()
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shifts each character by 2*i-9, where i is its index. For example, "AB" gives 65-9=56 ('8')
    ''' and 66+2-9=59 (';'), so the result is "8;".
    ''' </summary>
    Shared Function Encrypt(ByVal txt As String) As String
        Dim i As Integer
        Encrypt = ""
        For i = 0 To txt.Length - 1
            Encrypt = Encrypt + ChrW(AscW(txt.Substring(i, 1)) + (2 * i) - 9)
        Next
    End Function

    ''' <summary>
    ''' Joins the processor IDs of all Win32_Processor instances with CRLF. Trim removes only
    ''' spaces, so cutting the last two characters drops the final CRLF: one ID "ABC" gives "ABC".
    ''' Any failure returns an empty string.
    ''' </summary>
    Private Function wmiProcessorInfo() As String
        Dim l As Integer
        Dim c As String
        Dim s As String = ""

        Dim s1 As String
        Dim colItems As Object
        Dim objItem As Object

        Try
            colItems = GetObject("winmgmts:" & _
             "{impersonationLevel=impersonate}").InstancesOf("Win32_Processor")
            For Each objItem In colItems
                s = s & objItem.processorid & vbCrLf
            Next

            c = Trim(s)
            l = Len(Trim(s))
            s1 = c.Substring(0, l - 2)

        Catch
            s1 = ""
        End Try

        Return s1

    End Function

    ''' <summary>
    ''' Same WMI serial-number concatenation as CPUID, and it returns an empty string on any
    ''' failure.
    ''' </summary>
    Function GetHardID() As String
        Dim sGhadeh As String = ""
        Dim Myobject, item
        Try
            Myobject = GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_PhysicalMedia")
            For Each item In Myobject
                sGhadeh = sGhadeh & Trim(item.Serialnumber.ToString)
            Next
        Catch

            Return ""
        End Try
        Return sGhadeh
    End Function

    ''' <summary>
    ''' Builds three paths from one base: folder + "\c_1" + four characters of Program_ID from index
    ''' 1 + "2-", then suffixes 0000, 0001 and 0002. For example, "123456789012" gives
    ''' "c_123452-0000".
    ''' </summary>
    Private Sub SetFile(ByVal type As Byte, ByVal Program_ID As String)
        FILE_NAME1 = System.Environment.GetFolderPath(Environment.SpecialFolder.System) + "\c_1" + Program_ID.Substring(1, 4) + "2-"

        If type = 2 Then
            FILE_NAME1 = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonProgramFiles) + "\c_1" + Program_ID.Substring(1, 4) + "2-"
        End If
        FILE_NAME2 = FILE_NAME1 + "0001"
        FILE_NAME3 = FILE_NAME1 + "0002"
        FILE_NAME1 = FILE_NAME1 + "0000"
    End Sub

#End Region

End Class
