' Builds outgoing text messages and manages the queue stored in the SMS table. The user narrows a
' customer list by a group code range and optionally one customer, picking each through popup
' dialogs or by typing a code that is checked on leaving the box. Every change to one of the three
' title boxes reruns btnShow_Click, which refills dtMake with customers eligible for messages.
' btnCreate_Click then inserts one SMS row either for the single number in txtMobile or for every
' row of dtMake. The second tab loads unsent and sent rows into dsSMS, and the delete buttons work
' on the views dv1 and dv2 built there, so that tab must have been opened before they are used.
Imports الماس
Imports Class_Library
Imports System.Data.SqlClient

Public Class sysMakeMessage

#Region " Field "
    ''' <summary>
    ''' Holds the customers found by btnShow_Click and read by btnCreate_Click for bulk messages;
    ''' its name SMS is also the grid's table style mapping name.
    ''' </summary>
    Private dtMake As New DataTable("SMS")
    ''' <summary>
    ''' Holds two tables from the second tab's query: the first with Status 0 rows, the second with
    ''' Status 1 rows.
    ''' </summary>
    Dim dsSMS As New DataSet
    ''' <summary>
    ''' View over the unsent rows, bound to grdNotSend; btnDelNotSend_Click indexes it by the grid's
    ''' current row number.
    ''' </summary>
    Private dv1 As DataView
    ''' <summary>
    ''' View over the sent rows, bound to grdSend and indexed the same way by btnDelSend_Click.
    ''' </summary>
    Private dv2 As DataView
#End Region

#Region " Combo "

    ''' <summary>
    ''' Declared WithEvents so the Closed handlers below receive each dialog's result; each
    ''' drop-down creates a fresh dialog and its Closed handler disposes it.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohM, "", 0, sender)
    End Sub

    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohM, "", 0, sender)
    End Sub

    ''' <summary>
    ''' Limits the person list to the chosen group range, using a bound only when its title box is
    ''' filled, that is when its code was confirmed.
    ''' </summary>
    Private Sub txtMoshtari_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.DropDown
        Dim str As String = ""

        If txtTitleFromGrp.Text <> "" Then _
            str &= " and M_Goroh >= " & txtFromGrp.Text
        If txtTitleToGrp.Text <> "" Then _
                    str &= " and M_Goroh <= " & txtToGrp.Text

        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Peopel, str, 2, sender)
    End Sub

    Private Sub PopupMenuFGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        ' An empty returnCode leaves both boxes as they were; filling the title box fires
        ' TextChanged and so reruns btnShow_Click.
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            txtMoshtari.Text = PopupMenuPrsn.returnCode
            txtMoshtariName.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave

        ' An emptied code clears the title, which drops the lower bound from btnShow_Click's
        ' filter through the title's TextChanged.
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If

        Dim Command As New SqlCommand("SELECT GM_Name, GM_Code FROM GorohM WHERE GM_Code = @Code", DBYear)
        Command.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        ' When no group matches, Read returns False and reading dr(1) throws, so the catch clears
        ' both boxes; on a match the typed code is replaced by the stored value.
        Dim dr As SqlDataReader = Command.ExecuteReader()
        Try
            dr.Read()
            txtFromGrp.Text = dr(1)
            Dim sName As String = dr(0)
            ' The reader is closed before the title is set because setting it fires TextChanged
            ' and btnShow_Click, which queries DBYear again and needs the connection free of this
            ' reader.
            dr.Close()
            txtTitleFromGrp.Text = sName
        Catch ex As Exception
            dr.Close()
            txtFromGrp.Text = ""
            txtTitleFromGrp.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave

        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If

        ' Same lookup as txtFromGrp_Leave for the upper bound; a code with no group clears both
        ' boxes and drops the bound from the filter.
        Dim Command As New SqlCommand("SELECT GM_Name, GM_Code FROM GorohM WHERE GM_Code = @Code", DBYear)
        Command.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim dr As SqlDataReader = Command.ExecuteReader()
        Try
            dr.Read()
            txtToGrp.Text = dr(1)
            Dim sName As String = dr(0)
            dr.Close()
            txtTitleToGrp.Text = sName
        Catch ex As Exception
            dr.Close()
            txtToGrp.Text = ""
            txtTitleToGrp.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub txtMoshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.Leave
        If txtMoshtari.Text = "" Then
            txtMoshtariName.Text = ""
            Exit Sub
        End If

        ' Accepts a customer only if they allow messages (M_TelSMS 1 or null) and have a mobile
        ' starting with 09; in LIKE each % matches any run of characters, so the extra % signs add
        ' no length rule. Any other code clears both boxes.
        Dim Command As New SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE (M_TelSMS = 1 or M_TelSMS is null) and M_Mobil Like '09%%%%%%%%%' and M_Code = @Code", DBYear)
        Command.Parameters.AddWithValue("@Code", txtMoshtari.Text)
        Dim dr As SqlDataReader = Command.ExecuteReader()
        Try
            dr.Read()
            txtMoshtari.Text = dr(0)
            Dim sName As String = dr(1)
            dr.Close()
            txtMoshtariName.Text = sName
        Catch ex As Exception
            dr.Close()
            txtMoshtari.Text = ""
            txtMoshtariName.Text = ""
        End Try
        dr.Close()
    End Sub

