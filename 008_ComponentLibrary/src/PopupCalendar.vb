' Shows a drop-down month grid for a calendar whose first six months have 31 days, next five 30
' and the twelfth 29 or 30, and reports the picked date as yyyy/MM/dd text plus a long form with
' weekday and month name. The constructor takes a starting date string and opens the control
' inside a Popup; Load builds a 6-by-7 label grid, converts today with MiToSh and draws the first
' month through ShowDays. Month steps go through ShowDaysNext and ShowDaysBack, which place day 1
' from the pFirstDay and pLastDay columns left by Write_NextDay and Write_LastDay on the previous
' draw, so months must be stepped one at a time. Clicks, arrow keys and menu items update
' mSelectedDate and mFullDate and raise DayChanged; double-click or Enter sets result and closes
' the popup.
Option Explicit On 

Imports Class_Library

#Region " Public Class PopupCalendar "
Public Class PopupCalendar

#Region " - Class_Variable - "

    ''' <summary>
    ''' Displayed year, month and selected day. Load, the day handlers and the month steps store
    ''' pDayofWeek as a grid column from 0 to 6; ShowDate leaves it in DayOfWeek numbering.
    ''' </summary>
    Private pMonth As Integer
    Private pDay As Integer
    Private pYear As Integer
    Private pDayofWeek As Integer

    ''' <summary>
    ''' Today's date in the displayed calendar, taken from lblToday; its cell is painted red
    ''' whenever its month and year are on screen.
    ''' </summary>
    Private inMonth As Integer
    Private inDay As Integer
    Private inYear As Integer

    ''' <summary>
    ''' pFirstDay is the column where the next month's day 1 falls, and pLastDay the column just
    ''' right of the shown month's day 1, holding the previous month's last day (7 when that is off
    ''' the grid); each draw sets them and the next month step reads them.
    ''' </summary>
    Private pFirstDay As Integer
    Private pLastDay As Integer
    ''' <summary>
    ''' Day cells indexed by row 0 to 5 and column 0 to 6; column 6 is drawn rightmost because x
    ''' grows with the column, and each label is named lblDay plus its row and column digits, which
    ''' Days_Click parses back.
    ''' </summary>
    Private lblDay(6, 7) As Label
    ''' <summary>
    ''' Row and column of the cell currently shown bold and underlined as the selection.
    ''' </summary>
    Private markDay(1) As Integer

    ''' <summary>
    ''' Set to True only when a day is accepted by double-click or Enter before the popup closes.
    ''' </summary>
    Public result As Boolean = False
    ''' <summary>
    ''' Starting date from the constructor as yyyy/MM/dd; left unset when the argument contains an
    ''' underscore, and Load then starts on today.
    ''' </summary>
    Public _Date As String
    Public Event DayChanged()
    Public Event DayDoubleClick(ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer, ByVal DayofWeek As Integer)

#End Region

#Region " - Selected_Date - "

    ''' <summary>
    ''' Date text is yyyy/MM/dd, so this substring is the whole value; an unset date compares equal
    ''' to an empty string in Visual Basic and yields empty.
    ''' </summary>
    Public ReadOnly Property SelectedSmallDate() As String
        Get
            If mSelectedDate = "" Then Return ""
            Return mSelectedDate.Substring(0, 10)
        End Get
    End Property
    Private mSelectedDate As String
    ''' <summary>
    ''' Returns the stored text unchanged, which is unset until Load runs and empty after Escape.
    ''' </summary>
    Public ReadOnly Property SelectedLongDate() As String
        Get
            Return mSelectedDate
        End Get
    End Property
    ''' <summary>
    ''' Day, month and year are characters 8-9, 5-6 and 0-3 of yyyy/MM/dd, so 1402/10/05 gives 05,
    ''' 10 and 1402.
    ''' </summary>
    Public ReadOnly Property SelectedDay() As String
        Get
            If mSelectedDate = "" Then Return ""
            Return mSelectedDate.Substring(8, 2)
        End Get
    End Property
    Public ReadOnly Property SelectedMonth() As String
        Get
            If mSelectedDate = "" Then Return ""
            Return mSelectedDate.Substring(5, 2)
        End Get
    End Property
    Public ReadOnly Property SelectedYear() As String
        Get
            If mSelectedDate = "" Then Return ""
            Return mSelectedDate.Substring(0, 4)
        End Get
    End Property
    Private mFullDate As String
    ''' <summary>
    ''' Long form built from the weekday name, day, month name and year, joined by commas.
    ''' </summary>
    Public ReadOnly Property SelectedFullDate() As String
        Get
            If mFullDate = "" Then Return ""
            Return mFullDate
        End Get
    End Property

