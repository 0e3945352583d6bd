' Adds or edits one row of the Calendar table, keyed by a calendar type code and a month/day
' string, together with a vacation flag and two message texts. The caller puts the dialog into
' edit mode by setting lastDate, and optionally lastType, before showing it; if lastDate is empty
' the dialog inserts instead. Choosing a type refills the month list, so cmbType must be set
' before a month can be chosen. OK validates the input, runs one SQL command on the shared DBBase
' connection and closes the dialog with DialogResult.OK only if that command succeeds.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports الماس

Public Class dlgSysCalendar

    ''' <summary>
    ''' Empty selects insert mode; otherwise it is the stored C_Date of the row to update.
    ''' </summary>
    Public lastDate As String
    ''' <summary>
    ''' C_Type of the row to update; Nothing is sent as an empty string.
    ''' </summary>
    Public lastType As String

    Private Sub dlgSysCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Selecting index 0 raises cmbType_SelectedIndexChanged, which fills the month list for
        ' insert mode; edit mode leaves cmbType to the caller.
        If lastDate = "" Then cmbType.SelectedIndex = 0


    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If CheckInformation() = False Then Exit Sub
        Try
            Dim oCmd As New SqlCommand("", DBBase)
            ' Index 0 gives "SH", 1 gives "GH" and any other index gives "MI".
            Dim [CTYPE] As String = IIf(cmbType.SelectedIndex = 0, "SH", IIf(cmbType.SelectedIndex = 1, "GH", "MI"))
            ' Indexes are zero-based, so month index 2 and day index 4 become SetCode(3, 2) & "/"
            ' & SetCode(5, 2).
            Dim [CDATE] As String = Class_Library.Functions.SetCode(cmbMonth.SelectedIndex + 1, 2) & "/" & Class_Library.Functions.SetCode(cmbDay.SelectedIndex + 1, 2)
            ' In edit mode the row is found by lastType and lastDate, not by the combos, so
            ' changing the type, month or day does not move the row; only the vacation flag and
            ' the messages change.
            If lastDate = "" Then
                oCmd.CommandText = "Insert Into Calendar (C_Type, C_Date, C_Vacation, " & _
                        "C_MainMsg, C_Msg) Values (@Type, @Date, " & _
                        Class_Library.Functions.Bit(chkVacation.Checked) & ", @MainMsg, @Msg)"
                oCmd.Parameters.AddWithValue("@Type", [CTYPE])
                oCmd.Parameters.AddWithValue("@Date", [CDATE])
            Else
                oCmd.CommandText = "Update Calendar Set C_Vacation = " & Class_Library.Functions.Bit(chkVacation.Checked) & ", " & _
                            "C_MainMsg = @MainMsg, C_Msg = @Msg Where C_Type = @Type and C_Date = @Date"
                oCmd.Parameters.AddWithValue("@Type", If(lastType, ""))
                oCmd.Parameters.AddWithValue("@Date", lastDate)
            End If
            oCmd.Parameters.AddWithValue("@MainMsg", txtMainMsg.Text)
            oCmd.Parameters.AddWithValue("@Msg", txtMsg.Text)

            oCmd.ExecuteNonQuery()
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As SqlException
            ' 2627 is SQL Server's unique or primary key violation, raised when an insert repeats
            ' an existing type and date; the dialog stays open so the user can pick another month.
            If ex.Number = 2627 Then
                Class_Library.MessageBox.ShowMessage(".تاریخ وارد شده تکراری می باشد", Class_Library.MessageBox.MessageDlgType.OK)
                cmbMonth.Focus()
            Else
                Class_Library.MessageBox.ShowMessage(ex.Number & ex.Message, Class_Library.MessageBox.MessageDlgType.OK)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a month and a day are selected and the main message is not empty;
    ''' otherwise it reports the first missing field, focuses that control and returns False.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If cmbMonth.SelectedIndex = -1 Then
            Class_Library.MessageBox.ShowMessage(".ماه را انتخاب نمایید", Class_Library.MessageBox.MessageDlgType.OK)
            cmbMonth.Focus()
        ElseIf cmbDay.SelectedIndex = -1 Then
            Class_Library.MessageBox.ShowMessage(".روز را انتخاب نماييد", Class_Library.MessageBox.MessageDlgType.OK)
            cmbDay.Focus()
        ElseIf txtMainMsg.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".مناسبت را وارد نماييد", Class_Library.MessageBox.MessageDlgType.OK)
            txtMainMsg.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub dlgSysCalendar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Closes without setting DialogResult, so the caller does not see OK.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        ' Each case clears the month list first so the lists never pile up: index 0 loads the
        ' Persian solar months, 1 the Islamic lunar months and 2 the Gregorian months, twelve
        ' each, in the order that btnOK_Click turns into month numbers.
        Select Case cmbType.SelectedIndex
            Case 0
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("فروردین")
                cmbMonth.Items.Add("اردیبهشت")
                cmbMonth.Items.Add("خرداد")
                cmbMonth.Items.Add("تیر")
                cmbMonth.Items.Add("مرداد")
                cmbMonth.Items.Add("شهریور")
                cmbMonth.Items.Add("مهر")
                cmbMonth.Items.Add("آبان")
                cmbMonth.Items.Add("آذر")
                cmbMonth.Items.Add("دی")
                cmbMonth.Items.Add("بهمن")
                cmbMonth.Items.Add("اسفند")
            Case 1
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("محرم")
                cmbMonth.Items.Add("صفر")
                cmbMonth.Items.Add("ربیع الاول")
                cmbMonth.Items.Add("ربیع الثانی")
                cmbMonth.Items.Add("جمادی الاولی")
                cmbMonth.Items.Add("جمادی الثانی")
                cmbMonth.Items.Add("رجب")
                cmbMonth.Items.Add("شعبان")
                cmbMonth.Items.Add("رمضان")
                cmbMonth.Items.Add("شوال")
                cmbMonth.Items.Add("ذی القعده")
                cmbMonth.Items.Add("ذی الحجه")
            Case 2
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("January")
                cmbMonth.Items.Add("February")
                cmbMonth.Items.Add("March")
                cmbMonth.Items.Add("April")
                cmbMonth.Items.Add("May")
                cmbMonth.Items.Add("June")
                cmbMonth.Items.Add("July")
                cmbMonth.Items.Add("August")
                cmbMonth.Items.Add("September")
                cmbMonth.Items.Add("October")
                cmbMonth.Items.Add("November")
                cmbMonth.Items.Add("December")
        End Select
    End Sub
End Class
