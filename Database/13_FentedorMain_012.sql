-- بخش سیستمی (012): آنچه پایگاه پایه افزون بر 10_FentedorMain.sql برای این بخش می خواهد.
USE FentedorMain
GO

-- عنوان برگه در شرح سند خودکار (txtShrh / txtShrhCBN در sysOptions)؛ chk1 تا chk7 بخش های شرح هستند.
IF COL_LENGTH(N'SharhExport', N'txt') IS NULL ALTER TABLE SharhExport ADD txt nvarchar(20) NULL
GO
