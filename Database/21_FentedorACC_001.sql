-- بخش انبار (001): جدول ها، تابع ها و روال های الگوی پایگاه سال مالی که این بخش به کار می برد.
-- جدول های مشترک با محافظ ساخته می شوند و ستون هایی که بخش های دیگر می خوانند هم در آنها هست.
-- ترتیب ستون ها همان ترتیبی است که برنامه بی نام ستون درج می کند یا با شماره می خواند.
USE FentedorACC
GO

-- ==================== کالا و انبار ====================
IF OBJECT_ID(N'GorohK') IS NULL
CREATE TABLE GorohK (
    GK_Code int NOT NULL PRIMARY KEY,
    GK_Name nvarchar(30) NOT NULL UNIQUE,
    GK_inKharid bit NULL,
    GK_inForosh bit NULL,
    GK_inKhadmat bit NULL
)
GO
IF OBJECT_ID(N'Vahed') IS NULL
CREATE TABLE Vahed (
    V_Code int NOT NULL PRIMARY KEY,
    V_Name nvarchar(20) NOT NULL UNIQUE,
    V_Mali bit NULL
)
GO
IF OBJECT_ID(N'Anbar') IS NULL
CREATE TABLE Anbar (
    A_Code int NOT NULL PRIMARY KEY,
    A_Name nvarchar(30) NOT NULL UNIQUE,
    A_NameA nvarchar(30) NULL,
    A_Flag bit NULL DEFAULT 1,
    A_Acc1 varchar(8) NULL,
    A_Acc2 varchar(8) NULL,
    A_Acc3 varchar(8) NULL,
    A_Acc6 varchar(8) NULL,
    A_Acc7 varchar(8) NULL,
    A_Acc9 varchar(8) NULL,
    A_Acc10 varchar(8) NULL,
    A_Acc12 varchar(8) NULL,
    A_Acc14 varchar(8) NULL,
    A_Acc16 varchar(8) NULL,
    A_Acc19 varchar(8) NULL,
    A_Acc22 varchar(8) NULL,
    A_Acc24 varchar(8) NULL
)
GO
IF OBJECT_ID(N'Kala') IS NULL
CREATE TABLE Kala (
    K_Code int NOT NULL PRIMARY KEY,
    K_Goroh int NOT NULL REFERENCES GorohK (GK_Code),
    K_Name nvarchar(60) NOT NULL UNIQUE,
    K_Mali nvarchar(20) NULL,
    K_Vahed nvarchar(25) NULL,
    K_VahedKoli nvarchar(25) NULL,
    K_Zarib float NULL DEFAULT 0,
    K_Arz int NULL,
    K_ArzMab float NULL,
    K_MinF float NULL,
    K_MaxF float NULL,
    K_ForoshH float NULL,
    K_ForoshM float NULL,
    K_ForoshN float NULL,
    K_ForoshMd float NULL,
    K_ForoshMsrf float NULL,
    K_Omde float NULL,
    K_Fani nvarchar(30) NULL,
    K_Fani2 nvarchar(30) NULL,
    K_Log bit NULL DEFAULT 1,
    K_NameL nvarchar(60) NULL,
    K_Sharh nvarchar(200) NULL,
    K_Vazn float NULL,
    K_Barcode varchar(40) NULL,
    K_IsBarcode bit NULL DEFAULT 1,
    K_Darsad float NULL,
    K_Porsant float NULL,
    K_FMonth1 float NULL,
    K_FMonth2 float NULL,
    K_FMonth3 float NULL,
    K_FMonth4 float NULL,
    K_FMonth5 float NULL,
    K_FMonth6 float NULL,
    K_FMonth7 float NULL,
    K_FMonth8 float NULL,
    K_FMonth9 float NULL,
    K_FMonth10 float NULL,
    K_FMonth11 float NULL,
    K_FMonth12 float NULL,
    K_AvarezIs bit NULL DEFAULT 0,
    K_Avarez float NULL,
    K_MaliatIs bit NULL DEFAULT 0,
    K_Maliat float NULL,
    K_Pic image NULL,
    K_Tolid float NULL,
    K_HTolid float NULL,
    K_Sarbar float NULL,
    K_HTmam float NULL
)
GO
IF OBJECT_ID(N'KalaM') IS NULL
CREATE TABLE KalaM (
    KM_Code int NOT NULL REFERENCES Kala (K_Code) ON UPDATE CASCADE,
    KM_Anbar int NOT NULL REFERENCES Anbar (A_Code),
    KM_Moj float NULL DEFAULT 0,
    KM_MojKol float NULL DEFAULT 0,
    KM_Arzesh float NULL DEFAULT 0,
    KM_Sefaresh float NULL DEFAULT 0,
    KM_MinMoj float NULL DEFAULT 0,
    KM_MaxMoj float NULL DEFAULT 0,
    KM_Radif nvarchar(30) NULL,
    KM_ArzArzesh float NULL,
    KM_KindArz int NULL,
    KM_EndMoj float NULL,
    KM_EndMojKol float NULL,
    KM_EndArzesh float NULL,
    KM_LastArzesh float NULL,
    KM_Shomaresh float NULL,
    PRIMARY KEY (KM_Code, KM_Anbar)
)
GO
IF OBJECT_ID(N'KalaT') IS NULL
CREATE TABLE KalaT (
    T_Kala int NOT NULL,
    T_Radif int NOT NULL,
    T_KalaITM int NULL,
    T_Num float NULL,
    T_Mab float NULL,
    PRIMARY KEY (T_Kala, T_Radif)
)
GO
IF OBJECT_ID(N'GorohT') IS NULL
CREATE TABLE GorohT (
    T_Code int NOT NULL PRIMARY KEY,
    T_Name nvarchar(40) NOT NULL UNIQUE
)
GO
IF OBJECT_ID(N'Tashaboh') IS NULL
CREATE TABLE Tashaboh (
    T_Code int NOT NULL REFERENCES GorohT (T_Code),
    K_Code int NOT NULL,
    PRIMARY KEY (T_Code, K_Code)
)
GO

