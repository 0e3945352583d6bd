' A dialog changes the status of the check selected in the parent form's grid. It checks the
' chosen status and, for some statuses, a collection date. After the user confirms, it writes both
' values to that check's row in [Check] through DBYear, using the key held in column 3 of the
' grid's current item. A helper joins the C_Check values of the parent view's filtered rows.
Imports System.Data.SqlClient
Imports Component_Library
Imports Class_Library.MessageBox
Imports System.Windows.Forms
Imports System.Data
Imports الماس

Public Class dlgCbnCheckStatus
    ''' <summary>
    ''' The parent form supplies the grid whose current item names the check, and the DataView used
    ''' by CreateString.
    ''' </summary>
    Dim frmParent As cbnCheckStatus

    Sub New(ByVal frmCheckStatus As cbnCheckStatus)
        frmParent = frmCheckStatus
        InitializeComponent()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An index of -1 means no status is chosen.
        If cmbKindC.SelectedIndex = -1 Then
            ShowMessage(".وضعیت جدید چکها را انتخاب نمایید", MessageDlgType.information)
            cmbKindC.Focus()
            Exit Sub
        ElseIf InStr(txtDateV.Text, "_") > 0 AndAlso (cmbKindC.SelectedIndex = 0 Or cmbKindC.SelectedIndex = 3 Or _
                                                        cmbKindC.SelectedIndex = 5 Or cmbKindC.SelectedIndex = 7 Or _
                                                        cmbKindC.SelectedIndex = 8) Then
            ' An underscore left in the date text means the date is incomplete. The date is
            ' required only for status indices 0, 3, 5, 7 and 8.
            ShowMessage(".تاریخ وصول چک را وارد نمایید", MessageDlgType.information)
            txtDateV.Focus()
            Exit Sub
        Else

            If ShowMessage("آیا مایل به تغییر وضعیت چک '" & (frmParent.grd.CurrentItem(3)) & "' می باشید؟", MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
                Dim SqlC As SqlCommand

                Try
                    SqlC = New SqlCommand("Update [Check] Set C_Kind = @Kind " & _
                                            ", C_DateV = @DateV" & _
                                            " Where C_Check = @Check", DBYear)
                    ' The combo index itself is stored as C_Kind, so reordering the combo items
                    ' changes the meaning of stored codes.
                    SqlC.Parameters.AddWithValue("@Kind", cmbKindC.SelectedIndex)
                    SqlC.Parameters.AddWithValue("@DateV", txtDateV.Text)
                    SqlC.Parameters.AddWithValue("@Check", frmParent.grd.CurrentItem(3))
                    SqlC.ExecuteNonQuery()
                    ' This is reached only after a successful update. On an exception the dialog
                    ' stays open and shows the error text.
                    DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Catch ex As Exception
                    ShowMessage(ex.Message, MessageDlgType.information)
                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' For checks 5 and 9 the result is "5, 9". With no matching rows, tStr is still Nothing,
    ''' Substring throws, and "" is returned.
    ''' </summary>
    Private Function CreateString() As String

        Dim tStr As String
        Dim strSel() As DataRow
        Dim row As DataRow

        Try
            strSel = frmParent.dv.Table.Select(frmParent.dv.RowFilter)
            For Each row In strSel
                tStr += row.Item("C_Check") & ", "
            Next
            tStr = tStr.Substring(0, tStr.Length - 2)
            Return tStr
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub dlgCbnCheckStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
