' Sets up cheque printing and cheque receipt printing for the form, working from a saved per-bank
' layout. Picking a bank code loads that bank's layout from the PrintCheck table: margins, options
' and font, or falls back to SetTopLeft when no layout row exists. The option checkboxes show or
' hide their margin inputs. The print button turns the form's labels and margins into positions
' and parameters on a Crystal report shown in a viewer. The shared indxRpt field holds the loading
' indicator, and a second print is refused until it is cleared again.
Imports Class_Library
Imports Class_Library.clsDate
Imports Class_Library.Functions
Imports الماس
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class sysPrintCheck
    Inherits System.Windows.Forms.Form

    Private Sub chToman_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chToman.CheckedChanged
        Try
            ' When the toman option is on, the amount divided by ten is appended to the amount
            ' label by dropping the last digit of ValueOfMoney. For example, "1250000" rials
            ' becomes "125000", which is passed to Num2Str. With no amount, a placeholder phrase
            ' is appended instead.
            If chToman.Checked AndAlso txtMab.Text <> "" Then
                lblMabStr.Text &= " معادل " & Num2Str(txtMab.ValueOfMoney.Substring(0, Len(txtMab.ValueOfMoney) - 1)) & "تومان"
            ElseIf chToman.Checked AndAlso txtMab.Text = "" Then
                lblMabStr.Text &= " معادل مبلغ به تومان"
            End If
            ' The amount text handler is then called directly with no sender. Any exception in
            ' this method, including one from the substring on a too-short value, is discarded and
            ' leaves the label as it was.
            txtMab_TextChanged(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chEng_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chEng.CheckedChanged
        ' The English label shows the typed amount between ASCII asterisks, or a placeholder when
        ' empty. The label and its right/left margin inputs follow the checkbox even when it is
        ' cleared.
        If chEng.Checked Then
            If txtMab.Text <> "" Then
                lblEng.Text = "*" & txtMab.Text & "*"
            Else
                lblEng.Text = "مبلغ به انگلیسی"
            End If
        End If
        lblEng.Visible = chEng.Checked
        lblREn.Visible = chEng.Checked
        txtREn.Visible = chEng.Checked
        lblLEn.Visible = chEng.Checked
        txtLEn.Visible = chEng.Checked
    End Sub

    Private Sub chkDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged
        ' The date label and its margin inputs follow the date checkbox; txtCode_Leave sets this
        ' checkbox from the saved layout, which runs this handler.
        lblRmDate.Visible = chkDate.Checked
        txtRmDate.Visible = chkDate.Checked
        lblLmDate.Visible = chkDate.Checked
        txtLmDate.Visible = chkDate.Checked
        lblDateStr.Visible = chkDate.Checked
    End Sub

    Private Sub chBackWirte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chBackWirte.CheckedChanged
        ' The "no endorsement" label and its margin inputs follow the checkbox.
        lblRBackWirte.Visible = chBackWirte.Checked
        txtRBackWirte.Visible = chBackWirte.Checked
        lblLBackWirte.Visible = chBackWirte.Checked
        txtLBackWirte.Visible = chBackWirte.Checked
        lblFaghed.Visible = chBackWirte.Checked
    End Sub

    Private Sub txtcode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.DropDown
        ' Assigning a new dialog to the WithEvents field makes PopupMenu_Closed handle this
        ' instance's Closed event.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.AllCntrlCode, , , txtCode)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode means nothing was chosen; the dialog is disposed either way, but the
        ' layout reload runs only on a choice.
        If PopupMenu.returnCode <> "" Then
            txtCode.Text = PopupMenu.returnCode
            lblTitle.Text = PopupMenu.returnTitle
            PopupMenu.Dispose()
            txtCode_Leave(Nothing, Nothing)

        Else
            PopupMenu.Dispose()
        End If
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        ' An empty code clears the bank title and loads no layout.
        If txtCode.Text = "" Then lblTitle.Text = "" : Exit Sub
        Dim cmd As New SqlClient.SqlCommand("SELECT BA_Code,BA_Name FROM Bank WHERE BA_Code = @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", txtCode.Text)
        Dim dasMain As SqlClient.SqlDataReader
        Dim cmdPrint As New SqlClient.SqlCommand("Select * From PrintCheck Where C_Id = @Code", DBBase)
        cmdPrint.Parameters.AddWithValue("@Code", txtCode.Text)
        Dim dasprint As SqlClient.SqlDataReader
        ' If no bank row exists, Item throws inside the Try and the title stays empty.
        dasMain = cmd.ExecuteReader
        lblTitle.Text = ""
        Try
            dasMain.Read()
            lblTitle.Text = dasMain.Item(1)
        Catch
        End Try
        ' The first reader is closed before the second command runs, because one connection cannot
        ' hold two open readers unless multiple active result sets are enabled.
        dasMain.Close()

        dasprint = cmdPrint.ExecuteReader
        Try
            ' sw is a class field, set true only once a PrintCheck row was read. txtCode is
            ' overwritten with the row's first column.
            sw = False
            dasprint.Read()
            txtCode.Text = dasprint.Item(0)
            sw = True
        Catch ex As Exception
            sw = False
        End Try
        If sw Then
            txtWidth.Text = dasprint.Item("Width").ToString
            txtHeight.Text = dasprint.Item("Height").ToString
            ' Blank mDate gives an unchecked date option, while blank Eng gives a checked English
            ' option. Setting these checkboxes runs their CheckedChanged handlers, so the related
            ' inputs show or hide.
            chkDate.Checked = IIf(dasprint.Item("mDate").ToString = "", 0, dasprint.Item("mDate"))
            RDate.Text = dasprint.Item("RDate").ToString
            LDate.Text = dasprint.Item("LDate").ToString
            txtRmDate.Text = dasprint.Item("RmDate").ToString
            txtLmDate.Text = dasprint.Item("LmDate").ToString
            RStMab.Text = dasprint.Item("RstMab").ToString
            LStMab.Text = dasprint.Item("LstMab").ToString
            RnmMab.Text = dasprint.Item("RnmMab").ToString
            LnmMab.Text = dasprint.Item("LnmMab").ToString
            txtREn.Text = dasprint.Item("REn").ToString
            txtLEn.Text = dasprint.Item("lEn").ToString
            chEng.Checked = IIf(dasprint.Item("Eng").ToString = "", 1, dasprint.Item("Eng"))
            txtRBabt.Text = dasprint.Item("Rbabt").ToString
            txtLBabt.Text = dasprint.Item("Lbabt").ToString
            ' wo_Write, Toman, Tram and Negative are assigned to Checked without the blank check
            ' used for the other flags, so these columns must hold values. Setting chToman runs
            ' its handler and appends toman text to the amount label.
            chBackWirte.Checked = dasprint.Item("wo_Write")
            txtRBackWirte.Text = dasprint.Item("RBackWirte").ToString
            txtLBackWirte.Text = dasprint.Item("LBackWirte").ToString
            chToman.Checked = dasprint.Item("Toman")
            chTram.Checked = dasprint.Item("Tram")
            chNeg.Checked = dasprint.Item("Negative")
            ' Blank font columns default to "B Davat" and size "13". txtFont joins name, size and
            ' style with semicolons.
            fontName = IIf(dasprint.Item("FontName").ToString = "", "B Davat", dasprint.Item("FontName"))
            fontSize = IIf(dasprint.Item("FontSize").ToString = "", "13", dasprint.Item("FontSize"))
            fontStyle = IIf(dasprint.Item("FontStyle").ToString = "", "13", dasprint.Item("FontStyle"))
            txtFont.Text = fontName & ";" & Str(fontSize) & ";" & fontStyle.ToString
        End If
        ' With no saved layout, SetTopLeft supplies the positions instead.
        If Not sw Then
            SetTopLeft()
        End If
        dasprint.Close()
    End Sub

    Private Sub txtCheck_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheck.DropDown
        ' As with PopupMenu, the new instance's Closed event goes to PopupCheck_Closed.
        PopupCheck = New dlgAccMenuCheck(txtCheck)
    End Sub

    Private Sub PopupCheck_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupCheck.Closed
        ' Unlike the bank popup, the dialog is disposed and the cheque lookup runs whether or not
        ' a number was chosen.
        If PopupCheck.returnCode <> "" Then
            txtCheck.Text = PopupCheck.returnCode
        End If
        PopupCheck.Dispose()
        txtCheck_Leave(Nothing, Nothing)
    End Sub

    Public Sub txtCheck_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheck.Leave
        ' The currency table is read from the FentedorMain database, while the cheque itself comes
        ' from the year database.
        Dim cmd As New SqlClient.SqlCommand("SELECT * FROM [CHECK] Left Outer Join FentedorMain..Arz On A_Code = C_ArzType WHERE C_Check = @Check", DBYear)
        cmd.Parameters.AddWithValue("@Check", txtCheck.Text)
        Dim das As SqlClient.SqlDataReader
        das = cmd.ExecuteReader
        Dim sw As Boolean
        Try
            sw = False
            das.Read()
            ' A found row replaces the typed text with its first column; when no row matches, the
            ' Item call throws and the text is kept.
            txtCheck.Text = das.Item(0)
            sw = True
        Catch ex As Exception
            sw = False
        End Try
        das.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A non-Nothing indxRpt means a report is still loading, so repeat clicks do nothing.
        ' Width and height are required because SetPrintCheck converts both with CInt.
        If indxRpt IsNot Nothing Then Exit Sub
        If txtWidth.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("عرض چک"))
            txtWidth.Focus()
            Exit Sub
        End If
        If txtHeight.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("طول چک"))
            txtHeight.Focus()
            Exit Sub
        End If
        ' SetPrintCheck must end this indicator with EndLoadReport and reset indxRpt, on success
        ' and on error alike.
        indxRpt = frmMain.StartLoadReport("پرينت چک")
        SetPrintCheck()
    End Sub

    Private Sub SetPrintCheck()
        Try

            Dim rptDoc As New rptSysPrintCheck
            ' One ParameterValues collection and one discrete value are reused for every
            ' parameter, with Value changed before each Add.
            Dim crParaVal As New ParameterValues
            Dim crParaDvl As New ParameterDiscreteValue

            crParaDvl.Value = fontName
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvFontName").ApplyCurrentValues(crParaVal)


            crParaDvl.Value = fontSize
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvFontSize").ApplyCurrentValues(crParaVal)

            crParaDvl.Value = fontStyle
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvFontStyle").ApplyCurrentValues(crParaVal)

            ' An underscore in txtDate means the masked date is not fully typed, so both the
            ' numeric date and its Date2Str text are sent empty.
            crParaDvl.Value = IIf(InStr(txtDate.Text, "_") >= 1, "", txtDate.Text)
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvDateNum").ApplyCurrentValues(crParaVal)
            crParaDvl.Value = IIf(InStr(txtDate.Text, "_") >= 1, "", Date2Str(IIf(InStr(txtDate.Text, "_") > 0, "", txtDate.Text)))
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crParaVal)
            crParaDvl.Value = txtbabt.Text
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvbabat").ApplyCurrentValues(crParaVal)
            ' A zero amount prints no words. For example, "1250000" with toman on gives the words
            ' of 1250000, then "ريال", then " معادل ", the words of 125000 and "تومان".
            If txtMab.ValueOfMoney <> "0" Then
                crParaDvl.Value = Num2Str(txtMab.ValueOfMoney) & "ريال" + IIf(chToman.Checked, " معادل " & Num2Str(txtMab.ValueOfMoney.Substring(0, Len(txtMab.ValueOfMoney) - 1)) & "تومان", "")
            Else
                crParaDvl.Value = ""
            End If

            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvStrMab").ApplyCurrentValues(crParaVal)
            ' The numeric amount is framed with the Arabic star "٭", while the English field uses
            ' ASCII "*" and only when chEng is on.
            crParaDvl.Value = IIf(txtMab.Text = "", "", "٭" & txtMab.Text & "٭")
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvMab").ApplyCurrentValues(crParaVal)
            crParaDvl.Value = IIf(chEng.Checked, IIf(txtMab.Text = "", "", "*" & txtMab.Text & "*"), "")
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvEng").ApplyCurrentValues(crParaVal)
            crParaDvl.Value = IIf(chBackWirte.Checked, "فاقد پشت نويسی ", "")
            crParaVal.Add(crParaDvl)
            rptDoc.DataDefinition.ParameterFields("pvBackWrite").ApplyCurrentValues(crParaVal)
            ' instW is half of the page content height left over after the cheque width, converted
            ' with mm2Rep, and it is added to every field's Top. For example, 11000 minus 5000
            ' gives 3000.
            Dim instW As Int32 = (rptDoc.PrintOptions.PageContentHeight - mm2Rep(CInt(txtWidth.Text))) / 2
            Dim KMleft As Integer
            ' KMleft is the edge that left margins are measured from: the page content width when
            ' chkRight is on, otherwise the cheque height converted with mm2Rep.
            KMleft = IIf(chkRight.Checked, rptDoc.PrintOptions.PageContentWidth, mm2Rep(CInt(txtHeight.Text)))
            Try
                ' Each field takes the width and top of its on-screen label, converted through
                ' Loc2mm and mm2Rep. Left is KMleft minus the margin minus the width, so the
                ' field's right edge sits one margin from KMleft. For example, 8000 − 500 − 2000
                ' gives Left 5500, with the right edge at 7500. Each field has its own Try, so a
                ' missing object or a non-numeric margin leaves only that field at its design
                ' position.
                rptDoc.Section1.ReportObjects("txtDateNum").Width = mm2Rep(Loc2mm(lblDateNum.Width))
                rptDoc.Section1.ReportObjects("txtDateNum").Top = mm2Rep(Loc2mm(lblDateNum.Top)) + instW
                rptDoc.Section1.ReportObjects("txtDateNum").Left = KMleft - mm2Rep(CInt(LDate.Text)) - mm2Rep(Loc2mm(lblDateNum.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtDate").Width = mm2Rep(Loc2mm(lblDateStr.Width))
                rptDoc.Section1.ReportObjects("txtDate").Top = mm2Rep(Loc2mm(lblDateStr.Top)) + instW
                rptDoc.Section1.ReportObjects("txtDate").Left = KMleft - mm2Rep(CInt(txtLmDate.Text)) - mm2Rep(Loc2mm(lblDateStr.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtbabat").Width = mm2Rep(Loc2mm(lblBabat.Width))
                rptDoc.Section1.ReportObjects("txtbabat").Top = mm2Rep(Loc2mm(lblBabat.Top)) + instW
                rptDoc.Section1.ReportObjects("txtbabat").Left = KMleft - mm2Rep(CInt(txtLBabt.Text)) - mm2Rep(Loc2mm(lblBabat.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtStrMab").Width = mm2Rep(Loc2mm(lblMabStr.Width))
                rptDoc.Section1.ReportObjects("txtStrMab").Top = mm2Rep(Loc2mm(lblMabStr.Top)) + instW
                rptDoc.Section1.ReportObjects("txtStrMab").Left = KMleft - mm2Rep(CInt(LnmMab.Text)) - mm2Rep(Loc2mm(lblMabStr.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtMab").Width = mm2Rep(Loc2mm(lblMabNum.Width))
                rptDoc.Section1.ReportObjects("txtMab").Top = mm2Rep(Loc2mm(lblMabNum.Top)) + instW
                rptDoc.Section1.ReportObjects("txtMab").Left = KMleft - mm2Rep(CInt(LStMab.Text)) - mm2Rep(Loc2mm(lblMabNum.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtEng").Width = mm2Rep(Loc2mm(lblEng.Width))
                rptDoc.Section1.ReportObjects("txtEng").Top = mm2Rep(Loc2mm(lblEng.Top)) + instW
                rptDoc.Section1.ReportObjects("txtEng").Left = KMleft - mm2Rep(CInt(txtLEn.Text)) - mm2Rep(Loc2mm(lblEng.Width))
            Catch ex As Exception
            End Try
            Try
                rptDoc.Section1.ReportObjects("txtBack").Width = mm2Rep(Loc2mm(lblFaghed.Width))
                rptDoc.Section1.ReportObjects("txtBack").Top = mm2Rep(Loc2mm(lblFaghed.Top)) + instW
                rptDoc.Section1.ReportObjects("txtBack").Left = KMleft - mm2Rep(CInt(txtLBackWirte.Text)) - mm2Rep(Loc2mm(lblFaghed.Width))
            Catch ex As Exception
            End Try
            Try
                ' The later background assignments override the first two: negative gives gray
                ' with a white border, otherwise tram gives silver, otherwise white with a black
                ' border.
                rptDoc.Section1.ReportObjects("txtMab").Border.BackgroundColor = IIf(chTram.Checked, Color.Silver, Color.White)
                rptDoc.Section1.ReportObjects("txtstrMab").Border.BackgroundColor = IIf(chTram.Checked, Color.Silver, Color.White)
                rptDoc.Section1.ReportObjects("txtMab").Border.BorderColor = IIf(chNeg.Checked, Color.White, Color.Black)
                rptDoc.Section1.ReportObjects("txtstrMab").Border.BorderColor = IIf(chNeg.Checked, Color.White, Color.Black)
                rptDoc.Section1.ReportObjects("txtMab").Border.BackgroundColor = IIf(chNeg.Checked, Color.Gray, IIf(chTram.Checked, Color.Silver, Color.White))
                rptDoc.Section1.ReportObjects("txtstrMab").Border.BackgroundColor = IIf(chNeg.Checked, Color.Gray, IIf(chTram.Checked, Color.Silver, Color.White))
            Catch ex As Exception
            End Try
            Dim fview As New sysViewReport("")
            fview.CrView.ReportSource = rptDoc
            fview.Text = "پرينت چك"
            ' The loading indicator is ended and cleared before the viewer is shown, and again in
            ' the Catch, so a later print is accepted after a success or a failure.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            fview.Show()
            fview = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    Private Sub btnResid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResid.Click
        txtCheck.Text = ""
        txtHsb.Text = ""
        ' The receipt group and the main panel swap state on each click, starting with an empty
        ' cheque number and account.
        pnlMain.Enabled = Not pnlMain.Enabled
        GrpResid.Visible = Not GrpResid.Visible
        txtCheck.Focus()
    End Sub

    Private Sub btnPrintResid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPintResid.Click
        If indxRpt IsNot Nothing Then Exit Sub
        If txtCheck.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".شماره چك را وارد نمایید")
            txtCheck.Focus()
            Exit Sub
        Else
            ' The cheque and its bank name are read into the rc fields for SetPrintResid.
            Dim cmd As New SqlClient.SqlCommand("Select * From [Check] Join FentedorMain..Bank on C_bank = BA_Code Where C_Check = @Check", DBYear)
            cmd.Parameters.AddWithValue("@Check", txtCheck.Text)
            Dim das As SqlClient.SqlDataReader

            das = cmd.ExecuteReader
            Try
                das.Read()
                rcDate = das.Item("C_DateC").ToString
                rcMab = Int2Money(das.Item("C_Mab").ToString)
                rcBabat = das.Item("C_Sharh").ToString
                rcBank = das.Item("BA_Name").ToString
                rcHsb = das.Item("C_NoJary").ToString
            Catch ex As Exception
                ' When no cheque row matches, Item throws and the form's own date, amount,
                ' description, bank title and account are used instead. An incomplete masked date
                ' becomes empty. The reader is closed in both cases.
                rcDate = IIf(InStr(txtDate.Text, "_") >= 1, "", txtDate.Text)
                rcMab = txtMab.Text
                rcBabat = txtbabt.Text
                rcBank = lblTitle.Text
                rcHsb = txtHsb.Text
            Finally
                das.Close()
            End Try

        End If

        indxRpt = frmMain.StartLoadReport("رسيد چك")
        SetPrintResid()
    End Sub
End Class
