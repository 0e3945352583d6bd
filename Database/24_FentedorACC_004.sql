-- بخش ارزی (004): روال های گزارش حساب ارزی اشخاص در الگوی پایگاه سال مالی.
-- ردیف های ارزی سند: SanadITM.ArzBed / ArzBes به ارز SanadITM.A_Code (FentedorMain..Arz)، و معادل ریالی Bed / Bes.
-- حساب شخص همان Moshtari.M_Acc است. مرکز هزینه سند Sanad.S_Markaz است.
-- تاریخ ها متن شمسی yyyy/mm/dd هستند؛ تاریخی که هنوز _ دارد (ماسک ناقص) یعنی بی حد.
USE FentedorMain
GO
-- ارزش ریالی هر واحد ارز، برای بردن ارزها به یک ارز (Arz_HsbPrsns)
IF COL_LENGTH(N'Arz', N'A_Equal') IS NULL ALTER TABLE Arz ADD A_Equal float NULL
GO
USE FentedorACC
GO

-- ستون هایی از جدول های سند که این بخش می خواند (اگر نباشند)
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'Sharh') IS NULL ALTER TABLE SanadITM ADD Sharh nvarchar(200) NULL
GO
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'ArzBed') IS NULL ALTER TABLE SanadITM ADD ArzBed float NULL DEFAULT 0
GO
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'ArzBes') IS NULL ALTER TABLE SanadITM ADD ArzBes float NULL DEFAULT 0
GO
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'A_Code') IS NULL ALTER TABLE SanadITM ADD A_Code int NULL
GO
IF OBJECT_ID(N'Sanad') IS NOT NULL AND COL_LENGTH(N'Sanad', N'S_Markaz') IS NULL ALTER TABLE Sanad ADD S_Markaz int NULL
GO

