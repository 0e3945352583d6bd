' A right-to-left month grid for the Persian calendar, hosted as a user control. Load (or
' ShowDate) builds 6 rows of 7 labels copied from the lblDays template, and ShowDays, ShowDaysNext
' and ShowDaysBack fill them. In each fill, Write_LastDay pads row 0 with the previous month's
' tail and Write_NextDay pads the end with the next month's head. Columns run from 6 on the first
' weekday down to 0 on the last, so every fill loop decrements the column and wraps to 6 on a new
' row. The next and previous fills place day 1 from the pFirstDay and pLastDay columns saved by
' the last fill, so a month must first be drawn through ShowDays before the arrows or the month
' menu are used. Each change of selection rebuilds mSelectedDate ("yyyy/MM/dd") and mFullDate and
' raises DayChanged, and the read-only properties slice those strings or derive later days from
' pDay, pMonth and pYear.
Partial Public Class SmallCalender
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' pYear, pMonth and pDay hold the displayed month and its marked day, and inYear, inMonth and
    ''' inDay hold today as set in Load so fills paint it red. pFirstDay is the column where the
    ''' next month's day 1 fell in the last fill, and pLastDay is the column where the previous
    ''' month's last day fell (7 when that day wraps to column 0 of the row above). pDayofWeek is a
    ''' .NET DayOfWeek value just before ShowDays calls and a grid column otherwise.
    ''' </summary>
    Private pMonth, pDay, pYear, pDayofWeek, inMonth, inDay, inYear, pFirstDay, pLastDay As Integer
    ''' <summary>
    ''' Only indices 0-5 by 0-6 (row, column) are filled; column 6 is the first weekday and 0 the
    ''' last, since ShowDays maps a Saturday start to column 6 and a Friday start to column 0.
    ''' </summary>
    Private lblDay(6, 7) As System.Windows.Forms.Label
    ''' <summary>
    ''' Row and column of the highlighted day; arrow keys move from it, and Days_Click restores its
    ''' font before taking the new cell.
    ''' </summary>
    Private markDay(1) As Integer
    ''' <summary>
    ''' Set to True by a double-click on a day or by Enter; nothing in this file sets it back to
    ''' False, so resetting it is left to the host.
    ''' </summary>
    Public result As Boolean = False
    ''' <summary>
    ''' Raised after every change to the selected date strings, so handlers can read the Selected
    ''' properties.
    ''' </summary>
    Public Event DayChanged()
    Public Event DayDoubleClick(ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer, ByVal DayofWeek As Integer)

    ''' <summary>
    ''' Exits at once if pYear is already set (by ShowDate, ShowDay or an earlier Load), keeping
    ''' that grid and selection. Otherwise it builds the label grid, shows the current month with
    ''' today marked, and records today in inYear, inMonth and inDay.
    ''' </summary>
    Private Sub PopupCalendar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pYear <> 0 Then Exit Sub

        Dim i, j As Integer
        For i = 0 To 5
            For j = 0 To 6
                lblDay(i, j) = New Windows.Forms.Label
                With lblDay(i, j)
                    .Name = "lblDay" + i.ToString + j.ToString
                    ' Columns are spaced by the template width plus 6 pixels and rows by its
                    ' height; names end in row and column digits, which Days_Click parses back.
                    .Location = New Point(lblDays.Left + j * (lblDays.Width + 6), lblDays.Top + i * lblDays.Height)
                    .Size = New System.Drawing.Size(lblDays.Width, lblDays.Height)
                    .Font = lblDays.Font
                    .Cursor = lblDays.Cursor
                    .TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblDay(i, j).Click, AddressOf Days_Click
                    AddHandler lblDay(i, j).DoubleClick, AddressOf Days_DoubleClick
                End With
                Me.Controls.Add(lblDay(i, j))
            Next
        Next
        ' MiToSh returns a fixed "yyyy/MM/dd" string, so the substrings at 0, 5 and 8 give year,
        ' month and day.
        lblToday.Text = Me.MiToSh(Date.Today.Year, Date.Today.Month, Date.Today.Day)
        pYear = CType(lblToday.Text.Substring(0, 4), Integer)
        pMonth = CType(lblToday.Text.Substring(5, 2), Integer)
        pDay = CType(lblToday.Text.Substring(8, 2), Integer)
        ' .NET numbers Sunday as 0, while ShowDays wants 1 to 7, hence the + 1 below.
        pDayofWeek = CType(Date.Today.DayOfWeek(), Integer)
        inDay = pDay
        inMonth = pMonth
        inYear = pYear
        lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString

        Me.ShowDays(pMonth, pDay, pDayofWeek + 1)
        ' Converts the .NET weekday to the grid column used by DayName and the fill loops:
        ' Saturday 6 stays 6, Friday 5 becomes 0, and Sunday 0 becomes 5.
        Select Case pDayofWeek
            Case 6 : pDayofWeek = 6
            Case 5 : pDayofWeek = 0
            Case 4 : pDayofWeek = 1
            Case 3 : pDayofWeek = 2
            Case 2 : pDayofWeek = 3
            Case 1 : pDayofWeek = 4
            Case 0 : pDayofWeek = 5
        End Select
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    ''' <summary>
    ''' Shows the month containing a Gregorian date and marks that day. It builds the label grid
    ''' itself if Load has not yet done so, with wider spacing (16 pixels between columns, 1 between
    ''' rows), and leaves inYear, inMonth and inDay unchanged.
    ''' </summary>
    Public Sub ShowDate(ByVal value As Date)
        Dim i, j As Integer
        If lblDay(0, 0) Is Nothing Then
        For i = 0 To 5
            For j = 0 To 6
                lblDay(i, j) = New Windows.Forms.Label
                With lblDay(i, j)
                    .Name = "lblDay" + i.ToString() + j.ToString
                    .Location = New Point(lblDays.Left + j * (lblDays.Width + 16), lblDays.Top + i * (lblDays.Height + 1))
                    .Size = New System.Drawing.Size(lblDays.Width, lblDays.Height)
                    .Font = lblDays.Font
                    .TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblDay(i, j).Click, AddressOf Days_Click
                    AddHandler lblDay(i, j).DoubleClick, AddressOf Days_DoubleClick
                End With
                Me.Controls.Add(lblDay(i, j))
            Next
        Next
        End If
        Dim sDate As String = Me.MiToSh(value.Year, value.Month, value.Day)
        pYear = CType(sDate.Substring(0, 4), Integer)
        pMonth = CType(sDate.Substring(5, 2), Integer)
        pDay = CType(sDate.Substring(8, 2), Integer)
        pDayofWeek = CType(value.DayOfWeek(), Integer)
        lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString

        Me.ShowDays(pMonth, pDay, pDayofWeek + 1)
        ' ShowDays saved the marked day's column in markDay(1), which is the same column the
        ' mapping in Load would give.
        pDayofWeek = markDay(1)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    ''' <summary>
    ''' Draws the month in which day Day falls on cDayOfWeek (1 = Sunday to 7 = Saturday). It walks
    ''' back to day 1 to find that day's weekday, maps it to a start column li, then writes days
    ''' leftward row by row. Example: Day 10 on a Wednesday (4) walks back nine steps to 2, a
    ''' Monday, so day 1 goes in column 4.
    ''' </summary>
    Private Sub ShowDays(ByVal Month As Integer, ByVal Day As Integer, ByVal cDayOfWeek As Integer)
        Dim j, k As Integer
        Me.ClearDays()
        ' Each step moves one weekday earlier, wrapping Sunday's 1 round to Saturday's 7; Day ends
        ' at 1, which is why the marking below compares with pDay.
        While Day > 1
            Day = Day - 1
            cDayOfWeek = cDayOfWeek - 1
            If cDayOfWeek = 0 Then cDayOfWeek = 7
        End While

        Dim li As Integer = 6

        ' Saturday (7) keeps the default 6; Friday (6) maps to column 0.
        Select Case cDayOfWeek
            Case 6 : li = 0
            Case 5 : li = 1
            Case 4 : li = 2
            Case 3 : li = 3
            Case 2 : li = 4
            Case 1 : li = 5
        End Select

        Dim MonthLengh, row, f As Integer
        f = 0
        ' Must run before Month is overwritten with the month length, because Write_LastDay needs
        ' the month number to size the previous month; li + 1 is the column just before day 1.
        Me.Write_LastDay(li + 1, Month)

        ' Month 12 has 30 days when |pYear - 1375| is a multiple of 4, otherwise 29.
        If (System.Math.Abs(pYear - 1375) Mod 4 = 0) And Month = 12 Then
            Month = 30
        ElseIf Month = 12 Then
            Month = 29
        ElseIf (Month > 6) Then
            Month = 30
        Else
            Month = 31
        End If

        ' f is the row and li the column; after column 0 the next day wraps to column 6 of the
        ' next row.
        For k = 1 To Month

            lblDay(f, li).Text = k.ToString
            lblDay(f, li).ForeColor = Drawing.Color.Black
            ' The marked day gets bold underline and its cell is saved in markDay; today is red,
            ' and other column-0 days are steel blue.
            If k = pDay Then
                markDay(0) = f
                markDay(1) = li
                lblDay(f, li).Font = New Font("Tahoma", 9, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Point, CType(178, Byte))
            Else
                lblDay(f, li).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If
            If k = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(f, li).ForeColor = Color.Red
            ElseIf (li = 0) Then
                lblDay(f, li).ForeColor = Color.SteelBlue
            Else
                lblDay(f, li).ForeColor = Drawing.Color.Black
            End If
            li = li - 1
            If li = -1 Then
                li = 6
                f = f + 1
            End If
        Next
        ' li and f now point at the cell after the last day, where Write_NextDay starts the next
        ' month and saves that column in pFirstDay.
        Me.Write_NextDay(li, f)
    End Sub

    ''' <summary>
    ''' Advances one month, wrapping 12 to month 1 of the next year, and redraws from the pFirstDay
    ''' column saved by the previous fill; pDay is kept but may be clamped to the new month's
    ''' length.
    ''' </summary>
    Private Sub lblNextMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNextMonth.Click
        If pMonth = 12 Then
            pMonth = 1
            pYear = pYear + 1
        Else
            pMonth = pMonth + 1
        End If
        lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString

        Me.ShowDaysNext(pMonth, 0)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    ''' <summary>
    ''' Day 1 goes at pFirstDay, the column that followed the previous month's last day. For months
    ''' 7-12, pDay is clamped so the marked day exists; months 1-6 have 31 days and need no clamp.
    ''' </summary>
    Private Sub ShowDaysNext(ByVal Month As Integer, ByVal Day As Integer)
        Dim i, j, row, k, iMonth As Integer
        Me.ClearDays()
        iMonth = Month

        If (System.Math.Abs(pYear - 1375) Mod 4 = 0) And Month = 12 Then
            Month = 30
            If pDay > 30 Then pDay = 30
        ElseIf Month = 12 Then
            Month = 29
            If pDay > 29 Then pDay = 29
        ElseIf (Month > 6) Then
            Month = 30
            If pDay > 30 Then pDay = 30
        Else
            Month = 31
        End If

        row = 0
        i = pFirstDay
        Me.Write_LastDay(i + 1, iMonth)

        For j = 1 To Month

            lblDay(row, i).Text = j.ToString
            If j = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(row, i).ForeColor = Color.Red
            ElseIf (i = 0) Then
                lblDay(row, i).ForeColor = Color.SteelBlue
            Else
                lblDay(row, i).ForeColor = Drawing.Color.Black
            End If

            If j = pDay Then
                lblDay(row, i).Font = New Font("Tahoma", 9, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Point, CType(178, Byte))
                markDay(0) = row
                markDay(1) = i
                ' pDayofWeek becomes the marked day's column, which DayName turns into the weekday
                ' name.
                pDayofWeek = i
            Else
                lblDay(row, i).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If
            i = i - 1
            If i = -1 Then
                i = 6
                row = row + 1
            End If
        Next
        Me.Write_NextDay(i, row)
    End Sub

    ''' <summary>
    ''' Steps back one month, wrapping 1 to 12 of the previous year; ShowDaysBack places day 1 from
    ''' pLastDay, the column where this month's last day sat in the grid being replaced.
    ''' </summary>
    Private Sub lblLastMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbllastMonth.Click
        If pMonth = 1 Then
            pMonth = 12
            pYear = pYear - 1
        Else
            pMonth = pMonth - 1
        End If
        lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString

        Me.ShowDaysBack(pMonth, 0)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    ''' <summary>
    ''' Counts back from the last day: pLastDay (7 wraps to 0) is the last day's column, and each of
    ''' the Month - 1 earlier days moves one column right, wrapping 7 to 0. Example: pLastDay 3 in a
    ''' 30-day month gives 3 + 29 = 32, and 32 mod 7 = 4, so day 1 goes in column 4.
    ''' </summary>
    Private Sub ShowDaysBack(ByVal Month As Integer, ByVal Day As Integer)
        Dim i, j, k As Integer
        Me.ClearDays()

        Dim iMonth As Integer = Month

        If ((System.Math.Abs(pYear - 1375) Mod 4 = 0) And Month = 12) = True Then
            Month = 30
            If pDay > 30 Then pDay = 30
        ElseIf Month = 12 Then
            Month = 29
            If pDay > 29 Then pDay = 29
        ElseIf (Month > 6) Then
            Month = 30
            If pDay > 30 Then pDay = 30
        Else
            Month = 31
        End If

        Dim ik As Integer = Month
        i = pLastDay
        If i = 7 Then i = 0
        While ik > 1
            ik = ik - 1
            i = i + 1
            If i = 7 Then i = 0
        End While

        ' Passed the real month number kept in iMonth, since Month now holds the length.
        Me.Write_LastDay(i + 1, iMonth)
        k = 0
        For j = 1 To Month
            lblDay(k, i).Text = j.ToString
            If j = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(k, i).ForeColor = Drawing.Color.Red
            ElseIf (i = 0) Then
                lblDay(k, i).ForeColor = Drawing.Color.SteelBlue
            Else
                lblDay(k, i).ForeColor = Drawing.Color.Black
            End If
            If j = pDay Then
                lblDay(k, i).Font = New Font("Tahoma", 9, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Point, CType(178, Byte))
                markDay(0) = k
                markDay(1) = i
                pDayofWeek = i
            Else
                lblDay(k, i).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If
            i = i - 1
            If i = -1 Then
                i = 6
                k = k + 1
            End If
        Next
        Me.Write_NextDay(i, k)
    End Sub

    ''' <summary>
    ''' Grays every cell and resets its font, so cells of the adjacent months, which the fill loops
    ''' do not recolor, stay gray; texts are left for the fills to overwrite. Row walks columns 0-6
    ''' and t walks rows 0-5.
    ''' </summary>
    Private Sub ClearDays()
        Dim Row, t As Integer

        For Row = 0 To 6
            For t = 0 To 5

                lblDay(t, Row).ForeColor = Color.LightGray
                lblDay(t, Row).Font = New Font("Tahoma", 9.25, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the previous month's last days into row 0, from column LastDay up to 6, counting down
    ''' from its length; with LastDay 7 (day 1 in column 6) nothing is written. For Month 1 the
    ''' previous month is 12 of pYear - 1, whose 30-day test is the ShowDays rule shifted one year;
    ''' for Month 2-7 it has 31 days and for 8-12 it has 30. Example: LastDay 5 after a 31-day month
    ''' puts 31 in column 5 and 30 in column 6.
    ''' </summary>
    Private Sub Write_LastDay(ByVal LastDay As Integer, ByVal Month As Integer)
        pLastDay = LastDay
        Dim i As Integer

        If pLastDay = 8 Then pLastDay = pLastDay - 1

        If System.Math.Abs(pYear - 1376) Mod 4 = 0 And Month = 1 Then
            Month = 30
        ElseIf (Month = 1) Then
            Month = 29
        ElseIf Month > 7 Then
            Month = 30
        Else
            Month = 31
        End If

        For i = LastDay To 6
            lblDay(0, i).Text = Month
            Month = Month - 1
        Next
    End Sub

    ''' <summary>
    ''' Numbers the cells after the month's last day 1, 2, 3 through row 5, starting at column
    ''' NextDay and restarting from column 6 on each later row; if row is already 6, nothing is
    ''' written. Example: starting at row 4, column 1 writes 1 and 2 in row 4, then 3 to 9 across
    ''' row 5.
    ''' </summary>
    Private Sub Write_NextDay(ByVal NextDay As Integer, ByVal row As Integer)
        Dim k As Integer
        pFirstDay = NextDay
        k = 1
        For row = row To 5

            For NextDay = NextDay To 0 Step -1
                lblDay(row.ToString, NextDay.ToString).Text = k
                k = k + 1
            Next
            NextDay = 6
        Next

    End Sub

    ''' <summary>
    ''' Converts a Gregorian date to a Persian "yyyy/MM/dd" string. It first turns the date into a
    ''' day of the year. After totDay it counts forward from the Persian new year; before that it
    ''' adds Refday and counts 30-day months from month 10.
    ''' </summary>
    Public Function MiToSh(ByVal Year As Integer, ByVal Month As Integer, ByVal Day As Integer) As String
        Dim tmpMd(12) As Integer
        Dim Refday, tmpDay, TmpMonth, totDay As Integer
        Dim i As Integer = 0

        ' tmpMd holds Gregorian month lengths, with index 0 for January; February is 28 unless set
        ' to 29 below.
        While i <= 11
            tmpMd(i) = 31
            i = i + 1
        End While
        tmpMd(1) = 28

        tmpMd(3) = 30 : tmpMd(5) = 30 : tmpMd(8) = 30 : tmpMd(10) = 30

        Dim LeapSET As Integer = 0
        ' For years from 200 on, |Year - 200| mod 4 equals Year mod 4. Remainder 0 gives a 29-day
        ' February, and remainder 1 uses Refday 11 instead of 10, with LeapSET 1.
        If System.Math.Abs(Year - 200) Mod 4 = 1 Then
            Refday = 11
            LeapSET = 1
        Else
            Refday = 10
        End If

        If System.Math.Abs(Year - 200) Mod 4 = 0 Then tmpMd(1) = 29
        TmpMonth = 10
        tmpDay = Day

        ' Adds the lengths of the months before Month, so tmpDay becomes the day of the year
        ' counted from 1.
        For i = 1 To Month - 1
            tmpDay = tmpDay + tmpMd(i - 1)
        Next
        ' Both branches give 79 (89 - 10 + 0 or 89 - 11 + 1); day of year 79 is the last one
        ' counted in the previous Persian year.
        totDay = (89 - Refday) + (1 * LeapSET)

        If tmpDay > totDay Then
            Year = Year - 621
            tmpDay = tmpDay - totDay

            ' The first 186 days are six 31-day months; later days drop those 186 and count 30-day
            ' months from month 7. Example: tmpDay 80 leaves 1, giving month 1 day 1, and tmpDay
            ' 266 leaves 187, then 1, giving month 7 day 1.
            If tmpDay < 187 Then
                Month = 1
                While tmpDay > 31
                    tmpDay = tmpDay - 31
                    Month = Month + 1
                End While
                Day = tmpDay
            Else
                tmpDay = tmpDay - 186
                Month = 7
                While tmpDay > 30
                    tmpDay = tmpDay - 30
                    Month = Month + 1
                End While
                Day = tmpDay
            End If
        Else
            ' Before the new year the Persian year is one lower, and tmpDay plus Refday is counted
            ' in 30-day months from month 10. Example: day of year 40 with Refday 10 gives 50,
            ' which is month 11 day 20.
            Year = Year - 622
            tmpDay = tmpDay + Refday
            Month = TmpMonth
            While tmpDay > 30
                tmpDay = tmpDay - 30
                Month = Month + 1
            End While
            Day = tmpDay
        End If
        Return Year.ToString & "/" & Format(Month, "00") & "/" & Format(Day, "00")
    End Function

    ''' <summary>
    ''' Row and column come from the last two characters of the label name, and the day from its
    ''' text. A day above 21 in rows 0-1 is taken as the previous month's tail and a day below 20 in
    ''' rows 4-5 as the next month's head, with months 0 and 13 wrapped through the year. Example:
    ''' 30 in row 0 while on month 1 selects month 12 of pYear - 1. Only markDay, pDayofWeek and the
    ''' selection strings change; the grid and pDay, pMonth, pYear stay as they were.
    ''' </summary>
    Private Sub Days_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDays.Click
        Dim obj As Label, i, Day, Month, Year As Integer
        obj = CType(sender, Label)
        Day = CType(lblDay(CType(obj.Name.Substring(6, 1), Integer), CType(obj.Name.Substring(7, 1), Integer)).Text, Integer)
        Month = pMonth : Year = pYear
        obj.Font = New Font("Tahoma", 9, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Point, CType(178, Byte))
        ' Un-bolds the previously marked cell before markDay moves to this one.
        lblDay(markDay(0), markDay(1)).Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
        markDay(0) = CType(obj.Name.Substring(6, 1), Integer)
        markDay(1) = CType(obj.Name.Substring(7, 1), Integer)
        If Day > 21 And CType(obj.Name.Substring(6, 1), Double) < 2 Then
            Month = Month - 1
        ElseIf Day < 20 And CType(obj.Name.Substring(6, 1), Double) > 3 Then
            Month = Month + 1
        End If
        pDayofWeek = markDay(1)
        If Month = 0 Then
            Month = 12
            Year = pYear - 1
        ElseIf Month = 13 Then
            Month = 1
            Year = pYear + 1
        End If
        mSelectedDate = Year.ToString & "/" & Format(Month, "00") & "/" & Format(Day, "00")
        mFullDate = DayName(pDayofWeek) & "، " & Day & " " & Class_Library.clsDate.MonthString(Month) & "، " & Year.ToString
        RaiseEvent DayChanged()
    End Sub

    Private Sub Days_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDays.DoubleClick
        result = True
    End Sub

    ''' <summary>
    ''' Escape empties both selection strings, so the Selected properties return "". Enter rebuilds
    ''' any empty string from the marked month and day (a VB string compared with Nothing also
    ''' matches ""), raises DayChanged and sets result as a double-click would.
    ''' </summary>
    Private Sub Calendar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            mSelectedDate = ""
            mFullDate = ""
        ElseIf e.KeyCode = Keys.Enter Then
            If mSelectedDate = Nothing Then mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
            If mFullDate = Nothing Then
                mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
            End If
            RaiseEvent DayChanged()
            Days_DoubleClick(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Arrow keys move the mark through Days_Click, so moves into adjacent-month cells use its
    ''' month guess. Columns run right to left, so Right (column + 1) goes to an earlier day and
    ''' Left to a later one. Right switches to the previous month only from the top-right cell, and
    ''' Left switches to the next month only from the bottom-left cell.
    ''' </summary>
    Private Sub PopupCalendar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Up Then
            If markDay(0) - 1 >= 0 Then Days_Click(lblDay(markDay(0) - 1, markDay(1)), Nothing)

        ElseIf e.KeyCode = Keys.Down Then
            If markDay(0) + 1 < 6 Then Days_Click(lblDay(markDay(0) + 1, markDay(1)), Nothing)

        ElseIf e.KeyCode = Keys.Right Then
            If markDay(1) + 1 < 7 Then
                Days_Click(lblDay(markDay(0), markDay(1) + 1), Nothing)
            ElseIf markDay(0) = 0 And markDay(1) = 6 Then
                lblLastMonth_Click(Nothing, Nothing)
            End If

        ElseIf e.KeyCode = Keys.Left Then
            If markDay(1) - 1 >= 0 Then
                Days_Click(lblDay(markDay(0), markDay(1) - 1), Nothing)
            ElseIf markDay(0) = 5 And markDay(1) = 0 Then
                lblNextMonth_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reaches the chosen month one step at a time, so each step redraws and raises DayChanged; the
    ''' item's Index is taken as month number minus 1. Example: on month 3, Index 6 gives 7 - 3 = 4
    ''' steps forward.
    ''' </summary>
    Private Sub MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click, MenuItem10.Click, MenuItem9.Click, MenuItem8.Click, MenuItem7.Click, MenuItem6.Click, MenuItem5.Click, MenuItem4.Click, MenuItem3.Click, MenuItem11.Click, MenuItem2.Click, MenuItem1.Click
        Dim tmpr, i As Integer
        tmpr = sender.Index + 1 - pMonth
        If tmpr > 0 Then
            For i = 1 To tmpr
                lblNextMonth_Click(Nothing, Nothing)
            Next
        ElseIf tmpr < 0 Then
            For i = 1 To -tmpr
                lblLastMonth_Click(Nothing, Nothing)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Maps a grid column, from 6 for the first weekday down to 0 for the last, to its Persian
    ''' name; any other value falls through and returns Nothing.
    ''' </summary>
    Private Function DayName(ByVal day As Integer) As String
        Select Case day
            Case 6 : Return "شنبه"
            Case 5 : Return "يکشنبه"
            Case 4 : Return "دوشنبه"
            Case 3 : Return "سه شنبه"
            Case 2 : Return "چهارشنبه"
            Case 1 : Return "پنجشنبه"
            Case 0 : Return "جمعه"
        End Select
    End Function

    ''' <summary>
    ''' Returns to the date in lblToday's text, set by Load, and places it using today's weekday.
    ''' </summary>
    Private Sub lblToday_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblToday.Click
        pYear = CType(lblToday.Text.Substring(0, 4), Integer)
        pMonth = CType(lblToday.Text.Substring(5, 2), Integer)
        pDay = CType(lblToday.Text.Substring(8, 2), Integer)
        pDayofWeek = CType(Date.Today.DayOfWeek(), Integer)
        lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString
        Me.ShowDays(pMonth, pDay, pDayofWeek + 1)
        pDayofWeek = markDay(1)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        lblToday_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Takes a Persian "yyyy/MM/dd" string, or "yy/MM/dd", which gets "13" prefixed to make a
    ''' four-digit year; Nothing and strings containing an underscore are ignored. It relies on the
    ''' grid already built by Load or ShowDate. The weekday comes from the Date that clsDate.ShToMi
    ''' returns for the "yy/MM/dd" part and is then mapped to a column as in Load.
    ''' </summary>
    Public Sub ShowDay(ByVal inDate As String)
        If inDate Is Nothing Then Return
        If InStr(inDate, "_") = 0 Then
            If inDate.Length = 8 Then inDate = "13" + inDate
            pYear = CType(inDate.Substring(0, 4), Integer)
            pMonth = CType(inDate.Substring(5, 2), Integer)
            pDay = CType(inDate.Substring(8, 2), Integer)
            pDayofWeek = CType(Class_Library.clsDate.ShToMi(inDate.Substring(2, 8)).DayOfWeek(), Integer)
            lblMonthYear.Text = Class_Library.clsDate.MonthString(pMonth) & "  - " & pYear.ToString()

            Me.ShowDays(pMonth, pDay, pDayofWeek + 1)
            Select Case pDayofWeek
                Case 6 : pDayofWeek = 6
                Case 5 : pDayofWeek = 0
                Case 4 : pDayofWeek = 1
                Case 3 : pDayofWeek = 2
                Case 2 : pDayofWeek = 3
                Case 1 : pDayofWeek = 4
                Case 0 : pDayofWeek = 5
            End Select
            mSelectedDate = pYear.ToString() & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
            mFullDate = DayName(pDayofWeek) & "، " & pDay & " " & Class_Library.clsDate.MonthString(pMonth) & "، " & pYear.ToString()
            RaiseEvent DayChanged()
        End If
    End Sub
    ''' <summary>
    ''' Drops the first two year digits, giving "yy/MM/dd"; a Nothing string also equals "" in VB,
    ''' so this returns "" before any selection.
    ''' </summary>
    Public ReadOnly Property SelectedSmallDate() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If

            Return mSelectedDate.Substring(2, 8)

        End Get
    End Property
    ''' <summary>
    ''' Returns the field as it is, which stays Nothing until a selection is made.
    ''' </summary>
    Public ReadOnly Property SelectedLongDate() As String
        Get
            Return mSelectedDate
        End Get
    End Property

    ''' <summary>
    ''' Slices the fixed "yyyy/MM/dd" layout, as the month and year properties below also do: day at
    ''' 8, month at 5 and year at 0.
    ''' </summary>
    Public ReadOnly Property SelectedDay() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If
            Return mSelectedDate.Substring(8, 2)
        End Get
    End Property

    Public ReadOnly Property SelectedMonth() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If
            Return mSelectedDate.Substring(5, 2)
        End Get
    End Property

    Public ReadOnly Property SelectedYear() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If
            Return mSelectedDate.Substring(0, 4)
        End Get
    End Property


    Public ReadOnly Property SelectedFullDate() As String
        Get
            If mFullDate = "" Then
                Return ""
            End If
            Return mFullDate
        End Get
    End Property

    ''' <summary>
    ''' Turns the column into a count from the first weekday: column 6 gives 0 and column 0 gives 6.
    ''' </summary>
    Public ReadOnly Property DayOfWeek() As Integer
        Get
            Return 6 - pDayofWeek
        End Get
    End Property

    Private mSelectedDate As String
    Private mFullDate As String

    ''' <summary>
    ''' Works from pDay, pMonth and pYear rather than mSelectedDate, so after Days_Click it uses the
    ''' day last marked by a fill, not the clicked one. The month rolls over when the day passes 31
    ''' in months 1-6 or 30 in months 7-11, or reaches 30 in month 12. Example: month 6 day 31 gives
    ''' month 7 day 1, and month 13 becomes month 1 of the next year.
    ''' </summary>
    Public ReadOnly Property SelectedLongDate_NextDay() As String ' function dar her kodoom yek ruz ziade mikonad
        Get
            If mSelectedDate = "" Then
                Return ""
            End If

            Dim NDay As Integer = pDay + 1
            Dim NMonth As Integer = pMonth
            Dim NYear As Integer = pYear

            If (pMonth < 7 And NDay = 32) Or (pMonth = 12 And NDay = 30) Or (pMonth > 6 And NDay >= 31) Then
                NDay = 1
                NMonth = NMonth + 1
            End If

            If NMonth > 12 Then
                NMonth = 1
                NYear = NYear + 1
            End If

            Return NYear.ToString() & "/" & Format(NMonth, "00") & "/" & Format(NDay, "00")

        End Get
    End Property

    ''' <summary>
    ''' The weekday moves one column left, wrapping column 0 to 6, because days advance right to
    ''' left; the date rolls over as in SelectedLongDate_NextDay.
    ''' </summary>
    Public ReadOnly Property SelectedFullDate_NextDay() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If

            Dim NDay As Integer = pDay + 1
            Dim NDayofWeek As Integer
            Dim NMonth As Integer = pMonth
            Dim NYear As Integer = pYear

            NDayofWeek = pDayofWeek - 1
            If NDayofWeek = -1 Then NDayofWeek = 6
            If (pMonth < 7 And NDay = 32) Or (pMonth = 12 And NDay = 30) Or (pMonth > 6 And NDay >= 31) Then
                NDay = 1
                NMonth = NMonth + 1
            End If
            If NMonth > 12 Then
                NMonth = 1
                NYear = NYear + 1
            End If
            Return DayName(NDayofWeek) & "، " & NDay & " " & Class_Library.clsDate.MonthString(NMonth) & "، " & NYear.ToString
        End Get
    End Property

    ''' <summary>
    ''' Landing one past the month's end gives day 1 of the next month, and two past gives day 2.
    ''' Example: month 7 day 30 gives NDay 32, which becomes month 8 day 2; month 12 day 28 gives
    ''' 30, which becomes day 1.
    ''' </summary>
    Public ReadOnly Property SelectedLongDate_2NextDay() As String ' function dar har kodom 2 ruz ziade mikonad

        Get
            If mSelectedDate = "" Then
                Return ""
            End If

            Dim NDay As Integer = pDay + 2
            Dim NMonth As Integer = pMonth
            Dim NYear As Integer = pYear

            If (pMonth < 7 And NDay = 32) Or (pMonth = 12 And NDay = 30) Or (pMonth > 6 And pMonth < 12 And NDay = 31) Then
                NDay = 1
                NMonth = NMonth + 1
            ElseIf (pMonth < 7 And NDay = 33) Or (pMonth = 12 And NDay = 31) Or (pMonth > 6 And NDay >= 32) Then
                NDay = 2
                NMonth = NMonth + 1
            End If

            If NMonth > 12 Then
                NMonth = 1
                NYear = NYear + 1
            End If

            Return NYear.ToString() & "/" & Format(NMonth, "00") & "/" & Format(NDay, "00")

        End Get
    End Property

    ''' <summary>
    ''' Moves two columns left, adding 7 below 0 (column 1 gives 6), then rolls the date as in
    ''' SelectedLongDate_2NextDay.
    ''' </summary>
    Public ReadOnly Property SelectedFullDate_2NextDay() As String
        Get
            If mSelectedDate = "" Then
                Return ""
            End If
            Dim NDay As Integer = pDay + 2
            Dim NDayofWeek As Integer
            Dim NMonth As Integer = pMonth
            Dim NYear As Integer = pYear

            NDayofWeek = pDayofWeek - 2
            If NDayofWeek < 0 Then NDayofWeek = 7 + NDayofWeek
            If (pMonth < 7 And NDay = 32) Or (pMonth = 12 And NDay = 30) Or (pMonth > 6 And pMonth < 12 And NDay = 31) Then
                NDay = 1
                NMonth = NMonth + 1
            ElseIf (pMonth < 7 And NDay = 33) Or (pMonth = 12 And NDay = 31) Or (pMonth > 6 And NDay >= 32) Then
                NDay = 2
                NMonth = NMonth + 1
            End If
            If NMonth > 12 Then
                NMonth = 1
                NYear = NYear + 1
            End If
            Return DayName(NDayofWeek) & "، " & NDay & " " & Class_Library.clsDate.MonthString(NMonth) & "، " & NYear.ToString
        End Get
    End Property

End Class
