-- بخش میدان بار (006): جدول های بارنامه و روال های صدور سند و حذف بار در الگوی پایگاه سال مالی.
-- Bar1 سربرگ بار ورودی (یک کالا از یک فروشنده)، Bar2 ردیف های فروش آن بار به خریداران.
-- مبلغ ها و مقدارها float اند (برنامه آنها را با Money2Float / Money2Int می فرستد).
USE FentedorACC
GO

-- ==================== بارنامه ====================
IF OBJECT_ID(N'Bar1') IS NULL
CREATE TABLE Bar1 (
    B_No int NOT NULL PRIMARY KEY,
    B_Date varchar(10) NOT NULL,
    B_Anbar int NOT NULL REFERENCES Anbar (A_Code),
    B_Prsn int NOT NULL REFERENCES Moshtari (M_Code) ON UPDATE CASCADE,
    B_Barnameh nvarchar(30) NULL,
    B_DateB varchar(10) NULL,
    B_Mashin nvarchar(20) NULL,
    B_NameN nvarchar(50) NULL,
    B_Kala int NOT NULL REFERENCES Kala (K_Code) ON UPDATE CASCADE,
    B_NumKoli float NULL,
    B_Num float NULL,
    B_Num2 float NULL,
    B_Mab float NULL,
    B_Mab2 float NULL,
    B_Sharh nvarchar(100) NULL,
    B_Bar float NULL,
    B_BarGry float NULL,
    B_Hazine float NULL,
    B_KsrBar float NULL,
    B_EzfBar float NULL,
    B_ZNumKoli float NULL,
    B_ZNum float NULL,
    B_ZNum2 float NULL,
    B_DrsdPorsant float NULL DEFAULT 0,
    B_MabPorsant float NULL,
    B_User int NULL,
    B_DateU varchar(10) NULL,
    B_VznZrf float NULL,
    B_InputBar float NULL,
    B_InputBarGry float NULL,
    B_Sanad int NULL
)
GO
-- حذف بار ردیف های فروش آن را هم می برد (پاک کردن اطلاعات Bar1 را پیش از Bar2 خالی می کند).
IF OBJECT_ID(N'Bar2') IS NULL
CREATE TABLE Bar2 (
    B2_No int NOT NULL REFERENCES Bar1 (B_No) ON DELETE CASCADE,
    B2_Radif int NOT NULL,
    B2_Moshtari int NOT NULL REFERENCES Moshtari (M_Code) ON UPDATE CASCADE,
    B2_NumKoli float NULL,
    B2_Num float NULL,
    B2_Num2 float NULL,
    B2_Mab float NULL,
    B2_Discount float NULL DEFAULT 0,
    B2_DateF varchar(10) NULL,
    B2_Sharh nvarchar(100) NULL,
    PRIMARY KEY (B2_No, B2_Radif)
)
GO

-- ==================== روال ها ====================
-- سربرگ سند بار @B_Bar (نوع 'A' سند انبار؛ ردیف ها با SanadITM.B_Bar به بار بسته اند). بار سند دار همان سند خود را نگه می دارد و ردیف های پیشین آن پاک می شوند؛
-- با @SanadForMarkz (سند تجمعی به ازاء مرکز) بارهای یک روز و یک مرکز در یک سند می آیند؛ وگرنه سند تازه.
-- مقدار بازگشتی شماره سند و شماره نخستین ردیف آزاد آن در چهار رقم است: سند 123 ردیف 1 = 1230001.
CREATE PROCEDURE bar_ExportSanadBar @B_Bar int, @B_Anbar int, @B_Date varchar(10), @B_Markz int, @B_User int, @SanadForMarkz bit
AS
BEGIN
    DECLARE @Sanad int, @Radif int
    SELECT @Sanad = B_Sanad FROM Bar1 WHERE B_No = @B_Bar
    IF @Sanad IS NOT NULL AND NOT EXISTS (SELECT * FROM Sanad WHERE S_Sanad = @Sanad) SET @Sanad = NULL
    IF @Sanad IS NOT NULL
    BEGIN
        DELETE FROM SanadITM WHERE S_Sanad = @Sanad AND B_Bar = @B_Bar
        UPDATE Sanad SET S_User = @B_User WHERE S_Sanad = @Sanad
    END
    ELSE IF @SanadForMarkz = 1
        SELECT @Sanad = Max(Sanad.S_Sanad) FROM Sanad
            WHERE S_Date = @B_Date AND S_Markaz = @B_Markz
              AND EXISTS (SELECT * FROM SanadITM WHERE SanadITM.S_Sanad = Sanad.S_Sanad AND SanadITM.B_Bar IS NOT NULL)
    IF @Sanad IS NULL
    BEGIN
        SELECT @Sanad = Max(S_Sanad) FROM Sanad
        SET @Sanad = Coalesce(@Sanad, 0) + 1
        INSERT INTO Sanad (S_Sanad, S_Date, S_Type, S_User, S_Markaz) VALUES (@Sanad, @B_Date, 'A', @B_User, @B_Markz)
    END
    SELECT @Radif = Max(Radif) FROM SanadITM WHERE S_Sanad = @Sanad
    RETURN @Sanad * 10000 + Coalesce(@Radif, 0) + 1
END
GO
-- حذف بار @B_Bar با ردیف های فروش آن و ردیف های سندش؛ سربرگ سندی که ردیفی در آن نماند هم پاک می شود.
CREATE PROCEDURE bar_DelBar @B_Bar int, @B_User int
AS
BEGIN
    DECLARE @Sanad int
    IF NOT EXISTS (SELECT * FROM Bar1 WHERE B_No = @B_Bar)
    BEGIN
        RAISERROR (N'.این بارنامه وجود ندارد', 16, 1)
        RETURN 1
    END
    SELECT @Sanad = B_Sanad FROM Bar1 WHERE B_No = @B_Bar
    DELETE FROM SanadITM WHERE B_Bar = @B_Bar
    IF @Sanad IS NOT NULL AND NOT EXISTS (SELECT * FROM SanadITM WHERE S_Sanad = @Sanad)
        DELETE FROM Sanad WHERE S_Sanad = @Sanad
    DELETE FROM Bar2 WHERE B2_No = @B_Bar
    DELETE FROM Bar1 WHERE B_No = @B_Bar
    RETURN 0
END
GO
