Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection

''' <summary>
''' متغیرها و توابع عمومی برنامه: اتصال ها، اطلاعات ورود کاربر، سال مالی، تنظیمات چاپ و شروع برنامه.
''' </summary>
Public Module clsGeneralModule

#Region " Connections "
    ''' <summary>
    ''' پایگاه داده پایه (FentedorMain)، سال مالی جاری (FentedorACC سال دفتر) و حقوق و دستمزد (FentedorEMP).
    ''' </summary>
    Public DBBase As SqlConnection = New SqlConnection
    Public DBYear As SqlConnection = New SqlConnection
    Public DBEMP As SqlConnection = New SqlConnection

    ''' <summary>
    ''' رشته اتصال تا "Initial Catalog=" ؛ نام پایگاه داده پس از آن اضافه می شود.
    ''' </summary>
    Public ReadOnly Property ConnString() As String
        Get
            Return "Data Source=" & My.Settings.Server & ";User ID=" & My.Settings.DBUser & _
                   ";Password=" & My.Settings.DBPassword & ";Initial Catalog="
        End Get
    End Property

    Public Sub CreateDBnLogin()
        DBBase = New SqlConnection(ConnString & "FentedorMain")
        DBBase.Open()
    End Sub
#End Region

#Region " Program "
    Public Const ProgramName As String = "الماس"

    ''' <summary>
    ''' نام برنامه در تنظیمات ویندوز (GetSetting / SaveSetting).
    ''' </summary>
    Public ReadOnly Property ProgramRegEdit() As String
        Get
            Return ProgramName
        End Get
    End Property

    ''' <summary>
    ''' شناسه برنامه برای بررسی ثبت (رجیستر)، همان شناسه ای که کنترل های Component_Library برای نام محصول می سنجند.
    ''' </summary>
    Public ReadOnly Property ProgramID() As String
        Get
            Select Case Application.ProductName
                Case "الماس2"
                    Return "+20313:<9=@EADJL"
                Case Else
                    Return "+2053;87:@B?AEHM"
            End Select
        End Get
    End Property

    Public ReadOnly Property HelpURL() As String
        Get
            Return Path.Combine(Application.StartupPath, "Help" & Path.DirectorySeparatorChar & ProgramName & ".chm")
        End Get
    End Property

    ''' <summary>
    ''' نمایش راهنمای سطرهای جدول ها.
    ''' </summary>
    Private mTip As Boolean = True
    Public Property Tip() As Boolean
        Get
            Return mTip
        End Get
        Set(ByVal Value As Boolean)
            mTip = Value
        End Set
    End Property

    Public frmMain As sysMain

    Public ReadOnly Property PASS() As Class_Library.MessageBox.MessageDlgType
        Get
            Return Class_Library.MessageBox.MessageDlgType.Information
        End Get
    End Property

    Public Function GetResIcon(ByVal Name As String) As Icon
        Dim st As Stream = [Assembly].GetExecutingAssembly.GetManifestResourceStream(Name)
        If st Is Nothing Then Return Nothing
        Return New Icon(st)
    End Function

    ''' <summary>
    ''' مسیر پشتیبان گیری هنگام خروج؛ خالی یعنی پشتیبان گیری نشود.
    ''' </summary>
    Public Function LoadBackupPath() As Object
        Return GetSetting(ProgramRegEdit, "3", "0", "")
    End Function
#End Region

#Region " Start "
    <STAThread()> _
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        DBBase.ConnectionString = ConnString & "FentedorMain"
        Try
            DBBase.Open()
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(".امکان اتصال به بانک اطلاعاتی وجود ندارد" & vbCrLf & ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End Try

        Dim dlg As New dlgLogin
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        dlg.Dispose()

        If Not ChoseYear() Then Exit Sub

        frmMain = New sysMain
        Application.Run(frmMain)
        SaveBackupOnExit()
    End Sub

    ''' <summary>
    ''' انتخاب سال مالی با فرم sysChoseYear از بخش سیستمی (part012)؛ اتصال سال مالی را باز می کند.
    ''' </summary>
    Public Function ChoseYear() As Boolean
        Dim frm As Form = CreateForm("part012", "سیستمی.sysChoseYear", Nothing)
        If frm Is Nothing Then
            Class_Library.MessageBox.ShowMessage(".فرم انتخاب سال مالی یافت نشد", Class_Library.MessageBox.MessageDlgType.Error)
            Return False
        End If
        If frm.ShowDialog() <> DialogResult.OK Then
            frm.Dispose()
            Return False
        End If
        Dim ok As Boolean = TakeYear(frm)
        frm.Dispose()
        Return ok
    End Function

    ''' <summary>
    ''' اتصال سال مالی را از فرم انتخاب سال می گیرد: فرم با اتصال خود به سال مالی وصل می شود و اگر سال
    ''' ناچار پیوست (Attach) شده باشد، AttachDB اتصال همین ماژول را باز کرده است.
    ''' </summary>
    Public Function TakeYear(ByVal frm As Form) As Boolean
        Dim cn As SqlConnection = CallByName(frm, "DBYear", CallType.Get)
        If cn IsNot Nothing AndAlso cn.State = ConnectionState.Open Then DBYear = cn
        AfterChoseYear()
        Return DBYear.State = ConnectionState.Open
    End Function

    ''' <summary>
    ''' پس از انتخاب سال: اتصال حقوق، تنظیمات چاپ، واحد انبار و تاریخ امروز.
    ''' </summary>
    Public Sub AfterChoseYear()
        If DBEMP.State = ConnectionState.Open Then DBEMP.Close()
        If ExistEMP() Then
            DBEMP.ConnectionString = ConnString & "FentedorEMP"
            Try
                DBEMP.Open()
            Catch
            End Try
        End If
        Prn_Msg.Load()
        KindVahed.Load()
        Try
            Tip = Prn_Msg.rowAcc("PM_F6")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' هنگام خروج: اگر مسیر پشتیبان گیری در گزینه ها تعیین شده باشد از سال مالی جاری نسخه پشتیبان
    ''' گرفته می شود؛ سپس اتصال ها بسته می شوند.
    ''' </summary>
    Private Sub SaveBackupOnExit()
        If sysInfo.backupPath <> "" And sysLogin.DBName <> "" And DBYear.State = ConnectionState.Open Then
            Try
                If Not Directory.Exists(sysInfo.backupPath) Then Directory.CreateDirectory(sysInfo.backupPath)
                Dim cmd As New SqlCommand("BACKUP DATABASE [" & sysLogin.DBName.Replace("]", "]]") & "] TO DISK = @Disk WITH INIT", DBYear)
                cmd.CommandTimeout = 600
                cmd.Parameters.AddWithValue("@Disk", Path.Combine(sysInfo.backupPath, sysLogin.DBName & ".bak"))
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(".تهیه نسخه پشتیبان هنگام خروج انجام نشد" & vbCrLf & ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Try
        End If
        Try
            If DBYear.State = ConnectionState.Open Then DBYear.Close()
            If DBEMP.State = ConnectionState.Open Then DBEMP.Close()
            If DBBase.State = ConnectionState.Open Then DBBase.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' فرمی از یک بخش برنامه را با نام کلاس و ورودی سازنده اش می سازد.
    ''' </summary>
    Public Function CreateForm(ByVal SystemName As String, ByVal ClassName As String, ByVal Args() As Object) As Form
        Dim asm As [Assembly] = LoadPart(SystemName)
        If asm Is Nothing Then Return Nothing
        Dim t As Type = asm.GetType(ClassName, False, True)
        If t Is Nothing Then
            For Each tt As Type In asm.GetTypes
                If String.Compare(tt.Name, ClassName, True) = 0 Then t = tt : Exit For
            Next
        End If
        If t Is Nothing Then Return Nothing
        Return Activator.CreateInstance(t, Args)
    End Function

    Public Function LoadPart(ByVal SystemName As String) As [Assembly]
        If SystemName = "" Or SystemName = "PRG" Then Return [Assembly].GetExecutingAssembly
        For Each a As [Assembly] In AppDomain.CurrentDomain.GetAssemblies
            If String.Compare(a.GetName.Name, SystemName, True) = 0 Then Return a
        Next
        Try
            Return [Assembly].Load(SystemName)
        Catch
        End Try
        Dim f As String = Path.Combine(Application.StartupPath, SystemName & ".dll")
        If File.Exists(f) Then Return [Assembly].LoadFrom(f)
        Return Nothing
    End Function
