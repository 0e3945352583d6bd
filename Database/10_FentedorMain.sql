-- پایگاه پایه (سیستمی) برنامه: شرکت ها، دفاتر، سال های مالی، کاربران، مراکز، ارزها، بانک ها،
-- دفترچه تلفن، مناسبت ها، تنظیمات چاپ و منوی برنامه؛ با روال های ساخت، فراخوانی و حذف پایگاه سال مالی.
-- نام ستون ها و ترتیب آنها همان است که برنامه در دستورهایش می نویسد یا با شماره می خواند.
CREATE DATABASE FentedorMain
GO
USE FentedorMain
GO

-- ==================== شرکت، دفتر و سال مالی ====================
-- sysChoseYear مقدار C_Economy، C_Key، C_Web و C_Mali را در رشته می ریزد؛ تهی نباید باشند.
CREATE TABLE SysCompany (
    C_ID int NOT NULL PRIMARY KEY,
    C_Name nvarchar(100) NOT NULL UNIQUE,
    C_Economy nvarchar(30) NOT NULL DEFAULT N'',
    C_Sabt nvarchar(30) NOT NULL DEFAULT N'',
    C_Address nvarchar(200) NOT NULL DEFAULT N'',
    C_City nvarchar(50) NOT NULL DEFAULT N'',
    C_Ostan nvarchar(50) NOT NULL DEFAULT N'',
    C_Post nvarchar(20) NOT NULL DEFAULT N'',
    C_Tel nvarchar(50) NOT NULL DEFAULT N'',
    C_Meli nvarchar(30) NOT NULL DEFAULT N'',
    C_Key nvarchar(50) NOT NULL DEFAULT N'',
    C_Web nvarchar(100) NOT NULL DEFAULT N'',
    C_Mali nvarchar(50) NOT NULL DEFAULT N''
)
GO
-- شماره دفتر را sys_Ins2Daftar می دهد (بیشترین شماره + 1).
CREATE TABLE SysDaftar (
    D_ID int NOT NULL PRIMARY KEY,
    D_Name nvarchar(30) NOT NULL UNIQUE
)
GO
-- هر سال مالی یک دفتر یک ردیف؛ ردیف تکراری خطای 2627 می دهد که dlgSysChoseYear آن را ثبت شده می گیرد.
-- Y_Flag: بسته شدن سال؛ Y_FirstSanad / Y_LastSanad: شماره اسناد افتتاحیه و اختتامیه.
CREATE TABLE SysYear (
    Y_Year int NOT NULL,
    Y_Daftar int NOT NULL REFERENCES SysDaftar (D_ID),
    Y_Company int NOT NULL REFERENCES SysCompany (C_ID),
    Y_DateF char(10) NOT NULL,
    Y_DateE char(10) NOT NULL,
    Y_DBName nvarchar(128) NOT NULL,
    Y_Flag bit NOT NULL DEFAULT 0,
    Y_FirstSanad int NULL,
    Y_LastSanad int NULL,
    Y_Maliat float NULL,
    Y_Avarez float NULL,
    PRIMARY KEY (Y_Daftar, Y_Year)
)
GO

