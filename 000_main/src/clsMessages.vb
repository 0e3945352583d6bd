''' <summary>
''' متن پیغام های برنامه
''' </summary>
Public Module clsMessages

#Region " Enter , Valid "
    ''' <summary>
    ''' Wraps a field caption into the prompt asking the user to enter it; dlgAccArz and dlgLogin
    ''' call it when a required entry is missing, e.g. EnterX with the user-name caption.
    ''' </summary>
    Public Function EnterX(ByVal X As String) As String
        Return "." & X & " را وارد نمایید"
    End Function

    ''' <summary>
    ''' Same pattern for a value that could not be used; dlgAccArz passes the amount or rate caption
    ''' when Double.TryParse rejects the text.
    ''' </summary>
    Public Function NotValidX(ByVal X As String) As String
        Return "!" & X & " معتبر نمی باشد"
    End Function
#End Region

#Region " Delete "
    ''' <summary>
    ''' X is inserted as given, so the caller supplies the whole noun phrase to be deleted.
    ''' </summary>
    Public Function Question_Del(ByVal X As String) As String
        Return "آیا " & X & " حذف شود؟"
    End Function

    ''' <summary>
    ''' The Integer code is joined with the &amp; operator, which writes it as decimal text, e.g.
    ''' code 12 appears as '12' inside the quotes.
    ''' </summary>
    Public Function Question_DelAnbar(ByVal Code As Integer) As String
        Return "آیا انبار با کد '" & Code & "' حذف شود؟"
    End Function

    Public Function Question_DelData(ByVal X As String) As String
        Return "آیا اطلاعات " & X & " پاک شود؟ این اطلاعات قابل بازیابی نیست"
    End Function

    Public Function Question_DelDB(ByVal Year As String) As String
        Return "آیا سال مالی '" & Year & "' حذف شود؟"
    End Function

    ''' <summary>
    ''' Produces exactly the same text as Question_DelPayment; the two differ only in name.
    ''' </summary>
    Public Function Question_DelFactor(ByVal No As String) As String
        Return "آیا برگه شماره '" & No & "' حذف شود؟"
    End Function

    Public Function Question_DelGhests(ByVal No As String) As String
        Return "آیا اقساط شماره '" & No & "' حذف شود؟"
    End Function

    Public Function Question_DelKAFactor(ByVal Code As Integer) As String
        Return "آیا کسورات و اضافات با کد '" & Code & "' حذف شود؟"
    End Function

    Public Function Question_DelKala(ByVal Code As Integer) As String
        Return "آیا کالا با کد '" & Code & "' حذف شود؟"
    End Function

    Public Function Question_DelMojodi(ByVal Code As Integer) As String
        Return "آیا موجودی اولیه کالا با کد '" & Code & "' حذف شود؟"
    End Function

    Public Function Question_DelMoshtari(ByVal Code As Integer) As String
        Return "آیا شخص با کد '" & Code & "' حذف شود؟"
    End Function

    Public Function Question_DelPayment(ByVal No As String) As String
        Return "آیا برگه شماره '" & No & "' حذف شود؟"
    End Function

    Public Function Question_DelUser(ByVal Name As String) As String
        Return "آیا کاربر '" & Name & "' حذف شود؟"
    End Function
#End Region

#Region " Data Base "
    ''' <summary>
    ''' The company name is quoted the same way as the year and code values in the other messages.
    ''' </summary>
    Public Function NotAllow_COMPANY(ByVal Company As String) As String
        Return "!این کاربر اجازه دسترسی به شرکت '" & Company & "' را ندارد"
    End Function

    Public Function Information_DelDB(ByVal Year As String) As String
        Return ".سال مالی '" & Year & "' حذف شد"
    End Function

    Public Function InUse_DB(ByVal Year As String) As String
        Return "!سال مالی '" & Year & "' در حال استفاده است و حذف نمی شود"
    End Function

    Public Function EXIST_DATA_DB(ByVal Year As String) As String
        Return "!سال مالی '" & Year & "' دارای اطلاعات است و حذف نمی شود"
    End Function

    ''' <summary>
    ''' Takes two years, the one recorded in the backup file and the one of the open database, and
    ''' phrases them as a yes/no question.
    ''' </summary>
    Public Function RestoreOnDiffYear(ByVal YearFile As String, ByVal YearDB As String) As String
        Return "نسخه پشتیبان مربوط به سال " & YearFile & " است. آیا روی سال مالی " & YearDB & " بازیابی شود؟"
    End Function

    ''' <summary>
    ''' Name is typed Object, so &amp; turns it into text through VB's late-bound concatenation.
    ''' </summary>
    Public Function Error_UserIsOnLine(ByVal Name As Object) As String
        Return "!کاربر '" & Name & "' در حال استفاده از برنامه است و حذف نمی شود"
    End Function
#End Region

End Module
