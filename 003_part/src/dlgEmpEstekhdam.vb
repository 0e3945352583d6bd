' Shows a dialog that adds or edits one row of the Estekhdam table for the parent empParamtr form.
' The parent's code field chooses the mode in both the Load handler and the OK handler: when it is
' non-empty the dialog edits, otherwise it adds. In edit mode Load fills the boxes from the
' parent's grid and data table; in add mode it proposes the next free code. OK validates the
' input, then runs AddRecord or EditRecord. After a successful save the parent's data table is
' refilled, and only then does the dialog close.
Imports Class_Library
Imports System.Data.SqlClient

Public Class dlgEmpEstekhdam
    ''' <summary>
    ''' Parent form. Its code, grd, dt and sda members are read on load and refreshed after every
    ''' successful save.
    ''' </summary>
    Private WithEvents frmParamtr As empParamtr
    ''' <summary>
    ''' The parent form must be passed in, because both the Load and OK handlers depend on its
    ''' state.
    ''' </summary>
    Public Sub New(ByVal Form As empParamtr)
        MyBase.New()
        frmParamtr = Form
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub dlgEmpEstekhdam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dr() As DataRow

        ' When K_Float is nonzero, the five money boxes switch to a numeric mask that allows that
        ' many decimal places. When it is zero, they keep their designer settings.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            With Me
                .txtMinBimeh.MaskType = Component_Library.MaskTextBox.Type.Numeric
                .txtMinBimeh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
                .txtMaxBimeh.MaskType = Component_Library.MaskTextBox.Type.Numeric
                .txtMaxBimeh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
                .txtMinHogh.MaskType = Component_Library.MaskTextBox.Type.Numeric
                .txtMinHogh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
                .txtMaxEdi.MaskType = Component_Library.MaskTextBox.Type.Numeric
                .txtMaxEdi.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
                .txtMoafMaliat.MaskType = Component_Library.MaskTextBox.Type.Numeric
                .txtMoafMaliat.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            End With
        End If

        ' A non-empty code on the parent means edit mode.
        If frmParamtr.code <> "" Then

            ' Code and name come from columns 0 and 1 of the grid's current item. Every other
            ' field comes from the parent's table row.
            Me.txtCode.Text = frmParamtr.grd.CurrentItem(0).ToString
            Me.txtName.Text = frmParamtr.grd.CurrentItem(1).ToString

            ' The filter is built without quotes, so the code is compared as a number. For
            ' example, code 12 gives "Code = 12", and the first matching row supplies the
            ' remaining fields.
            dr = frmParamtr.dt.Select("Code = " + Me.txtCode.Text)

            Me.txtMinBimeh.Text = dr(0).Item("Es_MinBimeh").ToString
            Me.txtMaxBimeh.Text = dr(0).Item("Es_MaxBimeh").ToString
            Me.txtMinHogh.Text = dr(0).Item("Es_MinHogh").ToString
            Me.txtBikary.Text = dr(0).Item("Es_Bikary").ToString
            Me.txtKarfrma.Text = dr(0).Item("Es_KarFarma").ToString
            Me.txtBimeh.Text = dr(0).Item("Es_Bimeh").ToString
            Me.txtDarsadMaliyat.Text = dr(0).Item("ES_DrsadMaliyat").ToString
            Me.txtZribEzafkr.Text = dr(0).Item("Es_ZribEzafkr").ToString
            Me.txtZribNobtKari1.Text = dr(0).Item("Es_ZribNobtKari1").ToString
            Me.txtZribNobtKari2.Text = dr(0).Item("Es_ZribNobtKari2").ToString
            Me.txtZribNobtKari3.Text = dr(0).Item("Es_ZribNobtKari3").ToString
            Me.txtZribBes.Text = dr(0).Item("Es_ZribBes").ToString
            Me.txtZribShabKari.Text = dr(0).Item("ES_ZribShabKari").ToString
            Me.txtMaxEzaf.Text = dr(0).Item("Es_MaxEzaf").ToString
            Me.txtMaxMor.Text = dr(0).Item("Es_MaxMor").ToString
            Me.txtKolKar.Text = dr(0).Item("ES_KolKR").ToString
            ' The checkboxes are assigned the raw column value, which must convert to Boolean.
            Me.chkMaliyat.Checked = dr(0).Item("Es_Maliyat")
            Me.chkTarmim.Checked = dr(0).Item("ES_Tarmim")
            ' The code is locked while editing because EditRecord finds the row to update by
            ' @Code.
            Me.txtCode.Enabled = False
            Me.txtMaxEdi.Text = dr(0).Item("Es_MaxEdi").ToString
            Me.txtMoafMaliat.Text = dr(0).Item("Es_MoafMaliat").ToString
            Me.txtMaxKar.Text = dr(0).Item("Es_MaxKar").ToString
            Me.txttatilkari.Text = dr(0).Item("ES_Zaribtatilkari").ToString
        Else
            ' Add mode proposes the next code. Max with no GROUP BY returns one row. On an empty
            ' table its value is DBNull, so adding 1 throws and the Catch sets the code to 1. For
            ' example, a current maximum of 7 proposes 8.
            Dim Cmd As New SqlCommand("Select Max(Es_Code) From Estekhdam", الماس.clsGeneralModule.DBEMP)
            Dim dr2 As SqlDataReader
            ' The command runs on the shared DBEMP connection, which must already be open. The
            ' reader is closed in Finally so later commands can use that connection.
            dr2 = Cmd.ExecuteReader
            Try
                If dr2.Read Then
                    Me.txtCode.Text = dr2(0) + 1
                Else
                    Me.txtCode.Text = 1
                End If
            Catch ex As Exception
                Me.txtCode.Text = 1
            Finally
                dr2.Close()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Checks four required boxes in order: code, name, minimum daily pay and total monthly hours.
    ''' For the first empty one it shows a message, focuses that box and returns False. It returns
    ''' True only when all four have text. No other box is checked here.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If Me.txtCode.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد استخدام"), MessageBox.MessageDlgType.Question)
            Me.txtCode.Focus()
        ElseIf Me.txtName.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("عنوان استخدام"), MessageBox.MessageDlgType.Question)
            Me.txtName.Focus()
        ElseIf Me.txtMinHogh.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("مبلغ حداقل حقوق روزانه"), MessageBox.MessageDlgType.Question)
            Me.txtMinHogh.Focus()
        ElseIf Me.txtKolKar.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کل ساعت کارکرد ماهانه"), MessageBox.MessageDlgType.Question)
            Me.txtKolKar.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The mode test matches the one in Load. The dialog stays open when a save fails, so the user
    ''' can correct the input and press OK again.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If CheckInformation() = False Then Exit Sub
        If frmParamtr.code = "" Then 'Add
            If AddRecord() = False Then Exit Sub
        Else 'Edit
            If EditRecord() = False Then Exit Sub
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Inserts a new row. Code, name and total hours go in as parameters. Every other value is
    ''' turned into SQL text by a helper and concatenated into the statement, so each helper must
    ''' return a valid literal. The values must also stay in the same order as the column list.
    ''' </summary>
    Private Function AddRecord() As Boolean
        Try

            Dim cmd As New SqlCommand("Insert Into Estekhdam " + _
                        "(ES_Code, ES_Name, ES_Bimeh, ES_Bikary, ES_Maliyat, " + _
                        "ES_DrsadMaliyat, " + _
                        "ES_KarFarma, ES_MinHogh, ES_MinBimeh, ES_MaxBimeh, " + _
                        "ES_MaxEzaf, ES_MaxMor, ES_ZribEzafKr, ES_KolKR, " + _
                        "Es_ZribNobtKari1, Es_ZribNobtKari2, Es_ZribNobtKari3, " + _
                        "Es_ZribBes, ES_ZribShabKari, ES_Tarmim, Es_MaxEdi, Es_MoafMaliat, Es_MaxKar,ES_Zaribtatilkari) " + _
                        "values ( @Code, @Name, " + _
                         GeneralModule.IsNullTextInt(Me.txtBimeh.Text) + ", " + _
                         GeneralModule.IsNullTextZero(Me.txtBikary.Text) + ", " + _
                         CStr(CInt(Functions.Bit(Me.chkMaliyat.Checked))) + ", " + _
                         GeneralModule.IsNullTextZero(Me.txtDarsadMaliyat.Text) + ", " + _
                         GeneralModule.IsNullTextZero(Me.txtKarfrma.Text) + ", " + _
                         CStr(Functions.Money2Float(Me.txtMinHogh.Text)) + ", " + _
                         GeneralModule.IsNullTextMoney(Me.txtMinBimeh.Text) + ", " + _
                         GeneralModule.IsNullTextMoney(Me.txtMaxBimeh.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtMaxEzaf.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtMaxMor.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtZribEzafkr.Text) + ", " + _
                         "@KolKar, " + _
                         Me.txtZribNobtKari1.ValueOfMoney + ", " + _
                         Me.txtZribNobtKari2.ValueOfMoney + ", " + _
                         Me.txtZribNobtKari3.ValueOfMoney + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtZribBes.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtZribShabKari.Text) + ", " + _
                         CStr(CInt(Functions.Bit(Me.chkTarmim.Checked))) + ", " + _
                         GeneralModule.IsNullTextMoney(Me.txtMaxEdi.Text) + ", " + _
                         GeneralModule.IsNullTextMoney(Me.txtMoafMaliat.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txtMaxKar.Text) + ", " + _
                         GeneralModule.IsNullTextInt(Me.txttatilkari.Text) + " )", الماس.clsGeneralModule.DBEMP)
            ' AddWithValue passes these as strings, so SQL Server converts them to the column
            ' types.
            cmd.Parameters.AddWithValue("@Code", Me.txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
            cmd.Parameters.AddWithValue("@KolKar", Me.txtKolKar.Text)

            cmd.ExecuteNonQuery()
            ' The parent table is refilled so its grid shows the new row. Clearing it first stops
            ' Fill from adding the fresh rows next to the old ones.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch exp As SqlException
            Select Case exp.Number
                Case 2627
                    MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", MessageBox.MessageDlgType.Question)
                    Me.txtCode.Focus()
                Case Else
                    MessageBox.ShowMessage(exp.Number & ":" & exp.Message, MessageBox.MessageDlgType.Question)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try

            Dim cmd As New SqlCommand("Update Estekhdam " + _
                "Set ES_Code = @Code, " + _
                    "ES_Name = @Name, " + _
                    "ES_Bimeh = " + GeneralModule.IsNullTextInt(Me.txtBimeh.Text) + ", " + _
                    "ES_Bikary = " + GeneralModule.IsNullTextZero(Me.txtBikary.Text) + ", " + _
                    "ES_Maliyat = " + CStr(CInt(Functions.Bit(Me.chkMaliyat.Checked))) + ", " + _
                    "ES_DrsadMaliyat = " + GeneralModule.IsNullTextZero(Me.txtDarsadMaliyat.Text) + ", " + _
                    "ES_KarFarma = " + GeneralModule.IsNullTextZero(Me.txtKarfrma.Text) + ", " + _
                    "ES_MinHogh = " + CStr(Functions.Money2Float(Me.txtMinHogh.Text)) + ", " + _
                    "ES_MinBimeh = " + GeneralModule.IsNullTextMoney(Me.txtMinBimeh.Text) + ", " + _
                    "ES_MaxBimeh = " + GeneralModule.IsNullTextMoney(Me.txtMaxBimeh.Text) + ", " + _
                    "ES_MaxEzaf = " + GeneralModule.IsNullTextInt(Me.txtMaxEzaf.Text) + ", " + _
                    "ES_MaxMor = " + GeneralModule.IsNullTextInt(Me.txtMaxMor.Text) + ", " + _
                    "ES_ZribEzafKr = " + GeneralModule.IsNullTextInt(Me.txtZribEzafkr.Text) + ", " + _
                    "ES_KolKR = @KolKar, " + _
                    "Es_ZribNobtKari1 = " + Me.txtZribNobtKari1.ValueOfMoney + ", " + _
                    "Es_ZribNobtKari2 = " + Me.txtZribNobtKari2.ValueOfMoney + ", " + _
                    "Es_ZribNobtKari3 = " + Me.txtZribNobtKari3.ValueOfMoney + ", " + _
                    "Es_ZribBes = " + GeneralModule.IsNullTextInt(Me.txtZribBes.Text) + ", " + _
                    "ES_ZribShabKari = " + GeneralModule.IsNullTextInt(Me.txtZribShabKari.Text) + ", " + _
                    "ES_Tarmim = " + CStr(CInt(Functions.Bit(Me.chkTarmim.Checked))) + ", " + _
                    "Es_MaxEdi = " + GeneralModule.IsNullTextMoney(Me.txtMaxEdi.Text) + ", " + _
                    "Es_MoafMaliat = " + GeneralModule.IsNullTextMoney(Me.txtMoafMaliat.Text) + ", " + _
                    "Es_MaxKar = " + GeneralModule.IsNullTextInt(Me.txtMaxKar.Text) + ", " + _
                    "ES_Zaribtatilkari = " + GeneralModule.IsNullTextInt(Me.txttatilkari.Text) + " " + _
                "Where Es_Code = @Code", الماس.clsGeneralModule.DBEMP)
            ' These three parameters serve both the SET list and the WHERE clause.
            cmd.Parameters.AddWithValue("@Code", Me.txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
            cmd.Parameters.AddWithValue("@KolKar", Me.txtKolKar.Text)
            cmd.ExecuteNonQuery()
            ' The parent table is cleared and refilled so its grid shows the edited values.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch exp As SqlException
            ' Here a 2627 error is reported as a duplicate name and focus moves to the name box,
            ' since the code cannot change while editing.
            Select Case exp.Number
                Case 2627
                    MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Question)
                    Me.txtName.Focus()
                Case Else
                    MessageBox.ShowMessage(exp.Number & ":" & exp.Message, MessageBox.MessageDlgType.Question)
            End Select
            Return False
        End Try
    End Function

End Class
