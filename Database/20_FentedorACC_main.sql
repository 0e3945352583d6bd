-- برنامه اصلی (000_main): آنچه الگوی پایگاه سال مالی افزون بر 20_FentedorACC.sql برای آن می خواهد.
USE FentedorACC
GO

-- شماره های رزرو شده اسناد تازه (clsGeneralModule.Max با نوع سند، آزاد شدن با ExitFromReserv):
-- R_Kind نوع سند ('S' درخواست سفارش)، R_User کاربری که شماره را گرفته؛ رزروهای کهنه تر از 30 دقیقه پاک می شوند.
IF OBJECT_ID(N'ReservNo') IS NULL
CREATE TABLE ReservNo (
    R_Kind char(1) NOT NULL,
    R_No int NOT NULL,
    R_User int NOT NULL,
    R_DateTime datetime NOT NULL DEFAULT GetDate(),
    PRIMARY KEY (R_Kind, R_No)
)
GO
