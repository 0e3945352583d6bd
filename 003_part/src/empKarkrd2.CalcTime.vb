' Computes worked durations for two sets of start and end times kept in the shared table dt: one
' set is edited through grd1 and the other through grd2. Entering a start or end cell fills blank
' times with the "__:__" placeholder and loads the row into the column editors. Leaving either
' cell turns the pair into an hh:mm duration through ClacTime and stores it in Modat1 or Modat2.
' That column is then summed over every row of dt. The first set's total is divided by txtDay.Tag
' into txtDay, and the second set's total goes into txtEzafKar.
Imports Class_Library.Functions
Partial Public Class empKarkrd2
    Inherits clsForm

    Private Enum FormStatus
        Show
        [New]
        [Edit]
    End Enum


    Private Sub colEnd1_txtEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles colEnd1.txtEnter
        ' Blank cells get the "__:__" placeholder first, so the editors receive the placeholder
        ' rather than an empty value, and the underscore tests treat the time as unfinished.
        If dt.Rows(grd1.CurrentRowIndex)("Start1").ToString = "" Then dt.Rows(grd1.CurrentRowIndex)("Start1") = "__:__"
        If dt.Rows(grd1.CurrentRowIndex)("End1").ToString = "" Then dt.Rows(grd1.CurrentRowIndex)("End1") = "__:__"

        colStart1.txt = dt.Rows(grd1.CurrentRowIndex)("Start1")
        colEnd1.txt = dt.Rows(grd1.CurrentRowIndex)("End1")

        If grd1.CurrentRowIndex = -1 Or grd1.ReadOnly Then Exit Sub
        ' Any underscore left in txtEnd1 means the time is incomplete, so the row keeps its
        ' current End1.
        If InStr(txtEnd1.Text, "_") > 0 Then Exit Sub

        dt.Rows(grd1.CurrentRowIndex)("End1") = txtEnd1.Text
    End Sub

    Private Sub col1_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colStart1.txtLeave, colEnd1.txtLeave
        If grd1.CurrentRowIndex = -1 Or grd1.ReadOnly Or skipLeave1 Then Exit Sub

        ' A missing digit in either time makes the duration the placeholder rather than a number.
        If InStr(colStart1.txt, "_") > 0 Or InStr(colEnd1.txt, "_") > 0 Then
            dt.Rows(grd1.CurrentRowIndex)("Modat1") = "__:__"
        Else
            Dim s1 As String = colStart1.txt
            Dim s2 As String = colEnd1.txt
            ' The strings are cut into hh and mm around the colon and converted implicitly to
            ' ClacTime's Integer parameters.
            dt.Rows(grd1.CurrentRowIndex)("Modat1") = ClacTime(colStart1.txt.Substring(0, 2), colStart1.txt.Substring(3, 2), colEnd1.txt.Substring(0, 2), colEnd1.txt.Substring(3, 2))
            colStart1.txt = s1
            colEnd1.txt = s2
        End If

        CalcSumOfTime1()
    End Sub
    Private Sub colStart2_txtEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles colStart2.txtEnter
        If dt.Rows(grd2.CurrentRowIndex)("Start2").ToString = "" Then dt.Rows(grd2.CurrentRowIndex)("Start2") = "__:__"
        If dt.Rows(grd2.CurrentRowIndex)("End2").ToString = "" Then dt.Rows(grd2.CurrentRowIndex)("End2") = "__:__"

        colStart2.txt = dt.Rows(grd2.CurrentRowIndex)("Start2")
        colEnd2.txt = dt.Rows(grd2.CurrentRowIndex)("End2")

        If grd2.CurrentRowIndex = -1 Or grd2.ReadOnly Then Exit Sub
        If InStr(txtStart2.Text, "_") > 0 Then Exit Sub

        dt.Rows(grd2.CurrentRowIndex)("Start2") = txtStart2.Text
    End Sub
    Private Sub colEnd2_txtEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles colEnd2.txtEnter
        If dt.Rows(grd2.CurrentRowIndex)("Start2").ToString = "" Then dt.Rows(grd2.CurrentRowIndex)("Start2") = "__:__"
        If dt.Rows(grd2.CurrentRowIndex)("End2").ToString = "" Then dt.Rows(grd2.CurrentRowIndex)("End2") = "__:__"

        colStart2.txt = dt.Rows(grd2.CurrentRowIndex)("Start2")
        colEnd2.txt = dt.Rows(grd2.CurrentRowIndex)("End2")

        If grd2.CurrentRowIndex = -1 Or grd2.ReadOnly Then Exit Sub
        If InStr(txtEnd2.Text, "_") > 0 Then Exit Sub

        dt.Rows(grd2.CurrentRowIndex)("End2") = txtEnd2.Text
    End Sub
    Private Sub col2_txtLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles colStart2.txtLeave, colEnd2.txtLeave
        ' When skipLeave2 is set, leaving a cell recomputes neither Modat2 nor the total.
        If grd2.CurrentRowIndex = -1 Or grd2.ReadOnly Or skipLeave2 Then Exit Sub

        If InStr(colStart2.txt, "_") > 0 Or InStr(colEnd2.txt, "_") > 0 Then
            colModat2.txt = "__:__"
            dt.Rows(grd2.CurrentRowIndex)("Modat2") = "__:__"
        Else
            Dim s1 As String = colStart2.txt
            Dim s2 As String = colEnd2.txt
            dt.Rows(grd2.CurrentRowIndex)("Modat2") = ClacTime(colStart2.txt.Substring(0, 2), colStart2.txt.Substring(3, 2), colEnd2.txt.Substring(0, 2), colEnd2.txt.Substring(3, 2))
            colStart2.txt = s1
            colEnd2.txt = s2
        End If

        CalcSumOfTime2()
    End Sub
    ''' <summary>
    ''' Subtracts start from end within one day, borrowing an hour when the end minutes are smaller.
    ''' For example, 09:45 to 17:30 borrows to 90 minutes at hour 16, giving h 7 and m 45.
    ''' </summary>
    Private Function ClacTime(ByVal hStart As Integer, ByVal mStart As Integer, ByVal hEnd As Integer, ByVal mEnd As Integer) As String
        ' Hour 0 counts as 24, so 22:00 to 00:30 gives 2 hours 30 minutes. A start of 00:15
        ' becomes 24:15, so any end before it returns the placeholder.
        If hStart = 0 Then hStart = 24
        If hEnd = 0 Then hEnd = 24

        ' An end before the start yields "__:__" instead of a negative duration.
        If hStart > hEnd Or (hStart = hEnd And mStart > mEnd) Then Return "__:__"

        If mStart > mEnd Then
            mEnd += 60
            hEnd -= 1
        End If

        Dim h As Integer = hEnd - hStart
        Dim m As Integer = mEnd - mStart

        Return SetCode(h, 2) & ":" & SetCode(m, 2)

    End Function
    Private Sub CalcSumOfTime1()
        Dim h, m As Integer
        For Each row As DataRow In dt.Rows
            ' Only filled durations with no underscore are added, and their hh and mm parts are
            ' read by position.
            If row("Modat1").ToString <> "" And InStr(row("Modat1").ToString, "_") = 0 Then
                h += row("Modat1").ToString.Substring(0, 2)
                m += row("Modat1").ToString.Substring(3, 2)
            End If
        Next

        ' An empty txtDay.Tag or a zero total clears txtDay. Minutes of 60 or more carry into
        ' hours, so 07:45 plus 03:30 sums to h 10 and m 75, which becomes 11 hours 15 minutes.
        If (h > 0 Or m > 0) And txtDay.Tag <> "" Then
            If m >= 60 Then
                h += m \ 60
                m = m Mod 60
            End If

            ' Minutes are added as sixtieths of an hour. For example, 17:30 with a Tag of 8 gives
            ' 17.5 / 8 = 2.1875, shown as 2.
            txtDay.Text = Math.Round((h + m / 60) / txtDay.Tag)
        Else
            txtDay.Text = ""
        End If
    End Sub
    Private Sub CalcSumOfTime2()
        Dim h, m As Integer
        For Each row As DataRow In dt.Rows
            If row("Modat2").ToString <> "" And InStr(row("Modat2").ToString, "_") = 0 Then
                h += row("Modat2").ToString.Substring(0, 2)
                m += row("Modat2").ToString.Substring(3, 2)
            End If
        Next

        ' Minutes are rounded to whole hours on their own with Math.Round's default
        ' round-half-to-even rule: 75 minutes adds 1, 90 adds 2, and 150 adds 2.
        txtEzafKar.Text = h + Math.Round(m / 60)
    End Sub

    Private Sub lblTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTitle.Click

    End Sub
End Class
