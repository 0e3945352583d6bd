-- الگوی پایگاه سال مالی (FentedorACC): جدول های مشترک حسابداری (گروه حساب، سرفصل حساب، سند و اقلام سند،
-- قفل ویرایش اسناد)، صف پیام کوتاه و روال های بخش سیستمی (012) که روی پایگاه سال اجرا می شوند.
-- پایگاه هر سال مالی با sys_CreateDB از همین الگو ساخته می شود؛ بخش های دیگر جدول های خود را در 21_ تا 26_ می افزایند.
CREATE DATABASE FentedorACC
GO
USE FentedorACC
GO

-- ==================== کدینگ حساب ها ====================
-- GH_Kind: 1 دارایی، 2 بدهی و سرمایه، 3 درآمد، 4 هزینه (3 و 4 گروه های سود و زیان).
IF OBJECT_ID(N'Goroh') IS NULL
CREATE TABLE Goroh (
    GH_Code int NOT NULL PRIMARY KEY,
    GH_Name nvarchar(50) NOT NULL,
    GH_Kind tinyint NOT NULL DEFAULT 1
)
GO
-- O_Acc: کد کل (2 رقم) + معین (2 رقم) + تفصیلی (4 رقم). O_Sub = 0 حساب بی زیرحساب؛ O_Kol، O_Moein و O_Tfzili
-- کد سطح های بالاتر حساب اند (حساب معین O_Moein دارد و تفصیلی O_Moein و O_Tfzili).
-- O_Kind: 1 صندوق، 2 بانک، 10 حساب کل اشخاص. O_InUsed: حساب به شخص یا کسورات و اضافات داده شده.
IF OBJECT_ID(N'Onvan') IS NULL
CREATE TABLE Onvan (
    O_Acc varchar(20) NOT NULL PRIMARY KEY,
    O_Name nvarchar(100) NOT NULL,
    O_Goroh int NULL REFERENCES Goroh (GH_Code),
    O_Kind tinyint NULL DEFAULT 0,
    O_Sub tinyint NOT NULL DEFAULT 0,
    O_Kol varchar(20) NULL,
    O_Moein varchar(20) NULL,
    O_Tfzili varchar(20) NULL,
    O_InUsed bit NOT NULL DEFAULT 0
)
GO

-- ==================== اسناد حسابداری ====================
-- S_Type: 'A' سند انبار، 'N' سند نقد و بانک، 'E' سند اختتامیه، تهی سند دستی.
IF OBJECT_ID(N'Sanad') IS NULL
CREATE TABLE Sanad (
    S_Sanad int NOT NULL PRIMARY KEY,
    S_Date char(10) NOT NULL,
    S_Type char(1) NULL,
    S_User int NULL,
    S_Markaz int NULL,
    S_DateU char(10) NULL,
    S_TimeU char(8) NULL
)
GO
-- اقلام سند: B_Bar بارنامه میدان بار، F_Factor برگه انبار، P_Payment و P_Kind برگه نقد و بانک،
-- ArzBed / ArzBes و A_Code مبلغ ارزی و نوع ارز.
IF OBJECT_ID(N'SanadITM') IS NULL
CREATE TABLE SanadITM (
    S_Sanad int NOT NULL REFERENCES Sanad (S_Sanad),
    Radif int NOT NULL,
    Acc varchar(20) NOT NULL REFERENCES Onvan (O_Acc) ON UPDATE CASCADE,
    Sharh nvarchar(250) NULL,
    Bed float NOT NULL DEFAULT 0,
    Bes float NOT NULL DEFAULT 0,
    B_Bar int NULL,
    F_Factor int NULL,
    P_Payment int NULL,
    P_Kind tinyint NULL,
    ArzBed float NULL,
    ArzBes float NULL,
    A_Code int NULL,
    PRIMARY KEY (S_Sanad, Radif)
)
GO

-- ==================== قفل ویرایش اسناد ====================
-- کاربری که سندی را در ویرایش دارد؛ ردیف های کهنه را برنامه با [DateTime] پاک می کند.
IF OBJECT_ID(N'InEditSanads') IS NULL
CREATE TABLE InEditSanads (
    S_Sanad int NOT NULL REFERENCES Sanad (S_Sanad) ON UPDATE CASCADE,
    [User] int NOT NULL,
    [DateTime] datetime NOT NULL DEFAULT GetDate()
)
GO
IF OBJECT_ID(N'InEditFactors') IS NULL
CREATE TABLE InEditFactors (
    F_Factor int NOT NULL,
    [User] int NOT NULL,
    [DateTime] datetime NOT NULL DEFAULT GetDate()
)
GO
IF OBJECT_ID(N'InEditPayments') IS NULL
CREATE TABLE InEditPayments (
    P1_No int NOT NULL,
    P1_Kind tinyint NOT NULL,
    [User] int NOT NULL,
    [DateTime] datetime NOT NULL DEFAULT GetDate()
)
GO

-- ==================== پیام کوتاه ====================
-- Type: 1 ارسال فوری، 2 ارسال در زمان SendDate / SendTime؛ Status: 0 ارسال نشده، 1 ارسال شده.
CREATE TABLE SMS (
    ID int IDENTITY(1, 1) NOT NULL PRIMARY KEY,
    CreateDate char(10) NULL,
    CreateTime nvarchar(11) NULL,
    Tel varchar(15) NOT NULL,
    txt nvarchar(max) NULL,
    Type tinyint NOT NULL DEFAULT 1,
    SendDate char(10) NULL,
    SendTime nvarchar(11) NULL,
    Status tinyint NOT NULL DEFAULT 0
)
GO

