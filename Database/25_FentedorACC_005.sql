-- بخش مدیریت (005): ستون هایی از جدول های بخش های دیگر که گزارش های این بخش می خوانند، اگر نباشند.
-- تابع های موجودی (GetMojodi، AvgVazni، GetLastKharid، GetLastDateKharid) در 21_FentedorACC_001.sql و
-- روال acc_ManageCheck در 22_FentedorACC_002.sql هستند.
USE FentedorACC
GO

IF OBJECT_ID(N'Kala') IS NOT NULL AND COL_LENGTH(N'Kala', N'K_FMonth2') IS NULL ALTER TABLE Kala ADD K_FMonth2 float NULL
GO
IF OBJECT_ID(N'Kala') IS NOT NULL AND COL_LENGTH(N'Kala', N'K_FMonth3') IS NULL ALTER TABLE Kala ADD K_FMonth3 float NULL
GO
IF OBJECT_ID(N'Kala') IS NOT NULL AND COL_LENGTH(N'Kala', N'K_FMonth4') IS NULL ALTER TABLE Kala ADD K_FMonth4 float NULL
GO
-- گروه حساب: 3 و 4 گروه های سود و زیان؛ سرفصل: O_Kind 1 و 2 حساب های نقد و بانک
IF OBJECT_ID(N'Goroh') IS NOT NULL AND COL_LENGTH(N'Goroh', N'GH_Kind') IS NULL ALTER TABLE Goroh ADD GH_Kind tinyint NULL
GO
IF OBJECT_ID(N'Onvan') IS NOT NULL AND COL_LENGTH(N'Onvan', N'O_Kind') IS NULL ALTER TABLE Onvan ADD O_Kind tinyint NULL
GO
IF OBJECT_ID(N'Sanad') IS NOT NULL AND COL_LENGTH(N'Sanad', N'S_Type') IS NULL ALTER TABLE Sanad ADD S_Type char(1) NULL
GO
-- ردیف سند از فاکتور (F_Factor) یا برگه نقد و بانک (P_Payment، P_Kind)
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'F_Factor') IS NULL ALTER TABLE SanadITM ADD F_Factor int NULL
GO
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'P_Payment') IS NULL ALTER TABLE SanadITM ADD P_Payment bigint NULL
GO
IF OBJECT_ID(N'SanadITM') IS NOT NULL AND COL_LENGTH(N'SanadITM', N'P_Kind') IS NULL ALTER TABLE SanadITM ADD P_Kind tinyint NULL
GO
