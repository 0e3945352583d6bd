Imports System.Globalization

Public Module Functions

    Private ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture

#Region "کد و عدد"

    ''' <summary>
    ''' کد را با صفرهای سمت چپ به طول Len می رساند: SetCode(12, 4) = "0012".
    ''' </summary>
    Public Function SetCode(ByVal Code As Object, ByVal Len As Integer) As String
        Return CStr(Code).Trim.PadLeft(Len, "0"c)
    End Function

    ''' <summary>
    ''' متن مبلغ با جداکننده سه رقمی را به عدد برمی گرداند؛ متن خالی صفر است.
    ''' </summary>
    Public Function Money2Float(ByVal Money As String) As Double
        Money = (Money & "").Replace(",", "").Replace("٬", "").Trim
        If Money = "" OrElse Money = "-" Then Return 0
        Return Double.Parse(Money, NumberStyles.Float, Invariant)
    End Function

    Public Function Money2Int(ByVal Money As String) As Long
        Return CLng(Math.Truncate(Money2Float(Money)))
    End Function

    ''' <summary>
    ''' عدد را با جداکننده سه رقمی و بدون صفرهای زائد اعشار نشان می دهد: 1234.5 = "1,234.5".
    ''' </summary>
    Public Function Float2Money(ByVal Value As Object) As String
        If TypeOf Value Is String Then Value = Money2Float(Value)
        Return CDbl(Value).ToString("#,##0.##########", Invariant)
    End Function

    Public Function Int2Money(ByVal Value As Object) As String
        If TypeOf Value Is String Then Value = Money2Float(Value)
        Return CDbl(Value).ToString("#,##0", Invariant)
    End Function

    ''' <summary>
    ''' مبلغ با دقت نوع money (چهار رقم اعشار)، تا خطای جمع اعداد اعشاری در نمایش نیاید.
    ''' </summary>
    Public Function SetMoneyNumeric(ByVal Value As Double) As Double
        Return Math.Round(Value, 4)
    End Function

    Public Function Bit(ByVal Value As Boolean) As Integer
        Return IIf(Value, 1, 0)
    End Function

    ''' <summary>
    ''' کد کلید یکی از ارقام صفحه کلید یا صفحه عددی است.
    ''' </summary>
    Public Function KeyIsNumber(ByVal KeyValue As Integer) As Boolean
        Return (KeyValue >= Keys.D0 AndAlso KeyValue <= Keys.D9) OrElse (KeyValue >= Keys.NumPad0 AndAlso KeyValue <= Keys.NumPad9)
    End Function

#End Region

#Region "عدد به حروف"

    Private ReadOnly Yekan() As String = {"", "يك", "دو", "سه", "چهار", "پنج", "شش", "هفت", "هشت", "نه", "ده", "يازده", "دوازده", "سيزده", "چهارده", "پانزده", "شانزده", "هفده", "هجده", "نوزده"}
    Private ReadOnly Dahgan() As String = {"", "", "بيست", "سي", "چهل", "پنجاه", "شصت", "هفتاد", "هشتاد", "نود"}
    Private ReadOnly Sadgan() As String = {"", "يكصد", "دويست", "سيصد", "چهارصد", "پانصد", "ششصد", "هفتصد", "هشتصد", "نهصد"}
    Private ReadOnly Tabagheh() As String = {"", " هزار", " ميليون", " ميليارد", " بيليون"}

    ''' <summary>
    ''' عدد را به حروف فارسی می نویسد: Num2Str("1402") = "يك هزار و چهارصد و دو".
    ''' </summary>
    Public Function Num2Str(ByVal s As String) As String
        Dim Num As Long = Money2Int(s)
        If Num = 0 Then Return "صفر"
        If Num < 0 Then Return "منفي " & Num2Str((-Num).ToString)
        Dim Parts As New List(Of String)
        Dim i As Integer = 0
        Do While Num > 0
            Dim Se As Integer = Num Mod 1000
            If Se > 0 Then Parts.Insert(0, Seragham(Se) & Tabagheh(i))
            Num \= 1000
            i += 1
        Loop
        Return String.Join(" و ", Parts.ToArray)
    End Function

    Private Function Seragham(ByVal n As Integer) As String
        Dim Parts As New List(Of String)
        If n \ 100 > 0 Then Parts.Add(Sadgan(n \ 100))
        n = n Mod 100
        If n >= 20 Then
            Parts.Add(Dahgan(n \ 10))
            If n Mod 10 > 0 Then Parts.Add(Yekan(n Mod 10))
        ElseIf n > 0 Then
            Parts.Add(Yekan(n))
        End If
        Return String.Join(" و ", Parts.ToArray)
    End Function

    Public Function GetDayShSt(ByVal Day As DayOfWeek) As String
        Select Case Day
            Case DayOfWeek.Saturday : Return "شنبه"
            Case DayOfWeek.Sunday : Return "يكشنبه"
            Case DayOfWeek.Monday : Return "دوشنبه"
            Case DayOfWeek.Tuesday : Return "سه شنبه"
            Case DayOfWeek.Wednesday : Return "چهارشنبه"
            Case DayOfWeek.Thursday : Return "پنجشنبه"
            Case Else : Return "جمعه"
        End Select
    End Function

#End Region

#Region "رمز"

    ''' <summary>
    ''' رمز کردن برگشت پذیر رمزها و مقادیر ثبت برنامه: هر نویسه با کلید جایگاهش XOR و به چهار رقم هگز
    ''' نوشته می شود، تا حاصل در نام کلید رجیستری و ستون متنی جا شود.
    ''' </summary>
    Public Function Encrypt(ByVal Text As String) As String
        Dim sb As New System.Text.StringBuilder
        For i As Integer = 0 To (Text & "").Length - 1
            sb.Append((AscW(Text(i)) Xor CharKey(i)).ToString("X4"))
        Next
        Return sb.ToString
    End Function

    Public Function Decrypt(ByVal Text As String) As String
        Dim sb As New System.Text.StringBuilder
        Text = Text & ""
        For i As Integer = 0 To Text.Length \ 4 - 1
            sb.Append(ChrW(Integer.Parse(Text.Substring(i * 4, 4), NumberStyles.HexNumber) Xor CharKey(i)))
        Next
        Return sb.ToString
    End Function

    Private Function CharKey(ByVal i As Integer) As Integer
        Return (i * 37 + 91) And &HFF
    End Function

    ''' <summary>
    ''' رمز خالی هر کاربر: از نام او ساخته می شود تا رمز خالی دو کاربر یکسان ذخیره نشود.
    ''' </summary>
    Public Function BlankPass(ByVal UserName As String) As String
        Return "[" & (UserName & "").Trim & "]"
    End Function

#End Region

End Module