-- ==================== کاربران ====================
-- U_Kind: 0 کاربر، 1 کاربر ارشد، 2 مدیر ارشد، 3 میهمان (ترتیب cmbType در sysUserAccess).
-- U_Ramz: Functions.Encrypt(رمز) و برای رمز خالی Encrypt(BlankPass(نام)).
-- U_HGD: شماره های SystemObjects که کاربر به آنها دسترسی دارد، با فاصله از هم (TreeViewControl.CheckedTags).
CREATE TABLE [User] (
    U_No int IDENTITY(1, 1) NOT NULL PRIMARY KEY,
    U_Name nvarchar(20) NOT NULL UNIQUE,
    U_Ramz nvarchar(150) NOT NULL,
    U_Kind tinyint NOT NULL DEFAULT 0,
    U_Add bit NOT NULL DEFAULT 0,
    U_Dele bit NOT NULL DEFAULT 0,
    U_Esla bit NOT NULL DEFAULT 0,
    U_List bit NOT NULL DEFAULT 0,
    U_Add_DB bit NOT NULL DEFAULT 0,
    U_Del_DB bit NOT NULL DEFAULT 0,
    U_TimeF nvarchar(10) NOT NULL DEFAULT N'00:00',
    U_TimeE nvarchar(10) NOT NULL DEFAULT N'23:59',
    U_DateL nvarchar(10) NOT NULL DEFAULT N'____/__/__',
    U_HGD nvarchar(max) NULL,
    U_Active bit NOT NULL DEFAULT 1
)
GO
-- حذف کاربر (sysUserAccess) ردیف های شرکت های او را هم می برد.
CREATE TABLE UserCompany (
    U_No int NOT NULL REFERENCES [User] (U_No) ON DELETE CASCADE,
    C_ID int NOT NULL REFERENCES SysCompany (C_ID),
    PRIMARY KEY (U_No, C_ID)
)
GO

-- ==================== جدول های پایه مشترک ====================
CREATE TABLE Markaz (
    Z_Code int NOT NULL PRIMARY KEY,
    Z_Name nvarchar(50) NOT NULL,
    Z_Flag bit NOT NULL DEFAULT 1
)
GO
CREATE TABLE Arz (
    A_Code int NOT NULL PRIMARY KEY,
    A_Name nvarchar(30) NOT NULL,
    A_Symbol nvarchar(10) NULL
)
GO
CREATE TABLE Bank (
    BA_Code int NOT NULL PRIMARY KEY,
    BA_Name nvarchar(50) NOT NULL
)
GO
-- یادداشت روزانه (misReminder): Date به شکل yy/mm/dd و [User] = -1 برای همه کاربران.
CREATE TABLE NoteBook (
    [Date] char(8) NOT NULL,
    [User] int NOT NULL DEFAULT -1,
    Note nvarchar(max) NULL
)
GO

-- ==================== دفترچه تلفن ====================
-- ستون نخست GrpID است (dlgSysPhoneBook آن را با Item(0) می خواند)؛ Name کلید ویرایش و حذف است
-- و درج تکراری (strMoshtaris) به ویرایش می رود. GrpID = 0 یعنی بیرون از گروه ها.
CREATE TABLE Phone (
    GrpID int NOT NULL DEFAULT 0,
    Name nvarchar(50) NOT NULL PRIMARY KEY,
    Tel1 nvarchar(15) NULL,
    Tel2 nvarchar(15) NULL,
    Tel3 nvarchar(15) NULL,
    Tel4 nvarchar(15) NULL,
    Mobile nvarchar(15) NULL,
    Mobile2 nvarchar(15) NULL,
    Address nvarchar(100) NULL,
    Post nvarchar(10) NULL,
    Email nvarchar(70) NULL,
    Tel_SMS bit NULL
)
GO
-- شماره گروه را برنامه می دهد (بیشترین + 1)؛ Ref = 0 گروه ریشه.
CREATE TABLE PhoneGrp (
    ID int NOT NULL PRIMARY KEY,
    Ref int NOT NULL DEFAULT 0,
    Title nvarchar(50) NOT NULL
)
GO

-- ==================== تقویم ====================
-- C_Type: SH شمسی، GH قمری، MI میلادی؛ C_Date به شکل MM/DD.
CREATE TABLE Calendar (
    C_Type char(2) NOT NULL,
    C_Date char(5) NOT NULL,
    C_Vacation bit NOT NULL DEFAULT 0,
    C_MainMsg nvarchar(100) NULL,
    C_Msg nvarchar(250) NULL,
    PRIMARY KEY (C_Type, C_Date)
)
GO
-- اختلاف روز شمسی و قمری از تاریخ D_Date به بعد؛ dlgSysDateDiff همه را پاک و دوباره درج می کند.
CREATE TABLE DateDiff (
    D_Date char(10) NOT NULL PRIMARY KEY,
    D_Diff int NOT NULL DEFAULT 0
)
GO