-- ==================== اشخاص ====================
IF OBJECT_ID(N'Mantagh') IS NULL
CREATE TABLE Mantagh (
    Code_Mantagh int NOT NULL PRIMARY KEY,
    Name_Mantagh nvarchar(30) NOT NULL UNIQUE
)
GO
IF OBJECT_ID(N'GorohM') IS NULL
CREATE TABLE GorohM (
    GM_Code int NOT NULL PRIMARY KEY,
    GM_Name nvarchar(30) NOT NULL UNIQUE,
    GM_inKharid bit NULL,
    GM_inForosh bit NULL,
    GM_inPosnt bit NULL
)
GO
IF OBJECT_ID(N'Moshtari') IS NULL
CREATE TABLE Moshtari (
    M_Code int NOT NULL PRIMARY KEY,
    M_Goroh int NULL REFERENCES GorohM (GM_Code),
    M_Name nvarchar(300) NOT NULL,
    M_Atbar float NULL DEFAULT 0,
    M_Tel1 varchar(15) NULL,
    M_Tel2 varchar(15) NULL,
    M_Mobil varchar(11) NULL,
    M_Tel3 varchar(15) NULL,
    M_Tel4 varchar(15) NULL,
    M_Mobile2 varchar(11) NULL,
    M_Meli varchar(30) NULL,
    M_Economy nvarchar(50) NULL,
    M_Sabt nvarchar(20) NULL,
    M_Log bit NULL DEFAULT 1,
    M_LogHsab bit NULL DEFAULT 1,
    M_TelSMS tinyint NULL DEFAULT 0,
    M_Kol varchar(2) NULL,
    M_Moein varchar(2) NULL,
    M_Tfzili varchar(4) NULL,
    M_Acc varchar(8) NULL,
    M_Address nvarchar(100) NULL,
    M_Hmkar tinyint NULL DEFAULT 0,
    M_Lan int NULL,
    M_NameL nvarchar(30) NULL,
    M_Onvan int NULL,
    M_City nvarchar(30) NULL,
    M_Ostan nvarchar(30) NULL,
    M_Post nvarchar(20) NULL,
    M_Email nvarchar(50) NULL,
    M_Txt nvarchar(max) NULL,
    M_Pic image NULL,
    M_Modir tinyint NULL DEFAULT 0,
    M_CodeMantagh int NULL
)
GO
IF OBJECT_ID(N'MoshtariTkmili') IS NULL
CREATE TABLE MoshtariTkmili (
    M_CodeM int NOT NULL PRIMARY KEY,
    M_Father nvarchar(30) NULL,
    M_Tavalod nvarchar(10) NULL,
    M_Sadere nvarchar(30) NULL,
    M_Shnasnameh nvarchar(20) NULL,
    M_AddressMnzl nvarchar(100) NULL,
    M_AddressKar nvarchar(100) NULL,
    M_Vsighe char(1) NULL,
    M_DateFirst char(10) NULL,
    M_DateEnd char(10) NULL,
    M_Zmn1 nvarchar(40) NULL,
    M_Zmn1CodeMli varchar(30) NULL,
    M_Zmn1Tel varchar(15) NULL,
    M_Zmn1Address nvarchar(100) NULL,
    M_Zmn1Vsighe char(1) NULL,
    M_Zmn2 nvarchar(40) NULL,
    M_Zmn2CodeMli varchar(30) NULL,
    M_Zmn2Tel varchar(15) NULL,
    M_Zmn2Address nvarchar(100) NULL,
    M_Zmn2Vsighe char(1) NULL,
    M_Zmn3 nvarchar(40) NULL,
    M_Zmn3CodeMli varchar(30) NULL,
    M_Zmn3Tel varchar(15) NULL,
    M_Zmn3Address nvarchar(100) NULL,
    M_Zmn3Vsighe char(1) NULL
)
GO

