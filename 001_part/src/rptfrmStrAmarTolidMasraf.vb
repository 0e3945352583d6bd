' Report dialog that collects a product code, an optional warehouse code and an optional date
' range, then builds and shows a Crystal report in one of two modes fixed at construction,
' AmarTolid or AmarMasraf. Code fields are filled from popup pickers or by typing, and leaving a
' field looks up its name in DBYear. CheckInformation relies on those looked-up names being
' filled. btnOK_Click registers a loading indicator in indxRpt, and OpenReport then queries,
' adjusts the rows, feeds the report parameters and opens a viewer, clearing indxRpt on success or
' error.
Imports الماس
Imports System.Data.SqlClient
Imports Class_Library

Public Class rptfrmStrAmarTolidMasraf
    ''' <summary>
    ''' Selects both the SQL query and the report class in OpenReport, as well as the captions
    ''' shown.
    ''' </summary>
    Enum frmName
        AmarTolid
        AmarMasraf
    End Enum
    Public Sub New(ByVal formName As frmName)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.mformName = formName
    End Sub
    Public mformName As frmName
    Private Sub rptfrmAmarTolidMasraf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Select Case mformName
            Case frmName.AmarTolid
                Me.Text = "گزارش آمار تولید کالا"
            Case frmName.AmarMasraf
                Me.Text = "گزارش آمار مصرف کالا"
        End Select
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private WithEvents PopupKala As الماس.dlgStrMenuKala
    ''' <summary>
    ''' A new picker is created on each drop-down. The Closed handler below reads its result and
    ''' disposes it.
    ''' </summary>
    Private Sub txtKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala.DropDown
        PopupKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.bankKala, txtKala)
    End Sub
    Private WithEvents PopupAnbar As الماس.dlgAccMenuCode
    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        PopupAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.BankAnbar, "", 0, txtAnbar)
    End Sub
    ''' <summary>
    ''' An empty returnTitle means nothing was picked, so the typed code and name stay as they were.
    ''' </summary>
    Private Sub PopupKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupKala.Closed
        If PopupKala.returnTitle <> "" Then
            txtKala.Text = PopupKala.returnCode
            txtKalaName.Text = PopupKala.returnTitle
        End If
        PopupKala.Dispose()
    End Sub
    Private Sub PopupAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnbar.Closed
        If PopupAnbar.returnTitle <> "" Then
            txtAnbar.Text = PopupAnbar.returnCode
            txtAnbarName.Text = PopupAnbar.returnTitle
        End If
        PopupAnbar.Dispose()
    End Sub
    ''' <summary>
    ''' Resolves a typed product code to its name. Only codes present in KalaT and in Kala with
    ''' K_Log = 1 match.
    ''' </summary>
    Private Sub txtKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala.Leave
        If txtKala.Text = "" Then : txtKalaName.Text = "" : Exit Sub : End If

        Dim ComI As New SqlClient.SqlCommand("Select K_Name From KalaT Inner Join Kala On K_Code = T_Kala Where K_Log = 1 and K_Code = @Code", DBYear)
        ComI.Parameters.AddWithValue("@Code", txtKala.Text)
        Dim RSIan As SqlClient.SqlDataReader = ComI.ExecuteReader
        Try
            ' The name is cleared first, so when no row exists, Item(0) throws, the empty Catch
            ' swallows it, and the name stays empty. CheckInformation treats that empty name as an
            ' invalid code.
            txtKalaName.Text = ""
            RSIan.Read()
            txtKalaName.Text = RSIan.Item(0)
        Catch
        End Try
        RSIan.Close()
    End Sub
    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        If txtAnbar.Text = "" Then : txtAnbarName.Text = "" : Exit Sub : End If

        Dim ComI As New SqlClient.SqlCommand("Select A_Name From Anbar Where A_Flag = 1 and A_code = @Code", DBYear)
        ComI.Parameters.AddWithValue("@Code", txtAnbar.Text)
        Dim RSIan As SqlClient.SqlDataReader = ComI.ExecuteReader
        Try
            ' Same pattern as the product lookup. An unknown or inactive warehouse (A_Flag other
            ' than 1) leaves the name empty.
            txtAnbarName.Text = ""
            RSIan.Read()
            txtAnbarName.Text = RSIan.Item(0)
        Catch
        End Try
        RSIan.Close()
    End Sub
    ''' <summary>
    ''' Returns True only when the product code is given and resolved, and the warehouse code is
    ''' either empty or resolved. Otherwise it shows a message, focuses the offending field and
    ''' returns False.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtKala.Text = "" Then
            MessageBox.ShowMessage(".كد كالا را وارد نمایید")
            txtKala.Focus()
        ElseIf txtKalaName.Text = "" Then
            MessageBox.ShowMessage(NotValidX("کد کالا"))
            txtKala.Focus()
        ElseIf txtAnbar.Text <> "" And txtAnbarName.Text = "" Then
            MessageBox.ShowMessage(NotValidX("کد انبار"))
            txtAnbar.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If sysAccess.U_List = False Then : MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید") : Exit Sub : End If
        If CheckInformation() = False Then Exit Sub
        ' A non-Nothing indxRpt means a report is still being built. OpenReport resets it on both
        ' its success and error paths, so the button works again afterwards.
        If indxRpt IsNot Nothing Then Exit Sub
        indxRpt = frmMain.StartLoadReport(IIf(mformName = frmName.AmarTolid, "آمار تولید کالا", "آمار مصرف کالا"))
        OpenReport()
    End Sub
    Private indxRpt As ToolStripItem
    Private newThread As Threading.Thread

    Public Sub OpenReport()
        Try
            ' Masked dates containing "_" count as not entered. An empty dateFrom drops the lower
            ' bound from the query.
            Dim dateFrom As String = IIf(InStr(txtDateFrom.Text, "_") > 0, "", txtDateFrom.Text)
            ' An incomplete end date is replaced by the MaxString result for S_Date of Sanad, so
            ' the query always gets an upper bound in that case.
            Dim dateTo As String = IIf(InStr(txtDateTo.Text, "_") > 0, MaxString("S_Date", "Sanad", DBYear), txtDateTo.Text)

            Dim da As New SqlDataAdapter("", DBYear)
            If mformName = frmName.AmarTolid Then 'آمار تولید کالا
                ' FK_Sum is returned as a 0 placeholder and filled in after Fill. The warehouse
                ' filter exists only in this mode's query.
                da.SelectCommand.CommandText = " Select K_Code, K_Name, F_Date, 'رسید تولید' As F_Name, K_Vahed, FK_Num, FK_Mab, 0 As FK_Sum, F_Factor " & _
                        " From Factor1 Inner Join Factor2 On F_Factor = FK_Factor Inner Join Kala On FK_Kala = K_Code " & _
                        " Where F_Kind = 5 and FK_Kala = @Kala" & IIf(txtAnbar.Text = "", "", " and F_Anbar = @Anbar") & _
                        IIf(dateFrom = "", "", " and F_Date >= @DateFrom ") & _
                        IIf(dateTo = "", "", " and F_Date <= @DateTo ")
            Else    'آمار مصرف کالا
                ' One row per component of the chosen product, taken from KalaT. The two
                ' subqueries sum FK_Num over F_Kind 13 and 4 using the same date bounds.
                da.SelectCommand.CommandText = "  Select T_KalaITM As K_Code, Kala.K_Name, Kala.K_Vahed, Kala2.K_Tolid, T_Num, " & _
                           "       ( Select Sum(FK_Num) From Factor1 Inner Join Factor2 On F_Factor = FK_Factor Where F_Kind = 13 and FK_Kala = T_KalaITM " & _
                           IIf(dateFrom = "", "", " and F_Date >= @DateFrom ") & _
                           IIf(dateTo = "", "", " and F_Date <= @DateTo ") & ") As NumMasraf, " & _
                           "       ( Select Sum(FK_Num) From Factor1 Inner Join Factor2 On F_Factor = FK_Factor Where F_Kind = 4  and FK_Kala = T_KalaITM " & _
                           IIf(dateFrom = "", "", " and F_Date >= @DateFrom ") & _
                           IIf(dateTo = "", "", " and F_Date <= @DateTo ") & " ) As NumBargasht " & _
                           " From KalaT Inner Join Kala On K_Code = T_KalaITM  Inner Join Kala Kala2 On T_Kala = Kala2.K_Code " & _
                           " Where T_Kala = @Kala"
            End If
            ' Parameters are added only when their placeholder was put into the SQL text above,
            ' except @Anbar, which is also added in AmarMasraf mode.
            da.SelectCommand.Parameters.AddWithValue("@Kala", txtKala.Text)
            If txtAnbar.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@Anbar", txtAnbar.Text)
            If dateFrom <> "" Then da.SelectCommand.Parameters.AddWithValue("@DateFrom", dateFrom)
            If dateTo <> "" Then da.SelectCommand.Parameters.AddWithValue("@DateTo", dateTo)

            Dim ds As New DataSet
            Dim PV As New CrystalDecisions.Shared.ParameterValues
            Dim DV As New CrystalDecisions.Shared.ParameterDiscreteValue
            ' Only the report object matching mformName is constructed.
            Dim xRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(mformName = frmName.AmarTolid, New rptStrAmarTolid, New rptStrAmarMasraf)

            da.Fill(ds)
            If mformName = frmName.AmarTolid Then
                Dim num As Long
                For Each rowStr As DataRow In ds.Tables(0).Rows
                    ' The product of the two Money2Float values is held in a Long, so any fraction
                    ' is rounded. For example, 1.2 and 3 give 4.
                    num = Money2Float(rowStr("FK_Mab")) * Money2Float(rowStr("FK_Num"))
                    rowStr("FK_Sum") = num
                Next
            Else
                For Each rowStr As DataRow In ds.Tables(0).Rows
                    ' Sum over no matching rows yields NULL, whose ToString is empty, so NumMasraf
                    ' and NumBargasht default to "0".
                    If rowStr("NumMasraf").ToString = "" Then : rowStr("NumMasraf") = "0" : End If
                    If rowStr("NumBargasht").ToString = "" Then : rowStr("NumBargasht") = "0" : End If
                Next
            End If
            ' The report must receive its data before its parameters are applied below.
            xRpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            If mformName = frmName.AmarTolid Then
                DV.Value = KindVahed.K_Float
                PV.Add(DV)
                xRpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(PV)
            End If

            ' The report shows the dates as typed, or empty when incomplete. The DateTo fallback
            ' used in the query is not shown.
            DV.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            PV.Add(DV)
            xRpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(PV)

            DV.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            PV.Add(DV)
            xRpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(PV)

            DV.Value = DateTime()
            PV.Add(DV)
            xRpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(PV)

            DV.Value = txtAnbar.Text
            PV.Add(DV)
            xRpt.DataDefinition.ParameterFields("AnbarCode").ApplyCurrentValues(PV)

            ' The company name is printed only when the PM_Title flag in Prn_Msg is set.
            DV.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            PV.Add(DV)
            xRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(PV)

            If mformName = frmName.AmarMasraf Then
                ' The header takes K_Tolid from the first row. If the query returned no rows,
                ' Rows(0) throws and the Catch below clears the indicator and shows the message.
                DV.Value = "کد کالا : " & txtKala.Text & "      نام کالا : " & txtKalaName.Text & _
                    "       " & "جهت مقدار تولید: " & ds.Tables(0).Rows(0)("K_Tolid")
                PV.Add(DV)
                xRpt.DataDefinition.ParameterFields("Kala").ApplyCurrentValues(PV)
            End If

            Dim sysViewRpt As New sysViewReport("")
            sysViewRpt.CrView.ReportSource = xRpt
            sysViewRpt.Text = IIf(mformName = frmName.AmarTolid, "آمار تولید کالا", "آمار مصرف کالا")

            ' The loading indicator is released before the viewer opens, so a new report can be
            ' requested while this one is displayed.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            sysViewRpt.Show()
            sysViewRpt = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
End Class
