' Edits one row of the Mazaya table, which links a person code to a field code for a year and
' month with an amount and a repeat flag. The parent form decides the mode: an empty code means
' add, otherwise the dialog edits the row at the parent's current grid position. Leaving the field
' or person box runs a lookup that fills the title and, for fields, also fills the default amount
' and the flag in txtFilCode.Tag. On OK, the entries are validated and the base-field rule is
' checked before the insert or update runs. On success, the parent grid is refreshed and the
' dialog returns OK.
Imports System.Data.SqlClient
Imports Class_Library

Public Class dlgEmpMazaya

    ''' <summary>
    ''' Parent form: it supplies the add/edit mode, the current row, the grid caption and the
    ''' refresh method.
    ''' </summary>
    Private WithEvents frmHghParamtr As empHghParamt
    ''' <summary>
    ''' Each dropdown assigns a new popup here, and the WithEvents field hooks its Closed event to
    ''' the matching handler.
    ''' </summary>
    Private WithEvents PopupMenuEs As dlgEmpMenuCode
    Private WithEvents PopupMenuP As dlgEmpMenuCode

    ''' <summary>
    ''' The parent is stored before InitializeComponent, so Load can read its state.
    ''' </summary>
    Public Sub New(ByVal Form As empHghParamt)

        frmHghParamtr = Form
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub dlgEmpmazaya_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When K_Float is nonzero, the amount box becomes numeric and allows that many decimal
        ' places.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            txtMab.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtMab.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If

        ' In add mode, year and month come from the active period and the person comes from the
        ' parent's current selection.
        If frmHghParamtr.code = "" Then
            txtYear.Text = GeneralModule.YearEmpActive
            cmbMonth.SelectedIndex = GeneralModule.MonthEmpActive
            cmbPrson.Text = frmHghParamtr.cmbCode.Text
            txtTitlePrson.Text = frmHghParamtr.txtTitle.Text
            txtFilCode.Focus()
        Else
            Dim row As DataRow
            ' In edit mode, the row is read from the parent's view at its currency-manager
            ' position, so the parent's grid selection decides which record is edited.
            row = frmHghParamtr.dv.Table.DefaultView.Item(frmHghParamtr.cm.Position).Row

            txtYear.Text = row("Maz_Year")
            cmbMonth.SelectedIndex = row("Maz_Mon")
            cmbPrson.Text = row("Maz_Code")
            ' The lookups are called directly to fill the titles, because setting Text does not
            ' raise Leave.
            cmbPrson_Leave(Nothing, Nothing)
            txtFilCode.Text = row("Maz_No")
            txtFilCode_Leave(Nothing, Nothing)

            ' The amount is set after the field lookup because that lookup overwrites txtMab with
            ' the field's default Fil_Mab.
            txtMab.Text = row("Maz_Mab").ToString
            chMostmr.Checked = row("Maz_Repet")

            ' Field and person are locked because they are part of the UPDATE's WHERE key.
            txtFilCode.Enabled = False
            cmbPrson.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Order matters: validation first, then the base-field check for flagged fields, then the
        ' save. Any failure keeps the dialog open.
        If CheckInformation() = False Then Exit Sub

        ' Tag is set by txtFilCode_Leave from Fil_HghMbna, and only a value of "1" triggers the
        ' one-base-field-per-month check.
        If txtFilCode.Tag = "1" Then
            If CheckForHghMbna() Then Exit Sub
        End If

        If frmHghParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Function CheckInformation()
        ' A title is only filled by a successful lookup, so a code that matches no row leaves the
        ' title empty and is rejected here.
        If txtFilCode.Text = "" OrElse txtTitleFil.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد " & frmHghParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            txtFilCode.Focus()
            Return False
        End If

        If cmbPrson.Text = "" OrElse txtTitlePrson.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد " & frmHghParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            cmbPrson.Focus()
            Return False
        End If
        Return True
    End Function

    Private Function AddRecord()
        Try
            ' The positional INSERT needs Mazaya's column order to be code, year, month, field,
            ' amount, repeat.
            Dim com As SqlCommand = New SqlCommand(" Insert Into Mazaya Values (@Code,@Year,@Mon,@No,@Mab,@Repet)", الماس.clsGeneralModule.DBEMP)
            com.Parameters.AddWithValue("@Code", cmbPrson.Text)
            com.Parameters.AddWithValue("@Year", GetYear())
            ' The month is stored as the combo's zero-based SelectedIndex.
            com.Parameters.AddWithValue("@Mon", cmbMonth.SelectedIndex)
            com.Parameters.AddWithValue("@No", txtFilCode.Text)
            com.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            com.Parameters.AddWithValue("@Repet", CInt(Functions.Bit(chMostmr.Checked)))
            com.ExecuteNonQuery()
            ' The parent grid is reloaded so the new row appears.
            frmHghParamtr.btnRefresh_Click()
            Return True
        Catch v As SqlException
            Select Case v.Number
                ' SQL Server error 2627 is a unique-key violation, meaning this combination
                ' already exists.
                Case 2627
                    MessageBox.ShowMessage(".فیلد حقوقی وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)
                    txtFilCode.Focus()
                Case Else
                    MessageBox.ShowMessage(v.Number & ":" & v.Message, MessageBox.MessageDlgType.Information)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord()
        Dim com As SqlCommand

        Try
            ' @Mon and @Code are each used in both SET and WHERE, so each takes a single value for
            ' both.
            com = New SqlCommand("Update Mazaya " & _
                                "Set Maz_code = @Code" & _
                                " , Maz_Mab = @Mab" & _
                                " , Maz_Mon = @Mon" & _
                                " , Maz_Repet = @Repet" & _
                                " Where  Maz_No = @No and Maz_Year = @Year and maz_mon = @Mon and maz_code = @Code", الماس.clsGeneralModule.DBEMP)
            com.Parameters.AddWithValue("@Code", cmbPrson.Text)
            com.Parameters.AddWithValue("@Mab", Functions.Money2Float(txtMab.Text))
            com.Parameters.AddWithValue("@Mon", cmbMonth.SelectedIndex)
            com.Parameters.AddWithValue("@Repet", CInt(Functions.Bit(chMostmr.Checked)))
            com.Parameters.AddWithValue("@No", txtFilCode.Text)
            com.Parameters.AddWithValue("@Year", GetYear())
            com.ExecuteNonQuery()
            frmHghParamtr.btnRefresh_Click()
            Return True
        Catch v As SqlException
            MessageBox.ShowMessage(v.Number & ":" & v.Message, MessageBox.MessageDlgType.Information)
        End Try
        Return False
    End Function

    Private Sub txtFilCode_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles txtFilCode.DropDown
        ' The field list is limited to fields defined for the dialog's year.
        PopupMenuEs = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Field, " Fil_Year =  " & GetYear(), txtFilCode)
    End Sub

    Private Sub PopupMenuEs_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuEs.Closed
        ' An empty returnCode means nothing was picked, so the current entry is kept. The popup is
        ' disposed either way.
        If PopupMenuEs.returnCode <> "" Then
            txtFilCode.Text = PopupMenuEs.returnCode
            txtTitleFil.Text = PopupMenuEs.returnTitle
            ' The lookup is rerun so the amount and base flag follow the picked field.
            txtFilCode_Leave(Nothing, Nothing)
        End If
        PopupMenuEs.Dispose()
    End Sub

    Private Sub txtFilCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFilCode.Leave
        If txtFilCode.Text = "" Then
            txtTitleFil.Text = ""
            Exit Sub
        End If

        Dim com As SqlCommand = New SqlCommand("SELECT Fil_Code AS Code, Fil_Name AS Title, Fil_Mab, Fil_HghMbna FROM Filed WHERE Fil_Code = @Code and Fil_Year =  @Year", الماس.clsGeneralModule.DBEMP)
        com.Parameters.AddWithValue("@Code", txtFilCode.Text)
        com.Parameters.AddWithValue("@Year", GetYear())
        ' The reader opens on the shared connection and must be closed before another command runs
        ' on it.
        Dim DR As SqlDataReader = com.ExecuteReader

        Try
            txtTitleFil.Text = ""
            ' If no row exists, reading Item throws and the empty catch swallows it, leaving the
            ' title empty; Tag and txtMab keep their previous values.
            DR.Read()
            txtTitleFil.Text = DR.Item(1)
            txtFilCode.Text = DR.Item(0)
            txtFilCode.Tag = Class_Library.Functions.Bit(DR("Fil_HghMbna"))
            txtMab.Text = DR("Fil_Mab")
        Catch
        End Try
        DR.Close()
    End Sub

    Private Sub cmbPrson_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPrson.DropDown
        PopupMenuP = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, cmbPrson)
    End Sub

    Private Sub PopupMenuP_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles PopupMenuP.Closed
        If PopupMenuP.returnCode <> "" Then
            cmbPrson.Text = PopupMenuP.returnCode
            txtTitlePrson.Text = PopupMenuP.returnTitle
            cmbPrson_Leave(Nothing, Nothing)
        End If
        PopupMenuP.Dispose()
    End Sub

    Private Sub cmbPrson_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPrson.Leave
        If cmbPrson.Text = "" Then
            txtTitlePrson.Text = ""
            Exit Sub
        End If

        ' The title is the family name and the given name joined with a space.
        Dim com As SqlCommand = New SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM personly WHERE P_Code = @Code", الماس.clsGeneralModule.DBEMP)
        com.Parameters.AddWithValue("@Code", cmbPrson.Text)
        Dim DR As SqlDataReader
        DR = com.ExecuteReader

        Try
            txtTitlePrson.Text = ""
            ' If nothing matches, the title stays empty, so CheckInformation will reject the
            ' person.
            DR.Read()
            txtTitlePrson.Text = DR.Item(1)
            cmbPrson.Text = DR.Item(0)
        Catch
        End Try
        DR.Close()
    End Sub

    Private Function GetYear()
        ' Takes the first four characters of txtYear.Value's text. For example, text starting
        ' "1402" gives "1402", and text shorter than four characters throws.
        Return txtYear.Value.ToString.Substring(0, 4)
    End Function

    ''' <summary>
    ''' Returns True, after showing a message, when this person already has a different base-flagged
    ''' field in the same year and month.
    ''' </summary>
    Private Function CheckForHghMbna() As Boolean
        CheckForHghMbna = False

        ' The condition Fil_Code <> @No excludes the current field, so saving the existing base
        ' field again finds nothing. For example, if field 5 is already the base field, adding
        ' field 7 as a base field is blocked.
        Dim s As SqlCommand = New SqlCommand("Select * From Mazaya Join Filed On Fil_Code = Maz_No and Fil_Year = Maz_Year Where Fil_HghMbna = 1 and Maz_Code = @Code and Maz_Year = @Year and Maz_Mon = @Mon and Fil_Code <> @No", الماس.clsGeneralModule.DBEMP)
        s.Parameters.AddWithValue("@Code", cmbPrson.Text)
        s.Parameters.AddWithValue("@Year", GetYear())
        s.Parameters.AddWithValue("@Mon", cmbMonth.SelectedIndex)
        s.Parameters.AddWithValue("@No", txtFilCode.Text)
        Dim DR As SqlDataReader
        DR = s.ExecuteReader

        Try
            ' Reading one row is enough, because a single match means a conflict.
            If DR.Read Then
                CheckForHghMbna = True
            End If
        Catch
        End Try
        DR.Close()

        If CheckForHghMbna = True Then
            MessageBox.ShowMessage(".برای این شخص فیلد مبناء تعیین شده است", MessageBox.MessageDlgType.Information)
            txtFilCode.Focus()
        End If
    End Function

    Private Sub txtFilCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilCode.Load

    End Sub
End Class