-- ==================== کسورات و اضافات، اسناد انبار، سفارش ====================
IF OBJECT_ID(N'KAFactor') IS NULL
CREATE TABLE KAFactor (
    KA_Factor int NOT NULL PRIMARY KEY,
    KA_Name nvarchar(30) NOT NULL UNIQUE,
    KA_Kind bit NULL,
    KA_Darsad float NULL,
    KA_Sabet float NULL,
    KA_Acc varchar(8) NULL
)
GO
IF OBJECT_ID(N'Factor1') IS NULL
CREATE TABLE Factor1 (
    F_Factor int NOT NULL PRIMARY KEY,
    F_No int NOT NULL,
    F_Kind int NOT NULL,
    F_Date char(10) NULL,
    F_Anbar int NULL REFERENCES Anbar (A_Code),
    F_Anbar2 int NULL,
    F_Moshtari int NULL,
    F_Porsant int NULL,
    F_Mrkaz int NULL,
    F_Mab float NULL DEFAULT 0,
    F_MabKol float NULL DEFAULT 0,
    F_MabPorsant float NULL DEFAULT 0,
    F_Kosor float NULL DEFAULT 0,
    F_Ezafat float NULL DEFAULT 0,
    F_Maliat float NULL DEFAULT 0,
    F_Avarez float NULL DEFAULT 0,
    F_AccAnbar varchar(8) NULL,
    F_AccKosorat varchar(8) NULL,
    F_AccEzafat varchar(8) NULL,
    F_NoPay int NULL,
    F_KindPay int NULL,
    F_Serial nvarchar(20) NULL,
    F_User int NULL,
    F_DateU char(10) NULL,
    F_TimeU varchar(8) NULL,
    F_Print int NULL DEFAULT 0,
    F_DriverName nvarchar(50) NULL,
    F_Sanad int NULL
)
GO
IF OBJECT_ID(N'Factor2') IS NULL
CREATE TABLE Factor2 (
    FK_Factor int NOT NULL REFERENCES Factor1 (F_Factor) ON DELETE CASCADE,
    FK_Radif int NOT NULL,
    FK_Kala int NOT NULL,
    FK_Sharh nvarchar(100) NULL,
    FK_Num float NULL DEFAULT 0,
    FK_NumKoli float NULL DEFAULT 0,
    FK_Tdad float NULL,
    FK_Mab float NULL DEFAULT 0,
    FK_Arz float NULL,
    FK_Arze float NULL,
    FK_KindArz int NULL,
    FK_Tol float NULL,
    FK_V bit NULL,
    FK_Modat int NULL,
    FK_Kdarsad float NULL,
    FK_Maliat float NULL,
    FK_Avarez float NULL,
    PRIMARY KEY (FK_Factor, FK_Radif)
)
GO
IF OBJECT_ID(N'KAFactorL') IS NULL
CREATE TABLE KAFactorL (
    L_Factor int NOT NULL REFERENCES Factor1 (F_Factor) ON DELETE CASCADE,
    L_KA int NOT NULL REFERENCES KAFactor (KA_Factor),
    L_Darsad float NULL,
    L_Sabet float NULL,
    PRIMARY KEY (L_Factor, L_KA)
)
GO
IF OBJECT_ID(N'Sefaresh1') IS NULL
CREATE TABLE Sefaresh1 (
    S1_No int NOT NULL PRIMARY KEY,
    S1_Mrkaz int NULL,
    S1_Date char(10) NULL,
    S1_Vahed nvarchar(50) NULL,
    S1_Foroshande nvarchar(50) NULL,
    S1_Kind bit NULL,
    S1_User int NULL
)
GO
IF OBJECT_ID(N'Sefaresh2') IS NULL
CREATE TABLE Sefaresh2 (
    S2_No int NOT NULL REFERENCES Sefaresh1 (S1_No),
    S2_Radif int NOT NULL,
    S2_Kala int NULL,
    S2_Num float NULL,
    S2_Num2 float NULL DEFAULT 0,
    S2_Shrh nvarchar(100) NULL,
    S2_DateR char(10) NULL,
    S2_Kind tinyint NULL DEFAULT 0,
    S2_DateE char(10) NULL,
    PRIMARY KEY (S2_No, S2_Radif)
)
GO
-- قفل ویرایش درخواست سفارش: تا ردیفی اینجا هست درخواست حذف نمی شود (547)
IF OBJECT_ID(N'InEditSefaresh') IS NULL
CREATE TABLE InEditSefaresh (
    S1_No int NOT NULL REFERENCES Sefaresh1 (S1_No) ON UPDATE CASCADE,
    [User] int NOT NULL,
    [DateTime] datetime NOT NULL DEFAULT GetDate()
)
GO

