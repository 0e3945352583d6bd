-- بخش نقد و بانک (002): چک، برگه های دریافت و پرداخت، اقساط و خدمات در الگوی پایگاه سال مالی،
-- با روال های cbn_* و acc_ManageCheck (گزارش مدیریت چکهای بخش 005).
-- ستون ها همه ستون هایی است که بخش های برنامه از این جدول ها می خوانند یا در آنها می نویسند.
-- کد وضعیت چک (C_Kind و P2_KindC): 0 وصول شد، 1 در جریان وصول، 2 واگذاری، 3 خرج شد، 4 برگشت شده،
-- 5 مرجوع شده، 6 درجریان پرداخت، 7 پرداخت شد، 8 باطل شده، 9 امانی - تضمینی.
-- نوع برگه (P1_Kind و P2_Kind): 1 دریافت، 2 پرداخت، 3 انتقال حساب اشخاص، 4 وصول و واگذاری چک دریافتی،
-- 5 پرداخت چکهای سررسید شده، 6 انتقال به حسابها، 7 دفترچه قسط، 8 پرداخت چکهای مدت دار.
-- تاریخ ها متن شمسی yyyy/mm/dd هستند؛ تاریخ خالی همان ماسک ____/__/__ است.
USE FentedorACC
GO

-- ==================== چک ====================
-- ستون اول C_Check است (برنامه پس از Select * ستون صفر را شماره چک می خواند).
IF OBJECT_ID(N'Check') IS NULL
CREATE TABLE [Check] (
    C_Check bigint NOT NULL PRIMARY KEY,
    C_DateC char(10) NULL,
    C_Bank varchar(10) NULL,
    C_Shobeh nvarchar(50) NULL,
    C_NoJary nvarchar(30) NULL,
    C_Mab money NULL DEFAULT 0,
    C_ArzMab float NULL,
    C_ArzType int NULL DEFAULT 0,
    C_DateV char(10) NULL DEFAULT '____/__/__',
    C_Kind tinyint NOT NULL DEFAULT 1,
    C_Flag tinyint NULL DEFAULT 0,
    C_Sharh nvarchar(100) NULL,
    C_Name nvarchar(100) NULL,
    C_Hesab varchar(8) NULL,
    C_Hesab2 varchar(8) NULL,
    C_Shahrestan nvarchar(30) NULL,
    C_Sanad int NULL,
    C_Radif int NULL,
    C_PrsnCheck bit NOT NULL DEFAULT 0
)
GO

-- ==================== برگه های دریافت و پرداخت ====================
IF OBJECT_ID(N'Payment1') IS NULL
CREATE TABLE Payment1 (
    P1_Kind tinyint NOT NULL,
    P1_No bigint NOT NULL,
    P1_Date char(10) NULL,
    P1_Moshtari int NULL REFERENCES Moshtari (M_Code) ON UPDATE CASCADE,
    P1_Acc1 varchar(8) NULL,
    P1_Acc2 varchar(8) NULL,
    P1_Sum money NULL DEFAULT 0,
    P1_Sanad int NULL,
    P1_Markaz int NULL,
    P1_User int NULL,
    P1_DateU char(10) NULL,
    P1_TimeU varchar(8) NULL,
    PRIMARY KEY (P1_Kind, P1_No)
)
GO
-- یک چک ممکن است در چند برگه بیاید (وصول، واگذاری، برگشت...)، پس P2_Check یکتا نیست.
IF OBJECT_ID(N'Payment2') IS NULL
CREATE TABLE Payment2 (
    P2_Kind tinyint NOT NULL,
    P2_No bigint NOT NULL,
    P2_Check bigint NULL REFERENCES [Check] (C_Check),
    P2_KindC tinyint NULL,
    P2_Mab money NULL DEFAULT 0,
    P2_Acc varchar(8) NULL,
    P2_Acc2 varchar(8) NULL,
    P2_Shrh nvarchar(100) NULL,
    FOREIGN KEY (P2_Kind, P2_No) REFERENCES Payment1 (P1_Kind, P1_No) ON DELETE CASCADE
)
GO

