' Dialog for adding or editing one record of the Filed table, opened by an empHghParamt form that
' it reads and refreshes. On load it picks the mode from the parent's fName and code. In edit mode
' it copies the parent's current grid row into the controls and locks code and year; otherwise it
' starts blank with the parent's year. OK validates the entries, runs an INSERT or UPDATE on
' DBEMP, has the parent refresh, and closes with DialogResult.OK only after a successful save.
Imports Class_Library.Functions
Imports Class_Library.MessageBox
Imports System.Data.SqlClient
Imports الماس.clsMessages
Imports الماس.clsGeneralModule

Public Class dlgEmpFiled
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Parent form: supplies the mode, current row, year and grid caption, and is refreshed after
    ''' each save.
    ''' </summary>
    Private WithEvents frmHghParamtr As empHghParamt

    Public Sub New(ByVal Form As empHghParamt)
        MyBase.New()
        frmHghParamtr = Form
        'Required by the Windows Form Designer
        InitializeComponent()
    End Sub
#End Region

    Private Sub dlgEmpFiled_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A nonzero K_Float switches the amount box to numeric input with that many decimal
        ' digits.
        If KindVahed.K_Float <> 0 Then
            txtMab.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtMab.MaxFloatLength = KindVahed.K_Float
        End If
        If frmHghParamtr.fName = empHghParamt.frmName.Filed AndAlso frmHghParamtr.code <> "" Then
            ' Reads the row that the parent's currency manager points at, so the parent must be
            ' positioned on the record being edited.
            With frmHghParamtr.dv.Table.DefaultView.Item(frmHghParamtr.cm.Position).Row
                txtCode.Text = .Item("Fil_Code")
                txtOnvan.Text = .Item("Fil_Name")
                txtYear.Text = .Item("Fil_year")
                txtMab.Text = .Item("Fil_Mab")
                chBimeh.Checked = .Item("Fil_Bimeh")
                chMaliat.Checked = .Item("Fil_Maliyat")
                chAmal.Checked = CType(.Item("Fil_Amal"), Boolean)
                ' An empty value, as from a null column, is taken as unchecked.
                chkHghMbna.Checked = IIf(.Item("Fil_HghMbna").ToString = "", False, .Item("Fil_HghMbna"))
                rdbEzaf.Checked = .Item("Fil_Ezaf")
                rdbKsr.Checked = Not (.Item("Fil_Ezaf"))
                rdbDay.Checked = .Item("Fil_Day")
                rdbMonth.Checked = Not (.Item("Fil_Day"))
                ' Stored kinds 1 to 3 map to indexes 0 to 2, and higher kinds subtract 3, e.g.
                ' kind 6 gives index 3. The save code applies the inverse, turning index 3 back
                ' into 6.
                cmbKind.SelectedIndex = IIf(.Item("Fil_Kind") < 4, .Item("Fil_Kind") - 1, .Item("Fil_Kind") - 3)
                ' Code and year form the WHERE key in EditRecord, so they are locked to keep the
                ' update on the loaded row.
                txtYear.Enabled = False
                txtCode.Enabled = False
            End With
        Else
            cmbKind.SelectedIndex = 0
            ' New records start with the first kind and the year chosen on the parent.
            txtYear.Text = frmHghParamtr.txtYear.Value
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CheckInformation() = False Then Exit Sub
        ' A parent not showing fields, or an empty code on the parent, means a new item. The
        ' dialog closes with OK only after a successful save.
        If frmHghParamtr.fName <> empHghParamt.frmName.Filed OrElse frmHghParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns False and focuses the first empty required box; the message names the parent grid's
    ''' caption.
    ''' </summary>
    Private Function CheckInformation()
        If txtCode.Text = "" Then
            ShowMessage(EnterX("کد " & frmHghParamtr.grd.CaptionText), MessageDlgType.Information)
            txtCode.Focus()
            Return False
        ElseIf txtOnvan.Text = "" Then
            ShowMessage(EnterX("عنوان " & frmHghParamtr.grd.CaptionText), MessageDlgType.Information)
            txtOnvan.Focus()
            Return False
        End If
        Return True
    End Function

    Private Function AddRecord()
        Try
            ' With no column list, the values must follow the table's column order: code, year,
            ' name, kind, the three flags, amount, Ezaf, Day, HghMbna. Only code and name are
            ' parameters; the rest are numbers or 1/0 flags built into the text.
            Dim cmd As New SqlCommand(" Insert Into Filed Values (@Code," & GetYear() & ",@Name," & _
                                      IIf(cmbKind.SelectedIndex < 3, cmbKind.SelectedIndex + 1, _
                                      cmbKind.SelectedIndex + 3) & "," & IIf(chBimeh.Checked, 1, 0) & "," & _
                                      IIf(chMaliat.Checked, 1, 0) & "," & IIf(chAmal.Checked, 1, 0) & "," & txtMab.ValueOfMoney & "," & IIf(rdbEzaf.Checked, 1, 0) & _
                                      "," & IIf(rdbDay.Checked, 1, 0) & "," & IIf(chkHghMbna.Checked, 1, 0) & ")", DBEMP)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtOnvan.Text)
            cmd.ExecuteNonQuery()
            ' Reloads the parent's data so the new row shows in its grid.
            frmHghParamtr.btnRefresh_Click()
            Return True
        Catch ex As SqlException
            Select Case ex.Number
                ' 2627 is SQL Server's unique key violation; it is reported as a duplicate, and
                ' focus moves to the year box.
                Case 2627
                    ShowMessage(".سال وارد شده، تکراری می باشد", MessageDlgType.Information)
                    txtYear.Focus()
                Case Else
                    ShowMessage(ex.Number & ":" & ex.Message, MessageDlgType.Information)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord()
        Try
            ' Rewrites every non-key column of the row matched by code and year. The amount comes
            ' from Money2Float on the box text rather than from ValueOfMoney.
            Dim cmd As New SqlCommand(" Update Filed set  fil_name = @Name, " & _
                                      "fil_kind = " & IIf(cmbKind.SelectedIndex < 3, cmbKind.SelectedIndex + 1, cmbKind.SelectedIndex + 3) & " ," & _
                                      " fil_bimeh =" & IIf(chBimeh.Checked, 1, 0) & " , fil_maliyat= " & IIf(chMaliat.Checked, 1, 0) & " , " & _
                                      "fil_amal= " & IIf(chAmal.Checked, 1, 0) & "," & _
                                      " fil_mab = " & Money2Float(txtMab.Text) & " , Fil_Ezaf = " & IIf(rdbEzaf.Checked, 1, 0) & " , Fil_Day = " & IIf(rdbDay.Checked, 1, 0) & _
                                      " , Fil_HghMbna = " & IIf(chkHghMbna.Checked, 1, 0) & " WHERE fil_Code = @Code and fil_Year = " & GetYear(), DBEMP)
            cmd.Parameters.AddWithValue("@Name", txtOnvan.Text)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.ExecuteNonQuery()
            frmHghParamtr.btnRefresh_Click()
            Return True
        Catch ex As Exception
            ShowMessage(ex.Message, MessageDlgType.Information)
            Return False
        End Try

    End Function

    Private Function GetYear()
        ' Keeps the first four characters of the year box value's text; shorter text makes
        ' Substring throw.
        Return txtYear.Value.ToString.Substring(0, 4)
    End Function

    ''' <summary>
    ''' No body; a year change takes effect only through GetYear when saving.
    ''' </summary>
    Private Sub txtYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYear.ValueChanged

    End Sub

    Private Sub cmbKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKind.SelectedIndexChanged

    End Sub
End Class