-- ==================== روال های بخش سیستمی ====================
-- شماره های جاافتاده یک نوع سند (بررسی توالی اسناد): از کمترین تا بیشترین شماره ستون @Column جدول @Table
-- با شرط @Where ('' یا متنی که با Where آغاز می شود). ستون نخست نتیجه شماره جاافتاده است.
CREATE PROCEDURE sys_TavaliAsnad @Table nvarchar(128), @Column nvarchar(128), @Where nvarchar(1000)
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @Sql nvarchar(2000), @No int, @Max int
    CREATE TABLE #No (No int NOT NULL)
    CREATE TABLE #Tavali (No int NOT NULL)
    SET @Sql = N'INSERT INTO #No (No) SELECT ' + @Column + N' FROM ' + @Table + N' ' + @Where
    EXEC (@Sql)
    SELECT @No = Min(No), @Max = Max(No) FROM #No
    WHILE @No < @Max
    BEGIN
        IF NOT EXISTS (SELECT * FROM #No WHERE No = @No)
            INSERT INTO #Tavali (No) VALUES (@No)
        SET @No = @No + 1
    END
    SELECT No FROM #Tavali ORDER BY No
END
GO
-- جابجایی کدینگ: هر دو کد در کدینگ هست (sysMoveCoding کد تازه را هم می خواهد) و خود سطر کدینگ @Table دست نمی خورد؛
-- کد @OldCode در ستون هایی از اسناد، چک ها، انبار، فاکتورها، اشخاص و نقد و بانک که آن را به کار برده اند به
-- @NewCode تغییر می کند (پیام فراخوان). ستون های شناسنامه خود کد (MoshtariTkmili، Tashaboh، تحلیل خود کالا در
-- KalaT) جابجا نمی شوند. فراخوان مشتری پس از جابجایی حساب، M_Acc مشتری کد قدیم را به حساب خودش برمی گرداند.
-- (ستونی که نیست کنار گذاشته می شود.)
CREATE PROCEDURE sys_MoveCoding @Table nvarchar(128), @Column nvarchar(128), @OldCode nvarchar(50), @NewCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @Sql nvarchar(2000), @i int, @n int, @T nvarchar(128), @C nvarchar(128)
    CREATE TABLE #Ref (ID int IDENTITY(1, 1) NOT NULL, T nvarchar(128) NOT NULL, C nvarchar(128) NOT NULL)
    IF @Table = N'Onvan'
    BEGIN
        INSERT INTO #Ref (T, C) VALUES (N'SanadITM', N'Acc')
        INSERT INTO #Ref (T, C) VALUES (N'Moshtari', N'M_Acc')
        INSERT INTO #Ref (T, C) VALUES (N'KAFactor', N'KA_Acc')
        INSERT INTO #Ref (T, C) VALUES (N'Check', N'C_Hesab')
        INSERT INTO #Ref (T, C) VALUES (N'Check', N'C_Hesab2')
        INSERT INTO #Ref (T, C) VALUES (N'Payment1', N'P1_Acc1')
        INSERT INTO #Ref (T, C) VALUES (N'Payment1', N'P1_Acc2')
        INSERT INTO #Ref (T, C) VALUES (N'Payment2', N'P2_Acc')
        INSERT INTO #Ref (T, C) VALUES (N'Payment2', N'P2_Acc2')
        INSERT INTO #Ref (T, C) VALUES (N'Factor1', N'F_AccAnbar')
        INSERT INTO #Ref (T, C) VALUES (N'Factor1', N'F_AccKosorat')
        INSERT INTO #Ref (T, C) VALUES (N'Factor1', N'F_AccEzafat')
        INSERT INTO #Ref (T, C) VALUES (N'Ghest', N'GH_VAMACC')
        SET @i = 1
        WHILE @i <= 20
        BEGIN
            INSERT INTO #Ref (T, C) VALUES (N'Anbar', N'A_Acc' + Convert(nvarchar(2), @i))
            SET @i = @i + 1
        END
    END
    IF @Table = N'Kala'
    BEGIN
        INSERT INTO #Ref (T, C) VALUES (N'Factor2', N'FK_Kala')
        INSERT INTO #Ref (T, C) VALUES (N'KalaM', N'KM_Code')
        INSERT INTO #Ref (T, C) VALUES (N'KalaT', N'T_KalaITM')
        INSERT INTO #Ref (T, C) VALUES (N'Sefaresh2', N'S2_Kala')
        INSERT INTO #Ref (T, C) VALUES (N'Bar1', N'B_Kala')
    END
    IF @Table = N'Moshtari'
    BEGIN
        INSERT INTO #Ref (T, C) VALUES (N'Factor1', N'F_Moshtari')
        INSERT INTO #Ref (T, C) VALUES (N'Payment1', N'P1_Moshtari')
        INSERT INTO #Ref (T, C) VALUES (N'Ghest', N'GH_Moshtari')
        INSERT INTO #Ref (T, C) VALUES (N'Bar1', N'B_Prsn')
        INSERT INTO #Ref (T, C) VALUES (N'Bar2', N'B2_Moshtari')
    END
    SELECT @n = Max(ID) FROM #Ref
    SET @i = 1
    WHILE @i <= @n
    BEGIN
        SELECT @T = T, @C = C FROM #Ref WHERE ID = @i
        IF COL_LENGTH(@T, @C) IS NOT NULL
        BEGIN
            SET @Sql = N'UPDATE [' + @T + N'] SET ' + @C + N' = @NewCode WHERE ' + @C + N' = @OldCode'
            EXEC sp_executesql @Sql, N'@OldCode nvarchar(50), @NewCode nvarchar(50)', @OldCode, @NewCode
        END
        SET @i = @i + 1
    END
END
GO