-- ==================== چاپ چک ====================
-- یک ردیف برای هر بانک (C_Id = کد بانک، ستون نخست). اندازه ها به میلی متر.
CREATE TABLE PrintCheck (
    C_Id int NOT NULL PRIMARY KEY,
    RDate float NULL,
    LDate float NULL,
    RstMab float NULL,
    LstMab float NULL,
    LnmMab float NULL,
    RnmMab float NULL,
    Rbabt float NULL,
    Lbabt float NULL,
    wo_Write bit NOT NULL DEFAULT 0,
    Toman bit NOT NULL DEFAULT 0,
    Tram bit NOT NULL DEFAULT 0,
    Resid bit NOT NULL DEFAULT 0,
    Negative bit NOT NULL DEFAULT 0,
    FontName nvarchar(50) NULL,
    FontSize float NULL,
    FontStyle int NULL,
    mDate bit NULL,
    RmDate float NULL,
    LmDate float NULL,
    REn float NULL,
    LEn float NULL,
    Eng bit NULL,
    RBackWirte float NULL,
    LBackWirte float NULL,
    Width float NULL,
    Height float NULL
)
GO

-- ==================== تنظیمات ====================
-- تنظیمات چاپ و ورود اطلاعات برای هر نوع کاربر (PM_UserKind = U_Kind) و هر بخش:
-- PM_Kind 0 حسابداری (Prn_Msg.rowAcc)، 1 انبار (rowStr)، 2 نقد و بانک (rowCbn)، 3 حقوق (rowEMP).
-- PM_FAnbar و PM_FMshtri (انبار و مشتری پیش فرض فاکتور) از ردیف نخست خوانده می شوند.
CREATE TABLE Prn_Msg (
    PM_Kind tinyint NOT NULL,
    PM_UserKind tinyint NOT NULL,
    PM_Name nvarchar(20) NULL,
    PM_up_txt nvarchar(max) NULL,
    PM_dn_txt nvarchar(max) NULL,
    PM_up_yes bit NOT NULL DEFAULT 0,
    PM_dn_yes bit NOT NULL DEFAULT 0,
    PM_up_All bit NOT NULL DEFAULT 0,
    PM_up_F bit NOT NULL DEFAULT 0,
    PM_dn_All bit NOT NULL DEFAULT 0,
    PM_dn_L bit NOT NULL DEFAULT 0,
    PM_Title bit NOT NULL DEFAULT 1,
    PM_Big bit NOT NULL DEFAULT 0,
    PM_First bit NOT NULL DEFAULT 0,
    PM_Page bit NOT NULL DEFAULT 0,
    PM_Line tinyint NOT NULL DEFAULT 0,
    PM_F1 bit NOT NULL DEFAULT 0,
    PM_F2 bit NOT NULL DEFAULT 0,
    PM_F3 bit NOT NULL DEFAULT 0,
    PM_F4 bit NOT NULL DEFAULT 0,
    PM_F5 bit NOT NULL DEFAULT 0,
    PM_F6 bit NOT NULL DEFAULT 0,
    PM_F7 bit NOT NULL DEFAULT 0,
    PM_F8 bit NOT NULL DEFAULT 0,
    PM_F9 bit NOT NULL DEFAULT 0,
    PM_F10 bit NOT NULL DEFAULT 0,
    PM_F11 bit NOT NULL DEFAULT 0,
    PM_F12 bit NOT NULL DEFAULT 0,
    PM_F13 bit NOT NULL DEFAULT 0,
    PM_F14 bit NOT NULL DEFAULT 0,
    PM_F15 bit NOT NULL DEFAULT 0,
    PM_F16 bit NOT NULL DEFAULT 0,
    PM_F17 bit NOT NULL DEFAULT 0,
    PM_F18 bit NOT NULL DEFAULT 0,
    PM_F19 bit NOT NULL DEFAULT 0,
    PM_F20 bit NOT NULL DEFAULT 0,
    PM_F21 bit NOT NULL DEFAULT 0,
    PM_F22 bit NOT NULL DEFAULT 0,
    PM_F23 bit NOT NULL DEFAULT 0,
    PM_F24 bit NOT NULL DEFAULT 0,
    PM_F25 bit NOT NULL DEFAULT 0,
    PM_F26 bit NOT NULL DEFAULT 0,
    PM_F27 bit NOT NULL DEFAULT 0,
    PM_F28 bit NOT NULL DEFAULT 0,
    PM_F29 bit NOT NULL DEFAULT 0,
    PM_F30 bit NOT NULL DEFAULT 0,
    PM_F31 bit NOT NULL DEFAULT 0,
    PM_F32 bit NOT NULL DEFAULT 0,
    PM_F33 bit NOT NULL DEFAULT 0,
    PM_F34 bit NOT NULL DEFAULT 0,
    PM_F35 bit NOT NULL DEFAULT 0,
    PM_F36 bit NOT NULL DEFAULT 0,
    PM_F37 bit NOT NULL DEFAULT 0,
    PM_F38 bit NOT NULL DEFAULT 0,
    PM_F39 bit NOT NULL DEFAULT 0,
    PM_F40 bit NOT NULL DEFAULT 0,
    PM_F41 bit NOT NULL DEFAULT 0,
    PM_FAnbar int NULL,
    PM_FMshtri int NULL,
    PRIMARY KEY (PM_Kind, PM_UserKind)
)
GO
-- اجزای شرح سند خودکار برای هر نوع برگه (tbl)؛ ردیف 'D' (برگه دریافت) را sysOptions می خواند.
CREATE TABLE SharhExport (
    tbl nvarchar(5) NOT NULL PRIMARY KEY,
    chk1 bit NOT NULL DEFAULT 0,
    chk2 bit NOT NULL DEFAULT 0,
    chk3 bit NOT NULL DEFAULT 0,
    chk4 bit NOT NULL DEFAULT 0,
    chk5 bit NOT NULL DEFAULT 0,
    chk6 bit NOT NULL DEFAULT 0,
    chk7 bit NOT NULL DEFAULT 0
)
GO
-- KindVahed: تعداد واحدهای کالا (1 تا 3)، رقم های اعشار مقدار (K_RGHM) و مبلغ (K_Float)، صدور خودکار سند (K_Auto).
CREATE TABLE KindVahed (
    K_Vahed tinyint NOT NULL DEFAULT 1,
    K_RGHM tinyint NOT NULL DEFAULT 0,
    K_Float tinyint NOT NULL DEFAULT 0,
    K_Auto bit NOT NULL DEFAULT 1
)
GO

