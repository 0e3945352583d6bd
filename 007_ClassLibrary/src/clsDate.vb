' Converts dates between the Gregorian, Shamsi (Persian solar) and Hijri lunar calendars and
' formats them with Persian, zodiac-sign or English month names and Persian weekday names. MiToSh
' converts Gregorian to Shamsi with its own arithmetic, while ShToMi and MIToGH rely on the .NET
' PersianCalendar and HijriCalendar. ShamsiFullDate chains ShToMi with the private DayName and
' MonthString lookups. Date2Str strips slashes with ValueOfDate and spells the parts through
' GetMonthName and Num2Str.
Imports System.Globalization

Public Module clsDate

    ''' <summary>
    ''' After ValueOfDate removes slashes, Ln is the last index. Eight digits (yyyymmdd) give 7, six
    ''' (yyyymm) give 5 and four (yymm) give 3; any other length returns an empty string.
    ''' </summary>
    Public Function Date2Str(ByVal [date] As String) As String
        Date2Str = ""
        [date] = ValueOfDate([date])
        Dim i, st As Integer
        Dim Ln As String = [date].Length - 1
        Dim ss As String
        Select Case Ln
            Case 7
                st = 1
                i = 1
                ' Three passes, each adding to the result: pass 1 takes the day at Substring(6,2),
                ' pass 2 the month at Substring(4,2) followed by a space, and pass 3 the
                ' four-digit year. For 1399/01/02 the parts are 02, 01 and 1399.
                Do While i <= 3
                    ss = [date].Substring(Ln - st, 2)
                    If i = 2 Then
                        Date2Str &= GetMonthName(ss) & " "
                    ElseIf i = 1 Then
                        Date2Str &= Num2Str(ss)
                    ElseIf (i = 3) Then
                        ss = [date].Substring(0, 4)
                        If Ln = 5 Then
                            Date2Str &= Num2Str(ss)
                        Else
                            [date] = [date].Substring(2, 6)
                            Date2Str &= Num2Str(ss)
                        End If
                    End If
                    st += 2
                    i += 1
                Loop
            Case 3
                ' Four digits are read as two year digits then two month digits, but the month
                ' name is written first.
                Date2Str &= GetMonthName([date].Substring(2, 2)) & " ماه "
                Date2Str &= Num2Str([date].Substring(0, 2))
            Case 5
                Date2Str &= GetMonthName([date].Substring(4, 2)) & " ماه "
                Date2Str &= Num2Str([date].Substring(0, 4))
        End Select

    End Function

    ''' <summary>
    ''' CInt throws on non-numeric text such as an empty string. Numbers outside 1 to 12 fall
    ''' through to an empty result.
    ''' </summary>
    Public Function GetMonthName(ByVal st As String) As String
        Select Case CInt(st)
            Case 1
                Return "فروردين"
            Case 2
                Return "ارديبهشت"
            Case 3
                Return "خرداد"
            Case 4
                Return "تير"
            Case 5
                Return "مرداد"
            Case 6
                Return "شهريور"
            Case 7
                Return "مهر"
            Case 8
                Return "آبان"
            Case 9
                Return "آذر"
            Case 10
                Return "دي"
            Case 11
                Return "بهمن"
            Case 12
                Return "اسفند"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Copies every character except slash, so 1399/01/02 becomes 13990102; other separators are
    ''' kept.
    ''' </summary>
    Private Function ValueOfDate(ByVal [date] As String) As String
        ValueOfDate = ""
        For i As Integer = 0 To [date].Length - 1
            If [date].Substring(i, 1) <> "/" Then ValueOfDate &= [date].Substring(i, 1)
        Next
    End Function

    ''' <summary>
    ''' Counts the day of the Gregorian year and measures it against the Shamsi new year, returning
    ''' yyyy/MM/dd. Month and Day are not range-checked.
    ''' </summary>
    Public Function MiToSh(ByVal Year As Integer, ByVal Month As Integer, ByVal Day As Integer) As String
        Dim Days(12) As Integer
        Dim ThisDay As Integer
        Dim LastDay As Integer
        Dim StartOfYear As Integer
        Dim StartOfYear2 As Integer = 0
        Dim Ts As Integer
        For I As Integer = 0 To 11
            Days(I) = 31
        Next
        Days(1) = 28
        Days(3) = 30
        Days(5) = 30
        Days(8) = 30
        Days(10) = 30
        ' Year - 200 leaves the same remainder mod 4 as Year. Remainder 0 gives February 29 days,
        ' and remainder 1 raises the January offset from 10 to 11.
        If Math.Abs(Year - 200) Mod 4 = 1 Then
            StartOfYear = 11
            StartOfYear2 = 1
        Else
            StartOfYear = 10
        End If
        If Math.Abs(Year - 200) Mod 4 = 0 Then Days(1) = 29

        LastDay = 10
        ThisDay = Day
        ' Days(i - 1) is the length of Gregorian month i, so 21 March 2020 gives ThisDay = 21 + 31
        ' + 29 = 81.
        For i As Integer = 1 To Month - 1
            ThisDay += Days(i - 1)
        Next
        ' Ts is the last day before Shamsi month 1 and works out to 79 in every case: 89 - 10 + 0,
        ' or 89 - 11 + 1.
        Ts = 89 - StartOfYear + StartOfYear2
        ' Days up to Ts fall in Shamsi months 10 to 12 of year Year - 622. Adding StartOfYear puts
        ' 1 January on day 11 or 12 of month 10, and each further 30 days moves one month on. For
        ' 1 January 2021: 1 + 11 = 12, giving 1399/10/12.
        If ThisDay <= Ts Then
            Year -= 622
            ThisDay += StartOfYear
            Month = LastDay  '10;
            Do While (ThisDay > 30)
                ThisDay -= 30
                Month += 1
            Loop
            Day = ThisDay
        Else
            ' Later days belong to year Year - 621. Subtracting Ts makes day 1 the first of month
            ' 1; months 1 to 6 have 31 days (186 in all) and the rest have 30. The 21 March 2020
            ' example gives 81 - 79 = 2, so 1399/01/02.
            Year -= 621
            ThisDay -= Ts
            If ThisDay < 187 Then
                Month = 1
                Do While ThisDay > 31
                    ThisDay -= 31
                    Month += 1
                Loop
                Day = ThisDay
            Else
                ThisDay -= 186
                Month = 7
                Do While ThisDay > 30
                    ThisDay -= 30
                    Month += 1
                Loop
                Day = ThisDay
            End If
        End If
        Return (Year.ToString + "/" + Format(Month, "00") + "/" + Format(Day, "00"))
    End Function

    ''' <summary>
    ''' Reads fixed 1-based positions. Eight characters mean yy/mm/dd with the year taken as 1300 +
    ''' yy; anything else is read as yyyy/mm/dd. For 99/01/02 this gives 1399, 1, 2 and returns 21
    ''' March 2020. PersianCalendar.ToDateTime throws ArgumentOutOfRangeException for impossible
    ''' dates, and .Date drops the fixed time of day.
    ''' </summary>
    Public Function ShToMi(ByRef SD As String) As DateTime
        Dim p As New PersianCalendar
        Dim day, mon, yr As Short
        If SD.Length = 8 Then
            yr = Val(Left(SD, 2)) + 1300
            If Mid(SD, 4, 1) = "0" Then : mon = Val(Mid(SD, 5, 1))
            Else : mon = Val(Mid(SD, 4, 2)) : End If
            If Mid(SD, 7, 1) = "0" Then : day = Val(Mid(SD, 8, 1))
            Else : day = Val(Mid(SD, 7, 2)) : End If
        Else
            yr = Val(Mid(SD, 1, 4))
            If Mid(SD, 6, 1) = "0" Then : mon = Val(Mid(SD, 7, 1))
            Else : mon = Val(Mid(SD, 6, 2)) : End If

            If Mid(SD, 9, 1) = "0" Then : day = Val(Mid(SD, 10, 1))
            Else : day = Val(Mid(SD, 9, 2)) : End If
        End If

        Return p.ToDateTime(yr, mon, day, 1, 1, 1, 1).Date
    End Function
    ''' <summary>
    ''' returns the Hejrie qamari equivalent of the given miladi (gregorian) date object
    ''' </summary>
    ''' <param name="SD"></param>
    ''' <param name="dayDiff"></param>
    ''' <remarks></remarks>
    Public Function MIToGH(ByRef SD As DateTime, ByVal dayDiff As Integer) As String
        ' AddDays moves SD by dayDiff days before the shifted date's Hijri year, month and day are
        ' read and joined as yyyy/MM/dd.
        Dim hijriCal As New HijriCalendar()
        Dim todayHjr As DateTime = hijriCal.AddDays(SD, dayDiff)
        Return (hijriCal.GetYear(todayHjr).ToString + "/" + _
                Format(hijriCal.GetMonth(todayHjr), "00") + "/" + _
                Format(hijriCal.GetDayOfMonth(todayHjr), "00"))
    End Function

    ''' <summary>
    ''' Builds labels such as SAT 21 MAR 2020. The weekday is the first three letters of the
    ''' DayOfWeek enum name, so it does not depend on culture, and the day is not zero-padded.
    ''' </summary>
    Public Function DateMilady(ByVal dt As DateTime) As String

        Dim dd, mm, yyyy As Integer
        Dim str, day As String
        day = (dt.DayOfWeek.ToString().Substring(0, 3)).ToUpper
        mm = dt.Month
        yyyy = dt.Year
        dd = dt.Day
        str = ""
        str += day + " " + CStr(dd) + " "
        Select Case mm
            Case 1
                str += "JAN"
            Case 2
                str += "FEB"
            Case 3
                str += "MAR"
            Case 4
                str += "APR"
            Case 5
                str += "MAY"
            Case 6
                str += "JUN"
            Case 7
                str += "JUL"
            Case 8
                str += "AUG"
            Case 9
                str += "SEP"
            Case 10
                str += "OCT"
            Case 11
                str += "NOV"
            Case 12
                str += "DEC"

        End Select
        str += " " + CStr(yyyy)
        DateMilady = str
    End Function

    ''' <summary>
    ''' Both branches read today's weekday. When nxt is True the result is today's own Persian name;
    ''' when False it is the name of the following day, with Friday wrapping to Saturday.
    ''' </summary>
    Public Function systemDayOfWeek(ByVal nxt As Boolean) As String

        systemDayOfWeek = ""
        If nxt Then 'next day
            Select Case DateTime.Now.DayOfWeek.ToString()
                Case "Saturday"
                    systemDayOfWeek = "شنبه"
                Case "Sunday"
                    systemDayOfWeek = "یک شنبه"
                Case "Monday"
                    systemDayOfWeek = "دو شنبه"
                Case "Tuesday"
                    systemDayOfWeek = "سه شنبه"
                Case "Wednesday"
                    systemDayOfWeek = "چهارشنبه"
                Case "Thursday"
                    systemDayOfWeek = "پنج شنبه"
                Case "Friday"
                    systemDayOfWeek = "جمعه"
            End Select
        Else 'last day
            Select Case DateTime.Now.DayOfWeek.ToString()
                Case "Saturday"
                    systemDayOfWeek = "یک شنبه"
                Case "Sunday"
                    systemDayOfWeek = "دو شنبه"
                Case "Monday"
                    systemDayOfWeek = "سه شنبه"
                Case "Tuesday"
                    systemDayOfWeek = "چهارشنبه"
                Case "Wednesday"
                    systemDayOfWeek = "پنج شنبه"
                Case "Thursday"
                    systemDayOfWeek = "جمعه"
                Case "Friday"
                    systemDayOfWeek = "شنبه"
            End Select
        End If
    End Function

    ''' <summary>
    ''' Same table as GetMonthName but keyed by Integer; numbers outside 1 to 12 return an empty
    ''' string.
    ''' </summary>
    Public Function MonthString(ByVal Month As Integer) As String
        Select Case Month
            Case 1
                Return "فروردین"
            Case 2
                Return "اردیبهشت"
            Case 3
                Return "خرداد"
            Case 4
                Return "تیر"
            Case 5
                Return "مرداد"
            Case 6
                Return "شهریور"
            Case 7
                Return "مهر"
            Case 8
                Return "آبان"
            Case 9
                Return "آذر"
            Case 10
                Return "دی"
            Case 11
                Return "بهمن"
            Case 12
                Return "اسفند"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Names for the month numbers 1 to 12 that HijriCalendar produces; other numbers return an
    ''' empty string.
    ''' </summary>
    Public Function MonthStringGH(ByVal Month As Integer) As String
        Select Case Month
            Case 1
                Return "محرم"
            Case 2
                Return "صفر"
            Case 3
                Return "ربیع الاول"
            Case 4
                Return "ربیع الثانی"
            Case 5
                Return "جمادی الاولی"
            Case 6
                Return "جمادی الثانی"
            Case 7
                Return "رجب"
            Case 8
                Return "شعبان"
            Case 9
                Return "رمضان"
            Case 10
                Return "شوال"
            Case 11
                Return "ذی القعده"
            Case 12
                Return "ذی الحجه"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Zodiac-sign names for months 1 to 12. Several entries begin with a space, which callers
    ''' receive as part of the name.
    ''' </summary>
    Public Function MonthStringDR(ByVal Month As Integer) As String
        Select Case Month
            Case 1
                Return "حمل"
            Case 2
                Return "ثور"
            Case 3
                Return " جوزا"
            Case 4
                Return " سرطان"
            Case 5
                Return " اسد"
            Case 6
                Return " سنبله"
            Case 7
                Return "میزان"
            Case 8
                Return "عقرب"
            Case 9
                Return "قوس"
            Case 10
                Return "جدی"
            Case 11
                Return " دلو"
            Case 12
                Return " حوت"
        End Select
        Return ""
    End Function

    Public Function MonthStringMI(ByVal Month As Integer) As String
        Select Case Month
            Case 1
                Return "January"
            Case 2
                Return "February"
            Case 3
                Return "March"
            Case 4
                Return "April"
            Case 5
                Return "May"
            Case 6
                Return "June"
            Case 7
                Return "July"
            Case 8
                Return "August"
            Case 9
                Return "September"
            Case 10
                Return "October"
            Case 11
                Return "November"
            Case 12
                Return "December"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Used only by ShamsiFullDate; covers every DayOfWeek value.
    ''' </summary>
    Private Function DayName(ByVal day As DayOfWeek) As String
        Select Case day
            Case DayOfWeek.Saturday
                Return "شنبه"
            Case DayOfWeek.Sunday
                Return "یک شنبه"
            Case DayOfWeek.Monday
                Return "دو شنبه"
            Case DayOfWeek.Tuesday
                Return "سه شنبه"
            Case DayOfWeek.Wednesday
                Return "چهارشنبه"
            Case DayOfWeek.Thursday
                Return "پنج شنبه"
            Case DayOfWeek.Friday
                Return "جمعه"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Expects yyyy/mm/dd and returns weekday, day, month name and year separated by spaces. The
    ''' weekday comes from converting back to Gregorian through ShToMi, and the day is written
    ''' without a leading zero. For 1399/01/02, ShToMi gives 21 March 2020, a Saturday, so the
    ''' result is Saturday's Persian name, 2, the first month's name and 1399.
    ''' </summary>
    Public Function ShamsiFullDate(ByVal DateString As String) As String
        If DateString.Length = 10 Then DateString = DateString.Substring(0, 10)
        Dim day As Integer = CInt(DateString.Substring(8, 2))
        Dim month As Integer = CInt(DateString.Substring(5, 2))
        Dim year As Integer = CInt(DateString.Substring(0, 4))
        Dim st() As String = {DayName(Class_Library.ShToMi(DateString).DayOfWeek), _
                                " ", day, " ", MonthString(month), " ", _
                                year.ToString()}
        Return String.Concat(st)
    End Function
End Module
