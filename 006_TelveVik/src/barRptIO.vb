' Builds and shows one of two load reports, chosen by the frmName value passed to the constructor,
' from a form of filters: waybill, vehicle, Moshtari and Kala code ranges, and a date range. Code
' boxes can be filled from popup picker dialogs or typed by hand, and leaving a code box looks up
' its name in the year database. The print button turns the filled fields into a SQL filter,
' registers a loading entry on the main form and calls OpenReport. OpenReport runs the query,
' binds the rows and four header and footer parameters to a Crystal report, and opens it in a
' viewer window. The indxRpt field is set when loading starts and cleared on each exit from
' OpenReport, so a second print click is ignored while one is running.
Option Explicit On
Imports الماس
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class barRptIO
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set once by the constructor and read by the Load handler, btnPrint_Click and OpenReport to
    ''' pick the captions, the query shape and the report class.
    ''' </summary>
    Public rptName As frmName

    Public Sub New(ByVal formName As frmName)
        rptName = formName
        InitializeComponent()
    End Sub

    Private Sub barRptIO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only rptInput changes the captions; rptOutput keeps the designer texts.
        If rptName = frmName.rptInput Then
            GroupBox1.Text = "انتخاب فروشنده:"
            Me.Text = "گزارش ورود بار"
        End If
    End Sub

