Imports System.Web.Services.Protocols
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.Control
Imports RegistryClient.RegistryService
''' <summary>
''' Implements a registration wizard form that decides whether the program may run and records the
''' outcome on the machine. The status checks (FunR1, FunR3, CheckForRegistry, CheckForRegistry1)
''' compare a value under a HKEY_CLASSES_ROOT key named from the program ID with small files whose
''' paths are also built from that ID, and they switch the wizard page when the two disagree. When
''' no valid record exists, FunR1 shows the form. btnRegister_Click then validates the entered data
''' and calls the RegistryService web service, and on success Save writes the same status to the
''' registry and to both file sets. A constructor must run first, because it fills REG_NAME, the
''' value names and the file paths that every other member reads.
''' </summary>
Public Class RegistryClient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' X and Y hold the mouse position inside Title captured on MouseDown; Title_MouseMove moves
    ''' the form by the pointer's distance from that point.
    ''' </summary>
    Private X, Y As Integer
    ''' <summary>
    ''' Each member names one wizard page; FormStatus maps each to exactly one visible panel,
    ''' FirstPage to pnlPage0 through Finish to pnlPage3.
    ''' </summary>
    Enum WizardState
        FirstPage = 0
        GiveInfo
        Connect
        Finish
    End Enum

    ''' <summary>
    ''' Values run None=0, M=1, S=2, C=3, B=4. Save stores a status twice: the registry value holds
    ''' the member name ("M", "S" or "C", since SetValue writes a non-integer object as its ToString
    ''' text), and the files hold the number WriteLine writes ("1", "2" or "3"). This is why FunR3
    ''' and the check functions pair "1" with "M", "2" with "S" and "3" with "C".
    ''' </summary>
    Public Enum RegStatus
        None
        M
        S
        C
        B
    End Enum


    ''' <summary>
    ''' Builds all path and name fields from the program ID. P starts False, so btnCancel_Click ends
    ''' the whole application unless a caller sets P to True after construction.
    ''' </summary>
    Public Sub New(ByVal ProgramID As String)
        MyBase.New()
        P = False
        InitializeComponent()
        ' A null ID becomes "0000000000", so the Substring calls below have ten characters to work
        ' with.
        program_ID = IIf(ProgramID Is Nothing, "0000000000", ProgramID)

        Try
            ' Uses ID characters 4–6 and 2–4, so "0123456789" gives "{456A234-5D718}". An ID
            ' shorter than seven characters throws here, and only this constructor catches it,
            ' reports it and goes on.
            REG_NAME = "{" & program_ID.Substring(4, 3) & "A" & program_ID.Substring(2, 3) & "-5D718}"

        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage("برنامه کامل نصب نشده است", Class_Library.MessageBox.MessageDlgType.Warning)
        End Try

        ' Reg_Val1 to Reg_Val5 are the value names inside the REG_NAME key, as Save writes them:
        ' status, run counter, encrypted hardware ID (the default value, with an empty name),
        ' encrypted serial and encrypted company name.
        Reg_Val1 = "0000"
        Reg_Val2 = "0001"
        Reg_Val3 = ""
        Reg_Val4 = "0002"
        Reg_Val5 = "0003"
        ' The prefix is the System folder plus "\c_1", ID characters 1–4 and "2-". The three files
        ' share it and differ only in the suffix; with "0123456789" the first file ends in
        ' "c_112342-0000".
        FILE_NAME1 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\c_1" & program_ID.Substring(1, 4) & "2-"
        FILE_NAME2 = FILE_NAME1 & "0001"
        FILE_NAME3 = FILE_NAME1 & "0002"
        ' FILE_NAME1 gets its suffix last because the two lines above still need the bare prefix
        ' it holds.
        FILE_NAME1 = FILE_NAME1 & "0000"

    End Sub
    ''' <summary>
    ''' Same setup as the first constructor but without the guard around REG_NAME, so a short ID
    ''' throws out of this constructor.
    ''' </summary>
    Public Sub New(ByVal ProgramID As String, ByVal ty As Byte)
        MyBase.New()
        P = False
        InitializeComponent()
        program_ID = IIf(ProgramID Is Nothing, "0000000000", ProgramID)
        REG_NAME = "{" & program_ID.Substring(4, 3) & "A" & program_ID.Substring(2, 3) & "-5D718}"
        Reg_Val1 = "0000"
        Reg_Val2 = "0001"
        Reg_Val3 = ""
        Reg_Val4 = "0002"
        Reg_Val5 = "0003"
        ''فایل پروگرام '''''''
        FILE_NAME11 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonProgramFiles) & "\c_1" & program_ID.Substring(1, 4) & "2-"
        FILE_NAME22 = FILE_NAME1 & "0001"
        FILE_NAME33 = FILE_NAME1 & "0002"
        FILE_NAME11 = FILE_NAME1 & "0000"
        ''تبدیل به مقادیر پروگرام '''''
        FILE_NAME2 = FILE_NAME22
        FILE_NAME3 = FILE_NAME33
        FILE_NAME1 = FILE_NAME11

    End Sub
    ''' <summary>
    ''' Keeps the given SqlConnection in DBConn and fills both path sets, FILE_NAME1 to FILE_NAME3
    ''' first and FILE_NAME11 to FILE_NAME33 after them.
    ''' </summary>
    Public Sub New(ByVal ProgramID As String, ByVal Conn As SqlConnection)
        MyBase.New()
        P = False
        InitializeComponent()
        program_ID = IIf(ProgramID Is Nothing, "0000000000", ProgramID)
        DBConn = Conn
        REG_NAME = "{" & program_ID.Substring(4, 3) & "A" & program_ID.Substring(2, 3) & "-5D718}"
        Reg_Val1 = "0000"
        Reg_Val2 = "0001"
        Reg_Val3 = ""
        Reg_Val4 = "0002"
        Reg_Val5 = "0003"
        FILE_NAME1 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\c_1" & program_ID.Substring(1, 4) & "2-"
        FILE_NAME2 = FILE_NAME1 & "0001"
        FILE_NAME3 = FILE_NAME1 & "0002"
        FILE_NAME1 = FILE_NAME1 & "0000"
        FILE_NAME11 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonProgramFiles) & "\c_1" & program_ID.Substring(1, 4) & "2-"
        FILE_NAME22 = FILE_NAME1 & "0001"
        FILE_NAME33 = FILE_NAME1 & "0002"
        FILE_NAME11 = FILE_NAME1 & "0000"

    End Sub


    'جایگزینی فایلهای سیستمی '''''''''
    Private program_ID As String
    ''' <summary>
    ''' Set only by the SqlConnection constructor; it stays Nothing after the other two.
    ''' </summary>
    Private DBConn As SqlConnection
    ''' <summary>
    ''' REG_NAME names both the HKEY_CLASSES_ROOT subkey and the GetSetting/SaveSetting section used
    ''' when that key cannot be written.
    ''' </summary>
    Dim REG_NAME As String
    Dim Reg_Val1 As String
    Dim Reg_Val2 As String
    Dim Reg_Val3 As String
    Dim Reg_Val4 As String
    Dim Reg_Val5 As String
    Dim FILE_NAME1 As String
    Dim FILE_NAME2 As String
    Dim FILE_NAME3 As String
    ''' <summary>
    ''' The double-digit names hold a second set of the three files; Save writes both sets and
    ''' CheckForRegistry1 reads this one.
    ''' </summary>
    Dim FILE_NAME11 As String
    Dim FILE_NAME22 As String
    Dim FILE_NAME33 As String
    ''' <summary>
    ''' When True, Cancel closes only this form; when False, it ends the application.
    ''' </summary>
    Public P As Boolean
    ''' <summary>
    ''' Reads the encrypted serial from Reg_Val4 and decrypts it. Any exception, including a missing
    ''' key that leaves retKey Nothing, falls back to the per-user setting Save writes when registry
    ''' access fails, and that value is returned as stored.
    ''' </summary>
    Public ReadOnly Property Serial_Number() As String
        Get

            Dim _Return As String
            Try
                Dim retKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                _Return = Decrypt(retKey.GetValue(Reg_Val4, ""))
                retKey.Close()
                retKey = Nothing
            Catch ex As Exception
                _Return = GetSetting(REG_NAME, "0", Reg_Val4, "")
            End Try

            Return _Return
        End Get
    End Property

    ''' <summary>
    ''' Same path as Serial_Number but for Reg_Val5; here the fallback is decrypted too, since Save
    ''' encrypts the company name in both places.
    ''' </summary>
    Public ReadOnly Property Company_Name() As String

        Get
            Dim _Return As String

            Try
                Dim retKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                Dim ret As String = (retKey.GetValue(Reg_Val5, ""))
                _Return = Decrypt(ret)
                retKey.Close()
                retKey = Nothing
            Catch ex As Exception
                _Return = Decrypt(GetSetting(REG_NAME, "0", Reg_Val5, ""))
            End Try

            Return _Return

        End Get
    End Property
    ''' <summary>
    ''' Returns the constant 3 regardless of any state.
    ''' </summary>
    Public ReadOnly Property HD() As Integer
        Get
            Return 3
        End Get
    End Property
    ''' <summary>
    ''' Tries CheckForRegistry on the FILE_NAME1 set first, then CheckForRegistry1 on the common
    ''' program files set. Only when both return None does it ask the user about registering and
    ''' show this form modally. It returns the found status, None on refusal or cancel, or -1 (no
    ''' RegStatus member) when the wizard ends with OK.
    ''' </summary>
    Public Function FunR1() As RegStatus
        ' The clear-registration option is hidden whenever the form is reached through this path.
        rdbClear.Visible = False

        Dim R As New RegStatus
        R = CheckForRegistry()
        If R <> RegStatus.None Then
            Return R
        Else
            Dim FRegistryClient As New RegistryClient(program_ID, 1)
            R = CheckForRegistry1()
            If R <> RegStatus.None Then
                Return R
            ElseIf Class_Library.MessageBox.ShowMessage("برای استفاده از برنامه باید آن را ثبت ( رجیستر )" & " نمایید. آیا مایل به ثبت ( رجیستر )" & " برنامه هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.Cancel Then
                Return RegStatus.None
            Else
                ShowDialog()
                ' DialogResult becomes OK only in btnRegister_Click, after the Finish page has
                ' been reached.
                If DialogResult = DialogResult.OK Then
                    Return -1
                Else
                    Return RegStatus.None
                End If
            End If

        End If
    End Function
    ''' <summary>
    ''' Returns a status only when the first line of FILE_NAME1 and the Reg_Val1 registry value
    ''' agree: "1" with "M", "2" with "S", "3" with "C". A mismatch, missing key or missing file
    ''' gives None, because exceptions are swallowed.
    ''' </summary>
    Public Function FunR3() As RegStatus
        Dim retKey1 As RegistryKey = Nothing
        Dim strm1 As FileStream = Nothing
        Dim redr1 As StreamReader = Nothing

        Dim Res As RegStatus = RegStatus.None
        Try
            retKey1 = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
            strm1 = New FileStream(FILE_NAME1, FileMode.Open)
            redr1 = New StreamReader(strm1)

            Select Case redr1.ReadLine()
                Case "3"
                    If retKey1.GetValue(Reg_Val1, "") = "C" Then
                        Res = RegStatus.C
                    End If
                Case "2"
                    If retKey1.GetValue(Reg_Val1, "") = "S" Then
                        Res = RegStatus.S
                    End If
                Case "1"
                    If retKey1.GetValue(Reg_Val1, "") = "M" Then
                        Res = RegStatus.M
                    End If
            End Select

        Catch ex As Exception

        Finally
            ' Cleanup sits in its own Try because the key, reader or stream can still be Nothing
            ' when opening failed.
            Try
                retKey1.Close()
                retKey1 = Nothing
                redr1.Close()
                strm1.Close()
                redr1 = Nothing
                strm1 = Nothing
            Catch ex As Exception
            End Try
        End Try
        Return Res
    End Function
    ''' <summary>
    ''' Same check as FunR3, with two changes. Type 1 repoints FILE_NAME1 at the common program
    ''' files copy, and the field keeps that path for later calls. One fixed program ID yields B
    ''' without reading the file.
    ''' </summary>
    Public Function FunR3(ByVal type As Byte) As RegStatus
        Dim retKey1 As RegistryKey = Nothing
        Dim strm1 As FileStream = Nothing
        Dim redr1 As StreamReader = Nothing

        Dim Res As RegStatus = RegStatus.None
        Dim str As String
        If type = 1 Then
            FILE_NAME1 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonProgramFiles) & "\c_1" & program_ID.Substring(1, 4) & "2-"
            FILE_NAME1 = FILE_NAME1 & "0000"
        End If
        Try
            retKey1 = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
            strm1 = New FileStream(FILE_NAME1, FileMode.Open)
            redr1 = New StreamReader(strm1)
            ' The ID comparison comes after the file is opened, so for that ID a missing file
            ' still gives None.
            If program_ID = "+20313:<9=@EADJL" Then
                Res = RegStatus.B
            Else
                str = redr1.ReadLine()
                If str = "3" Then
                    If retKey1.GetValue(Reg_Val1, "") = "C" Then
                        Res = RegStatus.C
                    End If
                ElseIf str = "2" Then
                    If retKey1.GetValue(Reg_Val1, "") = "S" Then
                        Res = RegStatus.S
                    End If
                ElseIf str = "1" Then
                    If retKey1.GetValue(Reg_Val1, "") = "M" Then
                        Res = RegStatus.M
                    End If
                End If
            End If
        Catch ex As Exception

        Finally
            Try
                retKey1.Close()
                retKey1 = Nothing
                redr1.Close()
                strm1.Close()
                redr1 = Nothing
                strm1 = Nothing
            Catch ex As Exception
            End Try
        End Try
        Return Res
    End Function
    ''' <summary>
    ''' Drives the online step. When the Finish caption set by FormStatus is showing, the click just
    ''' closes the dialog with OK. Otherwise it validates the input (skipped when clearing), shows
    ''' the Connect page with progress, checks connectivity, creates the RegistryService proxy and
    ''' then either clears or registers. Every path that does not reach Finish returns to the
    ''' information page with the first serial box selected.
    ''' </summary>
    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        If btnRegister.Text = "اتمام" Then
            Me.DialogResult = DialogResult.OK

            Exit Sub
        End If

        If Not rdbClear.Checked Then
            ' CheckCompleteInformation returns False when a check fails, so comparing with 0 stops
            ' here.
            If CheckCompleteInformation() = 0 Then
                Exit Sub
            End If
        End If


        FormStatus(WizardState.Connect)

        Dim CheckInternetConnection As New CheckInternetConnection
        ProgressBar1.Value = 10
        lblStatus.Text = "بررسی وجود ارتباط با اینترنت..."
        ' DoEvents lets the page and progress bar repaint before the blocking calls that follow.
        Application.DoEvents()
        If Not CheckInternetConnection.IsConnected() Then
            Class_Library.MessageBox.ShowMessage(".ارتباط با اینترنت وجود ندارد", Class_Library.MessageBox.MessageDlgType.Information)
            FormStatus(WizardState.GiveInfo)

            Exit Sub
        Else
            Dim RService As Global.RegistryClient.RegistryService.Service
            ProgressBar1.Value = 20
            lblStatus.Text = "   برقراری ارتباط با سرورنمونه..."
            Application.DoEvents()
            Try
                RService = New Global.RegistryClient.RegistryService.Service
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(".امکان برقراری ارتباط با سرورنمونه وجود ندارد  ", Class_Library.MessageBox.MessageDlgType.Information)
                FormStatus(WizardState.GiveInfo)
                Exit Sub
            End Try
            ProgressBar1.Value = 40
            Application.DoEvents()
            ' Joins the serial groups with hyphens, adding the fifth group only when it is filled.
            ' Five five-character groups give 29 characters and four give 23; that length later
            ' picks S or C.
            Dim serialNumber As String = txtSerialNumber1.Text & "-" & txtSerialNumber2.Text & "-" & txtSerialNumber3.Text & "-" & txtSerialNumber4.Text & IIf(txtSerialNumber5.Text <> "", "-" & txtSerialNumber5.Text, "")
            ' The processor and disk IDs identify this machine to the service; either one is empty
            ' when WMI fails.
            Dim processorID As String = wmiProcessorInfo()
            Dim HardID As String = GetHardID()

            Try
                If rdbClear.Checked Then
                    ' Local files and keys are removed only after the service confirms the
                    ' clearing.
                    If RService.ClearRegistryInfo(processorID, HardID) Then
                        Me.ClearFiles()
                        lblMessage.Text = "برنامه از حالت ثبت " & " ( رجیستر ) " & "خارج شد!"
                        FormStatus(WizardState.Finish)
                        Exit Sub
                    Else
                        FormStatus(WizardState.FirstPage)
                    End If
                Else
                    ' The service's answer is handled as a RegStatus. None or B means the serial
                    ' may be registered, S and C each show a message and stay on this form, and
                    ' any other value falls through to the information page.
                    Select Case RService.AllowRunProgram(serialNumber, program_ID, processorID, HardID, txtCompanyName.Text)
                        Case RegStatus.None, RegStatus.B
                            ' Local state is written only after SaveProgram succeeds; a failed
                            ' SaveProgram just fills the progress bar and returns to the
                            ' information page.
                            If RService.SaveProgram(serialNumber, processorID, HardID, txtCompanyName.Text, txtPhone.Text, txtAddress.Text, txtEmail.Text, "", "") Then
                                ' Exactly 29 characters (five full groups) stores S; every other
                                ' length stores C.
                                If serialNumber.Length = 29 Then

                                    Save(RegStatus.S, serialNumber, HardID, txtCompanyName.Text)

                                Else
                                    Save(RegStatus.C, serialNumber, HardID, txtCompanyName.Text)
                                End If

                                lblMessage.Text = "برنامه با شماره سریال '" & serialNumber & "' ثبت شد!"

                                FormStatus(WizardState.Finish)
                                Exit Sub
                            Else

                                ProgressBar1.Value = 100
                            End If
                        Case RegStatus.S
                            Class_Library.MessageBox.ShowMessage(".شماره سریال وارد شده معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                            ProgressBar1.Value = 100
                        Case RegStatus.C
                            Class_Library.MessageBox.ShowMessage(".این شماره سریال در سیستم دیگر ثبت شده است", Class_Library.MessageBox.MessageDlgType.Information)
                            ProgressBar1.Value = 100
                    End Select

                End If
            Catch ex As Exception
                ' Service or save exceptions are shown in a plain message box, and the flow
                ' continues to the information page.
                MsgBox(ex.Message)
            End Try
            FormStatus(WizardState.GiveInfo)
            txtSerialNumber1.SelectAll()
            txtSerialNumber1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Checks, in order, for a non-empty company name, an e-mail that is empty or matches the
    ''' pattern, and non-empty first and second serial groups. The first failure shows a message,
    ''' focuses that field and returns the default False; only a full pass returns True.
    ''' </summary>
    Private Function CheckCompleteInformation() As Boolean
        If Trim(txtCompanyName.Text) = "" Then
            Class_Library.MessageBox.ShowMessage(".نام شرکت را وارد نماييد", Class_Library.MessageBox.MessageDlgType.Information)
            txtCompanyName.Focus()
        ElseIf Not (txtEmail.Text = "" OrElse Regex.IsMatch(txtEmail.Text, "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")) Then
            Class_Library.MessageBox.ShowMessage(".آدرس ایمیل صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            txtEmail.Focus()
        ElseIf Trim(txtSerialNumber1.Text) = "" Or Trim(txtSerialNumber2.Text) = "" Then
            Class_Library.MessageBox.ShowMessage(".شماره سریال برنامه را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            txtSerialNumber1.Focus()
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Appends each Win32_Processor ProcessorId followed by CrLf. VB Trim removes only spaces, so
    ''' the trailing CrLf remains and Substring drops those two characters: a single processor "ABC"
    ''' gives "ABC". With several processors the IDs stay CrLf-separated. Any failure, including no
    ''' processors making the length negative, returns "".
    ''' </summary>
    Private Function wmiProcessorInfo() As String
        Dim str As String = ""
        Try
            For Each s In GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_Processor")
                str = str & s.processorid & vbCrLf
            Next
            wmiProcessorInfo = Trim(str)
            Return wmiProcessorInfo.Substring(0, Len(Trim(str)) - 2)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Concatenates the trimmed serial of every Win32_PhysicalMedia entry with no separator. A
    ''' failure on any entry, such as one without a serial, discards the whole result and returns
    ''' "".
    ''' </summary>
    Public Function GetHardID() As String
        Dim strDskSerial As String = ""
        Dim colDrvRules As Object
        Dim objDrv As Object
        Try
            colDrvRules = GetObject("winmgmts:{impersonationLevel=impersonate}").InstancesOf("Win32_PhysicalMedia")
            For Each objDrv In colDrvRules
                strDskSerial = strDskSerial & Trim(objDrv.Serialnumber.ToString())
            Next
        Catch ex As Exception
            strDskSerial = ""
        End Try
        Return strDskSerial
    End Function

    ''' <summary>
    ''' Handles the first page's button. Temporary registration jumps to Finish and saves status M
    ''' with an empty serial, hardware ID and company name; the clear option goes straight to
    ''' btnRegister_Click; otherwise the information page is shown.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click


        If rdbTemporary.Checked Then

            FormStatus(WizardState.Finish)
            Application.DoEvents()
            Dim App_Name As String = System.Windows.Forms.Application.ProductName
            Dim temp As String
            ' temp is chosen by product name; for any other product it stays Nothing, and the
            ' constructors then substitute "0000000000".
            If App_Name = "الماس" Then
                temp = "+2053;87:@B?AEHM"
            ElseIf App_Name = "الماس2" Then
                temp = "+20313:<9=@EADJL"
            End If
            Dim FRegistryClient As New RegistryClient(temp)
            Dim F0RegistryClient As New RegistryClient(temp, 1)

            ' Saving M creates no hardware marker key, and the empty serial and company name
            ' encrypt to empty strings.
            If Save(RegStatus.M, "", "", "") Then
                lblMessage.Text = "برنامه بطور موقت ثبت شد!"
            End If
        Else
            If rdbClear.Checked Then
                Me.btnRegister_Click(Nothing, Nothing)
            Else
                FormStatus(WizardState.GiveInfo)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the three files of the FILE_NAME1 set, then the REG_NAME key and the hardware marker
    ''' key Save creates for S and C. DeleteSubKey throws when a key is absent, so a missing
    ''' REG_NAME key also skips the marker deletion; errors are swallowed.
    ''' </summary>
    Private Sub ClearFiles()
        If File.Exists(FILE_NAME1) Then
            File.Delete(FILE_NAME1)
        End If
        If File.Exists(FILE_NAME2) Then
            File.Delete(FILE_NAME2)
        End If
        If File.Exists(FILE_NAME3) Then
            File.Delete(FILE_NAME3)
        End If
        Try
            Registry.ClassesRoot.DeleteSubKey(REG_NAME)
            Registry.ClassesRoot.DeleteSubKey("{" & Encrypt(GetHardID()) & "}")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records a status in the REG_NAME key (or per-user settings as a fallback) and in two sets of
    ''' three files holding the status number, a counter of 0 and the encrypted hardware ID. Returns
    ''' True only when all six file writes finish; any later error closes what is open and returns
    ''' False.
    ''' </summary>
    Private Function Save(ByVal value As RegStatus, ByVal serial As String, ByVal hardID As String, ByVal companyName As String) As Boolean
        Dim retKey As RegistryKey = Nothing
        Dim strm As FileStream = Nothing
        Dim objWriter As StreamWriter = Nothing
        Try
            Try
                retKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                ' OpenSubKey returns Nothing for a missing key, so the key is created and then
                ' reopened writable, because CreateSubKey's result is not kept.
                If retKey Is Nothing Then
                    retKey = Registry.ClassesRoot
                    retKey.CreateSubKey(REG_NAME)
                    retKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
                End If
                ' The status is stored as its name text. The counter is stored as a DWord 0 that
                ' the check functions later compare and increment, and Reg_Val3 is the key's
                ' default value.
                retKey.SetValue(Reg_Val1, value)
                retKey.SetValue(Reg_Val2, CType(0, Int32))
                retKey.SetValue(Reg_Val3, Encrypt(hardID))
                retKey.SetValue(Reg_Val4, Encrypt(serial))
                retKey.SetValue(Reg_Val5, Encrypt(companyName))
                retKey.Close()
                retKey = Nothing

                ' For S and C, an empty marker key named from the encrypted hardware ID is
                ' created; ClearFiles deletes it.
                If value = RegStatus.C Or value = RegStatus.S Then
                    retKey = Registry.ClassesRoot.OpenSubKey("{" & Encrypt(hardID) & "}", True)
                    If retKey Is Nothing Then
                        retKey = Registry.ClassesRoot
                        retKey.CreateSubKey("{" & Encrypt(hardID) & "}")
                    End If
                    retKey.Close()
                    retKey = Nothing
                End If

            Catch ex As Exception
                ' When the registry cannot be written, the same data goes to per-user settings
                ' under section "0" of REG_NAME. The processor ID is stored under "0004", and the
                ' encrypted hardware ID becomes a value name instead of a value.
                SaveSetting(REG_NAME, "0", Reg_Val1, value)
                SaveSetting(REG_NAME, "0", Reg_Val2, 0)
                SaveSetting(REG_NAME, "0", "0004", wmiProcessorInfo())
                SaveSetting(REG_NAME, "0", Reg_Val4, Encrypt(serial))
                SaveSetting(REG_NAME, "0", Reg_Val5, Encrypt(companyName))
                SaveSetting(REG_NAME, "0", "{" & Encrypt(hardID) & "}", "")
                retKey.Close()
            End Try

            ' The first set is written in order: the status number (M=1, S=2, C=3), the counter
            ' "0" matching the registry DWord, then the encrypted hardware ID.
            strm = New FileStream(FILE_NAME1, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(value)
            objWriter.Close()

            strm.Close()
            objWriter = Nothing

            strm = New FileStream(FILE_NAME2, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(0)
            objWriter.Close()

            strm.Close()
            objWriter = Nothing

            strm = New FileStream(FILE_NAME3, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(Encrypt(hardID))
            objWriter.Close()

            strm.Close()
            objWriter = Nothing
            ''''''''''''''V1'''''''''''''''''''
            strm = New FileStream(FILE_NAME11, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(value)
            objWriter.Close()

            strm.Close()
            objWriter = Nothing

            strm = New FileStream(FILE_NAME22, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(0)
            objWriter.Close()

            strm.Close()
            objWriter = Nothing

            strm = New FileStream(FILE_NAME33, FileMode.OpenOrCreate)
            objWriter = New StreamWriter(strm)
            objWriter.WriteLine(Encrypt(hardID))
            objWriter.Close()

            strm.Close()
            objWriter = Nothing
            Return True
        Catch ex As Exception
            If objWriter IsNot Nothing Then objWriter.Close()
            If strm IsNot Nothing Then strm.Close()
            Return False
        Finally
            retKey = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same validation as CheckForRegistry, but it first rebuilds FILE_NAME11 to FILE_NAME33 from
    ''' the common program files folder and reads the status and counter from that set. After a
    ''' successful M check, the incremented counter is written to FILE_NAME2.
    ''' </summary>
    Private Function CheckForRegistry1() As RegStatus
        FILE_NAME11 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonProgramFiles) & "\c_1" & program_ID.Substring(1, 4) & "2-"
        FILE_NAME22 = FILE_NAME11 & "0001"
        FILE_NAME33 = FILE_NAME11 & "0002"
        FILE_NAME11 = FILE_NAME11 & "0000"
        Dim ret As String
        Dim retKey As RegistryKey = Nothing
        Try

            Try
                retKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
            Catch ex As Exception
            End Try
            ' With no key but a surviving status file, the local records disagree, so the wizard
            ' moves to the information page and None is returned. With neither present, None means
            ' no local registration exists.
            If retKey Is Nothing Then
                If File.Exists(FILE_NAME11) Then
                    FormStatus(WizardState.GiveInfo)
                    Exit Try
                Else
                    Return RegStatus.None
                End If
            End If
            ret = retKey.GetValue(Reg_Val1, 0).ToString

            Select Case ret
                Case "M"
                    If retKey.GetValue(Reg_Val2, 0) > 2000000 Then
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End If
                    Dim strm1 As FileStream = Nothing
                    Dim strm As FileStream = Nothing
                    Dim objWriter As StreamWriter = Nothing
                    Dim reader As StreamReader = Nothing
                    Try

                        strm1 = New FileStream(FILE_NAME22, FileMode.Open)
                        reader = New StreamReader(strm1)
                        If reader.ReadLine <> retKey.GetValue(Reg_Val2, 0) Then
                            FormStatus(WizardState.GiveInfo)
                            Exit Try
                        End If
                        reader.Close()
                        strm1.Close()
                        reader = Nothing

                        retKey.SetValue(Reg_Val2, retKey.GetValue(Reg_Val2, 0) + 1)

                        strm = New FileStream(FILE_NAME2, FileMode.Create)
                        objWriter = New StreamWriter(strm)
                        objWriter.WriteLine(retKey.GetValue(Reg_Val2, 0))
                        objWriter.Close()

                        strm.Close()


                        objWriter = Nothing

                        retKey.Close()
                        retKey = Nothing
                        Return (RegStatus.M)
                    Catch ex As Exception
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End Try
                Case "S", "C"
                    Try

                        Dim strm2 As New FileStream(FILE_NAME11, FileMode.Open)
                        Dim sr2 As New StreamReader(strm2)
                        If sr2.ReadLine <> IIf(ret = "S", 2, 3) Then
                            FormStatus(WizardState.GiveInfo)
                            Exit Try
                        End If

                        sr2.Close()
                        strm2.Close()
                        sr2 = Nothing
                        retKey.Close()
                        retKey = Nothing
                        If ret = "S" Then
                            Return (RegStatus.S)
                        Else
                            Return (RegStatus.C)
                        End If
                    Catch ex As Exception
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End Try

            End Select
        Catch ex As Exception
        Finally
            If Not (retKey Is Nothing) Then
                retKey.Close()
                retKey = Nothing
            End If
        End Try
        Return RegStatus.None
    End Function

    ''' <summary>
    ''' Validates the REG_NAME key against the FILE_NAME1 set. For M it allows up to 2000000 checks:
    ''' the Reg_Val2 counter must equal the line in FILE_NAME2, and then both advance by one. For S
    ''' and C, the first line of FILE_NAME1 must be "2" or "3". A mismatch or error switches the
    ''' form to the information page and ends in None.
    ''' </summary>
    Private Function CheckForRegistry() As RegStatus


        Dim ret As String
        Dim retKey As RegistryKey = Nothing
        Try

            Try
                retKey = Registry.ClassesRoot.OpenSubKey(REG_NAME, True)
            Catch ex As Exception
            End Try
            If retKey Is Nothing Then
                If File.Exists(FILE_NAME1) Then
                    FormStatus(WizardState.GiveInfo)
                    Exit Try
                Else
                    Return RegStatus.None
                End If
            End If
            ' A missing value gives the default 0, whose text "0" matches no case, so the result
            ' is None without a page switch.
            ret = retKey.GetValue(Reg_Val1, 0).ToString

            Select Case ret
                Case "M"
                    ' Once the counter is above 2000000, the temporary registration no longer
                    ' passes.
                    If retKey.GetValue(Reg_Val2, 0) > 2000000 Then
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End If
                    Dim strm1 As FileStream = Nothing
                    Dim strm As FileStream = Nothing
                    Dim objWriter As StreamWriter = Nothing
                    Dim reader As StreamReader = Nothing
                    Try

                        strm1 = New FileStream(FILE_NAME2, FileMode.Open)
                        reader = New StreamReader(strm1)
                        ' The file line is text and the registry value an integer; VB converts
                        ' them before comparing, so "5" equals 5. When both are 5 the check
                        ' passes, the registry becomes 6 and FILE_NAME2 is rewritten as "6".
                        If reader.ReadLine <> retKey.GetValue(Reg_Val2, 0) Then
                            FormStatus(WizardState.GiveInfo)
                            Exit Try
                        End If
                        reader.Close()
                        strm1.Close()
                        reader = Nothing

                        retKey.SetValue(Reg_Val2, retKey.GetValue(Reg_Val2, 0) + 1)

                        ' FileMode.Create truncates the file, so it holds only the new counter.
                        strm = New FileStream(FILE_NAME2, FileMode.Create)
                        objWriter = New StreamWriter(strm)
                        objWriter.WriteLine(retKey.GetValue(Reg_Val2, 0))
                        objWriter.Close()

                        strm.Close()


                        objWriter = Nothing

                        retKey.Close()
                        retKey = Nothing
                        Return (RegStatus.M)
                    Catch ex As Exception
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End Try
                Case "S", "C"
                    Try

                        Dim strm2 As New FileStream(FILE_NAME1, FileMode.Open)
                        Dim sr2 As New StreamReader(strm2)
                        ' IIf picks the number expected for the stored name: "S" needs "2" and "C"
                        ' needs "3", as Save wrote them.
                        If sr2.ReadLine <> IIf(ret = "S", 2, 3) Then
                            FormStatus(WizardState.GiveInfo)
                            Exit Try
                        End If

                        sr2.Close()
                        strm2.Close()
                        sr2 = Nothing
                        retKey.Close()
                        retKey = Nothing
                        If ret = "S" Then
                            Return (RegStatus.S)
                        Else
                            Return (RegStatus.C)
                        End If
                    Catch ex As Exception
                        FormStatus(WizardState.GiveInfo)
                        Exit Try
                    End Try

            End Select
        Catch ex As Exception
        Finally
            ' Closes the key on early exits; the paths that return a status have already closed it
            ' and set it to Nothing.
            If Not (retKey Is Nothing) Then
                retKey.Close()
                retKey = Nothing
            End If
        End Try
        Return RegStatus.None
    End Function

    ''' <summary>
    ''' Fills the whole form with a vertical gradient from white at the top to BackColor at the
    ''' bottom, disposing the brush after each paint.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Draw a gradient filled rectangle on the form.
        Dim rectGrad As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim lgBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
        rectGrad, Color.White, Me.BackColor, _
        System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        ' Fill the rectangle.
        e.Graphics.FillRectangle(lgBrush, rectGrad)
        lgBrush.Dispose()
    End Sub

    ''' <summary>
    ''' P decides between closing only this dialog and ending the whole application.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If P Then
            Me.Close()
        Else : Application.Exit()
        End If
    End Sub

    Private Sub Title_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Title.MouseDown
        X = e.X
        Y = e.Y
    End Sub

    Private Sub Title_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Title.MouseMove

        If e.Button = MouseButtons.Left Then
            'Move the form with the mouse
            Me.Left = Me.Left + (e.X - X)
            Me.Top = Me.Top + (e.Y - Y)
        End If
    End Sub

    ''' <summary>
    ''' Ends the application regardless of P.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shows exactly one of pnlPage0 to pnlPage3 for each state and sets the buttons to match.
    ''' Connect disables Register while the service call runs. Finish hides Cancel and sets the
    ''' Register caption that btnRegister_Click tests before closing the dialog.
    ''' </summary>
    Public Sub FormStatus(ByVal state As WizardState)
        Select Case state
            Case WizardState.FirstPage
                pnlPage0.Visible = True
                pnlPage1.Visible = False
                pnlPage2.Visible = False
                pnlPage3.Visible = False
                btnNext.Visible = True
                btnCancel.Visible = True
                btnRegister.Visible = False


            Case WizardState.GiveInfo
                pnlPage0.Visible = False
                pnlPage1.Visible = True
                pnlPage2.Visible = False
                pnlPage3.Visible = False
                btnNext.Visible = False
                btnRegister.Enabled = True
                btnCancel.Visible = True
                btnRegister.Visible = True

            Case WizardState.Connect
                pnlPage0.Visible = False
                pnlPage1.Visible = False
                pnlPage2.Visible = True
                pnlPage3.Visible = False
                btnNext.Visible = False
                btnCancel.Visible = True
                btnRegister.Enabled = False
                btnRegister.Visible = True
            Case WizardState.Finish
                pnlPage0.Visible = False
                pnlPage1.Visible = False
                pnlPage2.Visible = False
                pnlPage3.Visible = True
                btnNext.Visible = False
                btnCancel.Visible = False
                btnRegister.Enabled = True
                btnRegister.Visible = True
                btnRegister.Text = "اتمام"

        End Select
    End Sub


    ''' <summary>
    ''' Enter in the company name box or the first serial box acts like clicking Register.
    ''' </summary>
    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCompanyName.KeyDown, txtSerialNumber1.KeyDown
        If e.KeyCode = Keys.Enter Then Me.btnRegister_Click(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' The Next button's caption changes while temporary registration is selected, because Next
    ''' then performs it directly.
    ''' </summary>
    Private Sub rdbTemporary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbTemporary.CheckedChanged
        If rdbTemporary.Checked Then
            btnNext.Text = "ثبت برنامه"
        Else
            btnNext.Text = "بعدی"
        End If
    End Sub

    ''' <summary>
    ''' Reverses Encrypt by shifting the character at position i by 9 − 2i, so "8;" gives back "AB".
    ''' </summary>
    Private Function Decrypt(ByVal txt As String) As String
        Dim temp As String = ""
        For i As Integer = 0 To txt.Length - 1
            temp = temp & ChrW(AscW(txt.Substring(i, 1)) - i * 2 + 9)
        Next
        Return temp
    End Function

    ''' <summary>
    ''' Shifts each character's code by 2i − 9, where i is its position, so "AB" becomes "8;" (65 −
    ''' 9 = 56, 66 + 2 − 9 = 59). Both directions depend on position, so a string must be decrypted
    ''' whole.
    ''' </summary>
    Private Function Encrypt(ByVal txt As String) As String
        Dim temp As String = ""
        For i As Integer = 0 To txt.Length - 1
            temp = temp & ChrW(AscW(txt.Substring(i, 1)) + i * 2 - 9)
        Next
        Return temp
    End Function


    ''' <summary>
    ''' Moves focus to the next group once a box holds five characters and the caret is at its end,
    ''' so typing across groups needs no Tab. txtSerialNumber5 has no successor and is not handled
    ''' here.
    ''' </summary>
    Private Sub txtSerialNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerialNumber1.TextChanged, txtSerialNumber4.TextChanged, txtSerialNumber3.TextChanged, _
            txtSerialNumber2.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        With tb
            If (.Text.Length = 5) And (.SelectionStart = 5) Then

                Select Case .Name

                    Case "txtSerialNumber1"

                        txtSerialNumber2.Focus()

                    Case "txtSerialNumber2"

                        txtSerialNumber3.Focus()

                    Case "txtSerialNumber3"

                        txtSerialNumber4.Focus()

                    Case "txtSerialNumber4"

                        txtSerialNumber5.Focus()

                End Select
            End If
        End With
    End Sub

    Private Sub RegistryClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Title.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub pnlPage0_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlPage0.Paint

    End Sub

    ''' <summary>
    ''' Saves status M with a twelve-zero serial, this machine's disk ID and a fixed company name,
    ''' then closes the form without setting DialogResult.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Save(RegStatus.M, "000000000000", GetHardID(), "تست")
        Me.Close()

    End Sub

End Class