-- ==================== منو ====================
-- Ref = 0 سرشاخه؛ Object_Type: 'Title'، 'Input'، 'Report'، 'Operation' یا '-' (جداکننده).
-- Object_Name نام کلاس فرم با آرگومان سازنده اش و SystemName نام اسمبلی بخش است ('PRG' فقط برای مدیر).
CREATE TABLE SystemObjects (
    ObjectID int NOT NULL PRIMARY KEY,
    Ref int NOT NULL DEFAULT 0,
    txt nvarchar(100) NOT NULL,
    Object_Name nvarchar(100) NULL,
    Object_Type nvarchar(20) NOT NULL,
    SystemName nvarchar(20) NULL
)
GO

-- ==================== ثبت برنامه ====================
CREATE TABLE VKALA (
    VA_Reg2 nvarchar(100) NULL,
    VA_Reg4 nvarchar(100) NULL
)
GO

-- ==================== روال ها ====================
-- دفتر تازه؛ شماره دفتر برمی گردد.
CREATE PROCEDURE sys_Ins2Daftar @name nvarchar(30)
AS
BEGIN
    DECLARE @ID int
    SELECT @ID = Max(D_ID) FROM SysDaftar
    SET @ID = Coalesce(@ID, 0) + 1
    INSERT INTO SysDaftar (D_ID, D_Name) VALUES (@ID, @name)
    RETURN @ID