#End Region

#Region " Session "
    ''' <summary>
    ''' نوع کاربر همانند [User].U_Kind
    ''' </summary>
    Public Enum UserKind As Integer
        General = 0
        User = 0
        Senior = 1
        Admin = 2
        Mehman = 3
        Karbar_Anbar = 4
        Active_Server = 5
    End Enum

    ''' <summary>
    ''' وضعیت ثبت برنامه، همان مقادیر RegistryClient.RegStatus
    ''' </summary>
    Public Enum RegStatus As Integer
        S = 2
        C = 3
    End Enum

    ''' <summary>
    ''' اطلاعات کاربر وارد شده و سال مالی انتخاب شده.
    ''' </summary>
    Public Class sysLogin
        Public Shared UserID As String = ""
        Public Shared UserName As String = ""
        Public Shared UserKind As Integer
        Public Shared IsAdministrator As Boolean
        Public Shared CompanyID As Integer
        Public Shared CompanyName As String = ""
        Public Shared Economy As String = ""
        Public Shared CompanyKey As String = ""
        Public Shared CompanyMali As String = ""
        Public Shared CompanyWeb As String = ""
        Public Shared DaftarCode As Object
        Public Shared DaftarName As String = ""
        Public Shared YearMali As String = Nothing
        Public Shared DateF As String = ""
        Public Shared DateE As String = ""
        Public Shared MarkzCode As Object
        Public Shared MarkzName As String = ""
        Public Shared DBName As String = ""
        Public Shared Y_Flag As Object
        Public Shared Y_FirstSanad As Integer
        Public Shared Y_LastSanad As Integer
    End Class

    ''' <summary>
    ''' حق دسترسی کاربر وارد شده (افزودن، اصلاح، حذف، گزارش، ایجاد و حذف سال مالی).
    ''' </summary>
    Public Class sysAccess
        Public Shared U_ADD As Boolean
        Public Shared U_Edit As Boolean
        Public Shared U_Del As Boolean
        Public Shared U_List As Boolean
        Public Shared U_Add_DB As Boolean
        Public Shared U_Del_DB As Boolean
        ''' <summary>
        ''' شماره اشیای منو که کاربر اجازه دارد (U_HGD).
        ''' </summary>
        Public Shared U_HGD As String = ""
    End Class

    Public Class sysInfo
        ''' <summary>
        ''' تاریخ شمسی امروز و نام روز، مانند "1403/05/12 جمعه"
        ''' </summary>
        Public Shared ReadOnly Property today() As String
            Get
                Dim d As Date = Now
                Return Class_Library.clsDate.MiToSh(d.Year, d.Month, d.Day) & " " & Class_Library.Functions.GetDayShSt(d.DayOfWeek)
            End Get
        End Property
        Public Shared Registration As RegStatus
        Public Shared backupPath As String = ""
    End Class

    ''' <summary>
    ''' تنظیمات واحد انبار: تعداد واحد، اعشار مقدار، اعشار مبلغ و صدور خودکار سند.
    ''' </summary>
    Public Class KindVahed
        Private Shared mK_Vahed As Integer = 1
        Private Shared mK_RGHM As Integer = 0
        Private Shared mK_Float As Integer = 0
        Private Shared mK_Auto As Boolean = False

        Public Shared Property K_Vahed() As Integer
            Get
                Return mK_Vahed
            End Get
            Set(ByVal Value As Integer)
                mK_Vahed = Value
            End Set
        End Property
        Public Shared Function K_RGHM() As Integer
            Return mK_RGHM
        End Function
        Public Shared Function K_Float() As Integer
            Return mK_Float
        End Function
        Public Shared Property K_Auto() As Boolean
            Get
                Return mK_Auto
            End Get
            Set(ByVal Value As Boolean)
                mK_Auto = Value
            End Set
        End Property

        ''' <summary>
        ''' خواندن از جدول KindVahed پایگاه پایه
        ''' </summary>
        Public Shared Sub Load()
            Try
                Dim cmd As New SqlCommand("Select K_Vahed, K_RGHM, K_Float, K_Auto From KindVahed", DBBase)
                Dim dr As SqlDataReader = cmd.ExecuteReader
                Try
                    If dr.Read Then
                        mK_Vahed = dr("K_Vahed")
                        mK_RGHM = dr("K_RGHM")
                        mK_Float = dr("K_Float")
                        mK_Auto = dr("K_Auto")
                    End If
                Finally
                    dr.Close()
                End Try
            Catch
            End Try
        End Sub

        Public Shared Sub Save(ByVal Vahed As Integer, ByVal RGHM As Integer, ByVal Float As Integer, ByVal Auto As Boolean)
            Dim cmd As New SqlCommand("Delete From KindVahed ; Insert Into KindVahed (K_Vahed, K_RGHM, K_Float, K_Auto) Values (@Vahed, @RGHM, @Float, @Auto)", DBBase)
            cmd.Parameters.AddWithValue("@Vahed", Vahed)
            cmd.Parameters.AddWithValue("@RGHM", RGHM)
            cmd.Parameters.AddWithValue("@Float", Float)
            cmd.Parameters.AddWithValue("@Auto", Auto)
            cmd.ExecuteNonQuery()
            mK_Vahed = Vahed : mK_RGHM = RGHM : mK_Float = Float : mK_Auto = Auto
        End Sub
    End Class

    ''' <summary>
    ''' تنظیمات چاپ و ورود اطلاعات نوع کاربر (جدول Prn_Msg): حسابداری، انبار، نقد و بانک، حقوق.
    ''' </summary>
    Public Class Prn_Msg
        Public Shared rowAcc As DataRow
        Public Shared rowStr As DataRow
        Public Shared rowCbn As DataRow
        Public Shared rowEMP As DataRow

        Public Shared Sub Load()
            Dim dt As New DataTable
            Try
                Dim da As New SqlDataAdapter("Select * From Prn_Msg Where PM_UserKind = @UserKind", DBBase)
                da.SelectCommand.Parameters.AddWithValue("@UserKind", sysLogin.UserKind)
                da.Fill(dt)
            Catch
                Exit Sub
            End Try
            For Each r As DataRow In dt.Rows
                Select Case CInt(r("PM_Kind"))
                    Case 0 : rowAcc = r
                    Case 1 : rowStr = r
                    Case 2 : rowCbn = r
                    Case 3 : rowEMP = r
                End Select
            Next
            ' Kinds without a row of their own use the accounting row.
            If rowAcc Is Nothing And dt.Rows.Count > 0 Then rowAcc = dt.Rows(0)
            If rowStr Is Nothing Then rowStr = rowAcc
            If rowCbn Is Nothing Then rowCbn = rowAcc
            If rowEMP Is Nothing Then rowEMP = rowAcc
        End Sub
    End Class

    ''' <summary>
    ''' محل کد کالا در بارکد کالاهای وزنی
    ''' </summary>
    Public Class barcode
        Public Shared CodeStart As Integer = 2
        Public Shared CodeLen As Integer = 6
    End Class

    ''' <summary>
    ''' طول کد حساب در هر سطح: کل، معین و تفصیلی
    ''' </summary>
    Public Class clsLenOfCode
        Public Kol As Integer = 2
        Public Moein As Integer = 4
        Public Taf As Integer = 8
        Default Public ReadOnly Property Item(ByVal index As Integer) As Integer
            Get
                Select Case index
                    Case 1 : Return Kol
                    Case 2 : Return Moein
                    Case 3 : Return Taf
                End Select
                Return 0
            End Get
        End Property
    End Class
    Public LenOfCode As New clsLenOfCode
#End Region

#Region " Date "
    Public ReadOnly Property GetDate() As String
        Get
            Return sysInfo.today.Substring(0, 10)
        End Get
    End Property

    ''' <summary>
    ''' تاریخ و ساعت جاری برای چاپ در گزارش ها
    ''' </summary>
    Public Function DateTime() As String
        Return GetDate & "  " & Format(Now, "HH:mm")
    End Function

    ''' <summary>
    ''' همان روز از ماه بعد (شمسی)؛ روز بیش از طول ماه به آخر ماه می رود.
    ''' </summary>
    Public Function GetNextMonth(ByVal sDate As String) As String
        Dim y As Integer = CInt(sDate.Substring(0, 4))
        Dim m As Integer = CInt(sDate.Substring(5, 2))
        Dim d As Integer = CInt(sDate.Substring(8, 2))
        m += 1
        If m > 12 Then m = 1 : y += 1
        Dim last As Integer = IIf(m <= 6, 31, IIf(m <= 11, 30, 29))
        If d > last Then d = last
        Return y.ToString & "/" & Format(m, "00") & "/" & Format(d, "00")
    End Function
#End Region

#Region " Year "
    ''' <summary>
    ''' سال مالی بسته شده است (Y_Flag)؛ پیغام می دهد.
    ''' </summary>
    Public Function IsClosedYear() As Boolean
        Dim flag As Boolean = False
        Try
            flag = Not (sysLogin.Y_Flag Is Nothing OrElse sysLogin.Y_Flag Is DBNull.Value) AndAlso CBool(sysLogin.Y_Flag)
        Catch
        End Try
        If flag Then
            Class_Library.MessageBox.ShowMessage(".سال مالی بسته شده است و امکان تغییر اطلاعات وجود ندارد", Class_Library.MessageBox.MessageDlgType.Warning)
        End If
        Return flag
    End Function

    ''' <summary>
    ''' اصلاح سند با این تاریخ مجاز است اگر در محدوده سال مالی باشد.
    ''' </summary>
    Public Function AccessToEditLastSanads(ByVal sDate As String) As Boolean
        If sDate Is Nothing OrElse sDate = "" OrElse sysLogin.DateF = "" Then Return True
        If String.CompareOrdinal(sDate, sysLogin.DateF) < 0 Or (sysLogin.DateE <> "" And String.CompareOrdinal(sDate, sysLogin.DateE) > 0) Then
            Class_Library.MessageBox.ShowMessage(".تاریخ سند خارج از محدوده سال مالی است", Class_Library.MessageBox.MessageDlgType.Warning)
            Return False
        End If
        Return True
    End Function

    Public Function ExistEMP() As Boolean
        Try
            Dim cmd As New SqlCommand("Select Count(*) From master..sysdatabases Where name = @Name", DBBase)
            cmd.Parameters.AddWithValue("@Name", "FentedorEMP")
            Return CInt(cmd.ExecuteScalar) > 0
        Catch
            Return False
        End Try
    End Function
#End Region

#Region " Numbers "
    ''' <summary>
    ''' شماره بعدی (بیشترین مقدار ستون + 1)
    ''' </summary>
    Public Function Max(ByVal Field As String, ByVal Table As String, ByVal Conn As SqlConnection) As String
        Return NextNo("Select Max(" & Field & ") From " & Table, Conn, Nothing)
    End Function

    Public Function Max(ByVal Field As String, ByVal Table As String, ByVal Where As String, ByVal Conn As SqlConnection) As String
        Return NextNo("Select Max(" & Field & ") From " & Table & IIf(Where = "", "", " Where " & Where), Conn, Nothing)
    End Function

    Public Function Max(ByVal Field As String, ByVal WhereField As String, ByVal WhereValue As String, ByVal Table As String, ByVal Conn As SqlConnection) As String
        Return NextNo("Select Max(" & Field & ") From " & Table & " Where " & WhereField & " = @Value", Conn, WhereValue)
    End Function

    ''' <summary>
    ''' شماره بعدی سند را برای کاربر رزرو می کند تا کاربر دیگری همان شماره را نگیرد؛
    ''' با ExitFromReserv آزاد می شود. رزروهای قدیمی تر از 30 دقیقه پاک می شوند.
    ''' </summary>
    Public Function Max(ByVal Field As String, ByVal Table As String, ByVal Kind As String, ByVal UserID As Object, ByVal WhereField As String, ByVal WhereValue As String) As String
        Dim cmd As New SqlCommand("Delete From ReservNo Where GetDate() > DATEADD(minute, 30, R_DateTime) ; " & _
            "Select Max(N) From (Select Max(" & Field & ") As N From " & Table & IIf(WhereField = "", "", " Where " & WhereField & " = @Value") & _
            " Union All Select Max(R_No) From ReservNo Where R_Kind = @Kind) As T", DBYear)
        cmd.Parameters.AddWithValue("@Value", WhereValue)
        cmd.Parameters.AddWithValue("@Kind", Kind)
        Dim o As Object = cmd.ExecuteScalar
        Dim no As Long = IIf(o Is Nothing OrElse o Is DBNull.Value, 0, o) + 1
        Dim ins As New SqlCommand("Insert Into ReservNo (R_Kind, R_No, R_User, R_DateTime) Values (@Kind, @No, @User, GetDate())", DBYear)
        ins.Parameters.AddWithValue("@Kind", Kind)
        ins.Parameters.AddWithValue("@No", no)
        ins.Parameters.AddWithValue("@User", UserID)
        ins.ExecuteNonQuery()
        Return no.ToString
    End Function

    Public Sub ExitFromReserv(ByVal Kind As String, ByVal No As Object)
        Dim cmd As New SqlCommand("Delete From ReservNo Where R_Kind = @Kind and R_No = @No and R_User = @User", DBYear)
        cmd.Parameters.AddWithValue("@Kind", Kind)
        cmd.Parameters.AddWithValue("@No", IIf(No Is Nothing, DBNull.Value, No))
        cmd.Parameters.AddWithValue("@User", sysLogin.UserID)
        Try
            cmd.ExecuteNonQuery()
        Catch
        End Try
    End Sub

    Private Function NextNo(ByVal sql As String, ByVal Conn As SqlConnection, ByVal Value As Object) As String
        Dim cmd As New SqlCommand(sql, Conn)
        If Value IsNot Nothing Then cmd.Parameters.AddWithValue("@Value", Value)
        Dim o As Object = cmd.ExecuteScalar
        If o Is Nothing OrElse o Is DBNull.Value Then Return "1"
        Return (CLng(o) + 1).ToString
    End Function

    ''' <summary>
    ''' بیشترین مقدار رشته ای یک ستون
    ''' </summary>
    Public Function MaxString(ByVal Field As String, ByVal Table As String, ByVal Conn As SqlConnection) As Object
        Dim cmd As New SqlCommand("Select Max(" & Field & ") From " & Table, Conn)
        Dim o As Object = cmd.ExecuteScalar
        If o Is Nothing OrElse o Is DBNull.Value Then Return ""
        Return o.ToString
    End Function
#End Region

#Region " Stock , Account "
    ''' <summary>
    ''' موجودی کالا در انبار (-1 یا خالی: همه انبارها) تا تاریخ (____/__/__ : تا آخر)
    ''' </summary>
    Public Function CalcMojodi(ByVal Kala As Object, ByVal Anbar As String, ByVal sDate As String) As Object
        Return ScalarOf("Select dbo.GetMojodi(@Kala, @Anbar, @Date)", Kala, Anbar, sDate)
    End Function

    ''' <summary>
    ''' آخرین قیمت خرید کالا
    ''' </summary>
    Public Function CalcLastKharid(ByVal Kala As Object, ByVal Anbar As String, ByVal sDate As String) As String
        Dim o As Object = ScalarOf("Select dbo.GetLastKharid(@Kala, @Anbar, @Date)", Kala, Anbar, sDate)
        Return IIf(o Is DBNull.Value, "0", o.ToString)
    End Function

    Private Function ScalarOf(ByVal sql As String, ByVal Kala As Object, ByVal Anbar As String, ByVal sDate As String) As Object
        Dim cmd As New SqlCommand(sql, DBYear)
        cmd.Parameters.AddWithValue("@Kala", Kala)
        cmd.Parameters.AddWithValue("@Anbar", IIf(Anbar Is Nothing OrElse Anbar = "", -1, Anbar))
        cmd.Parameters.AddWithValue("@Date", IIf(sDate Is Nothing OrElse sDate = "", "____/__/__", sDate))
        Dim o As Object = cmd.ExecuteScalar
        If o Is Nothing Then Return DBNull.Value
        Return o
    End Function

    ''' <summary>
    ''' مانده حساب (بدهکار - بستانکار) تا تاریخ؛ سند ExceptSanad (اگر صفر نباشد) حساب نمی شود.
    ''' </summary>
    Public Function MandeHesab(ByVal Acc As Object, ByVal sDate As String, ByVal ExceptSanad As Integer) As Object
        Dim cmd As New SqlCommand("Select IsNull(Sum(Bed - Bes), 0) From SanadITM Inner Join Sanad On Sanad.S_Sanad = SanadITM.S_Sanad " & _
            " Where Acc Like @Acc and S_Date <= @Date and SanadITM.S_Sanad <> @Sanad", DBYear)
        cmd.Parameters.AddWithValue("@Acc", IIf(Acc Is Nothing OrElse Acc Is DBNull.Value, "", Acc).ToString & "%")
        cmd.Parameters.AddWithValue("@Date", sDate)
        cmd.Parameters.AddWithValue("@Sanad", ExceptSanad)
        Return cmd.ExecuteScalar
    End Function
#End Region

End Module