-- صورت حساب ارزی تکمیلی یک شخص (CurrencyPersonReportForm).
-- @Markaz = 0 همه مراکز؛ @HasDateFrom = 1 یعنی ردیف مانده از قبل (پیش از @DateFrom) هم بیاید؛
-- @KindSanad: A همه اسناد، H حسابداری، N نقد و بانک (P_Payment دار)، F انبار و فاکتور (F_Factor دار).
-- ستون ها (dsArz.HsbPrsnT): No شماره سند، Kind نوع سند، Date، Sharh، Bed و Bes بدهکار و بستانکار ارزی،
-- Mande مانده ارزی پس از ردیف، SumBed و SumBes بدهکار و بستانکار ریالی، ArzMab مانده ریالی پس از ردیف،
-- ArzBes نرخ ریالی هر واحد ارز در ردیف، Brws ترتیب ردیف.
CREATE PROCEDURE Arz_HsbPrsnsT @DateTo varchar(10), @DateFrom varchar(10), @Code int, @Markaz int, @HasDateFrom int, @KindSanad varchar(1), @Arz int
AS
BEGIN
    DECLARE @Acc varchar(8)
    SELECT @Acc = M_Acc FROM Moshtari WHERE M_Code = @Code
    IF CHARINDEX('_', @DateTo) > 0 OR @DateTo = '' SET @DateTo = '9999/99/99'
    IF CHARINDEX('_', @DateFrom) > 0 OR @DateFrom = '' SET @HasDateFrom = 0

    CREATE TABLE #HsbPrsnT (
        Brws int IDENTITY(1, 1) NOT NULL,
        No int NULL,
        Kind nvarchar(20) NOT NULL,
        [Date] varchar(10) NOT NULL,
        Sharh nvarchar(200) NULL,
        Bed float NOT NULL,
        Bes float NOT NULL,
        Mande float NULL,
        SumBed float NULL,
        SumBes float NULL,
        ArzBes float NULL,
        ArzMab float NULL
    )

    IF @HasDateFrom = 1
        INSERT INTO #HsbPrsnT (No, Kind, [Date], Sharh, Bed, Bes, SumBed, SumBes)
            SELECT 0, N'', N'', N'مانده از قبل', Coalesce(Sum(ArzBed), 0), Coalesce(Sum(ArzBes), 0), Coalesce(Sum(Bed), 0), Coalesce(Sum(Bes), 0)
            FROM Sanad INNER JOIN SanadITM ON Sanad.S_Sanad = SanadITM.S_Sanad
            WHERE Acc = @Acc AND A_Code = @Arz AND S_Date < @DateFrom
              AND (@Markaz = 0 OR S_Markaz = @Markaz)
              AND (@KindSanad = 'A' OR (@KindSanad = 'F' AND F_Factor IS NOT NULL)
                   OR (@KindSanad = 'N' AND P_Payment IS NOT NULL)
                   OR (@KindSanad = 'H' AND F_Factor IS NULL AND P_Payment IS NULL))
            HAVING Count(*) > 0

    INSERT INTO #HsbPrsnT (No, Kind, [Date], Sharh, Bed, Bes, SumBed, SumBes)
        SELECT Sanad.S_Sanad,
               CASE WHEN F_Factor IS NOT NULL THEN N'انبار' WHEN P_Payment IS NOT NULL THEN N'نقد و بانک' ELSE N'حسابداری' END,
               S_Date, SanadITM.Sharh, Coalesce(ArzBed, 0), Coalesce(ArzBes, 0), Coalesce(Bed, 0), Coalesce(Bes, 0)
        FROM Sanad INNER JOIN SanadITM ON Sanad.S_Sanad = SanadITM.S_Sanad
        WHERE Acc = @Acc AND A_Code = @Arz AND S_Date <= @DateTo
          AND (@HasDateFrom = 0 OR S_Date >= @DateFrom)
          AND (@Markaz = 0 OR S_Markaz = @Markaz)
          AND (@KindSanad = 'A' OR (@KindSanad = 'F' AND F_Factor IS NOT NULL)
               OR (@KindSanad = 'N' AND P_Payment IS NOT NULL)
               OR (@KindSanad = 'H' AND F_Factor IS NULL AND P_Payment IS NULL))
        ORDER BY S_Date, Sanad.S_Sanad

    UPDATE #HsbPrsnT SET
        Mande = (SELECT Sum(B.Bed - B.Bes) FROM #HsbPrsnT AS B WHERE B.Brws <= #HsbPrsnT.Brws),
        ArzMab = (SELECT Sum(B.SumBed - B.SumBes) FROM #HsbPrsnT AS B WHERE B.Brws <= #HsbPrsnT.Brws),
        ArzBes = CASE WHEN Bed + Bes = 0 THEN 0 ELSE (SumBed + SumBes) / (Bed + Bes) END

    SELECT No, Kind, [Date], Sharh, Bed, Bes, Mande, SumBed, SumBes, ArzBes, ArzMab, Brws
    FROM #HsbPrsnT ORDER BY Brws

    DROP TABLE #HsbPrsnT
END
GO

-- گزارش ارزی حساب اشخاص (rptfrmArzHsbTafPrsn). چهار روال با یک امضا:
-- @Markaz = -1 همه مراکز، @Arz ارز انتخاب شده (0 یعنی ارزی انتخاب نشده).
-- ریز (Arz_HsbPrsns، Arz_HsbPrsnsKhas): ردیف های سند شخص با مانده پس از هر ردیف و ردیف مانده از قبل.
-- کلی (Arz_HsbPrsnsKoli، Arz_HsbPrsnsKhasKoli): جمع بدهکار، بستانکار و مانده شخص به هر ارز.
-- Khas: تنها ردیف های همان ارز؛ بی Khas: همه ارزها به ارز انتخاب شده برده می شوند
-- (مبلغ ارزی × A_Equal ارز ردیف / A_Equal ارز انتخاب شده).
CREATE PROCEDURE Arz_HsbPrsnsRows @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int, @Khas int
AS
BEGIN
    DECLARE @Acc varchar(8), @Equal float, @ArzName nvarchar(30)
    SELECT @Acc = M_Acc FROM Moshtari WHERE M_Code = @Code
    SELECT @Equal = A_Equal, @ArzName = A_Name FROM FentedorMain..Arz WHERE A_Code = @Arz
    IF @Equal IS NULL OR @Equal = 0 SET @Equal = 1
    IF CHARINDEX('_', @DateFrom) > 0 OR @DateFrom IS NULL SET @DateFrom = ''
    IF CHARINDEX('_', @DateTo) > 0 OR @DateTo IS NULL OR @DateTo = '' SET @DateTo = '9999/99/99'

    INSERT INTO #ArzHsbPrsns (No, [Date], Sharh, A_Code, ArzName, Bed, Bes)
        SELECT 0, '', N'مانده از قبل', CASE WHEN @Khas = 1 THEN ITM.A_Code ELSE @Arz END,
               CASE WHEN @Khas = 1 THEN Max(Arz.A_Name) ELSE @ArzName END,
               Sum(Coalesce(ArzBed, 0) * CASE WHEN @Khas = 1 THEN 1 ELSE Coalesce(Arz.A_Equal, @Equal) / @Equal END),
               Sum(Coalesce(ArzBes, 0) * CASE WHEN @Khas = 1 THEN 1 ELSE Coalesce(Arz.A_Equal, @Equal) / @Equal END)
        FROM Sanad INNER JOIN SanadITM AS ITM ON Sanad.S_Sanad = ITM.S_Sanad
             LEFT OUTER JOIN FentedorMain..Arz AS Arz ON Arz.A_Code = ITM.A_Code
        WHERE Acc = @Acc AND S_Date < @DateFrom AND ITM.A_Code IS NOT NULL AND ITM.A_Code <> 0
          AND (@Khas = 0 OR ITM.A_Code = @Arz) AND (@Markaz = -1 OR S_Markaz = @Markaz)
        GROUP BY CASE WHEN @Khas = 1 THEN ITM.A_Code ELSE @Arz END

    INSERT INTO #ArzHsbPrsns (No, [Date], Sharh, A_Code, ArzName, Bed, Bes)
        SELECT Sanad.S_Sanad, S_Date, ITM.Sharh, CASE WHEN @Khas = 1 THEN ITM.A_Code ELSE @Arz END,
               CASE WHEN @Khas = 1 THEN Arz.A_Name ELSE @ArzName END,
               Coalesce(ArzBed, 0) * CASE WHEN @Khas = 1 THEN 1 ELSE Coalesce(Arz.A_Equal, @Equal) / @Equal END,
               Coalesce(ArzBes, 0) * CASE WHEN @Khas = 1 THEN 1 ELSE Coalesce(Arz.A_Equal, @Equal) / @Equal END
        FROM Sanad INNER JOIN SanadITM AS ITM ON Sanad.S_Sanad = ITM.S_Sanad
             LEFT OUTER JOIN FentedorMain..Arz AS Arz ON Arz.A_Code = ITM.A_Code
        WHERE Acc = @Acc AND S_Date >= @DateFrom AND S_Date <= @DateTo AND ITM.A_Code IS NOT NULL AND ITM.A_Code <> 0
          AND (@Khas = 0 OR ITM.A_Code = @Arz) AND (@Markaz = -1 OR S_Markaz = @Markaz)
        ORDER BY S_Date, Sanad.S_Sanad
END
GO
CREATE PROCEDURE Arz_HsbPrsnsRiz @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int, @Khas int
AS
BEGIN
    CREATE TABLE #ArzHsbPrsns (
        Brws int IDENTITY(1, 1) NOT NULL,
        No int NULL,
        [Date] varchar(10) NULL,
        Sharh nvarchar(200) NULL,
        A_Code int NULL,
        ArzName nvarchar(30) NULL,
        Bed float NULL,
        Bes float NULL,
        Mande float NULL
    )
    EXEC Arz_HsbPrsnsRows @DateFrom, @DateTo, @Code, @Markaz, @Arz, @Khas
    UPDATE #ArzHsbPrsns SET Mande = (SELECT Sum(B.Bed - B.Bes) FROM #ArzHsbPrsns AS B
                                     WHERE B.A_Code = #ArzHsbPrsns.A_Code AND B.Brws <= #ArzHsbPrsns.Brws)
    SELECT M_Code AS Code, M_Name AS Name, No, [Date], Sharh, ArzName, Bed, Bes, Mande, Brws
    FROM #ArzHsbPrsns CROSS JOIN Moshtari WHERE M_Code = @Code
    ORDER BY A_Code, Brws
    DROP TABLE #ArzHsbPrsns
END
GO
CREATE PROCEDURE Arz_HsbPrsnsKolRows @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int, @Khas int
AS
BEGIN
    CREATE TABLE #ArzHsbPrsns (
        Brws int IDENTITY(1, 1) NOT NULL,
        No int NULL,
        [Date] varchar(10) NULL,
        Sharh nvarchar(200) NULL,
        A_Code int NULL,
        ArzName nvarchar(30) NULL,
        Bed float NULL,
        Bes float NULL,
        Mande float NULL
    )
    EXEC Arz_HsbPrsnsRows @DateFrom, @DateTo, @Code, @Markaz, @Arz, @Khas
    SELECT M_Code AS Code, M_Name AS Name, ArzName, Sum(Bed) AS Bed, Sum(Bes) AS Bes, Sum(Bed) - Sum(Bes) AS Mande
    FROM #ArzHsbPrsns CROSS JOIN Moshtari WHERE M_Code = @Code
    GROUP BY M_Code, M_Name, A_Code, ArzName
    ORDER BY A_Code
    DROP TABLE #ArzHsbPrsns
END
GO
CREATE PROCEDURE Arz_HsbPrsns @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int
AS
    EXEC Arz_HsbPrsnsRiz @DateFrom, @DateTo, @Code, @Markaz, @Arz, 0
GO
CREATE PROCEDURE Arz_HsbPrsnsKhas @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int
AS
    EXEC Arz_HsbPrsnsRiz @DateFrom, @DateTo, @Code, @Markaz, @Arz, 1
GO
CREATE PROCEDURE Arz_HsbPrsnsKoli @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int
AS
    EXEC Arz_HsbPrsnsKolRows @DateFrom, @DateTo, @Code, @Markaz, @Arz, 0
GO
CREATE PROCEDURE Arz_HsbPrsnsKhasKoli @DateFrom varchar(10), @DateTo varchar(10), @Code int, @Markaz int, @Arz int
AS
    EXEC Arz_HsbPrsnsKolRows @DateFrom, @DateTo, @Code, @Markaz, @Arz, 1
GO