#End Region

#Region " Func& Sub "

    Private Sub btnShow_Click()
        Dim str As String = ""

        If txtTitleFromGrp.Text <> "" Then _
            str &= " and M_Goroh >= @FromGrp"
        If txtTitleToGrp.Text <> "" Then _
                    str &= " and M_Goroh <= @ToGrp"
        If txtMoshtariName.Text <> "" Then _
                    str &= " and M_Code = @MCode"

        Dim ad As New SqlDataAdapter("Select * From Moshtari Where (M_TelSMS = 1 or M_TelSMS is null) and M_Mobil Like '09%%%%%%%%%' " & str, DBYear)
        If txtTitleFromGrp.Text <> "" Then _
            ad.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
        If txtTitleToGrp.Text <> "" Then _
            ad.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)
        If txtMoshtariName.Text <> "" Then _
            ad.SelectCommand.Parameters.AddWithValue("@MCode", txtMoshtari.Text)
        ' Clearing first keeps the same DataTable bound to the grid while replacing its rows.
        dtMake.Clear()
        ad.Fill(dtMake)
        grdMakeMessage.DataSource = dtMake
        grdMakeMessage.TableStyles(0).MappingName = dtMake.TableName
        ' With exactly one match its mobile is copied to txtMobile for the single-number path;
        ' other counts leave the box as it was.
        If dtMake.Rows.Count = 1 Then
            txtMobile.Text = dtMake.Rows(0)("M_Mobil").ToString
        End If
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        ' An underscore means the masked date or time box is not fully filled, so the current date
        ' and clock are used instead. The clock time has no zero padding: at 9:05 it becomes 9:5.
        Dim dateToday As String = CStr(IIf(InStr(txtDate.Text, "_") > 0, sysInfo.today.Substring(0, 10), txtDate.Text))
        Dim timeNow As String

        If InStr(txtTime.Text, "_") > 0 Then
            timeNow = System.DateTime.Now.Hour & ":" & CStr(System.DateTime.Now.Minute)
        Else
            timeNow = txtTime.Text
        End If

        Dim datein As String = sysInfo.today.Substring(0, 10)
        Dim timein As String = System.DateTime.Now.Hour & ":" & CStr(System.DateTime.Now.Minute)
        ' Type is 2 when the send date is later than today and 1 otherwise, decided by string
        ' comparison, which orders dates correctly only while both share one fixed-width format.
        Dim stat As String = CStr(IIf(dateToday > datein, "2", "1"))

        Try
            ' Parameters shared by both paths are added once and @Tel per path. Every row is
            ' inserted with Status 0, which the second tab lists as unsent.
            Dim mycommand As New SqlCommand("", DBYear)
            mycommand.Parameters.AddWithValue("@CreateDate", datein)
            mycommand.Parameters.AddWithValue("@CreateTime", timein)
            mycommand.Parameters.AddWithValue("@txt", txtMessage.Text)
            mycommand.Parameters.AddWithValue("@SendDate", dateToday)
            mycommand.Parameters.AddWithValue("@SendTime", timeNow)

            ' An empty message is refused, so neither the one number nor the list gets one.
            If txtMessage.Text = "" Then
                MessageBox.ShowMessage(".متن پیام را وارد نمایید", MessageBox.MessageDlgType.Information)
            ElseIf chkMobile.Checked = True Then
                mycommand.CommandText = "Insert Into SMS (CreateDate, CreateTime, Tel, txt, Type, SendDate, SendTime, Status) Values (@CreateDate, @CreateTime, @Tel, @txt, " & _
                         stat & ", @SendDate, @SendTime, 0)"
                mycommand.Parameters.AddWithValue("@Tel", txtMobile.Text)

                mycommand.ExecuteNonQuery()

                MessageBox.ShowMessage(".پیام با موفقیت ایجاد شد", MessageBox.MessageDlgType.Information)
            Else
                If dtMake.Rows.Count > 0 Then
                    mycommand.CommandText = "Insert Into SMS (CreateDate, CreateTime, Tel, txt, Type, SendDate, SendTime, Status) Values (@CreateDate, @CreateTime, @Tel, @txt, " & _
                            stat & ", @SendDate, @SendTime, 0)"
                    ' One command is reused: @Tel is added once and its value swapped for each
                    ' customer before each insert. With an empty dtMake nothing is inserted and no
                    ' message appears.
                    mycommand.Parameters.AddWithValue("@Tel", "")
                    For Each dr As DataRow In dtMake.Rows
                        mycommand.Parameters("@Tel").Value = dr("M_Mobil")
                        mycommand.ExecuteNonQuery()
                    Next

                    MessageBox.ShowMessage(".پیام ها با موفقیت ایجاد شدند", MessageBox.MessageDlgType.Information)
                End If
            End If

        Catch ex As SqlClient.SqlException
            ' Only SQL errors are caught; a failure partway through the loop leaves the rows
            ' inserted before it in place.
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Reloads on every switch to the second tab; the two statements return two result sets,
        ' filled into dsSMS as its first and second table, with StatusName a label for Status 0 or
        ' 1.
        If TabControl1.SelectedIndex = 1 Then
            Dim adSMS As New SqlDataAdapter("SELECT *, Case Status When 0 Then 'ارسال نشده' When 1 Then 'ارسال شده' End AS StatusName FROM SMS As tbl1 Where Status = 0;SELECT *, Case Status When 0 Then 'ارسال نشده' When 1 Then 'ارسال شده' End AS StatusName FROM SMS As tbl2 Where Status = 1", DBYear)
            dsSMS.Clear()
            adSMS.Fill(dsSMS)

            dv1 = dsSMS.Tables(0).DefaultView
            dv2 = dsSMS.Tables(1).DefaultView

            grdNotSend.DataSource = dv1
            grdNotSend.TableStyles(0).MappingName = dv1.Table.TableName

            grdSend.DataSource = dv2
            grdSend.TableStyles(0).MappingName = dv2.Table.TableName
        End If
    End Sub

    ''' <summary>
    ''' Exactly one target is enabled, txtMobile when checked and the customer grid otherwise,
    ''' matching the branch btnCreate_Click takes.
    ''' </summary>
    Private Sub chkMobile_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMobile.CheckedChanged
        txtMobile.Enabled = chkMobile.Checked
        grdMakeMessage.Enabled = Not chkMobile.Checked
    End Sub

    Private Sub btnDelNotSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelNotSend.Click
        ' Proceeds only on OK. The ID comes from dv1's row at the grid's current row number; the
        ' database row is deleted first and the view row only if that succeeds.
        If MessageBox.ShowMessage("آیا مطمئن به حذف ردیف انتخاب شده، پیام ارسال نشده هستید؟", MessageBox.MessageDlgType.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            Dim Cmnd As New SqlCommand("Delete From SMS Where ID = " & dv1.Item(grdNotSend.CurrentCell.RowNumber).Item("ID"), DBYear)
            Cmnd.ExecuteNonQuery()
            dv1.Item(grdNotSend.CurrentCell.RowNumber).Delete()
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub btnDelNotSendAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelNotSendAll.Click
        If MessageBox.ShowMessage("آیا مطمئن به حذف ردیف انتخاب شده هستید؟", MessageBox.MessageDlgType.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' Removes every unsent row in the database, not just the shown ones, then empties the
            ' local table so the grid matches.
            Dim Cmnd As New SqlCommand("Delete From SMS Where Status = 0 ", DBYear)
            Cmnd.ExecuteNonQuery()
            dsSMS.Tables(0).Clear()
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub btnDelSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelSend.Click
        If MessageBox.ShowMessage("آیا مطمئن به حذف ردیف انتخاب شده، پیام ارسال شده هستید؟", MessageBox.MessageDlgType.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' Same as btnDelNotSend_Click but for the sent grid and dv2.
            Dim Cmnd As New SqlCommand("Delete From SMS Where ID = " & dv2.Item(grdSend.CurrentCell.RowNumber).Item("ID"), DBYear)
            Cmnd.ExecuteNonQuery()
            dv2.Item(grdSend.CurrentCell.RowNumber).Delete()
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub btnDelSendAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelSendAll.Click
        If MessageBox.ShowMessage("آیا مطمئن به حذف کلیه ردیف های، پیام های ارسال شده هستید؟", MessageBox.MessageDlgType.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' Removes every sent row in the database and empties the second local table.
            Dim Cmnd As New SqlCommand("Delete From SMS Where Status = 1", DBYear)
            Cmnd.ExecuteNonQuery()
            dsSMS.Tables(1).Clear()
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

#End Region

#Region " Class Event's "

    Private Sub sysMakeMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' One handler for all three title boxes, so any confirmed or cleared group or customer
    ''' refreshes the list.
    ''' </summary>
    Private Sub txtTitleFromGrp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitleToGrp.TextChanged, txtTitleFromGrp.TextChanged, txtMoshtariName.TextChanged
        btnShow_Click()
    End Sub

    Private Sub txtDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub

#End Region

End Class