#End Region

#Region " - Load_Component - "

    ''' <summary>
    ''' An 8-character yy/MM/dd value gets 13 prefixed, so 02/10/05 becomes 1302/10/05; any other
    ''' value without an underscore is kept as given. The grid is not built here: the designer
    ''' components are created and the control is shown in a Popup anchored to parent, and the
    ''' control's Load then draws it.
    ''' </summary>
    Public Sub New(ByVal parent As Object, ByVal inDate As String)
        MyBase.New()

        CheckAccess.Check()

        If InStr(inDate, "_") = 0 Then
            If inDate.Length = 8 Then
                _Date = "13" & inDate
            Else
                _Date = inDate
            End If
        End If

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Double-click, Enter and Escape all close through this popup, and its DropDownClosed is
        ' relayed as Closed.
        popup = New Popup(Me, CType(parent, Control))
        popup.Show()
    End Sub

    Private WithEvents popup As Popup
    Public Event Closed(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.FindForm.Invalidate()
    End Sub

    Private Sub popup_DropDownClosed(ByVal Sender As Object, ByVal e As System.EventArgs) Handles popup.DropDownClosed
        RaiseEvent Closed(Sender, e)
    End Sub

#Region " - Day_Show - "
#Region " + Show_Calendar + "
    ''' <summary>
    ''' Clones the lblDays template into the 6-by-7 grid, fixes today, picks the start date from
    ''' _Date or today, draws it and publishes the initial selection. Any exception is caught and
    ''' discarded.
    ''' </summary>
    Private Sub PopupCalendar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A non-zero year means ShowDate has already drawn a month, so setup is skipped.
            If pYear <> 0 Then Exit Sub
            Dim i As Integer
            Dim j As Integer

            For i = 0 To 5
                For j = 0 To 6
                    lblDay(i, j) = New Label()
                    lblDay(i, j).Name = "lblDay" & i.ToString & j.ToString
                    ' Cells are spaced lblDays.Width + 16 apart across and lblDays.Height + 1 down
                    ' from the template's position.
                    lblDay(i, j).Location = New System.Drawing.Point(lblDays.Left + (j * (lblDays.Width + 16)), lblDays.Top + (i * (lblDays.Height + 1)))
                    lblDay(i, j).Size = New System.Drawing.Size(lblDays.Width, lblDays.Height)
                    lblDay(i, j).Font = lblDays.Font
                    lblDay(i, j).Cursor = lblDays.Cursor
                    lblDay(i, j).TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblDay(i, j).Click, AddressOf Me.Days_Click
                    AddHandler lblDay(i, j).DoubleClick, AddressOf Me.Days_DoubleClick
                    Me.Controls.Add(lblDay(i, j))
                Next j
            Next i

            ' lblToday holds today's converted date as yyyy/MM/dd; its substrings feed both the
            ' default start date and the inYear, inMonth and inDay marker.
            Me.lblToday.Text = MiToSh(Date.Today.Year, Date.Today.Month, Date.Today.Day)
            If _Date = "" Then
                pYear = CInt(lblToday.Text.Substring(0, 4))
                pMonth = CInt(lblToday.Text.Substring(5, 2))
                pDay = CInt(lblToday.Text.Substring(8, 2))
                pDayofWeek = CInt(Date.Today.DayOfWeek)
            Else
                pYear = CInt(_Date.Substring(0, 4))
                pMonth = CInt(_Date.Substring(5, 2))
                pDay = CInt(_Date.Substring(8, 2))
                ' The weekday comes from passing the yy/MM/dd part, characters 2 to 9, back
                ' through clsDate.ShToMi.
                pDayofWeek = CInt(clsDate.ShToMi(_Date.Substring(2, 8)).DayOfWeek)
            End If

            inDay = CInt(Me.lblToday.Text.Substring(8, 2))
            inMonth = CInt(Me.lblToday.Text.Substring(5, 2))
            inYear = CInt(Me.lblToday.Text.Substring(0, 4))

            Me.lblMonthYear.Text = clsDate.MonthString(pMonth) & "  - " & pYear.ToString
            ' DayOfWeek runs from Sunday 0 to Saturday 6, and ShowDays wants 1 to 7, so Sunday
            ' becomes 1 and Saturday 7.
            ShowDays(pMonth, pDay, pDayofWeek + 1)
            ' Remaps DayOfWeek to the grid column DayName expects: Saturday 6 stays 6, Friday 5
            ' becomes column 0, Sunday 0 becomes column 5.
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
            mFullDate = DayName(pDayofWeek) & "، " & CStr(pDay) & " " & clsDate.MonthString(pMonth) & "، " & pYear.ToString
            RaiseEvent DayChanged()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Redraws the grid for a Gregorian Date: creates the cells if Load has not, converts value
    ''' with MiToSh and calls ShowDays. Because it sets pYear, a later Load skips its own setup. It
    ''' neither updates mSelectedDate nor raises DayChanged.
    ''' </summary>
    Public Sub ShowDate(ByVal value As Date)
        Dim shstr As String

        If lblDay(0, 0) Is Nothing Then
        For i = 0 To 5
            For j = 0 To 6
                lblDay(i, j) = New Label()
                lblDay(i, j).Name = "lblDay" & i.ToString & j.ToString
                lblDay(i, j).Location = New System.Drawing.Point(lblDays.Left + (j * (lblDays.Width + 16)), lblDays.Top + (i * (lblDays.Height + 1)))
                lblDay(i, j).Size = New System.Drawing.Size(lblDays.Width, lblDays.Height)
                lblDay(i, j).Font = lblDays.Font
                lblDay(i, j).TextAlign = ContentAlignment.MiddleCenter
                AddHandler lblDay(i, j).Click, AddressOf Me.Days_Click
                AddHandler lblDay(i, j).DoubleClick, AddressOf Me.Days_DoubleClick
                Me.Controls.Add(lblDay(i, j))
            Next j
        Next i
        End If

        shstr = MiToSh(value.Year, value.Month, value.Day)

        pYear = CInt(shstr.Substring(0, 4))
        pMonth = CInt(shstr.Substring(5, 2))
        pDay = CInt(shstr.Substring(8, 2))
        pDayofWeek = CInt(value.DayOfWeek)

        Me.lblMonthYear.Text = clsDate.MonthString(pMonth) & "  - " & pYear.ToString
        ShowDays(pMonth, pDay, pDayofWeek + 1)
    End Sub
#End Region

#Region " + ShowDays + "
    ''' <summary>
    ''' Draws Month with Day marked, where cDayOfWeek is Day's weekday from Sunday 1 to Saturday 7.
    ''' It walks back to day 1's weekday, maps that to a starting column, fills the previous month's
    ''' tail to the right, writes the days leftward row by row, then fills the rest with the next
    ''' month's first days.
    ''' </summary>
    Private Sub ShowDays(ByVal Month As Integer, ByVal Day As Integer, ByVal cDayOfWeek As Integer)
        ClearDays()

        ' Example: day 10 on a Wednesday gives cDayOfWeek 4; nine steps back with 0 wrapping to 7
        ' end at 2, so day 1 is a Monday.
        While Day > 1
            Day -= 1
            cDayOfWeek -= 1
            If cDayOfWeek = 0 Then cDayOfWeek = 7
        End While
        Dim j As Integer = 6
        ' Weekday 7, Saturday, keeps the default column 6, the first cell of a row; Monday 2 maps
        ' to column 4 and Friday 6 to column 0.
        Select Case cDayOfWeek
            Case 6 : j = 0
            Case 5 : j = 1
            Case 4 : j = 2
            Case 3 : j = 3
            Case 2 : j = 4
            Case 1 : j = 5
        End Select
        Dim i As Integer = 0
        Dim xx As Integer

        ' Columns j + 1 to 6 receive the end of the previous month; this must run before Month is
        ' reused as a day count below.
        Write_LastDay(j + 1, Month)

        ' Turns the month number into its length: 31 for months 1 to 6, 30 for 7 to 11, and for
        ' month 12 either 30 when pYear differs from 1375 by a multiple of 4 or else 29.
        If Math.Abs(pYear - 1375) Mod 4 = 0 And Month = 12 Then
            Month = 30
        ElseIf Month = 12 Then
            Month = 29
        ElseIf Month > 6 Then
            Month = 30
        Else
            Month = 31
        End If
        For xx = 1 To Month
            lblDay(i, j).Text = xx.ToString
            lblDay(i, j).ForeColor = Color.Black
            If xx = pDay Then
                markDay(0) = i
                markDay(1) = j
                lblDay(i, j).Font = New Font("Tahoma", 9, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(178, Byte))
            Else
                lblDay(i, j).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If
            ' Today's cell turns red only when the displayed month and year match; otherwise the
            ' column 0 day is steel blue and the rest black.
            If xx = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(i, j).ForeColor = Color.Red
            ElseIf j = 0 Then
                lblDay(i, j).ForeColor = Color.SteelBlue
            Else
                lblDay(i, j).ForeColor = Color.Black
            End If
            ' Days move leftward, and after column 0 the next day wraps to column 6 of the
            ' following row; at most 6 lead cells plus 31 days are used, so a month never runs
            ' past row 5.
            j -= 1
            If j = -1 Then j = 6 : i += 1
        Next xx

        ' j and i now point at the cell after the last day, where the next month's day 1 goes and
        ' which is stored as pFirstDay.
        Write_NextDay(j, i)
    End Sub
#End Region
#End Region


#Region " - Next_Month - "
    ''' <summary>
    ''' Advances one month, wrapping 12 to 1 with the year incremented, redraws from the stored
    ''' pFirstDay column and republishes the selection with pDay clamped and pDayofWeek moved to its
    ''' new column by ShowDaysNext.
    ''' </summary>
    Private Sub lblNextMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNextMonth.Click
        If pMonth = 12 Then
            pMonth = 1
            pYear += 1
        Else
            pMonth += 1
        End If
        lblMonthYear.Text = clsDate.MonthString(pMonth) & "  - " & pYear.ToString
        ShowDaysNext(pMonth, 0)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & CStr(pDay) & " " & clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

#Region " + ShowNextDays + "
    ''' <summary>
    ''' Draws the month after the previous draw, with its day 1 in pFirstDay, the column
    ''' Write_NextDay recorded. pDay is clamped to the new month's length, so day 31 becomes 30 when
    ''' moving into month 7, and pDay's cell becomes the selection with its column stored in
    ''' pDayofWeek.
    ''' </summary>
    Private Sub ShowDaysNext(ByVal Month As Integer, ByVal Day As Integer)
        ClearDays()

        Dim xx As Integer
        Dim tempMonth As Integer
        Dim sFirstDay As Integer
        Dim i As Integer
        tempMonth = Month

        ' Same month lengths as ShowDays; tempMonth keeps the month number for Write_LastDay while
        ' Month becomes the day count.
        If Math.Abs(pYear - 1375) Mod 4 = 0 And Month = 12 Then
            Month = 30
            If pDay > 30 Then pDay = 30
        ElseIf Month = 12 Then
            Month = 29
            If pDay > 29 Then pDay = 29
        ElseIf Month > 6 Then
            Month = 30
            If pDay > 30 Then pDay = 30
        Else
            Month = 31
        End If

        i = 0
        sFirstDay = pFirstDay
        ' sFirstDay + 1 is the column right of day 1; when day 1 is in column 6 this is 7 and no
        ' previous-month cells are written.
        Write_LastDay(sFirstDay + 1, tempMonth)

        For xx = 1 To Month

            lblDay(i, sFirstDay).Text = xx.ToString
            If xx = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(i, sFirstDay).ForeColor = Color.Red
            ElseIf sFirstDay = 0 Then
                lblDay(i, sFirstDay).ForeColor = Color.SteelBlue
            Else
                lblDay(i, sFirstDay).ForeColor = Color.Black
            End If

            If xx = pDay Then
                lblDay(i, sFirstDay).Font = New Font("Tahoma", 9, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(178, Byte))
                pDayofWeek = sFirstDay
                markDay(0) = i
                markDay(1) = sFirstDay
            Else
                lblDay(i, sFirstDay).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If
            sFirstDay -= 1
            If sFirstDay = -1 Then sFirstDay = 6 : i += 1

        Next xx

        Write_NextDay(sFirstDay, i)
    End Sub
#End Region
#End Region

#Region " - Last_Month - "
    ''' <summary>
    ''' Steps back one month, wrapping 1 to 12 with the year decremented; ShowDaysBack locates day 1
    ''' from pLastDay, so a grid must have been drawn first.
    ''' </summary>
    Private Sub lblLastMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbllastMonth.Click
        If pMonth = 1 Then
            pMonth = 12
            pYear -= 1
        Else
            pMonth -= 1
        End If
        lblMonthYear.Text = clsDate.MonthString(pMonth) & "  - " & pYear.ToString
        ShowDaysBack(pMonth, 0)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & CStr(pDay) & " " & clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

#Region " + ShowBackDays + "
    ''' <summary>
    ''' Draws the month before the previous draw. pLastDay marks the column of this month's last
    ''' day, so the code walks Month - 1 steps rightward, increasing the column and wrapping 7 to 0,
    ''' to find day 1's column, then fills like ShowDays and clamps pDay like ShowDaysNext.
    ''' </summary>
    Private Sub ShowDaysBack(ByVal Month As Integer, ByVal Day As Integer)
        ClearDays()
        Dim i As Integer
        Dim sLastDay As Integer
        Dim xx As Integer
        Dim tempMonth As Integer

        tempMonth = Month

        If Math.Abs(pYear - 1375) Mod 4 = 0 And Month = 12 Then
            Month = 30
            If pDay > 30 Then pDay = 30
        ElseIf Month = 12 Then
            Month = 29
            If pDay > 29 Then pDay = 29
        ElseIf Month > 6 Then
            Month = 30
            If pDay > 30 Then pDay = 30
        Else
            Month = 31
        End If

        i = Month
        sLastDay = pLastDay
        ' A pLastDay of 7 means the old day 1 was in column 6, so this month's last day belongs in
        ' column 0.
        If sLastDay = 7 Then sLastDay = 0

        ' Example: a 31-day month with pLastDay 5 takes 30 steps, 5 + 30 = 35, which wraps to
        ' column 0 for day 1; counting leftward, day 31 then lands back in column 5.
        While i > 1
            i = i - 1
            sLastDay = sLastDay + 1
            If sLastDay = 7 Then sLastDay = 0
        End While

        Write_LastDay(sLastDay + 1, tempMonth)

        Dim j As Integer = 0

        For xx = 1 To Month

            lblDay(j, sLastDay).Text = xx.ToString
            If xx = inDay And pMonth = inMonth And pYear = inYear Then
                lblDay(j, sLastDay).ForeColor = Color.Red
            ElseIf sLastDay = 0 Then
                lblDay(j, sLastDay).ForeColor = Color.SteelBlue
            Else
                lblDay(j, sLastDay).ForeColor = Color.Black
            End If
            If xx = pDay Then
                lblDay(j, sLastDay).Font = New Font("Tahoma", 9, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(178, Byte))
                pDayofWeek = sLastDay
                markDay(0) = j
                markDay(1) = sLastDay
            Else
                lblDay(j, sLastDay).Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            End If

            sLastDay -= 1
            If sLastDay = -1 Then sLastDay = 6 : j += 1

        Next xx
        Write_NextDay(sLastDay, j)
    End Sub
#End Region
#End Region

#Region " - Clear_Days - "
#Region " + Clear + "
    ''' <summary>
    ''' Grays every cell and resets its font, so cells given to the previous and next months stay
    ''' gray while the day loops recolor the displayed month.
    ''' </summary>
    Private Sub ClearDays()
        Dim i As Integer
        Dim j As Integer

        For j = 0 To 6
            For i = 0 To 5
                lblDay(i, j).ForeColor = Color.LightGray
                lblDay(i, j).Font = New Font("Tahoma", 9.25, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
            Next i
        Next j
    End Sub
#End Region

#Region " + Write_Last_Day + "
    ''' <summary>
    ''' LastDay is the column right of the shown month's day 1 and Month the shown month; the loop
    ''' writes the previous month's length in column LastDay and counts down toward column 6.
    ''' pLastDay keeps that column for ShowDaysBack, capped at 7.
    ''' </summary>
    Private Sub Write_LastDay(ByVal LastDay As Integer, ByVal Month As Integer)
        pLastDay = LastDay
        If pLastDay = 8 Then pLastDay -= 1
        ' Length of the preceding month: before month 1 it is month 12 of the year before, 30 when
        ' pYear differs from 1376 by a multiple of 4, else 29; months 8 to 12 follow 30-day months
        ' and months 2 to 7 follow 31-day months.
        If Math.Abs(pYear - 1376) Mod 4 = 0 And Month = 1 Then
            Month = 30
        ElseIf Month = 1 Then
            Month = 29
        ElseIf Month > 7 Then
            Month = 30
        Else
            Month = 31
        End If
        ' Example: LastDay 5 before month 2 writes 31 in column 5 and 30 in column 6.
        For i As Integer = LastDay To 6
            lblDay(0, i).Text = Month
            Month -= 1
        Next

    End Sub
#End Region

#Region " + Write_Next_Day + "
    ''' <summary>
    ''' NextDay is the column for the next month's day 1 and row its row; numbering runs leftward
    ''' and each later row restarts at column 6 until row 5 is full. The starting column is kept as
    ''' pFirstDay for ShowDaysNext.
    ''' </summary>
    Private Sub Write_NextDay(ByVal NextDay As Integer, ByVal row As Integer)
        pFirstDay = NextDay
        Dim x As Integer = 1

        For row = row To 5
            For NextDay = NextDay To 0 Step -1
                lblDay(row.ToString, NextDay.ToString).Text = x
                x += 1
            Next
            NextDay = 6
        Next

    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Converts a Gregorian year, month and day to yyyy/MM/dd in the calendar shown here. It counts
    ''' the day of the Gregorian year, compares it with dayAll, the last such day still in the
    ''' previous year of this calendar, and then subtracts 30-day or 31-day months.
    ''' </summary>
    Public Function MiToSh(ByVal Year As Integer, ByVal Month As Integer, ByVal Day As Integer) As String
#Region " + Variables + "
        Dim MaxDay(12) As Integer
        Dim dayCount As Integer
        Dim dayBase As Integer
        Dim dayAll As Integer
        Dim FirstDay As Integer
        Dim i As Integer
        Dim flag As Integer = 0
#End Region

#Region " + Code + "

        ' Gregorian month lengths with index 0 for January; February becomes 29 when Year - 200 is
        ' divisible by 4.
        For i = 0 To 11
            MaxDay(i) = 31
        Next i
        MaxDay(1) = 28
        MaxDay(3) = 30
        MaxDay(5) = 30
        MaxDay(8) = 30
        MaxDay(10) = 30

        ' FirstDay is added to the day of the year in the first branch, putting 1 January on day
        ' 11 of month 10, or day 12 when Year - 200 leaves remainder 1; with flag, dayAll comes to
        ' 79 either way.
        If Math.Abs(Year - 200) Mod 4 = 1 Then
            FirstDay = 11
            flag = 1
        Else
            FirstDay = 10
        End If
        If Math.Abs(Year - 200) Mod 4 = 0 Then MaxDay(1) = 29

        dayBase = 10
        dayCount = Day

        For i = 1 To Month - 1
            dayCount += MaxDay(i - 1)
        Next i

        ' Days 1 to dayAll of the Gregorian year fall in months 10 to 12 of the previous year
        ' here, counted in 30-day blocks from dayBase.
        dayAll = 89 - FirstDay + flag
        ' Example: 1 January 2024 gives dayCount 1, so the year becomes 1402 and dayCount 11,
        ' returning 1402/10/11.
        If dayCount <= dayAll Then
            Year -= 622
            dayCount += FirstDay
            Month = dayBase
            While dayCount > 30
                dayCount -= 30
                Month += 1
            End While
            Day = dayCount
        Else
            ' Later days open the new year: 20 March 2024 has dayCount 80, and 80 - 79 gives day 1
            ' of month 1, so 1403/01/01. The first six months take 31 days each, 186 in all, and
            ' the rest 30.
            Year -= 621
            dayCount -= dayAll
            If dayCount < 187 Then
                Month = 1
                While dayCount > 31
                    dayCount -= 31
                    Month += 1
                End While
                Day = dayCount
            Else
                dayCount -= 186
                Month = 7
                While dayCount > 30
                    dayCount -= 30
                    Month += 1
                End While
                Day = dayCount
            End If
        End If
        Return Year.ToString & "/" & Format(Month, "00") & "/" & Format(Day, "00")
#End Region
    End Function

#Region " - Day_Click - "
    ''' <summary>
    ''' Selects the clicked cell: its number is read from the cell named by the label's row and
    ''' column digits, the old selection reverts to a regular font, and the row decides the month. A
    ''' number above 21 in rows 0 to 1 belongs to the previous month and one below 20 in rows 4 to 5
    ''' to the next; month 0 or 13 wraps the year. The grid is not redrawn; only the selection
    ''' changes and DayChanged is raised.
    ''' </summary>
    Private Sub Days_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDays.Click
        Dim lbl As Label = CType(sender, Label)

        Dim pDate, pMoth, pYear As Integer

        pDate = CInt(lblDay(lbl.Name.Substring(6, 1), lbl.Name.Substring(7, 1)).Text)

        pMoth = Me.pMonth
        pYear = Me.pYear

        lbl.Font = New Font("Tahoma", 9, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(178, Byte))
        lblDay(markDay(0), markDay(1)).Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))

        markDay(0) = CInt(lbl.Name.Substring(6, 1))
        markDay(1) = CInt(lbl.Name.Substring(7, 1))

        ' Example: clicking 30 in row 0 while month 1 is shown gives month 0, which becomes month
        ' 12 of the year before.
        If pDate > 21 And CDbl(lbl.Name.Substring(6, 1)) < 2 Then
            pMoth = pMoth - 1
        ElseIf pDate < 20 And CDbl(lbl.Name.Substring(6, 1)) > 3 Then
            pMoth = pMoth + 1
        End If

        pDayofWeek = markDay(1)

        If pMoth = 0 Then
            pMoth = 12
            pYear = Me.pYear - 1
        ElseIf pMoth = 13 Then
            pMoth = 1
            pYear = Me.pYear + 1
        End If

        mSelectedDate = pYear.ToString & "/" & Format(pMoth, "00") & "/" & Format(pDate, "00")
        mFullDate = DayName(pDayofWeek) & "، " & CStr(pDate) & " " & clsDate.MonthString(pMoth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub

    ''' <summary>
    ''' Also reached from Enter with no sender; marks the choice accepted and closes, which raises
    ''' Closed via DropDownClosed.
    ''' </summary>
    Private Sub Days_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDays.DoubleClick
        result = True
        popup.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Escape clears both results before closing, so the Selected properties return empty; Enter
    ''' fills any unset result from pYear, pMonth and pDay before accepting.
    ''' </summary>
    Private Sub Calendar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            mSelectedDate = ""
            mFullDate = ""
            popup.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            If mSelectedDate = Nothing Then mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
            If mFullDate = Nothing Then mFullDate = DayName(pDayofWeek) & "، " & CStr(pDay) & " " & clsDate.MonthString(pMonth) & "، " & pYear.ToString
            Days_DoubleClick(Nothing, Nothing)
        End If
    End Sub

#Region " - Day_Up_Down - "
    ''' <summary>
    ''' Arrow keys move the selection through Days_Click. Right from the first cell, row 0 column 6,
    ''' steps to the previous month, and Left from the last cell, row 5 column 0, to the next; other
    ''' edge presses do nothing, and Up and Down stop at rows 0 and 5.
    ''' </summary>
    Private Sub PopupCalendar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Up Then
            If markDay(0) - 1 >= 0 Then Days_Click(lblDay(markDay(0) - 1, markDay(1)), Nothing) Else Exit Sub
        ElseIf e.KeyCode = Keys.Down Then
            If markDay(0) + 1 < 6 Then Days_Click(lblDay(markDay(0) + 1, markDay(1)), Nothing) Else Exit Sub
        ElseIf e.KeyCode = Keys.Right Then
            If markDay(1) + 1 < 7 Then
                Days_Click(lblDay(markDay(0), markDay(1) + 1), Nothing)
            Else
                If markDay(0) = 0 And markDay(1) = 6 Then lblLastMonth_Click(Nothing, Nothing)
            End If
        ElseIf e.KeyCode = Keys.Left Then
            If markDay(1) - 1 >= 0 Then
                Days_Click(lblDay(markDay(0), markDay(1) - 1), Nothing)
            Else
                If markDay(0) = 5 And markDay(1) = 0 Then lblNextMonth_Click(Nothing, Nothing)
            End If
        End If
    End Sub
#End Region

#Region " - Menu_Months - "
    ''' <summary>
    ''' Index plus one is the target month, reached one month at a time through the navigation
    ''' handlers because each draw depends on the pFirstDay or pLastDay left by the one before.
    ''' Example: from month 3, the item with Index 7 gives lab 5 and five next-month steps.
    ''' </summary>
    Private Sub MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click, MenuItem8.Click, MenuItem9.Click, MenuItem10.Click, MenuItem11.Click, MenuItem6.Click, MenuItem5.Click, MenuItem4.Click, MenuItem3.Click, MenuItem1.Click, MenuItem12.Click, MenuItem2.Click
        Dim lab As Integer = (sender.Index + 1) - pMonth
        If lab > 0 Then
            For i = 1 To lab
                lblNextMonth_Click(Nothing, Nothing)
            Next i
        ElseIf lab < 0 Then
            For i = 1 To -lab
                lblLastMonth_Click(Nothing, Nothing)
            Next i
        End If
    End Sub
#End Region

#Region " - Day_Name - "
    ''' <summary>
    ''' Maps a grid column to its weekday name: column 6 starts each row and column 0 ends it; any
    ''' other value gives an empty string.
    ''' </summary>
    Private Function DayName(ByVal day As Integer) As String
        Select Case day
            Case 6
                Return "شنبه"
            Case 5
                Return "یکشنبه"
            Case 4
                Return "دوشنبه"
            Case 3
                Return "سه شنبه"
            Case 2
                Return "چهارشنبه"
            Case 1
                Return "پنجشنبه"
            Case 0
                Return "جمعه"
            Case Else
                Return ""
        End Select
    End Function
#End Region

#Region " - ToDay_Day - "
    ''' <summary>
    ''' Returns the grid to today from lblToday. ShowDays needs a 1-to-7 weekday, after which
    ''' pDayofWeek is replaced by the marked cell's column so DayName gets grid numbering.
    ''' </summary>
    Private Sub lblToday_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblToday.Click
        pYear = CInt(Me.lblToday.Text.Substring(0, 4))
        pMonth = CInt(Me.lblToday.Text.Substring(5, 2))
        pDay = CInt(Me.lblToday.Text.Substring(8, 2))
        pDayofWeek = CInt(Date.Today.DayOfWeek)
        Me.lblMonthYear.Text = clsDate.MonthString(pMonth) & "  - " & pYear.ToString
        ShowDays(pMonth, pDay, pDayofWeek + 1)
        pDayofWeek = markDay(1)
        mSelectedDate = pYear.ToString & "/" & Format(pMonth, "00") & "/" & Format(pDay, "00")
        mFullDate = DayName(pDayofWeek) & "، " & CStr(pDay) & " " & clsDate.MonthString(pMonth) & "، " & pYear.ToString
        RaiseEvent DayChanged()
    End Sub
#End Region

    ''' <summary>
    ''' Label1 acts as a second today button.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        lblToday_Click(Nothing, Nothing)
    End Sub

    Private Sub lblMonthYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMonthYear.Click

    End Sub
End Class
#End Region