#Region "Form(s) Objects"

    ' ## Popup Forms
    Private WithEvents PopupKFrom As الماس.dlgStrMenuKala
    ''' <summary>
    ''' Each picker lives in a WithEvents field so its Closed event reaches the handlers below;
    ''' every DropDown replaces the field with a fresh dialog.
    ''' </summary>
    Private WithEvents PopupKTo As الماس.dlgStrMenuKala
    Private WithEvents PopupMFrom As الماس.dlgAccMenuCode
    Private WithEvents PopupMTo As الماس.dlgAccMenuCode

    ' ## Popup-Forms Events Handler

    Private Sub txtCodeKFrom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeKFrom.DropDown
        ' The sender, the code box that raised DropDown, is handed to the dialog.
        PopupKFrom = New الماس.dlgStrMenuKala(الماس.dlgStrMenuKala.BankName.none, "", 0, sender)
    End Sub

    Private Sub txtCodeKTo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeKTo.DropDown
        PopupKTo = New الماس.dlgStrMenuKala(الماس.dlgStrMenuKala.BankName.none, "", 0, sender)
    End Sub

    Private Sub txtCodeMFrom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeMFrom.DropDown
        PopupMFrom = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.all_acc_det_sel, "", 0, sender)
    End Sub

    Private Sub txtCodeMTo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeMTo.DropDown
        PopupMTo = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.all_acc_det_sel, "", 0, sender)
    End Sub

    Private Sub PopupKFrom_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKFrom.Closed
        ' An empty returnTitle means nothing was picked, so the boxes keep their values; the
        ' dialog is disposed either way.
        If PopupKFrom.returnTitle <> "" Then
            Me.txtCodeKFrom.Text = PopupKFrom.returnCode
            Me.txtNameKFrom.Text = PopupKFrom.returnTitle
        End If
        PopupKFrom.Dispose()
    End Sub

    Private Sub PopupKTo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKTo.Closed
        If PopupKTo.returnTitle <> "" Then
            Me.txtCodeKTo.Text = PopupKTo.returnCode
            Me.txtNameKTo.Text = PopupKTo.returnTitle
        End If
        PopupKTo.Dispose()
    End Sub

    Private Sub PopupMFrom_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMFrom.Closed
        If PopupMFrom.returnTitle <> "" Then
            Me.txtCodeMFrom.Text = PopupMFrom.returnCode
            Me.txtNameMFrom.Text = PopupMFrom.returnTitle
        End If
        PopupMFrom.Dispose()
    End Sub

    Private Sub PopupMTo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMTo.Closed
        If PopupMTo.returnTitle <> "" Then
            Me.txtCodeMTo.Text = PopupMTo.returnCode
            Me.txtNameMTo.Text = PopupMTo.returnTitle
        End If
        PopupMTo.Dispose()
    End Sub

    Private Sub txtCodeKFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeKFrom.Leave
        If txtCodeKFrom.Text = "" Then
            txtNameKFrom.Text = ""
            Exit Sub
        End If
        ' Runs on the shared DBYear connection, with the typed code bound as a parameter rather
        ' than pasted into the text.
        Dim sqlR As New SqlClient.SqlCommand("SELECT K_Name FROM Kala WHERE K_Code = @Code", DBYear)
        sqlR.Parameters.AddWithValue("@Code", txtCodeKFrom.Text)
        Dim rdr As SqlClient.SqlDataReader = sqlR.ExecuteReader
        Try
            txtNameKFrom.Text = ""
            ' When no row matches, Read returns False and reading the column throws, so the Catch
            ' leaves the name blank; an unknown code therefore shows an empty name.
            rdr.Read()
            txtNameKFrom.Text = Trim(rdr.Item("K_Name"))
        Catch ex As Exception
            txtNameKFrom.Text = ""
        Finally
            rdr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as txtCodeKFrom_Leave, for the upper Kala bound.
    ''' </summary>
    Private Sub txtCodeKTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeKTo.Leave
        If txtCodeKTo.Text = "" Then
            txtNameKTo.Text = ""
            Exit Sub
        End If
        Dim sqlR As New SqlClient.SqlCommand("SELECT K_Name FROM Kala WHERE K_Code = @Code", DBYear)
        sqlR.Parameters.AddWithValue("@Code", txtCodeKTo.Text)
        Dim rdr As SqlClient.SqlDataReader = sqlR.ExecuteReader
        Try
            txtNameKTo.Text = ""
            rdr.Read()
            txtNameKTo.Text = Trim(rdr.Item("K_Name"))
        Catch ex As Exception
            txtNameKTo.Text = ""
        Finally
            rdr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup pattern, against the Moshtari table.
    ''' </summary>
    Private Sub txtCodeMFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeMFrom.Leave
        If txtCodeMFrom.Text = "" Then
            txtNameMFrom.Text = ""
            Exit Sub
        End If
        Dim sqlR As New SqlClient.SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        sqlR.Parameters.AddWithValue("@Code", txtCodeMFrom.Text)
        Dim rdr As SqlClient.SqlDataReader = sqlR.ExecuteReader
        Try
            txtNameMFrom.Text = ""
            rdr.Read()
            txtNameMFrom.Text = Trim(rdr.Item("M_Name"))
        Catch ex As Exception
            txtNameMFrom.Text = ""
        Finally
            rdr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same Moshtari lookup, for the upper bound.
    ''' </summary>
    Private Sub txtCodeMTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeMTo.Leave
        If txtCodeMTo.Text = "" Then
            txtNameMTo.Text = ""
            Exit Sub
        End If
        Dim sqlR As New SqlClient.SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        sqlR.Parameters.AddWithValue("@Code", txtCodeMTo.Text)
        Dim rdr As SqlClient.SqlDataReader = sqlR.ExecuteReader
        Try
            txtNameMTo.Text = ""
            rdr.Read()
            txtNameMTo.Text = Trim(rdr.Item("M_Name"))
        Catch ex As Exception
            txtNameMTo.Text = ""
        Finally
            rdr.Close()
        End Try
    End Sub

#End Region

#Region "Report"

    ''' <summary>
    ''' Holds the main form's loading entry; not Nothing while a report is being prepared, which
    ''' makes btnPrint_Click return at once.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread
    ''' <summary>
    ''' Built by btnPrint_Click and read by OpenReport, so the click handler must fill it first.
    ''' </summary>
    Dim commandText As String
    Public Enum frmName
        rptInput
        rptOutput
    End Enum

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Blocks a new print while an earlier one still holds a loading entry.
        If indxRpt IsNot Nothing Then Exit Sub
        ' Without list permission a warning is shown and no loading entry is created.
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If rptName = frmName.rptInput Then
            ' Code bounds depend on the code text, not on the looked-up names. A date bound is
            ' added unless its text starts with "_", which is the empty mask position (InStr
            ' returns 1).
            commandText = IIf(txtBarnameh.Text <> "", " and B_Barnameh = @Barnameh", "") & _
                            IIf(txtMashin.Text <> "", " and B_Mashin = @Mashin", "") & _
                                IIf(txtCodeMFrom.Text <> "", " and B_Prsn >= @CodeMFrom", "") & _
                                    IIf(txtCodeMTo.Text <> "", " and B_Prsn <= @CodeMTo", "") & _
                                        IIf(txtCodeKFrom.Text <> "", " and B_Kala >= @CodeKFrom", "") & _
                                            IIf(txtCodeKTo.Text <> "", " and B_Kala <= @CodeKTo", "") & _
                                                IIf(InStr(txtDateFrom.Text, "_") <> 1, " and B_Date >= @DateFrom", "") & _
                                                        IIf(InStr(txtDateTo.Text, "_") <> 1, " and B_Date <= @DateTo", "")
            ' Each fragment begins with " and "; dropping the first four characters removes "
            ' and". For example, only a vehicle filled gives " and B_Mashin = @Mashin", which
            ' becomes " B_Mashin = @Mashin" and then "Where  B_Mashin = @Mashin".
            If commandText <> "" Then commandText = commandText.Substring(4, commandText.Length - 4)
            ' Null input quantities become 0, and the Moshtari and Kala joins add their columns to
            ' the Bar1 rows.
            commandText = "Select Case When B_InputBar is null Then 0 Else B_InputBar End As B_InputBar," & _
                                    " Case When B_InputBarGry is null Then 0 Else B_InputBarGry End As B_InputBarGry," & _
                                            " * From Bar1 Join Moshtari On B_Prsn = M_Code Join Kala On B_Kala = K_Code " & _
                                                    IIf(commandText <> "", "Where " & commandText, "")
        Else
            ' The output report filters the Moshtari range on B2_Moshtari and the dates on
            ' B2_DateF instead of the Bar1 columns.
            commandText = IIf(txtBarnameh.Text <> "", " and B_Barnameh = @Barnameh", "") & _
                            IIf(txtMashin.Text <> "", " and B_Mashin = @Mashin", "") & _
                                IIf(txtCodeMFrom.Text <> "", " and B2_Moshtari >= @CodeMFrom", "") & _
                                    IIf(txtCodeMTo.Text <> "", " and B2_Moshtari <= @CodeMTo", "") & _
                                        IIf(txtCodeKFrom.Text <> "", " and B_Kala >= @CodeKFrom", "") & _
                                            IIf(txtCodeKTo.Text <> "", " and B_Kala <= @CodeKTo", "") & _
                                                IIf(InStr(txtDateFrom.Text, "_") <> 1, " and B2_DateF >= @DateFrom", "") & _
                                                        IIf(InStr(txtDateTo.Text, "_") <> 1, " and B2_DateF <= @DateTo", "")
            If commandText <> "" Then commandText = commandText.Substring(4, commandText.Length - 4)
            ' Bar2 rows are matched to Bar1 by B_No, and a null discount is reported as 0.
            commandText = "Select Case When B2_Discount is null Then 0 Else B2_Discount End As B2_Discount,* From Bar1" & _
                            " Left Outer Join Bar2 On B_No = B2_No Join Moshtari On B2_Moshtari = M_Code Join Kala On B_Kala = K_Code " & _
                                                    IIf(commandText <> "", "Where " & commandText, "")
        End If
        ' The returned item is kept in indxRpt and must be passed back to EndLoadReport on every
        ' exit path.
        indxRpt = frmMain.StartLoadReport(IIf(rptName = frmName.rptInput, "گزارش ورود بار", "گزارش خروجی بار"))
        OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            Dim daR As New SqlClient.SqlDataAdapter(commandText, DBYear)
            ' All eight parameters are always added, so whichever subset the command text names is
            ' bound.
            daR.SelectCommand.Parameters.AddWithValue("@Barnameh", txtBarnameh.Text)
            daR.SelectCommand.Parameters.AddWithValue("@Mashin", txtMashin.Text)
            ' Val turns the code text into a number, so "12ab" gives 12 and an empty box gives 0;
            ' empty boxes are not named in the query.
            daR.SelectCommand.Parameters.AddWithValue("@CodeMFrom", Val(txtCodeMFrom.Text))
            daR.SelectCommand.Parameters.AddWithValue("@CodeMTo", Val(txtCodeMTo.Text))
            daR.SelectCommand.Parameters.AddWithValue("@CodeKFrom", Val(txtCodeKFrom.Text))
            daR.SelectCommand.Parameters.AddWithValue("@CodeKTo", Val(txtCodeKTo.Text))
            ' Dates are passed as the text shown in the box, with no conversion.
            daR.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            daR.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            Dim ds As New DataSet
            daR.Fill(ds)
            ' An empty result ends the loading entry and clears indxRpt, so the user can change
            ' the filters and print again.
            If ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If

            Dim pvc As New ParameterValues
            Dim pdv As New ParameterDiscreteValue
            ' IIf evaluates both arguments, so both report objects are created and the one
            ' matching rptName is kept.
            Dim rptDoc As ReportDocument = IIf(rptName = frmName.rptInput, New rptBarIn, New rptBarOut)
            ' The filled DataTable replaces the report's first table, so the query columns must
            ' match that report's fields.
            rptDoc.Database.Tables(0).SetDataSource(ds.Tables(0))
            '------
            pdv.Value = clsGeneralModule.DateTime
            pvc.Add(pdv)
            rptDoc.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(pvc)
            ' New objects are made for the next parameter instead of changing the ones already
            ' applied.
            pvc = New ParameterValues
            pdv = New ParameterDiscreteValue
            '------
            If Prn_Msg.rowStr("PM_Title") = True Then
                pdv.Value = sysLogin.CompanyName
            Else
                pdv.Value = " "
            End If
            pvc.Add(pdv)
            rptDoc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pvc)
            pvc = New ParameterValues
            pdv = New ParameterDiscreteValue
            '------
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                pdv.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                pdv.Value = " "
            End If
            pvc.Add(pdv)
            rptDoc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pvc)
            pvc = New ParameterValues
            pdv = New ParameterDiscreteValue
            '------
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                pdv.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                pdv.Value = " "
            End If
            pvc.Add(pdv)
            rptDoc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pvc)

            ' The viewer gets the report document and this form's caption; the loading entry is
            ' ended before it is shown.
            Dim newMDIChild As New sysViewReport("")
            newMDIChild.CrView.ReportSource = rptDoc
            newMDIChild.Text = Me.Text
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newMDIChild.Show()
            newMDIChild = Nothing
        Catch ex As System.Exception
            ' Any failure while filling or binding ends the loading entry and clears indxRpt, so
            ' printing stays possible after the error message.
            UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

#End Region

End Class