-- ==================== تابع های موجودی و قیمت ====================
-- آرگومان ها: کالا، انبار (-1 همه انبارها)، تاریخ (تاریخ ناقص مانند ____/__/__ یعنی بی حد)
-- ورودی ها: 1 تا 7 (انتقالی 2 برای انبار مقصد F_Anbar2) ، خروجی ها: 10 تا 16 (انتقالی 2 برای انبار مبدا)
CREATE FUNCTION GetMojodi (@Kala int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Moj float, @In float, @Out float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Moj = Sum(KM_Moj) FROM KalaM WHERE KM_Code = @Kala AND (@Anbar = -1 OR KM_Anbar = @Anbar)
    SELECT @In = Sum(FK_Num) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND
              ((F_Kind IN (1, 3, 4, 5, 6, 7) AND (@Anbar = -1 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> -1 AND F_Anbar2 = @Anbar))
    SELECT @Out = Sum(FK_Num) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND
              ((F_Kind IN (10, 12, 13, 14, 15, 16) AND (@Anbar = -1 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> -1 AND F_Anbar = @Anbar))
    RETURN Coalesce(@Moj, 0) + Coalesce(@In, 0) - Coalesce(@Out, 0)
END
GO
-- گردش کالا تا تاریخ (گزارش گردش کالا): مقدار و مبلغ وارده و صادره یک کالا
-- آرگومان ها: کالا، انبار (0 همه انبارها)، تا تاریخ (تاریخ ناقص یعنی بی حد)، مرکز (0 همه مراکز)
CREATE FUNCTION GetVaredeNum (@Kala int, @Anbar int, @Date varchar(10), @Markaz int)
RETURNS float
AS
BEGIN
    DECLARE @Num float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Num = Sum(FK_Num) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND (@Markaz = 0 OR F_Mrkaz = @Markaz) AND
              ((F_Kind IN (1, 3, 4, 5, 6, 7) AND (@Anbar = 0 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> 0 AND F_Anbar2 = @Anbar))
    RETURN Coalesce(@Num, 0)
END
GO
CREATE FUNCTION GetVaredeMab (@Kala int, @Anbar int, @Date varchar(10), @Markaz int)
RETURNS float
AS
BEGIN
    DECLARE @Mab float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Mab = Sum(FK_Num * FK_Mab) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND (@Markaz = 0 OR F_Mrkaz = @Markaz) AND
              ((F_Kind IN (1, 3, 4, 5, 6, 7) AND (@Anbar = 0 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> 0 AND F_Anbar2 = @Anbar))
    RETURN Coalesce(@Mab, 0)
END
GO
CREATE FUNCTION GetSadereNum (@Kala int, @Anbar int, @Date varchar(10), @Markaz int)
RETURNS float
AS
BEGIN
    DECLARE @Num float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Num = Sum(FK_Num) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND (@Markaz = 0 OR F_Mrkaz = @Markaz) AND
              ((F_Kind IN (10, 12, 13, 14, 15, 16) AND (@Anbar = 0 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> 0 AND F_Anbar = @Anbar))
    RETURN Coalesce(@Num, 0)
END
GO
CREATE FUNCTION GetSadereMab (@Kala int, @Anbar int, @Date varchar(10), @Markaz int)
RETURNS float
AS
BEGIN
    DECLARE @Mab float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Mab = Sum(FK_Num * FK_Mab) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Date <= @Date AND (@Markaz = 0 OR F_Mrkaz = @Markaz) AND
              ((F_Kind IN (10, 12, 13, 14, 15, 16) AND (@Anbar = 0 OR F_Anbar = @Anbar)) OR
               (F_Kind = 2 AND @Anbar <> 0 AND F_Anbar = @Anbar))
    RETURN Coalesce(@Mab, 0)
END
GO
-- موجودی به واحد کلی (کارتن): موجودی تقسیم بر ضریب کالا
CREATE FUNCTION getMojodiKoli (@Kala int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Zarib float
    SELECT @Zarib = K_Zarib FROM Kala WHERE K_Code = @Kala
    IF @Zarib IS NULL OR @Zarib = 0 RETURN 0
    RETURN Round(dbo.GetMojodi(@Kala, @Anbar, @Date) / @Zarib, 0, 1)
END
GO
CREATE FUNCTION GetMojodi_Group (@Goroh int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Sum float
    SELECT @Sum = Sum(dbo.GetMojodi(K_Code, @Anbar, @Date)) FROM Kala WHERE K_Goroh = @Goroh
    RETURN Coalesce(@Sum, 0)
END
GO
-- آخرین فی خرید (فاکتور خرید)؛ اگر خریدی نباشد ارزش موجودی اول دوره
CREATE FUNCTION GetLastKharid (@Kala int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Mab float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT TOP 1 @Mab = FK_Mab FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Kind = 1 AND F_Date <= @Date AND (@Anbar = -1 OR F_Anbar = @Anbar)
        ORDER BY F_Date DESC, F_Factor DESC, FK_Radif DESC
    IF @Mab IS NULL
        SELECT @Mab = Max(KM_Arzesh) FROM KalaM WHERE KM_Code = @Kala AND (@Anbar = -1 OR KM_Anbar = @Anbar)
    RETURN Coalesce(@Mab, 0)
END
GO
CREATE FUNCTION GetLastDateKharid (@Kala int, @Anbar int, @Date varchar(10))
RETURNS char(10)
AS
BEGIN
    DECLARE @D char(10)
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @D = Max(F_Date) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Kind = 1 AND F_Date <= @Date AND (@Anbar = -1 OR F_Anbar = @Anbar)
    RETURN @D
END
GO
CREATE FUNCTION GetLastForosh (@Kala int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Mab float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT TOP 1 @Mab = FK_Mab FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Kind = 10 AND F_Date <= @Date AND (@Anbar = -1 OR F_Anbar = @Anbar)
        ORDER BY F_Date DESC, F_Factor DESC, FK_Radif DESC
    RETURN Coalesce(@Mab, 0)
END
GO
CREATE FUNCTION GetLastDateForoshAnbar (@Kala int, @Anbar int, @Date varchar(10))
RETURNS char(10)
AS
BEGIN
    DECLARE @D char(10)
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @D = Max(F_Date) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Kind = 10 AND F_Date <= @Date AND (@Anbar = -1 OR F_Anbar = @Anbar)
    RETURN @D
END
GO
-- میانگین موزون: (ارزش اول دوره + خریدها) / (مقدار اول دوره + مقدار خریدها)
CREATE FUNCTION AvgVazni (@Kala int, @Anbar int, @Date varchar(10))
RETURNS float
AS
BEGIN
    DECLARE @Num float, @Mab float, @NumF float, @MabF float
    IF CHARINDEX('_', @Date) > 0 SET @Date = '9999/99/99'
    SELECT @Num = Sum(KM_Moj), @Mab = Sum(KM_Moj * KM_Arzesh) FROM KalaM
        WHERE KM_Code = @Kala AND (@Anbar = -1 OR KM_Anbar = @Anbar)
    SELECT @NumF = Sum(FK_Num), @MabF = Sum(FK_Num * FK_Mab) FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
        WHERE FK_Kala = @Kala AND F_Kind = 1 AND F_Date <= @Date AND (@Anbar = -1 OR F_Anbar = @Anbar)
    SET @Num = Coalesce(@Num, 0) + Coalesce(@NumF, 0)
    SET @Mab = Coalesce(@Mab, 0) + Coalesce(@MabF, 0)
    IF @Num = 0 RETURN 0
    RETURN @Mab / @Num
END
GO
-- تاریخ و شماره آخرین فاکتور فروش شخص
CREATE FUNCTION GetLastDateForoshMoshtar (@Moshtari int)
RETURNS char(10)
AS
BEGIN
    DECLARE @D char(10)
    SELECT @D = Max(F_Date) FROM Factor1 WHERE F_Kind = 10 AND F_Moshtari = @Moshtari
    RETURN @D
END
GO
CREATE FUNCTION GetLastDateForoshMoshtarfactor (@Moshtari int)
RETURNS int
AS
BEGIN
    DECLARE @No int
    SELECT TOP 1 @No = F_No FROM Factor1 WHERE F_Kind = 10 AND F_Moshtari = @Moshtari
        ORDER BY F_Date DESC, F_No DESC
    RETURN @No
END
GO
CREATE FUNCTION RevNameporasant (@Moshtari int)
RETURNS nvarchar(300)
AS
BEGIN
    DECLARE @Name nvarchar(300)
    SELECT @Name = M_Name FROM Moshtari WHERE M_Code = @Moshtari
    RETURN @Name
END
GO

-- ==================== روال ها ====================
-- حساب تفصیلی (Onvan) برای شخص یا کسورات و اضافات: اگر نیست ساخته می شود. کد و عنوان به کار رفته برمی گردد.
CREATE PROCEDURE str_Ins2Moshtari
    @Code varchar(6), @GrpHsb int, @Kind int, @Title nvarchar(300), @Acc varchar(8), @Grp int,
    @Name nvarchar(300), @Kol varchar(2), @Mon varchar(2), @Taf varchar(4), @Atbar int,
    @Tel1 varchar(15), @Tel2 varchar(15), @Mob varchar(11), @Tel3 varchar(15), @Tel4 varchar(15),
    @Mob2 varchar(11), @Meli varchar(30), @Log tinyint, @Loghsb tinyint, @Hamkar tinyint,
    @Adress nvarchar(50), @Sharh nvarchar(max), @picture varbinary(max), @Lan int, @NameL nvarchar(30),
    @Onvan int, @SMS tinyint, @TitleTaf nvarchar(300) OUTPUT, @CodeTaf varchar(4) OUTPUT
AS
BEGIN
    SET @Acc = @Kol + @Mon + @Taf
    IF @Title IS NULL OR @Title = '' SET @Title = @Name
    IF EXISTS (SELECT * FROM Onvan WHERE O_Acc = @Acc)
        SELECT @Title = O_Name FROM Onvan WHERE O_Acc = @Acc
    ELSE
        INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed)
            VALUES (@Acc, @Title, @GrpHsb, @Kind, 0, @Kol, @Mon, @Taf, 1)
    SET @TitleTaf = @Title
    SET @CodeTaf = @Taf
    RETURN 0
END
GO
CREATE PROCEDURE str_EditMoshtari
    @Code varchar(6), @GrpHsb int, @Kind int, @Title nvarchar(300), @Acc varchar(8), @Grp int,
    @Name nvarchar(300), @Kol varchar(2), @Mon varchar(2), @Taf varchar(4), @Atbar int,
    @Tel1 varchar(15), @Tel2 varchar(15), @Mob varchar(11), @Tel3 varchar(15), @Tel4 varchar(15),
    @Mob2 varchar(11), @Meli varchar(24), @Economy nvarchar(50), @Sabt nvarchar(20), @Log tinyint,
    @Loghsb tinyint, @Hamkar tinyint, @Adress nvarchar(100), @Sharh nvarchar(max), @picture varbinary(max),
    @Lan int, @NameL nvarchar(30), @Onvan int, @SMS tinyint,
    @TitleTaf nvarchar(300) OUTPUT, @CodeTaf varchar(4) OUTPUT
AS
BEGIN
    SET @Acc = @Kol + @Mon + @Taf
    IF @Title IS NULL OR @Title = '' SET @Title = @Name
    IF EXISTS (SELECT * FROM Onvan WHERE O_Acc = @Acc)
        SELECT @Title = O_Name FROM Onvan WHERE O_Acc = @Acc
    ELSE
        INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed)
            VALUES (@Acc, @Title, @GrpHsb, @Kind, 0, @Kol, @Mon, @Taf, 1)
    UPDATE Moshtari SET M_Goroh = @Grp, M_Name = @Name, M_Atbar = @Atbar, M_Tel1 = @Tel1, M_Tel2 = @Tel2,
        M_Mobil = @Mob, M_Tel3 = @Tel3, M_Tel4 = @Tel4, M_Mobile2 = @Mob2, M_Meli = @Meli,
        M_Economy = @Economy, M_Sabt = @Sabt, M_Log = @Log, M_LogHsab = @Loghsb, M_Hmkar = @Hamkar,
        M_Kol = @Kol, M_Moein = @Mon, M_Tfzili = @Taf, M_Acc = @Acc, M_Address = @Adress, M_Txt = @Sharh,
        M_Pic = @picture, M_Lan = @Lan, M_NameL = @NameL, M_Onvan = @Onvan, M_TelSMS = @SMS
        WHERE M_Code = @Code
    SET @TitleTaf = @Title
    SET @CodeTaf = @Taf
    RETURN 0
END
GO
CREATE PROCEDURE str_Ins2KAFactor
    @Acc varchar(8), @Code varchar(2), @Name nvarchar(30), @Kol varchar(2), @Mon varchar(2), @Taf varchar(4),
    @Title nvarchar(30), @GrpHsb int, @Kind int, @Darsad float, @Sabet float, @KindFact bit,
    @TitleTaf nvarchar(30) OUTPUT, @CodeTaf varchar(4) OUTPUT
AS
BEGIN
    SET @Acc = @Kol + @Mon + @Taf
    IF @Title IS NULL OR @Title = '' SET @Title = @Name
    IF EXISTS (SELECT * FROM Onvan WHERE O_Acc = @Acc)
    BEGIN
        SELECT @Title = O_Name FROM Onvan WHERE O_Acc = @Acc
        UPDATE Onvan SET O_InUsed = 1 WHERE O_Acc = @Acc
    END
    ELSE
        INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed)
            VALUES (@Acc, @Title, @GrpHsb, @Kind, 0, @Kol, @Mon, @Taf, 1)
    INSERT INTO KAFactor (KA_Factor, KA_Name, KA_Kind, KA_Darsad, KA_Sabet, KA_Acc)
        VALUES (@Code, @Name, @KindFact, @Darsad, @Sabet, @Acc)
    SET @TitleTaf = @Title
    SET @CodeTaf = @Taf
    RETURN 0
END
GO
CREATE PROCEDURE str_EditKAFactor
    @Acc varchar(8), @Code varchar(2), @Name nvarchar(30), @Kol varchar(2), @Mon varchar(2), @Taf varchar(4),
    @Title nvarchar(30), @GrpHsb int, @Kind int, @Darsad float, @Sabet float, @KindFact bit,
    @TitleTaf nvarchar(30) OUTPUT, @CodeTaf varchar(4) OUTPUT
AS
BEGIN
    DECLARE @OldAcc varchar(8)
    SET @Acc = @Kol + @Mon + @Taf
    SELECT @OldAcc = KA_Acc FROM KAFactor WHERE KA_Factor = @Code
    IF @Title IS NULL OR @Title = '' SET @Title = @Name
    IF EXISTS (SELECT * FROM Onvan WHERE O_Acc = @Acc)
    BEGIN
        SELECT @Title = O_Name FROM Onvan WHERE O_Acc = @Acc
        UPDATE Onvan SET O_InUsed = 1 WHERE O_Acc = @Acc
    END
    ELSE
        INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed)
            VALUES (@Acc, @Title, @GrpHsb, @Kind, 0, @Kol, @Mon, @Taf, 1)
    IF @OldAcc IS NOT NULL AND @OldAcc <> @Acc
        UPDATE Onvan SET O_InUsed = 0 WHERE O_Acc = @OldAcc
    UPDATE KAFactor SET KA_Name = @Name, KA_Kind = @KindFact, KA_Darsad = @Darsad, KA_Sabet = @Sabet, KA_Acc = @Acc
        WHERE KA_Factor = @Code
    SET @TitleTaf = @Title
    SET @CodeTaf = @Taf
    RETURN 0
END
GO
-- قفل ویرایش درخواست سفارش: 1 = قفل به این کاربر رسید، 0 = کاربر دیگری در حال ویرایش است
CREATE PROCEDURE str_SetEditSefaresh @S1_No int, @S1_User int
AS
BEGIN
    DELETE FROM InEditSefaresh WHERE GetDate() > DATEADD(minute, 30, [DateTime])
    IF EXISTS (SELECT * FROM InEditSefaresh WHERE S1_No = @S1_No AND [User] <> @S1_User)
        RETURN 0
    IF NOT EXISTS (SELECT * FROM InEditSefaresh WHERE S1_No = @S1_No)
        INSERT INTO InEditSefaresh (S1_No, [User], [DateTime]) VALUES (@S1_No, @S1_User, GetDate())
    RETURN 1
END
GO
-- سرفصل سند موجودی پایان دوره؛ شماره سند تازه برمی گردد
CREATE PROCEDURE str_ReturnSanadNumberMojEnd @S_Date varchar(10), @S_Markz int, @S_User int
AS
BEGIN
    DECLARE @No int
    SELECT @No = Max(S_Sanad) FROM Sanad
    SET @No = Coalesce(@No, 0) + 1
    INSERT INTO Sanad (S_Sanad, S_Date, S_Type, S_User, S_Markaz) VALUES (@No, @S_Date, 'A', @S_User, @S_Markz)
    RETURN @No
END
GO
-- بهای تمام شده @Num واحد کالا به میانگین موزون تا @DateTo
CREATE PROCEDURE str_GetSumVarede @Code int, @Markaz int, @Anbar int, @DateTo varchar(10), @Num float
AS
BEGIN
    SELECT dbo.AvgVazni(@Code, @Anbar, @DateTo) * @Num
END
GO
CREATE PROCEDURE str_GetSumVaredeFrom @Code int, @Markaz int, @Anbar int, @DateFrom varchar(10), @DateTo varchar(10), @Num float
AS
BEGIN
    SELECT dbo.AvgVazni(@Code, @Anbar, @DateTo) * @Num
END
GO
-- آمار اسناد: تعداد برگه ها، تعداد اقلام و جمع مبلغ هر نوع سند (0 = همه انبارها / مراکز)
CREATE PROCEDURE Str_AmarSanads @Anbar int, @Markaz int, @DateFrom varchar(10), @DateTo varchar(10)
AS
BEGIN
    IF CHARINDEX('_', @DateFrom) > 0 SET @DateFrom = ''
    IF CHARINDEX('_', @DateTo) > 0 SET @DateTo = '9999/99/99'
    SELECT F_Kind AS Kind,
        CASE F_Kind WHEN 1 THEN N'فاكتور خرید' WHEN 2 THEN N'انتقالی' WHEN 3 THEN N'تعدیل اضافه' WHEN 4 THEN N'قبض برگشت'
            WHEN 5 THEN N'رسید تولید' WHEN 6 THEN N'مرجوع فروش' WHEN 7 THEN N'رسید انبار' WHEN 10 THEN N'فاكتور فروش'
            WHEN 12 THEN N'تعدیل كسر' WHEN 13 THEN N'حواله مصرف' WHEN 14 THEN N'مرجوع خرید' WHEN 15 THEN N'فروش امانی'
            WHEN 16 THEN N'حواله انبار' WHEN 20 THEN N'پیش فاكتور' WHEN 21 THEN N'سفارش خرید' ELSE N'' END AS KindName,
        Count(DISTINCT F_Factor) AS NumSanad, Count(*) AS NumRadif, Sum(FK_Num) AS SumNum, Sum(FK_Num * FK_Mab) AS SumMab
    FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor
    WHERE (@Anbar = 0 OR F_Anbar = @Anbar) AND (@Markaz = 0 OR F_Mrkaz = @Markaz)
        AND F_Date >= @DateFrom AND F_Date <= @DateTo
    GROUP BY F_Kind
    ORDER BY F_Kind
END
GO
-- کاردکس حق العمل کاری یک شخص و کالا: رسیده از شخص (خرید 1)، برگشت به شخص (14)، فروش (10 و 15)
CREATE PROCEDURE Str_KardeXPrsnKala @Prsn int, @Anbar int, @Markaz int, @Kala int, @DateFrom varchar(10), @DateTo varchar(10)
AS
BEGIN
    IF CHARINDEX('_', @DateFrom) > 0 SET @DateFrom = ''
    IF CHARINDEX('_', @DateTo) > 0 SET @DateTo = '9999/99/99'
    SELECT F_Date AS Date, F_No AS No,
        CASE F_Kind WHEN 1 THEN N'فاكتور خرید' WHEN 14 THEN N'مرجوع خرید' WHEN 10 THEN N'فاكتور فروش' ELSE N'فروش امانی' END AS Kind,
        M_Name AS Name,
        CASE F_Kind WHEN 1 THEN FK_Num ELSE 0 END AS NumV,
        CASE F_Kind WHEN 14 THEN FK_Num ELSE 0 END AS NumB,
        CASE WHEN F_Kind IN (10, 15) THEN FK_Num ELSE 0 END AS NumS,
        CASE WHEN F_Kind IN (10, 15) THEN FK_Mab ELSE 0 END AS FeeS,
        CASE WHEN F_Kind IN (10, 15) THEN FK_Num * FK_Mab ELSE 0 END AS MabS,
        (SELECT Sum(CASE WHEN b.F_Kind = 1 THEN c.FK_Num ELSE -c.FK_Num END)
            FROM Factor1 b JOIN Factor2 c ON b.F_Factor = c.FK_Factor
            WHERE c.FK_Kala = @Kala AND (b.F_Kind IN (10, 15) OR (b.F_Kind IN (1, 14) AND b.F_Moshtari = @Prsn))
                AND (@Anbar = -1 OR b.F_Anbar = @Anbar) AND (@Markaz = -1 OR b.F_Mrkaz = @Markaz)
                AND b.F_Date >= @DateFrom
                AND (b.F_Date < Factor1.F_Date OR (b.F_Date = Factor1.F_Date AND b.F_Factor <= Factor1.F_Factor))) AS NumAvg,
        0 AS Arz, F_Anbar AS Anbar, 0 AS NMV, 0 AS NMS
    FROM Factor1 JOIN Factor2 ON F_Factor = FK_Factor LEFT OUTER JOIN Moshtari ON M_Code = F_Moshtari
    WHERE FK_Kala = @Kala AND (F_Kind IN (10, 15) OR (F_Kind IN (1, 14) AND F_Moshtari = @Prsn))
        AND (@Anbar = -1 OR F_Anbar = @Anbar) AND (@Markaz = -1 OR F_Mrkaz = @Markaz)
        AND F_Date >= @DateFrom AND F_Date <= @DateTo
    ORDER BY F_Date, F_Factor
END
GO