-- ==================== دفترچه قسط ====================
-- مشخصات وام (کد ملی، تاریخ وام، مبلغ کل وام، حساب وام) در هر ردیف قسط تکرار می شود.
-- ترتیب ستون ها همان ترتیب درج cbnGhest است (انتقال به سال بعد با Select * درج می کند).
IF OBJECT_ID(N'Ghest') IS NULL
CREATE TABLE Ghest (
    GH_Moshtari int NOT NULL REFERENCES Moshtari (M_Code) ON UPDATE CASCADE,
    GH_No int NOT NULL,
    GH_Date char(10) NOT NULL,
    GH_Mab float NOT NULL DEFAULT 0,
    GH_DateV char(10) NOT NULL DEFAULT '____/__/__',
    GH_Payment bigint NULL,
    GH_Shrh nvarchar(90) NULL,
    GH_CODEMELI nvarchar(30) NULL,
    GH_DATEVAM char(10) NULL,
    GH_MABKOLVAM float NULL,
    GH_VAMACC varchar(8) NULL,
    PRIMARY KEY (GH_Moshtari, GH_No)
)
GO

-- ==================== برگه خدمات ====================
IF OBJECT_ID(N'Khadamat') IS NULL
CREATE TABLE Khadamat (
    Kh_No bigint NOT NULL PRIMARY KEY,
    Kh_KindPay tinyint NULL,
    Kh_NoPay bigint NULL,
    Kh_Sanad int NULL
)
GO

-- ==================== روال های برگه چک ====================
-- سربرگ تازه برای برگه ای از نوع @Kind با شماره بعدی؛ شماره برگه مقدار بازگشتی است.
CREATE PROCEDURE cbn_Ins2PaymentCheck @P_No bigint, @Date varchar(10), @Markz int, @User int, @Kind tinyint, @Acc1 varchar(8), @Acc2 varchar(8)
AS
BEGIN
    DECLARE @No bigint
    SELECT @No = Max(P1_No) FROM Payment1 WHERE P1_Kind = @Kind
    SET @No = Coalesce(@No, 0) + 1
    IF @P_No > @No SET @No = @P_No
    INSERT INTO Payment1 (P1_Kind, P1_No, P1_Date, P1_Acc1, P1_Acc2, P1_Sum, P1_Markaz, P1_User, P1_DateU)
        VALUES (@Kind, @No, @Date, @Acc1, @Acc2, 0, @Markz, @User, @Date)
    RETURN @No
END
GO
CREATE PROCEDURE cbn_EditPaymentCheck @P_No bigint, @Date varchar(10), @User int, @Kind tinyint, @Acc1 varchar(8), @Acc2 varchar(8)
AS
BEGIN
    UPDATE Payment1 SET P1_Date = @Date, P1_User = @User, P1_Acc1 = @Acc1, P1_Acc2 = @Acc2
        WHERE P1_Kind = @Kind AND P1_No = @P_No
END
GO
-- برگه ای که سند حسابداری گرفته است ویرایش نمی شود: 1 برمی گرداند؛ برگه ناموجود 2؛ در غیر این صورت 0.
CREATE PROCEDURE cbn_SetEditPayment @P_No bigint, @P_Kind tinyint, @P_User int
AS
BEGIN
    IF NOT EXISTS (SELECT * FROM Payment1 WHERE P1_Kind = @P_Kind AND P1_No = @P_No) RETURN 2
    IF EXISTS (SELECT * FROM Payment1 WHERE P1_Kind = @P_Kind AND P1_No = @P_No AND P1_Sanad IS NOT NULL) RETURN 1
    UPDATE Payment1 SET P1_User = @P_User WHERE P1_Kind = @P_Kind AND P1_No = @P_No
    RETURN 0
END
GO
CREATE PROCEDURE cbn_DelPaymentITM @P_No int, @P_Kind tinyint
AS
BEGIN
    DELETE FROM Payment2 WHERE P2_Kind = @P_Kind AND P2_No = @P_No
END
GO
CREATE PROCEDURE cbn_DelPayment @P_No bigint, @Kind tinyint
AS
BEGIN
    IF EXISTS (SELECT * FROM Payment1 WHERE P1_Kind = @Kind AND P1_No = @P_No AND P1_Sanad IS NOT NULL)
    BEGIN
        RAISERROR (N'.برای این برگه سند حسابداری صادر شده است و حذف نمی شود', 16, 1)
        RETURN 1
    END
    DELETE FROM Payment2 WHERE P2_Kind = @Kind AND P2_No = @P_No
    DELETE FROM Payment1 WHERE P1_Kind = @Kind AND P1_No = @P_No
    RETURN 0
END
GO

