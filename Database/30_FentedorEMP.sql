-- پایگاه حقوق و دستمزد (بخش 003، FentedorEMP): جدول ها، تابع و روال های آن.
-- ترتیب ستون ها همان ترتیبی است که برنامه بی نام ستون درج می کند یا با شماره می خواند
-- (Markz، Bank، Mamoriat، Morkhsy، Filed، Mazaya، Maliyat، Karkrd1، Karkrd2 و جدول های دو ستونی).
-- ماه ها در Karkrd، Mazaya، MonthHgh و Payment1 از صفر شمرده می شوند و سال چهار رقمی است؛
-- در Hokm1 سال دو رقمی و ماه از یک است.
CREATE DATABASE FentedorEMP
GO
USE FentedorEMP
GO

-- ==================== کدهای پایه ====================
CREATE TABLE Post (
    Pos_Code int NOT NULL PRIMARY KEY,
    Pos_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Vahed (
    Vah_Code int NOT NULL PRIMARY KEY,
    Vah_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Takhasos (
    Tak_Code int NOT NULL PRIMARY KEY,
    Tak_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Madrak (
    Mad_Code int NOT NULL PRIMARY KEY,
    Mad_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Maharat (
    Mah_Code int NOT NULL PRIMARY KEY,
    Mah_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Vam (
    V_Code int NOT NULL PRIMARY KEY,
    V_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE KindLbaskar (
    LK_Code int NOT NULL PRIMARY KEY,
    LK_Name nvarchar(50) NOT NULL UNIQUE
)
GO
CREATE TABLE Morkhsy (
    Mor_Code int NOT NULL PRIMARY KEY,
    Mor_Name nvarchar(50) NOT NULL UNIQUE,
    Mor_ZribKsrKar float NULL,
    Mor_ZribJrime float NULL,
    Mor_SghfSal float NULL
)
GO
CREATE TABLE Mamoriat (
    Mam_Code int NOT NULL PRIMARY KEY,
    Mam_Name nvarchar(50) NOT NULL UNIQUE,
    Mam_Mab float NULL,
    Mam_Bimeh bit NOT NULL DEFAULT 0,
    Mam_Maliyat bit NOT NULL DEFAULT 0
)
GO
CREATE TABLE Bank (
    Ban_Code int NOT NULL PRIMARY KEY,
    Ban_Name nvarchar(50) NOT NULL UNIQUE,
    Ban_Hsab nvarchar(20) NULL,
    Ban_Kol varchar(2) NULL,
    Ban_Moein varchar(2) NULL,
    Ban_Tfzili varchar(4) NULL,
    Ban_Acc varchar(8) NULL
)
GO
CREATE TABLE Markz (
    Mar_Code int NOT NULL PRIMARY KEY,
    Mar_Name nvarchar(50) NOT NULL UNIQUE,
    Mar_No nvarchar(20) NULL,
    Mar_Shobe nvarchar(50) NULL,
    Mar_NameKar nvarchar(50) NULL,
    Mar_Address nvarchar(200) NULL,
    Mar_NameM nvarchar(50) NULL,
    Mar_Kol varchar(2) NULL,
    Mar_Moein varchar(2) NULL,
    Mar_Tfzili varchar(4) NULL,
    Mar_Acc varchar(8) NULL
)
GO
-- نوع استخدام و قاعده های حقوق آن: درصدهای بیمه (سهم کارمند، بیکاری، کارفرما)، مالیات،
-- حداقل حقوق روزانه، سقف و کف بیمه، ضریب های اضافه کار، شب کاری، نوبت کاری و تعطیل کاری (درصد)
-- و ساعت کار روزانه.
CREATE TABLE Estekhdam (
    ES_Code int NOT NULL PRIMARY KEY,
    ES_Name nvarchar(50) NOT NULL UNIQUE,
    ES_Bimeh float NULL,
    ES_Bikary float NULL,
    ES_Maliyat bit NOT NULL DEFAULT 0,
    ES_DrsadMaliyat float NULL,
    ES_KarFarma float NULL,
    ES_MinHogh float NULL,
    ES_MinBimeh float NULL,
    ES_MaxBimeh float NULL,
    ES_MaxEzaf int NULL,
    ES_MaxMor int NULL,
    ES_ZribEzafKr float NULL,
    ES_KolKR float NULL,
    Es_ZribNobtKari1 float NULL,
    Es_ZribNobtKari2 float NULL,
    Es_ZribNobtKari3 float NULL,
    Es_ZribBes int NULL,
    ES_ZribShabKari float NULL,
    ES_Tarmim bit NOT NULL DEFAULT 0,
    Es_MaxEdi float NULL,
    Es_MoafMaliat float NULL,
    Es_MaxKar int NULL,
    ES_Zaribtatilkari float NULL
)
GO

-- ==================== پرسنل ====================
-- کد پرسنلی هنگام انفصال به عددی تصادفی تا 11 رقم تغییر می کند، پس bigint است؛ جدول های وابسته
-- به کد پرسنل کلید خارجی به آن ندارند.
CREATE TABLE Personly (
    P_Code bigint NOT NULL PRIMARY KEY,
    P_Name nvarchar(30) NOT NULL,
    P_Family nvarchar(40) NOT NULL,
    P_KindE int NULL REFERENCES Estekhdam (ES_Code),
    P_DateE varchar(10) NULL,
    P_Shnas nvarchar(20) NULL,
    P_Mli nvarchar(20) NULL,
    P_DateT varchar(10) NULL,
    P_Pdar nvarchar(30) NULL,
    P_Gens bit NOT NULL DEFAULT 0,
    P_Tahol bit NOT NULL DEFAULT 0,
    P_No nvarchar(20) NULL,
    P_Bimeh nvarchar(20) NULL,
    P_Khdmat bit NOT NULL DEFAULT 0,
    P_DateH varchar(10) NULL,
    P_Mdrak int NULL REFERENCES Madrak (Mad_Code),
    P_Mhart int NULL REFERENCES Maharat (Mah_Code),
    P_Tkhsoss int NULL REFERENCES Takhasos (Tak_Code),
    P_Bank nvarchar(30) NULL,
    P_Shobeh int NULL REFERENCES Bank (Ban_Code),
    P_Address nvarchar(200) NULL,
    P_Tel nvarchar(20) NULL,
    P_Mobile nvarchar(20) NULL,
    P_Mhal nvarchar(30) NULL,
    P_Dein nvarchar(20) NULL,
    P_Markz int NULL REFERENCES Markz (Mar_Code),
    P_Vhed int NULL REFERENCES Vahed (Vah_Code),
    P_Post int NULL REFERENCES Post (Pos_Code),
    P_SRoz int NULL,
    P_SMah int NULL,
    P_SSal int NULL,
    P_DateEGh varchar(10) NULL,
    P_Kart nvarchar(20) NULL,
    P_Kol varchar(2) NULL,
    P_Moein varchar(2) NULL,
    P_Tfzili varchar(4) NULL,
    P_Acc varchar(8) NULL,
    P_Pic image NULL,
    P_Sharh nvarchar(300) NULL,
    P_Active bit NOT NULL DEFAULT 1,
    P_LastCode bigint NULL
)
GO
CREATE TABLE Takfol (
    T_Code bigint NOT NULL,
    T_NameT nvarchar(50) NULL,
    T_DateT varchar(10) NULL,
    T_Nsbat tinyint NULL,
    T_Kar nvarchar(50) NULL,
    T_Gens bit NOT NULL DEFAULT 0,
    T_Mdrak int NULL REFERENCES Madrak (Mad_Code)
)
GO
CREATE TABLE MorkhsyP (
    Mo_Code bigint NOT NULL,
    Mo_DateS varchar(10) NULL,
    Mo_DateE varchar(10) NULL,
    Mo_Kind int NOT NULL REFERENCES Morkhsy (Mor_Code),
    Mo_Roz float NULL,
    Mo_Sharh nvarchar(200) NULL
)
GO
CREATE TABLE MamoriatP (
    Ma_Code bigint NOT NULL,
    Ma_Kind int NOT NULL REFERENCES Mamoriat (Mam_Code),
    Ma_Year int NULL,
    Ma_Mon int NULL,
    Ma_DateS varchar(10) NULL,
    Ma_DateE varchar(10) NULL,
    Ma_Modat float NULL,
    Ma_Hzenh float NULL,
    Ma_Mamoriat float NULL,
    Ma_Kol float NULL,
    Ma_Sharh nvarchar(200) NULL
)
GO
CREATE TABLE Tahsil (
    Ta_Code bigint NOT NULL,
    Ta_Kind int NOT NULL REFERENCES Madrak (Mad_Code),
    Ta_Year int NULL,
    Ta_DateE varchar(10) NULL,
    Ta_Moadel float NULL,
    Ta_Mahal nvarchar(50) NULL,
    Ta_Khdmat bit NOT NULL DEFAULT 0,
    Ta_Shrh nvarchar(200) NULL
)
GO
CREATE TABLE Amozesh (
    Am_Code bigint NOT NULL,
    Am_Name nvarchar(50) NULL,
    Am_Mhal nvarchar(50) NULL,
    Am_Moasese nvarchar(50) NULL,
    Am_DateS varchar(10) NULL,
    Am_DateE varchar(10) NULL,
    Am_Artbat bit NOT NULL DEFAULT 0,
    AM_Hours int NULL,
    Am_No float NULL,
    Am_Final bit NOT NULL DEFAULT 0,
    Am_Sharh nvarchar(200) NULL
)
GO
CREATE TABLE Lbaskar (
    L_Code bigint NOT NULL,
    L_No int NOT NULL REFERENCES KindLbaskar (LK_Code),
    L_DateD varchar(10) NULL,
    L_DateP varchar(10) NULL,
    L_Shrh nvarchar(200) NULL
)
GO
-- معوقه: سال دو رقمی و ماه از یک.
CREATE TABLE Moavghe (
    Mo_Year int NOT NULL,
    Mo_Mon int NOT NULL,
    Mo_Code bigint NOT NULL,
    Mo_Karkrd float NULL,
    Mo_Ezafkar float NULL,
    Mo_ShabKar float NULL,
    Mo_NobatKar float NULL,
    Mo_DrsadNobat float NULL,
    Mo_Shrh nvarchar(200) NULL,
    PRIMARY KEY (Mo_Year, Mo_Mon, Mo_Code)
)
GO

-- ==================== فیلدهای حقوق، مزایا و مالیات ====================
-- Fil_Kind: 1 حقوق پایه، 2 مزایا، 3 معوقه دریافتی، 6 بدهی، 7 معوقه بدهی، 8 عیدی، 9 پاداش.
-- Fil_Ezaf: 1 اضافه و 0 کسر؛ Fil_Day: مبلغ روزانه (ضرب در روز کارکرد)؛ Fil_HghMbna: حقوق مبنا.
CREATE TABLE Filed (
    Fil_Code int NOT NULL,
    Fil_Year int NOT NULL,
    Fil_Name nvarchar(50) NOT NULL,
    Fil_Kind tinyint NOT NULL DEFAULT 1,
    Fil_Bimeh bit NOT NULL DEFAULT 0,
    Fil_Maliyat bit NOT NULL DEFAULT 0,
    Fil_Amal bit NOT NULL DEFAULT 0,
    Fil_Mab float NULL,
    Fil_Ezaf bit NOT NULL DEFAULT 1,
    Fil_Day bit NOT NULL DEFAULT 0,
    Fil_HghMbna bit NULL DEFAULT 0,
    PRIMARY KEY (Fil_Code, Fil_Year)
)
GO
CREATE TABLE Mazaya (
    Maz_Code bigint NOT NULL,
    Maz_Year int NOT NULL,
    Maz_Mon int NOT NULL,
    Maz_No int NOT NULL,
    Maz_Mab float NULL,
    Maz_Repet bit NOT NULL DEFAULT 0,
    PRIMARY KEY (Maz_Code, Maz_Year, Maz_Mon, Maz_No),
    FOREIGN KEY (Maz_No, Maz_Year) REFERENCES Filed (Fil_Code, Fil_Year)
)
GO
CREATE TABLE Maliyat (
    Mal_Year int NOT NULL,
    Mal_Estkhdam int NOT NULL REFERENCES Estekhdam (ES_Code),
    Mal_Hogh1 float NOT NULL,
    Mal_Hogh2 float NOT NULL,
    Mal_Darsad float NULL,
    PRIMARY KEY (Mal_Year, Mal_Estkhdam, Mal_Hogh1, Mal_Hogh2)
)
GO

-- ==================== کارکرد ====================
CREATE TABLE Karkrd1 (
    K_Year int NOT NULL,
    K_Mon int NOT NULL,
    K_Code bigint NOT NULL,
    K_Karkrd int NULL DEFAULT 0,
    K_EzafKar int NULL DEFAULT 0,
    K_ShabKar int NULL DEFAULT 0,
    K_NobatKar1 int NULL DEFAULT 0,
    K_NobatKar2 int NULL DEFAULT 0,
    K_NobatKar3 int NULL DEFAULT 0,
    K_Msd1 float NULL DEFAULT 0,
    K_Msd2 float NULL DEFAULT 0,
    K_Msd3 float NULL DEFAULT 0,
    K_Msd4 float NULL DEFAULT 0,
    K_Date1 varchar(10) NULL,
    K_Date2 varchar(10) NULL,
    K_Date3 varchar(10) NULL,
    K_Date4 varchar(10) NULL,
    K_KolMsd float NULL DEFAULT 0,
    K_tatilkari int NULL DEFAULT 0,
    PRIMARY KEY (K_Year, K_Mon, K_Code)
)
GO
-- کارکرد روزانه: پس از سال، ماه و کد، برای هر روز ماه (31 روز) شش ستون شروع، پایان و مدت دو نوبت
-- (hh:mm) که برنامه با شماره ستون 3 تا 188 می خواند، سپس جمع های ماه.
CREATE TABLE Karkrd2 (
    K2_Year int NOT NULL,
    K2_Mon int NOT NULL,
    K2_Code bigint NOT NULL,
    D01_Start1 varchar(5) NULL, D01_End1 varchar(5) NULL, D01_Modat1 varchar(5) NULL, D01_Start2 varchar(5) NULL, D01_End2 varchar(5) NULL, D01_Modat2 varchar(5) NULL,
    D02_Start1 varchar(5) NULL, D02_End1 varchar(5) NULL, D02_Modat1 varchar(5) NULL, D02_Start2 varchar(5) NULL, D02_End2 varchar(5) NULL, D02_Modat2 varchar(5) NULL,
    D03_Start1 varchar(5) NULL, D03_End1 varchar(5) NULL, D03_Modat1 varchar(5) NULL, D03_Start2 varchar(5) NULL, D03_End2 varchar(5) NULL, D03_Modat2 varchar(5) NULL,
    D04_Start1 varchar(5) NULL, D04_End1 varchar(5) NULL, D04_Modat1 varchar(5) NULL, D04_Start2 varchar(5) NULL, D04_End2 varchar(5) NULL, D04_Modat2 varchar(5) NULL,
    D05_Start1 varchar(5) NULL, D05_End1 varchar(5) NULL, D05_Modat1 varchar(5) NULL, D05_Start2 varchar(5) NULL, D05_End2 varchar(5) NULL, D05_Modat2 varchar(5) NULL,
    D06_Start1 varchar(5) NULL, D06_End1 varchar(5) NULL, D06_Modat1 varchar(5) NULL, D06_Start2 varchar(5) NULL, D06_End2 varchar(5) NULL, D06_Modat2 varchar(5) NULL,
    D07_Start1 varchar(5) NULL, D07_End1 varchar(5) NULL, D07_Modat1 varchar(5) NULL, D07_Start2 varchar(5) NULL, D07_End2 varchar(5) NULL, D07_Modat2 varchar(5) NULL,
    D08_Start1 varchar(5) NULL, D08_End1 varchar(5) NULL, D08_Modat1 varchar(5) NULL, D08_Start2 varchar(5) NULL, D08_End2 varchar(5) NULL, D08_Modat2 varchar(5) NULL,
    D09_Start1 varchar(5) NULL, D09_End1 varchar(5) NULL, D09_Modat1 varchar(5) NULL, D09_Start2 varchar(5) NULL, D09_End2 varchar(5) NULL, D09_Modat2 varchar(5) NULL,
    D10_Start1 varchar(5) NULL, D10_End1 varchar(5) NULL, D10_Modat1 varchar(5) NULL, D10_Start2 varchar(5) NULL, D10_End2 varchar(5) NULL, D10_Modat2 varchar(5) NULL,
    D11_Start1 varchar(5) NULL, D11_End1 varchar(5) NULL, D11_Modat1 varchar(5) NULL, D11_Start2 varchar(5) NULL, D11_End2 varchar(5) NULL, D11_Modat2 varchar(5) NULL,
    D12_Start1 varchar(5) NULL, D12_End1 varchar(5) NULL, D12_Modat1 varchar(5) NULL, D12_Start2 varchar(5) NULL, D12_End2 varchar(5) NULL, D12_Modat2 varchar(5) NULL,
    D13_Start1 varchar(5) NULL, D13_End1 varchar(5) NULL, D13_Modat1 varchar(5) NULL, D13_Start2 varchar(5) NULL, D13_End2 varchar(5) NULL, D13_Modat2 varchar(5) NULL,
    D14_Start1 varchar(5) NULL, D14_End1 varchar(5) NULL, D14_Modat1 varchar(5) NULL, D14_Start2 varchar(5) NULL, D14_End2 varchar(5) NULL, D14_Modat2 varchar(5) NULL,
    D15_Start1 varchar(5) NULL, D15_End1 varchar(5) NULL, D15_Modat1 varchar(5) NULL, D15_Start2 varchar(5) NULL, D15_End2 varchar(5) NULL, D15_Modat2 varchar(5) NULL,
    D16_Start1 varchar(5) NULL, D16_End1 varchar(5) NULL, D16_Modat1 varchar(5) NULL, D16_Start2 varchar(5) NULL, D16_End2 varchar(5) NULL, D16_Modat2 varchar(5) NULL,
    D17_Start1 varchar(5) NULL, D17_End1 varchar(5) NULL, D17_Modat1 varchar(5) NULL, D17_Start2 varchar(5) NULL, D17_End2 varchar(5) NULL, D17_Modat2 varchar(5) NULL,
    D18_Start1 varchar(5) NULL, D18_End1 varchar(5) NULL, D18_Modat1 varchar(5) NULL, D18_Start2 varchar(5) NULL, D18_End2 varchar(5) NULL, D18_Modat2 varchar(5) NULL,
    D19_Start1 varchar(5) NULL, D19_End1 varchar(5) NULL, D19_Modat1 varchar(5) NULL, D19_Start2 varchar(5) NULL, D19_End2 varchar(5) NULL, D19_Modat2 varchar(5) NULL,
    D20_Start1 varchar(5) NULL, D20_End1 varchar(5) NULL, D20_Modat1 varchar(5) NULL, D20_Start2 varchar(5) NULL, D20_End2 varchar(5) NULL, D20_Modat2 varchar(5) NULL,
    D21_Start1 varchar(5) NULL, D21_End1 varchar(5) NULL, D21_Modat1 varchar(5) NULL, D21_Start2 varchar(5) NULL, D21_End2 varchar(5) NULL, D21_Modat2 varchar(5) NULL,
    D22_Start1 varchar(5) NULL, D22_End1 varchar(5) NULL, D22_Modat1 varchar(5) NULL, D22_Start2 varchar(5) NULL, D22_End2 varchar(5) NULL, D22_Modat2 varchar(5) NULL,
    D23_Start1 varchar(5) NULL, D23_End1 varchar(5) NULL, D23_Modat1 varchar(5) NULL, D23_Start2 varchar(5) NULL, D23_End2 varchar(5) NULL, D23_Modat2 varchar(5) NULL,
    D24_Start1 varchar(5) NULL, D24_End1 varchar(5) NULL, D24_Modat1 varchar(5) NULL, D24_Start2 varchar(5) NULL, D24_End2 varchar(5) NULL, D24_Modat2 varchar(5) NULL,
    D25_Start1 varchar(5) NULL, D25_End1 varchar(5) NULL, D25_Modat1 varchar(5) NULL, D25_Start2 varchar(5) NULL, D25_End2 varchar(5) NULL, D25_Modat2 varchar(5) NULL,
    D26_Start1 varchar(5) NULL, D26_End1 varchar(5) NULL, D26_Modat1 varchar(5) NULL, D26_Start2 varchar(5) NULL, D26_End2 varchar(5) NULL, D26_Modat2 varchar(5) NULL,
    D27_Start1 varchar(5) NULL, D27_End1 varchar(5) NULL, D27_Modat1 varchar(5) NULL, D27_Start2 varchar(5) NULL, D27_End2 varchar(5) NULL, D27_Modat2 varchar(5) NULL,
    D28_Start1 varchar(5) NULL, D28_End1 varchar(5) NULL, D28_Modat1 varchar(5) NULL, D28_Start2 varchar(5) NULL, D28_End2 varchar(5) NULL, D28_Modat2 varchar(5) NULL,
    D29_Start1 varchar(5) NULL, D29_End1 varchar(5) NULL, D29_Modat1 varchar(5) NULL, D29_Start2 varchar(5) NULL, D29_End2 varchar(5) NULL, D29_Modat2 varchar(5) NULL,
    D30_Start1 varchar(5) NULL, D30_End1 varchar(5) NULL, D30_Modat1 varchar(5) NULL, D30_Start2 varchar(5) NULL, D30_End2 varchar(5) NULL, D30_Modat2 varchar(5) NULL,
    D31_Start1 varchar(5) NULL, D31_End1 varchar(5) NULL, D31_Modat1 varchar(5) NULL, D31_Start2 varchar(5) NULL, D31_End2 varchar(5) NULL, D31_Modat2 varchar(5) NULL,
    K_Msd1 float NULL,
    K_Msd2 float NULL,
    K_Msd3 float NULL,
    K_Msd4 float NULL,
    K_Date1 varchar(10) NULL,
    K_Date2 varchar(10) NULL,
    K_Date3 varchar(10) NULL,
    K_Date4 varchar(10) NULL,
    K_KolMsd float NULL,
    K_Karkrd int NULL,
    K_EzafKar int NULL,
    K_ShabKar int NULL,
    K_NobatKar1 int NULL,
    K_NobatKar2 int NULL,
    K_NobatKar3 int NULL,
    PRIMARY KEY (K2_Year, K2_Mon, K2_Code)
)
GO

-- ==================== حکم کارگزینی ====================
-- H1_Year1/H1_Mon1 صدور، H1_Year2/H1_Mon2 اجرا و H1_Year3/H1_Mon3 پایان (سال دو رقمی، ماه از یک).
CREATE TABLE Hokm1 (
    H1_No nvarchar(15) NOT NULL PRIMARY KEY,
    H1_Code bigint NOT NULL,
    H1_Date varchar(10) NULL,
    H1_Mon1 int NULL,
    H1_Year1 int NULL,
    H1_Mon2 int NULL,
    H1_Year2 int NULL,
    H1_Mon3 int NULL,
    H1_Year3 int NULL,
    H1_KindE int NULL,
    H1_Mdrak int NULL,
    H1_Tkhsoss int NULL,
    H1_Mhart int NULL,
    H1_Markz int NULL,
    H1_Vhed int NULL,
    H1_Post int NULL,
    H1_Shrh nvarchar(300) NULL
)
GO
-- H2_State: 0 تغییر مبلغ، 1 افزودن فیلد، 2 حذف فیلد. ذخیره حکم فقط Hokm1 را پاک می کند.
CREATE TABLE Hokm2 (
    H2_No nvarchar(15) NOT NULL REFERENCES Hokm1 (H1_No) ON DELETE CASCADE,
    H2_Radif int NOT NULL,
    H2_Filed int NOT NULL,
    H2_Year int NOT NULL,
    H2_Mab1 float NULL,
    H2_Mab2 float NULL,
    H2_Shrh nvarchar(200) NULL,
    H2_Repet bit NOT NULL DEFAULT 0,
    H2_State tinyint NOT NULL DEFAULT 0,
    PRIMARY KEY (H2_No, H2_Radif)
)
GO

-- ==================== وام ====================
-- Vam1_Year دو رقمی و Vam1_Mon از یک؛ تاریخ قسط ها yyyy/mm/dd و Vam2_DateP تاریخ پرداخت (خالی: پرداخت نشده).
CREATE TABLE VamPerson1 (
    Vam1 int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Vam1_Kind int NOT NULL REFERENCES Vam (V_Code),
    Vam1_Code bigint NOT NULL,
    Vam1_Date varchar(10) NULL,
    Vam1_Year int NULL,
    Vam1_Mon int NULL,
    Vam1_No int NULL,
    Vam1_MabKol float NULL,
    Vam1_DateS varchar(10) NULL
)
GO
CREATE TABLE VamPerson2 (
    Vam2 int NOT NULL REFERENCES VamPerson1 (Vam1),
    Vam2_Radif int NOT NULL,
    Vam2_Date varchar(10) NULL,
    Vam2_DateP varchar(10) NULL,
    Vam2_Mab float NULL,
    PRIMARY KEY (Vam2, Vam2_Radif)
)
GO

-- ==================== ماه های حقوق و نتیجه محاسبه ====================
CREATE TABLE MonthHgh (
    [Year] int NOT NULL,
    [Month] int NOT NULL,
    Active bit NOT NULL DEFAULT 0,
    InMonth bit NOT NULL DEFAULT 0,
    PRIMARY KEY ([Year], [Month])
)
GO
CREATE TABLE Payment1 (
    P1_No int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    P1_Code bigint NOT NULL,
    P1_Year int NOT NULL,
    P1_Mon int NOT NULL,
    P1_Post int NULL,
    P1_KindE int NULL,
    P1_Markz int NULL,
    P1_Vhed int NULL,
    P1_Bimeh nvarchar(20) NULL,
    P1_Kar int NULL,
    P1_Ezafkar int NULL,
    P1_Mosaede float NULL,
    P1_Mab_Bimeh float NULL,
    P1_Mab_Maliat float NULL,
    P1_Mab_MaliatM float NULL,
    P1_Mab_Hokm float NULL,
    P1_Mab_Ezafkar float NULL,
    P1_Mab_Shabkar float NULL,
    P1_tatilkari int NULL,
    P1_Mab_tatilkari float NULL,
    P1_Mab_Nobatkar float NULL,
    P1_MabMazaya float NULL,
    P1_Mab_BimehMazaya float NULL,
    P1_Mab_KolMazaya float NULL,
    P1_Mab_BimehKarfarma float NULL,
    P1_Mab_BimehBikari float NULL,
    P1_MabKosorat float NULL,
    P1_MabPrdkhti float NULL,
    UNIQUE (P1_Code, P1_Year, P1_Mon)
)
GO
-- یک سطر برای هر فیلد حقوق (P2_Filed) یا هر قسط وام (P2_Vam) پرداخت.
CREATE TABLE Payment2 (
    P2_Payment int NOT NULL REFERENCES Payment1 (P1_No),
    P2_Filed int NULL,
    P2_Year int NULL,
    P2_Mab float NULL,
    P2_Vam int NULL
)
GO

-- ==================== تابع و روال ها ====================
-- عدد یا متن را با صفر از چپ به طول داده شده می رساند: dbo.SetCode(Str(5), 2) = '05'.
CREATE FUNCTION dbo.SetCode (@Str varchar(20), @Len int)
RETURNS varchar(20)
AS
BEGIN
    DECLARE @S varchar(20)
    SET @S = LTRIM(RTRIM(@Str))
    IF LEN(@S) >= @Len RETURN @S
    RETURN REPLICATE('0', @Len - LEN(@S)) + @S
END
GO

-- بستن ماه: ماه @Year/@Month (ماه از صفر) ماه جاری حقوق می شود. مزایای مستمر ماه جاری پیشین به آن
-- منتقل می شود و حکم هایی که در ماه پیشین اجرا شده اند در مزایای ماه نو نوشته می شوند (تغییر مبلغ،
-- افزودن یا حذف فیلد)؛ تفاوت آن حکم ها در حقوق همان ماه پیشین (P1_Mab_Hokm) پرداخت شده است.
-- تکرار یک ماه خطای 2627 می دهد.
CREATE PROCEDURE emp_ExportDataMon
    @Year int, @Month int
AS
BEGIN
    DECLARE @OldYear int, @OldMonth int
    SELECT @OldYear = [Year], @OldMonth = [Month] FROM MonthHgh WHERE Active = 1
    INSERT INTO MonthHgh ([Year], [Month], Active, InMonth) VALUES (@Year, @Month, 0, 0)
    UPDATE MonthHgh SET Active = 0
    UPDATE MonthHgh SET Active = 1 WHERE [Year] = @Year AND [Month] = @Month
    IF NOT EXISTS (SELECT * FROM MonthHgh WHERE InMonth = 1)
        UPDATE MonthHgh SET InMonth = 1 WHERE [Year] = @Year AND [Month] = @Month
    IF @OldYear IS NULL RETURN 0

    INSERT INTO Mazaya (Maz_Code, Maz_Year, Maz_Mon, Maz_No, Maz_Mab, Maz_Repet)
        SELECT Maz_Code, @Year, @Month, Maz_No, Maz_Mab, Maz_Repet FROM Mazaya
        WHERE Maz_Year = @OldYear AND Maz_Mon = @OldMonth AND Maz_Repet = 1
          AND EXISTS (SELECT * FROM Filed WHERE Fil_Code = Maz_No AND Fil_Year = @Year)
          AND NOT EXISTS (SELECT * FROM Mazaya M2 WHERE M2.Maz_Code = Mazaya.Maz_Code AND M2.Maz_Year = @Year
                          AND M2.Maz_Mon = @Month AND M2.Maz_No = Mazaya.Maz_No)

    -- حکم های اجرا شده در ماه پیشین
    UPDATE Mazaya SET Maz_Mab = (SELECT TOP 1 H2_Mab2 FROM Hokm2 JOIN Hokm1 ON H1_No = H2_No
                                 WHERE H1_Code = Maz_Code AND H2_Filed = Maz_No AND H2_State = 0
                                   AND H1_Year2 = @OldYear % 100 AND H1_Mon2 = @OldMonth + 1 ORDER BY LEN(H1_No) DESC, H1_No DESC)
        WHERE Maz_Year = @Year AND Maz_Mon = @Month
          AND EXISTS (SELECT * FROM Hokm2 JOIN Hokm1 ON H1_No = H2_No
                      WHERE H1_Code = Maz_Code AND H2_Filed = Maz_No AND H2_State = 0
                        AND H1_Year2 = @OldYear % 100 AND H1_Mon2 = @OldMonth + 1)
    INSERT INTO Mazaya (Maz_Code, Maz_Year, Maz_Mon, Maz_No, Maz_Mab, Maz_Repet)
        SELECT H1_Code, @Year, @Month, H2_Filed, H2_Mab2, H2_Repet FROM Hokm2 JOIN Hokm1 ON H1_No = H2_No
        WHERE H2_State = 1 AND H1_Year2 = @OldYear % 100 AND H1_Mon2 = @OldMonth + 1
          AND EXISTS (SELECT * FROM Filed WHERE Fil_Code = H2_Filed AND Fil_Year = @Year)
          AND NOT EXISTS (SELECT * FROM Mazaya WHERE Maz_Code = H1_Code AND Maz_Year = @Year
                          AND Maz_Mon = @Month AND Maz_No = H2_Filed)
    DELETE FROM Mazaya
        WHERE Maz_Year = @Year AND Maz_Mon = @Month
          AND EXISTS (SELECT * FROM Hokm2 JOIN Hokm1 ON H1_No = H2_No
                      WHERE H1_Code = Maz_Code AND H2_Filed = Maz_No AND H2_State = 2
                        AND H1_Year2 = @OldYear % 100 AND H1_Mon2 = @OldMonth + 1)
    RETURN 0
END
GO

-- محاسبه حقوق یک نفر در یک ماه (سال چهار رقمی، ماه از صفر): Payment1 و سطرهای Payment2.
-- کارکرد از Karkrd1؛ فیلدها از Mazaya و Filed (فیلد روزانه ضرب در روز کارکرد)؛ مزد ساعتی =
-- مبلغ روزانه فیلد حقوق مبنا (یا حداقل حقوق روزانه) تقسیم بر ساعت کار روزانه؛ اضافه کار، شب کاری و
-- تعطیل کاری ساعتی و نوبت کاری روزانه با ضریب های درصدی نوع استخدام؛ تفاوت حکم های اجرا شده در این
-- ماه؛ بیمه سهم کارمند، کارفرما و بیکاری بر جمع مشمول بیمه (با کف و سقف)؛ مالیات بر مشمول مالیات
-- منهای معافیت، با درصد ثابت یا جدول پلکانی Maliyat؛ کسور: بیمه، مالیات، مساعده، فیلدهای کسر و
-- قسط های وام این ماه (که پرداخت شده علامت می خورند). خالص منفی خطا می دهد و چیزی نوشته نمی شود.
CREATE PROCEDURE dbo.emp_SetPaymentFiles
    @Code bigint, @Year int, @Mon int
AS
BEGIN
    DECLARE @Post int, @KindE int, @Markz int, @Vhed int, @Bimeh nvarchar(20)
    DECLARE @Kar int, @Ezaf int, @Shab int, @Nobat1 int, @Nobat2 int, @Nobat3 int, @Tatil int, @Mosaede float
    DECLARE @DrBimeh float, @DrBikary float, @HasMaliyat bit, @DrMaliyat float, @DrKarfarma float, @MinHogh float
    DECLARE @MinBimeh float, @MaxBimeh float, @ZEzaf float, @KolKR float, @ZNobat1 float, @ZNobat2 float, @ZNobat3 float
    DECLARE @ZShab float, @MoafMaliat float, @ZTatil float
    DECLARE @Daily float, @Hourly float
    DECLARE @MabEzaf float, @MabShab float, @MabTatil float, @MabNobat float, @MabHokm float
    DECLARE @Mazaya float, @MazayaBimeh float, @MazayaMaliyat float, @KasrFiled float, @Vam float
    DECLARE @KolMazaya float, @PayeBimeh float, @MabBimeh float, @MabKarfarma float, @MabBikary float
    DECLARE @PayeMaliyat float, @MabMaliyat float, @Kosorat float, @Prdkhti float
    DECLARE @YY varchar(4), @MM varchar(2), @No int

    SELECT @Post = P_Post, @KindE = P_KindE, @Markz = P_Markz, @Vhed = P_Vhed, @Bimeh = P_Bimeh
        FROM Personly WHERE P_Code = @Code
    SELECT @Kar = ISNULL(K_Karkrd, 0), @Ezaf = ISNULL(K_EzafKar, 0), @Shab = ISNULL(K_ShabKar, 0),
           @Nobat1 = ISNULL(K_NobatKar1, 0), @Nobat2 = ISNULL(K_NobatKar2, 0), @Nobat3 = ISNULL(K_NobatKar3, 0),
           @Tatil = ISNULL(K_tatilkari, 0), @Mosaede = ISNULL(K_KolMsd, 0)
        FROM Karkrd1 WHERE K_Code = @Code AND K_Year = @Year AND K_Mon = @Mon
    SELECT @DrBimeh = ISNULL(ES_Bimeh, 0), @DrBikary = ISNULL(ES_Bikary, 0), @HasMaliyat = ES_Maliyat,
           @DrMaliyat = ISNULL(ES_DrsadMaliyat, 0), @DrKarfarma = ISNULL(ES_KarFarma, 0), @MinHogh = ISNULL(ES_MinHogh, 0),
           @MinBimeh = ES_MinBimeh, @MaxBimeh = ES_MaxBimeh, @ZEzaf = ISNULL(ES_ZribEzafKr, 0), @KolKR = ES_KolKR,
           @ZNobat1 = ISNULL(Es_ZribNobtKari1, 0), @ZNobat2 = ISNULL(Es_ZribNobtKari2, 0), @ZNobat3 = ISNULL(Es_ZribNobtKari3, 0),
           @ZShab = ISNULL(ES_ZribShabKari, 0), @MoafMaliat = ISNULL(Es_MoafMaliat, 0), @ZTatil = ISNULL(ES_Zaribtatilkari, 0)
        FROM Estekhdam WHERE ES_Code = @KindE
    IF @Kar IS NULL SET @Kar = 0
    IF @KolKR IS NULL OR @KolKR = 0 SET @KolKR = 8

    -- مزد روزانه و ساعتی
    SELECT @Daily = Maz_Mab FROM Mazaya JOIN Filed ON Fil_Code = Maz_No AND Fil_Year = Maz_Year
        WHERE Maz_Code = @Code AND Maz_Year = @Year AND Maz_Mon = @Mon AND Fil_HghMbna = 1
    IF @Daily IS NULL SET @Daily = @MinHogh
    SET @Hourly = @Daily / @KolKR

    SET @MabEzaf = ROUND(@Ezaf * @Hourly * @ZEzaf / 100, 0)
    SET @MabShab = ROUND(@Shab * @Hourly * @ZShab / 100, 0)
    SET @MabTatil = ROUND(@Tatil * @Hourly * @ZTatil / 100, 0)
    SET @MabNobat = ROUND((@Nobat1 * @ZNobat1 + @Nobat2 * @ZNobat2 + @Nobat3 * @ZNobat3) * @Daily / 100, 0)

    -- تفاوت حکم های اجرا شده در این ماه (سال دو رقمی و ماه از یک در حکم)
    SELECT @MabHokm = ISNULL(SUM(CASE H2_State WHEN 0 THEN ISNULL(H2_Mab2, 0) - ISNULL(H2_Mab1, 0)
                                               WHEN 1 THEN ISNULL(H2_Mab2, 0) ELSE -ISNULL(H2_Mab1, 0) END), 0)
        FROM Hokm2 JOIN Hokm1 ON H1_No = H2_No
        WHERE H1_Code = @Code AND H1_Year2 = @Year % 100 AND H1_Mon2 = @Mon + 1

    -- فیلدهای حقوق این ماه
    SELECT @Mazaya = ISNULL(SUM(CASE WHEN Fil_Ezaf = 1 THEN ROUND(CASE WHEN Fil_Day = 1 THEN ISNULL(Maz_Mab, 0) * @Kar ELSE ISNULL(Maz_Mab, 0) END, 0) ELSE 0 END), 0),
           @MazayaBimeh = ISNULL(SUM(CASE WHEN Fil_Ezaf = 1 AND Fil_Bimeh = 1 THEN ROUND(CASE WHEN Fil_Day = 1 THEN ISNULL(Maz_Mab, 0) * @Kar ELSE ISNULL(Maz_Mab, 0) END, 0) ELSE 0 END), 0),
           @MazayaMaliyat = ISNULL(SUM(CASE WHEN Fil_Ezaf = 1 AND Fil_Maliyat = 1 THEN ROUND(CASE WHEN Fil_Day = 1 THEN ISNULL(Maz_Mab, 0) * @Kar ELSE ISNULL(Maz_Mab, 0) END, 0) ELSE 0 END), 0),
           @KasrFiled = ISNULL(SUM(CASE WHEN Fil_Ezaf = 0 THEN ROUND(CASE WHEN Fil_Day = 1 THEN ISNULL(Maz_Mab, 0) * @Kar ELSE ISNULL(Maz_Mab, 0) END, 0) ELSE 0 END), 0)
        FROM Mazaya JOIN Filed ON Fil_Code = Maz_No AND Fil_Year = Maz_Year
        WHERE Maz_Code = @Code AND Maz_Year = @Year AND Maz_Mon = @Mon

    -- قسط های وام این ماه
    SET @YY = LTRIM(STR(@Year))
    SET @MM = dbo.SetCode(STR(@Mon + 1), 2)
    SELECT @Vam = ISNULL(SUM(Vam2_Mab), 0) FROM VamPerson2 JOIN VamPerson1 ON Vam1 = Vam2
        WHERE Vam1_Code = @Code AND SUBSTRING(Vam2_Date, 1, 4) = @YY AND SUBSTRING(Vam2_Date, 6, 2) = @MM

    SET @KolMazaya = @Mazaya + @MabEzaf + @MabShab + @MabTatil + @MabNobat + @MabHokm
    SET @PayeBimeh = @MazayaBimeh + @MabEzaf + @MabShab + @MabTatil + @MabNobat + @MabHokm
    IF @MaxBimeh IS NOT NULL AND @MaxBimeh > 0 AND @PayeBimeh > @MaxBimeh SET @PayeBimeh = @MaxBimeh
    IF @MinBimeh IS NOT NULL AND @PayeBimeh < @MinBimeh SET @PayeBimeh = @MinBimeh
    SET @MabBimeh = ROUND(@PayeBimeh * @DrBimeh / 100, 0)
    SET @MabKarfarma = ROUND(@PayeBimeh * @DrKarfarma / 100, 0)
    SET @MabBikary = ROUND(@PayeBimeh * @DrBikary / 100, 0)

    SET @PayeMaliyat = @MazayaMaliyat + @MabEzaf + @MabShab + @MabTatil + @MabNobat + @MabHokm - @MoafMaliat
    IF @PayeMaliyat < 0 SET @PayeMaliyat = 0
    SET @MabMaliyat = 0
    IF @HasMaliyat = 1
    BEGIN
        IF @DrMaliyat > 0
            SET @MabMaliyat = ROUND(@PayeMaliyat * @DrMaliyat / 100, 0)
        ELSE
            SELECT @MabMaliyat = ROUND(ISNULL(SUM((CASE WHEN @PayeMaliyat < Mal_Hogh2 THEN @PayeMaliyat ELSE Mal_Hogh2 END - Mal_Hogh1) * ISNULL(Mal_Darsad, 0) / 100), 0), 0)
                FROM Maliyat WHERE Mal_Year = @Year AND Mal_Estkhdam = @KindE AND @PayeMaliyat > Mal_Hogh1
    END

    SET @Kosorat = @MabBimeh + @MabMaliyat + @Mosaede + @KasrFiled + @Vam
    SET @Prdkhti = @KolMazaya - @Kosorat
    IF @Prdkhti < 0
    BEGIN
        RAISERROR('حقوق پرداختی منفی است', 16, 1)
        RETURN 1
    END

    INSERT INTO Payment1 (P1_Code, P1_Year, P1_Mon, P1_Post, P1_KindE, P1_Markz, P1_Vhed, P1_Bimeh, P1_Kar, P1_Ezafkar,
        P1_Mosaede, P1_Mab_Bimeh, P1_Mab_Maliat, P1_Mab_MaliatM, P1_Mab_Hokm, P1_Mab_Ezafkar, P1_Mab_Shabkar,
        P1_tatilkari, P1_Mab_tatilkari, P1_Mab_Nobatkar, P1_MabMazaya, P1_Mab_BimehMazaya, P1_Mab_KolMazaya,
        P1_Mab_BimehKarfarma, P1_Mab_BimehBikari, P1_MabKosorat, P1_MabPrdkhti)
    VALUES (@Code, @Year, @Mon, @Post, @KindE, @Markz, @Vhed, @Bimeh, @Kar, @Ezaf,
        @Mosaede, @MabBimeh, @MabMaliyat, @PayeMaliyat, @MabHokm, @MabEzaf, @MabShab,
        @Tatil, @MabTatil, @MabNobat, @Mazaya, @PayeBimeh, @KolMazaya,
        @MabKarfarma, @MabBikary, @Kosorat, @Prdkhti)
    SET @No = CAST(SCOPE_IDENTITY() AS int)

    INSERT INTO Payment2 (P2_Payment, P2_Filed, P2_Year, P2_Mab, P2_Vam)
        SELECT @No, Maz_No, Maz_Year, ROUND(CASE WHEN Fil_Day = 1 THEN ISNULL(Maz_Mab, 0) * @Kar ELSE ISNULL(Maz_Mab, 0) END, 0), NULL
        FROM Mazaya JOIN Filed ON Fil_Code = Maz_No AND Fil_Year = Maz_Year
        WHERE Maz_Code = @Code AND Maz_Year = @Year AND Maz_Mon = @Mon
    INSERT INTO Payment2 (P2_Payment, P2_Filed, P2_Year, P2_Mab, P2_Vam)
        SELECT @No, NULL, @Year, Vam2_Mab, Vam1_Kind FROM VamPerson2 JOIN VamPerson1 ON Vam1 = Vam2
        WHERE Vam1_Code = @Code AND SUBSTRING(Vam2_Date, 1, 4) = @YY AND SUBSTRING(Vam2_Date, 6, 2) = @MM
    UPDATE VamPerson2 SET Vam2_DateP = Vam2_Date
        WHERE Vam2 IN (SELECT Vam1 FROM VamPerson1 WHERE Vam1_Code = @Code)
          AND SUBSTRING(Vam2_Date, 1, 4) = @YY AND SUBSTRING(Vam2_Date, 6, 2) = @MM
    RETURN 0
END
GO
