' Shows calendar entries in a grid and lets the user add, edit and delete them. The adapter fills
' a DataSet, and SetMonth then fills the computed Month column. The grid is bound through a
' DataView, and a CurrencyManager tracks the selected row for edit and delete. Add and edit go
' through a dialog and reload on OK, while delete runs its own SQL command and then reloads.
Imports Component_Library
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس

Public Class sysSetCalendar
    Inherits clsForm

    ''' <summary>
    ''' Adds a Type label for each C_Type code and takes Day from characters 4–5 of C_Date. Month is
    ''' returned empty and filled in code, and the month digits are characters 1–2.
    ''' </summary>
    Dim adpCalendar As New SqlDataAdapter("Select *, Case C_Type When 'SH' Then 'شمسی' When 'GH' Then 'قمری' When 'MI' Then 'میلادی' End As Type,  SubString(C_Date, 4, 2) AS Day, '' As Month  From Calendar Order By C_Type, C_Date", DBBase)
    Public dsCalendar As New DataSet
    Public dv As New DataView
    ''' <summary>
    ''' Edit and delete use its Position as the row index into the table.
    ''' </summary>
    Dim cm As CurrencyManager
    Dim p As Integer
    Private Sub sysSetCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SetData()
        Me.Cursor = Cursors.Default
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Runs once at load. Month is filled before binding, and the table style's MappingName must
    ''' equal the table name for its columns to apply.
    ''' </summary>
    Private Sub SetData()
        adpCalendar.SelectCommand.Connection = DBBase
        ' Without clearing, Fill would append the rows again.
        dsCalendar.Clear()
        adpCalendar.Fill(dsCalendar)

        SetMonth()

        dv.Table = dsCalendar.Tables(0)
        grdCalendar.DataSource = dv
        grdCalendar.TableStyles(0).MappingName = dv.Table.TableName
        grdCalendar.Tip = Tip
        btnRefreshEnabled = True
        cm = Me.BindingContext(dv)
    End Sub
    ''' <summary>
    ''' Reloads the same table that dv already wraps, so the grid updates without rebinding.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        dsCalendar.Clear()
        adpCalendar.Fill(dsCalendar)
        SetMonth()
    End Sub
    ''' <summary>
    ''' Rows whose type is none of the three codes keep an empty Month.
    ''' </summary>
    Private Sub SetMonth()
        Dim drSelect As DataRow
        For Each drSelect In dsCalendar.Tables(0).Rows
            Select Case drSelect("C_Type")
                Case "SH"
                    drSelect("Month") = clsDate.MonthString(drSelect("C_Date").ToString.Substring(0, 2))
                Case "GH"
                    drSelect("Month") = clsDate.MonthStringGH(drSelect("C_Date").ToString.Substring(0, 2))
                Case "MI"
                    drSelect("Month") = clsDate.MonthStringMI(drSelect("C_Date").ToString.Substring(0, 2))
            End Select
        Next
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim dlg As New dlgSysCalendar
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            btnRefresh_Click()
        End If
        dlg.Dispose()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Position is -1 when there are no rows.
        If cm.Position < 0 Then Exit Sub
        Dim dlg As New dlgSysCalendar
        Dim drSelect As DataRow = dsCalendar.Tables(0).Rows(cm.Position)

        ' SH maps to 0 and GH to 1, and any other type maps to 2.
        dlg.cmbType.SelectedIndex = IIf(drSelect("C_Type") = "SH", 0, IIf(drSelect("C_Type") = "GH", 1, 2))
        ' For example, month digits "03" give index 2.
        dlg.cmbMonth.SelectedIndex = Int(drSelect("C_Date").ToString.Substring(0, 2)) - 1
        dlg.cmbDay.SelectedIndex = drSelect("Day").ToString - 1
        dlg.txtMainMsg.Text = drSelect("C_MainMsg").ToString
        dlg.txtMsg.Text = drSelect("C_Msg").ToString
        dlg.chkVacation.Checked = drSelect("C_Vacation")
        ' The original key values are handed to the dialog along with the edited fields.
        dlg.lastDate = drSelect("C_Date")
        dlg.lastType = drSelect("C_Type")
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            btnRefresh_Click()
        End If
        dlg.Dispose()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' With no rows, Position is -1, so this lookup throws and the catch shows the message.
            Dim drSelect As DataRow = dsCalendar.Tables(0).Rows(cm.Position)
            ' The row is identified by its C_Type and C_Date pair.
            Dim cmdDelete As New SqlClient.SqlCommand("Delete From Calendar Where C_Type = @Type and C_Date = @Date", DBBase)
            cmdDelete.Parameters.AddWithValue("@Type", drSelect("C_Type"))
            cmdDelete.Parameters.AddWithValue("@Date", drSelect("C_Date"))
            cmdDelete.ExecuteNonQuery()
            btnRefresh_Click()
        Catch ex As Exception
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)
        End Try
    End Sub

    Private Sub grdCalendar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCalendar.DoubleClick
        ' The edit handler ignores sender and e, so Nothing is passed.
        btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub btnDeteDiff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeteDiff.Click
        Dim dlg As New dlgSysDateDiff
        ' The grid is not reloaded after this dialog.
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub
End Class