-- ==================== گزارش مدیریت چکها (005 misManageCheck) ====================
-- شماره روز یک تاریخ شمسی از 1358/01/01 (= 1979/03/21). سال کبیسه با قاعده 33 ساله:
-- (25 * سال + 11) mod 33 < 8 ؛ تعداد سالهای کبیسه پیش از سال y برابر (8 * y + 21) / 33 است.
CREATE FUNCTION acc_ShDayNo (@Date varchar(10))
RETURNS int
AS
BEGIN
    DECLARE @y int, @m int, @d int
    SET @y = CAST(SUBSTRING(@Date, 1, 4) AS int)
    SET @m = CAST(SUBSTRING(@Date, 6, 2) AS int)
    SET @d = CAST(SUBSTRING(@Date, 9, 2) AS int)
    RETURN 365 * (@y - 1358) + (8 * @y + 21) / 33 - (8 * 1358 + 21) / 33
           + CASE WHEN @m <= 7 THEN (@m - 1) * 31 ELSE 186 + (@m - 7) * 30 END + @d - 1
END
GO
-- چکهای در جریان وصول (C_Kind = 1) و در جریان پرداخت (C_Kind = 6) روز به روز از @DateFrom تا @DateTo
-- (تاریخ میلادی)، هر روز با نام روز هفته، و پس از هر هفته (شنبه تا جمعه) ردیف جمع هفته با تاریخ خالی.
-- بی هیچ چکی یک ردیف جمع صفر برمی گردد (برنامه یک ردیف را نبود اطلاعات می داند).
-- @DaySt نام روز هفته @DateFrom است؛ نام روزها اینجا از خود تاریخ به دست می آید.
CREATE PROCEDURE acc_ManageCheck @DateFrom datetime, @DateTo datetime, @DaySt nvarchar(20)
AS
BEGIN
    DECLARE @From int, @To int
    SET @From = DATEDIFF(day, '19790321', @DateFrom)
    SET @To = DATEDIFF(day, '19790321', @DateTo)

    SELECT C_DateC, dbo.acc_ShDayNo(C_DateC) AS DayNo,
           Sum(CASE WHEN C_Kind = 1 THEN 1 ELSE 0 END) AS CountChV,
           Sum(CASE WHEN C_Kind = 1 THEN C_Mab ELSE 0 END) AS SumChV,
           Sum(CASE WHEN C_Kind = 6 THEN 1 ELSE 0 END) AS CountChP,
           Sum(CASE WHEN C_Kind = 6 THEN C_Mab ELSE 0 END) AS SumChP
    INTO #ManageCheckDay
    FROM [Check]
    WHERE C_Kind IN (1, 6) AND C_DateC NOT LIKE '%[_]%' AND C_DateC IS NOT NULL
    GROUP BY C_DateC

    -- روز 0 (1358/01/01) چهارشنبه بود؛ (DayNo + 4) % 7 = 0 یعنی شنبه.
    SELECT (DayNo + 4) / 7 AS WeekNo, 0 AS Ord,
           CASE (DayNo + 4) % 7 WHEN 0 THEN N'شنبه' WHEN 1 THEN N'یکشنبه' WHEN 2 THEN N'دوشنبه'
                WHEN 3 THEN N'سه شنبه' WHEN 4 THEN N'چهارشنبه' WHEN 5 THEN N'پنجشنبه' ELSE N'جمعه' END AS Week,
           C_DateC AS [Date], CountChV, SumChV, CountChP, SumChP
    INTO #ManageCheck
    FROM #ManageCheckDay
    WHERE DayNo >= @From AND DayNo <= @To

    IF NOT EXISTS (SELECT * FROM #ManageCheck)
        INSERT INTO #ManageCheck (WeekNo, Ord, Week, [Date], CountChV, SumChV, CountChP, SumChP)
            VALUES (0, 1, N'جمع هفته', '', 0, 0, 0, 0)
    ELSE
        INSERT INTO #ManageCheck (WeekNo, Ord, Week, [Date], CountChV, SumChV, CountChP, SumChP)
            SELECT WeekNo, 1, N'جمع هفته', '', Sum(CountChV), Sum(SumChV), Sum(CountChP), Sum(SumChP)
            FROM #ManageCheck GROUP BY WeekNo

    SELECT Week, [Date], CountChV, SumChV, CountChP, SumChP
    FROM #ManageCheck
    ORDER BY WeekNo, Ord, [Date]

    DROP TABLE #ManageCheck
    DROP TABLE #ManageCheckDay
END
GO