END
GO
CREATE PROCEDURE sys_Ins2Year @daftar int, @year int, @datef char(10), @dateE char(10), @Company int, @DBName nvarchar(128)
AS
BEGIN
    INSERT INTO SysYear (Y_Year, Y_Daftar, Y_Company, Y_DateF, Y_DateE, Y_DBName, Y_Flag)
        VALUES (@year, @daftar, @Company, @datef, @dateE, @DBName, 0)
END
GO
-- پایگاه سال مالی از الگوی FentedorACC ساخته می شود: پشتیبان الگو در پوشه فایل FentedorMain_Data.mdf
-- با نام FentedorACC.bak و بازیابی آن به نام تازه.
CREATE PROCEDURE sys_CreateDB @DBName nvarchar(128)
AS
BEGIN
    DECLARE @Dir nvarchar(260), @Disk nvarchar(260), @Data nvarchar(260), @Log nvarchar(260), @Sql nvarchar(1000)
    SELECT @Dir = SubString(filename, 1, CharIndex(N'fentedormain_data.mdf', Lower(filename)) - 1)
        FROM master..sysdatabases WHERE name = N'FentedorMain'
    SET @Disk = @Dir + N'FentedorACC.bak'
    SET @Data = @Dir + @DBName + N'_Data.mdf'
    SET @Log = @Dir + @DBName + N'_Log.ldf'
    BACKUP DATABASE FentedorACC TO DISK = @Disk WITH INIT
    SET @Sql = N'RESTORE DATABASE [' + Replace(@DBName, N']', N']]') + N'] FROM DISK = @Disk ' +
        N'WITH MOVE N''FentedorACC'' TO @Data, MOVE N''FentedorACC_log'' TO @Log'
    EXEC sp_executesql @Sql, N'@Disk nvarchar(260), @Data nvarchar(260), @Log nvarchar(260)', @Disk, @Data, @Log
END
GO
-- پایگاه سال مالی اگر هست خطا (مانند پیوست پایگاهی که هست)، تا فراخوان بگوید سال هست؛ وگرنه خطا، تا فراخوان آن را بسازد.
CREATE PROCEDURE sys_AttachDB @dbName nvarchar(128)
AS
BEGIN
    IF EXISTS (SELECT * FROM master..sysdatabases WHERE name = @dbName)
        RAISERROR (N'پایگاه اطلاعات سال مالی وجود دارد.', 16, 1)
    ELSE
        RAISERROR (N'پایگاه اطلاعات سال مالی وجود ندارد.', 16, 1)
END
GO
-- حذف پایگاه سال مالی؛ پایگاهی که سند حسابداری دارد حذف نمی شود (خطای 50000).
CREATE PROCEDURE sys_DropDB @DBName nvarchar(128)
AS
BEGIN
    DECLARE @Sql nvarchar(1000), @Count int
    IF NOT EXISTS (SELECT * FROM master..sysdatabases WHERE name = @DBName)
        RETURN
    SET @Sql = N'SELECT @Count = Count(*) FROM [' + @DBName + N']..Sanad'
    EXEC sp_executesql @Sql, N'@Count int OUTPUT', @Count OUTPUT
    IF @Count > 0
    BEGIN
        RAISERROR (N'پایگاه اطلاعات سال مالی دارای سند است.', 16, 1)
        RETURN
    END
    SET @Sql = N'DROP DATABASE [' + @DBName + N']'
    EXEC (@Sql)
END
GO
