' Lets a user search who created or changed records, pulling rows from the Sanad, Factor1 and
' Payment1 tables into one grid. The grid is bound once at load to the shared table dt.
' btnSearch_Click clears dt, builds one filtered SELECT per chosen source and appends each result
' to dt, then numbers the rows. The user code box fills the user name either from a popup picker
' or from a database lookup on leaving the box, and that name decides whether the user filter is
' applied.
Imports System.Data.SqlClient
Imports الماس


Public Class sysUserAction
    Inherits clsForm

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/امکانات/بررسي%20عملکرد%20کاربران.htm")
    End Sub


    ''' <summary>
    ''' Bound to the grid in Load and refilled by every search, so searches clear it rather than
    ''' replace it and the binding stays valid.
    ''' </summary>
    Dim dt As New dsMain.UserActionDataTable

    Private Sub sysUserAction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 0 of cmbKind means all three sources; index 0 of cmbNo means no number filter.
        cmbKind.SelectedIndex = 0
        cmbNo.SelectedIndex = 0

        grdSearch.DataSource = dt
        ' The table style applies only when its MappingName matches the bound table's name.
        grdSearch.TableStyles(0).MappingName = dt.TableName

        grdSearch.Tip = Tip

        Me.WindowState = FormWindowState.Maximized

    End Sub



    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.UseWaitCursor = True
        Try
            dt.Clear()

            Dim CMadapter As New SqlDataAdapter("", DBYear)
            ' A masked date box that still has "_" is incomplete and is treated as no date bound.
            Dim DateF As String = IIf(InStr(txtDateFrom.Text, "_") > 0, "", txtDateFrom.Text)
            Dim DateT As String = IIf(InStr(txtDateTo.Text, "_") > 0, "", txtDateTo.Text)

            ' Decides if any condition will follow. The user condition depends on the name box,
            ' not the code box, so a code with no resolved name is not filtered on.
            Dim where As String = IIf((cmbNo.SelectedIndex = 0 Or txtNo.Text = "") And txtUserName.Text = "" And _
             DateF = "" And DateT = "", "", " Where ")

            Dim strComp As String = " = "
            Select Case cmbNo.SelectedIndex
                Case 0 : strComp = ""
                Case 1 : strComp = " = "
                Case 2 : strComp = " < "
                Case 3 : strComp = " > "
                Case 4 : strComp = " <= "
                Case 5 : strComp = " >= "
            End Select
            ' With no number typed, the comparison operator is dropped, so no number condition is
            ' added.
            If txtNo.Text = "" Then strComp = ""

            ' Val turns blank or non-numeric text into 0. Unused parameters are harmless because
            ' each query names only the ones its conditions need.
            CMadapter.SelectCommand.Parameters.AddWithValue("@No", Val(txtNo.Text))
            CMadapter.SelectCommand.Parameters.AddWithValue("@UserCode", Val(txtUserCode.Text))
            CMadapter.SelectCommand.Parameters.AddWithValue("@DateF", DateF)
            CMadapter.SelectCommand.Parameters.AddWithValue("@DateT", DateT)

            ' Index 0 or 1 queries Sanad. Its user join is a left join, so documents whose user
            ' has no match still appear with a blank name.
            If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 1 Then
                CMadapter.SelectCommand.CommandText = " Select 0 AS Radif, 'سند حسابداری' As Kind, Sanad.S_Sanad AS No, S_Date AS [Date], S_User As UserCode, " & _
                " U_Name As UserName, Z_Name AS Markz, S_DateU As DateU, S_TimeU AS TimeU  From Sanad" & _
                " Left Outer Join FentedorMain..[User] On S_User = U_No" & _
                " Inner Join FentedorMain..Markaz On Z_Code = S_Markaz " & _
                IIf(where = "", "    ", " Where " & IIf(strComp = "", "", " S_Sanad " & strComp & "@No and ") & _
                    IIf(txtUserName.Text = "", "", " S_User = @UserCode  and ") & _
                    IIf(DateF = "", "", " S_Date >= @DateF and ") & _
                    IIf(DateT = "", "", " S_Date <= @DateT and "))
                ' Each condition ends in "and " and the no-filter branch adds four spaces, so
                ' cutting the last four characters leaves valid SQL. Example: " Where S_Date >=
                ' @DateF and " becomes " Where S_Date >= @DateF ".
                CMadapter.SelectCommand.CommandText = CMadapter.SelectCommand.CommandText.Substring(0, CMadapter.SelectCommand.CommandText.Length - 4)

                CMadapter.Fill(dt)
            End If

            If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 2 Then
                ' The CASE maps numeric F_Kind codes to display labels. A code not listed gives
                ' NULL for Kind. The inner join on users drops rows with no matching user.
                CMadapter.SelectCommand.CommandText = " Select 0 AS Radif, CASE F_Kind When 20 Then 'پيش فاکتور' When 21 Then 'سفارش خرید کالا' When 1 Then 'فاکتور خريد کالا'" & _
                " When 2 Then 'انتقال کالا' When 3 Then 'تعديل اضافه کالا'  When 4 Then 'قبض برگشت کالا' When 5 Then 'ورود توليد'" & _
                " When 6 Then 'مرجوع فروش کالا' When 10 Then 'فاکتور فروش کالا' When 11 Then 'حواله انتقالي' When 15 Then 'فروش امانی کالا'" & _
                "  When 12 Then 'تعديل کسر کالا' When 13 Then 'حواله مصرف کالا' When 14 Then 'مرجوع خريد کالا' END AS Kind, F_No AS No, F_Date As Date, " & _
                " F_User As UserCode, U_Name As UserName, Z_Name AS Markz, F_DateU As DateU, F_TimeU AS TimeU" & _
                "  From Factor1 Inner Join FentedorMain..[User] On F_User = U_No" & _
                " Inner Join FentedorMain..Markaz On Z_Code = F_Mrkaz " & _
                IIf(where = "", "    ", " Where " & IIf(strComp = "", "", " F_No " & strComp & "@No and ") & _
                    IIf(txtUserName.Text = "", "", " F_User = @UserCode  and ") & _
                    IIf(DateF = "", "", " F_Date >= @DateF and ") & _
                    IIf(DateT = "", "", " F_Date <= @DateT and "))
                CMadapter.SelectCommand.CommandText = CMadapter.SelectCommand.CommandText.Substring(0, CMadapter.SelectCommand.CommandText.Length - 4)
                CMadapter.Fill(dt)
            End If

            ' Index 0 or 3 queries Payment1, mapping P1_Kind codes 1 to 8 to labels in the same
            ' way.
            If cmbKind.SelectedIndex = 0 Or cmbKind.SelectedIndex = 3 Then
                CMadapter.SelectCommand.CommandText = " Select 0 AS Radif, Case P1_Kind When 1 Then 'برگه دریافت'" & _
                " When 2 Then 'برگه پرداخت' When 3 Then 'برگه انتقال حساب اشخاص' When 4 Then 'وصول و واگذاري چک دريافتي'" & _
                " When 5 Then 'پراخت چکهاي سررسيد شده'  When 6 Then 'انتقال به حسابها' When 7 Then 'دفترچه قسط'" & _
                " When 8 Then 'پرداخت چکهای مدت دار' End As Kind, P1_No As No, P1_Date As Date, " & _
                "  P1_User As UserCode, U_Name As UserName, Z_Name AS Markz, P1_DateU As DateU, P1_TimeU AS TimeU" & _
                "  From Payment1 Inner Join FentedorMain..[User] On P1_User = U_No" & _
                " Inner Join FentedorMain..Markaz On Z_Code = P1_Markaz " & _
                IIf(where = "", "    ", " Where " & IIf(strComp = "", "", " P1_No " & strComp & "@No and ") & _
                    IIf(txtUserName.Text = "", "", " P1_User = @UserCode  and ") & _
                    IIf(DateF = "", "", " P1_Date >= @DateF and ") & _
                    IIf(DateT = "", "", " P1_Date <= @DateT and "))
                CMadapter.SelectCommand.CommandText = CMadapter.SelectCommand.CommandText.Substring(0, CMadapter.SelectCommand.CommandText.Length - 4)
                CMadapter.Fill(dt)
            End If

            ' Radif comes back as 0 from every query and is renumbered here across the combined
            ' rows. Example: 2 Sanad rows and 3 Factor1 rows are numbered 1 to 5 in fill order.
            Dim row As DataRow
            Dim i As Integer
            For Each row In dt.Rows
                i += 1
                row.Item("Radif") = i
            Next

        Catch ex As Exception
            ' Any failure ends the search with a warning and leaves whatever rows were already
            ' filled.
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
        End Try
        ' Outside the Try, so the wait cursor is reset whether or not the search failed.
        Me.UseWaitCursor = False
    End Sub


    Private WithEvents PopupCode As dlgAccMenuCode
    Private Sub txtUserCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserCode.DropDown
        PopupCode = New dlgAccMenuCode(dlgAccMenuCode.BankName.UserCode, "", 0, txtUserCode)
    End Sub

    Private Sub PopupCode_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupCode.Closed
        ' An empty returnCode means nothing was picked, so the boxes keep their current values.
        If PopupCode.returnCode <> "" Then
            txtUserCode.Text = PopupCode.returnCode
            txtUserName.Text = PopupCode.returnTitle
        End If
        PopupCode.Dispose()
    End Sub
    Private Sub txtUserCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserCode.Leave
        If txtUserCode.Text = "" Then
            txtUserName.Text = ""
        Else
            Dim CMCmd As New SqlCommand(" SELECT U_Name FROM [User] WHERE U_No = @No", DBBase)
            CMCmd.Parameters.AddWithValue("@No", txtUserCode.Text)
            Dim MRDReader As SqlDataReader = CMCmd.ExecuteReader

            Try
                ' The name is cleared before reading. If no user matches, Read returns False,
                ' reading column 0 throws, the empty catch swallows it, and the name stays blank.
                txtUserName.Text = ""
                MRDReader.Read()
                txtUserName.Text = MRDReader(0).ToString
            Catch ex As Exception
            End Try
            MRDReader.Close()
        End If
    End Sub



    Private Sub cmbNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNo.SelectedIndexChanged
        ' Choosing "no comparison" also clears the number so no stale value is left.
        If cmbNo.SelectedIndex = 0 Then
            txtNo.Text = ""
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
