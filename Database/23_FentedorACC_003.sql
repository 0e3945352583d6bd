-- بخش حقوق و دستمزد (003): روال الگوی پایگاه سال مالی که حساب تفصیلی پرسنل را می سازد.
USE FentedorACC
GO
-- حساب تفصیلی @Kol + @Mon + @Taf پرسنل (O_Kind = 10، گروه حساب معین بالای آن) اگر نیست با عنوان
-- @Title ساخته می شود؛ کد تفصیلی به کار رفته برگردانده می شود.
CREATE PROCEDURE emp_SetAcc4Person
    @Kol varchar(2), @Mon varchar(2), @Taf varchar(4), @Title nvarchar(40)
AS
BEGIN
    DECLARE @Acc varchar(8), @Goroh int
    SET @Acc = @Kol + @Mon + @Taf
    IF NOT EXISTS (SELECT * FROM Onvan WHERE O_Acc = @Acc)
    BEGIN
        SELECT @Goroh = O_Goroh FROM Onvan WHERE O_Acc = @Kol + @Mon
        IF @Goroh IS NULL SELECT @Goroh = O_Goroh FROM Onvan WHERE O_Acc = @Kol
        INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed)
            VALUES (@Acc, @Title, @Goroh, 10, 0, @Kol, @Mon, @Taf, 1)
    END
    RETURN CAST(@Taf AS int)
END
GO
