' Builds a daily reminder dashboard: a tree of query results, an account balance grid, two monthly
' bar charts and the notes saved for a date. Load sets up the images and combos, then calls
' btnRefresh_Click, which fills the tree, then the grid, then today's notes. The viewed day is
' kept in inDate. The arrows drawn in lblReminder move it one day at a time and re-run the
' date-filtered tree queries and the notes. CheckMoghayerat and CheckEmp store root node indexes
' in fields that Timer1_Tick reads to blink those roots. Tree rows are added through BeginInvoke
' with _AddNode, so they are queued to the UI thread and not added inline.
Imports Class_Library.Functions
Imports Class_Library.clsDate
Imports System.Threading
Imports الماس
Public Class misReminder
    ''' <summary>
    ''' Positions of tree roots in trvTodayReminder.Nodes that Timer1_Tick blinks. CheckMoghayerat
    ''' sets indexAn, indexkh and indexh, and CheckEmp sets indexPe. The timer acts only on values
    ''' above 1, so 0 and 1 keep a root still.
    ''' </summary>
    Private indexAn As Integer
    Private indexkh As Integer
    Private indexh As Integer
    Private indexs As Integer
    Private indexPe As Integer
    ''' <summary>
    ''' The delegate is built once and passed to BeginInvoke, so setting Visible on a control runs
    ''' on the form's UI thread even when the caller is another thread.
    ''' </summary>
    Private _Visible As New VisibleDelegate(AddressOf VisibleImage)
    Public Delegate Sub VisibleDelegate(ByVal obj As Object, ByVal visible As Boolean)
    ''' <summary>
    ''' The delegate is used with BeginInvoke by every Check method, so child nodes are added
    ''' through the UI message loop in the order the rows are queued.
    ''' </summary>
    Private _AddNode As New AddNodeDelegate(AddressOf AddNode)
    Public Delegate Sub AddNodeDelegate(ByVal parent As TreeNode, ByVal txt As String)
    ''' <summary>
    ''' The day shown by the tree queries and the notes. It is the first 10 characters of
    ''' sysInfo.today, and the rest of the code reads it as year (0,4), month (5,2) and day.
    ''' ShowReminderInfo moves it forward or back by one day.
    ''' </summary>
    Private inDate As String = sysInfo.today.Substring(0, 10)

    Private tDP, tProfitability, tTodayReminder As Thread

    Private indxCmbPro As Integer

    ''' <summary>
    ''' The parameter is typed Object, so Visible is resolved late-bound at run time; any object
    ''' without a Visible member fails when the call runs.
    ''' </summary>
    Private Sub VisibleImage(ByVal sender As Object, ByVal _visible As Boolean)
        sender.Visible = _visible
    End Sub

    Private Sub AddNode(ByVal parent As TreeNode, ByVal txt As String)
        parent.Nodes.Add(txt)
    End Sub

    Private Function GetIndx(ByVal sender As Windows.Forms.ComboBox) As Integer
        Dim indx As Integer = sender.SelectedIndex
        Return indx
    End Function

    ''' <summary>
    ''' Setting SelectedIndex to 2 raises each combo's SelectedIndexChanged handler, so both charts
    ''' are drawn in their all-months mode before the refresh runs. The handler does not fire if the
    ''' index is already 2.
    ''' </summary>
    Private Sub misReminder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        imgDP.Image = ImageList1.Images.Item(0)
        imgProfitability.Image = ImageList1.Images.Item(0)
        imgTodayReminder.Image = ImageList1.Images.Item(0)
        cmbProfitability.SelectedIndex = 2
        cmbDP.SelectedIndex = 2
        Me.btnRefreshEnabled = True
        Me.btnPrintEnabled = False
        Me.btnRefresh_Click()
        grdAccount.Tip = Tip
        lblAlmas.ForeColor = GetColor()
    End Sub

    ''' <summary>
    ''' Picks one of six colors at random for lblAlmas. Randomize reseeds from the timer on every
    ''' call. Rnd is in [0,1), so 6*Rnd()+1 is in [1,7) and Int yields 1 to 6; every Case can be
    ''' reached. For example, Rnd 0.5 gives 4 and returns DarkSlateGray.
    ''' </summary>
    Private Function GetColor() As Color
        Randomize() '  seed the random-number generator 
        Dim a As Integer = Int(6 * Rnd() + 1)
        Select Case a
            Case 1
                Return Color.Black
            Case 2
                Return Color.DarkGreen
            Case 3
                Return Color.Maroon
            Case 4
                Return Color.DarkSlateGray
            Case 5
                Return Color.MidnightBlue
            Case 6
                Return Color.Crimson
        End Select

    End Function

    ''' <summary>
    ''' Runs the same tree checks as btnRefresh_Click, but shows imgTodayReminder while working. The
    ''' image and the thread field are reset in Finally even when a check throws. The empty Catch
    ''' stops any error from reaching the caller, and the image calls go through BeginInvoke so they
    ''' stay on the UI thread.
    ''' </summary>
    Private Sub TodayReminder()
        Try
            Me.BeginInvoke(_Visible, imgTodayReminder, True)
            CheckPardakhti(trvTodayReminder.Nodes.Item("ndCheckP"))
            CheckDaryafti(trvTodayReminder.Nodes.Item("ndCheckD"))
            CheckSefaresh(trvTodayReminder.Nodes.Item("ndSefaresh"))
            CheckMoghayerat(trvTodayReminder.Nodes.Item("ndMoghayerat"))
            CheckEmp(trvTodayReminder.Nodes.Item("ndEmp"))

        Catch ex As Exception

        Finally
            Me.BeginInvoke(_Visible, imgTodayReminder, False)
            tTodayReminder = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Order: the tree checks run first (filtered by inDate), then the account grid, then the
    ''' notes. The notes are always for today's date, taken directly from sysInfo.today.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()

        CheckPardakhti(trvTodayReminder.Nodes.Item("ndCheckP"))
        CheckDaryafti(trvTodayReminder.Nodes.Item("ndCheckD"))
        CheckSefaresh(trvTodayReminder.Nodes.Item("ndSefaresh"))
        CheckMoghayerat(trvTodayReminder.Nodes.Item("ndMoghayerat"))
        CheckEmp(trvTodayReminder.Nodes.Item("ndEmp"))

        WriteAccountSummary()
        WriteTodayInfo(sysInfo.today.Substring(0, 10))

    End Sub

    ''' <summary>
    ''' Selects Check rows with C_Kind 6 whose C_DateC equals inDate, passed as a parameter, in
    ''' C_Check order. Existing children are cleared at once; new ones are queued. Each line joins
    ''' number, date, amount formatted by Float2Money, and account code. The tree must already hold
    ''' a root with key ndCheckP, because a missing key gives Nothing here.
    ''' </summary>
    Private Sub CheckPardakhti(ByVal node As TreeNode)

        Dim dta As New DataTable
        Dim daCheck As New SqlClient.SqlDataAdapter("Select C_Check, C_DateC, C_Mab,C_Hesab From [Check] Where C_Kind = 6 and C_DateC = @Date order by C_Check", DBYear)
        daCheck.SelectCommand.Parameters.AddWithValue("@Date", inDate)
        daCheck.Fill(dta)
        Dim drw As DataRow
        node.Nodes.Clear()
        For Each drw In dta.Rows
            Me.BeginInvoke(_AddNode, node, drw(0) & "  " & drw(1) & "  " & Float2Money(drw(2)) & "      کد حساب: " & drw(3))
        Next
        node.ExpandAll()
    End Sub

    ''' <summary>
    ''' Same pattern as CheckPardakhti for C_Kind 1 or 2. There is no Order By, so children appear
    ''' in whatever order the database returns the rows.
    ''' </summary>
    Private Sub CheckDaryafti(ByVal node As TreeNode)

        Dim dta As New DataTable
        Dim daCheck As New SqlClient.SqlDataAdapter("Select C_Check, C_DateC, C_Mab,C_Hesab From [Check] Where ( C_Kind = 1 Or C_Kind = 2) and C_DateC = @Date", DBYear)
        daCheck.SelectCommand.Parameters.AddWithValue("@Date", inDate)
        daCheck.Fill(dta)
        Dim drw As DataRow
        node.Nodes.Clear()
        For Each drw In dta.Rows
            Me.BeginInvoke(_AddNode, node, drw(0) & "  " & drw(1) & "  " & Float2Money(drw(2)) & "      کد حساب: " & drw(3))

        Next
        node.ExpandAll()
    End Sub

    ''' <summary>
    ''' Lists Sefaresh2 lines, joined with Kala for the item name, whose S2_DateE equals inDate and
    ''' whose S2_DateR still holds the underscore mask literal. Each child shows order number, item
    ''' code, item name and quantity.
    ''' </summary>
    Private Sub CheckSefaresh(ByVal node As TreeNode)

        Dim dta As New DataTable
        Dim daCheck As New SqlClient.SqlDataAdapter("Select S2_No, S2_Kala, K_Name, S2_Num From Sefaresh2 Join Kala On S2_Kala = K_Code Where S2_DateR = '____/__/__' and S2_DateE = @Date", DBYear)
        daCheck.SelectCommand.Parameters.AddWithValue("@Date", inDate)
        daCheck.Fill(dta)
        Dim drw As DataRow
        node.Nodes.Clear()
        For Each drw In dta.Rows
            Me.BeginInvoke(_AddNode, node, drw(0) & "    " & drw(1) & "    " & drw(2) & "    " & "تعداد :" & drw(3))

        Next
        node.ExpandAll()
    End Sub

    ''' <summary>
    ''' Rebuilds three discrepancy roots from scratch. It first removes the old ones, then runs
    ''' three query groups: Factor1 per kind, Payment1 per kind, and unbalanced SanadITM vouchers. A
    ''' root is added only when its group returns rows, and its index is stored for the timer. The
    ''' node argument is the root with key ndMoghayerat, or Nothing when the tree has none.
    ''' </summary>
    Private Sub CheckMoghayerat(ByVal node As TreeNode)

        Dim nd As TreeNode
        ' Walks backwards because Remove shifts later nodes down by one; a forward loop would skip
        ' the node that follows each removed root.
        For k As Integer = trvTodayReminder.Nodes.Count - 1 To 0 Step -1
            nd = trvTodayReminder.Nodes(k)
            If nd.Name = "ndMoghayeratF" Then
                nd.Nodes.Clear()
                nd.Remove()
            ElseIf nd.Name = "ndMoghayeratP" Then
                nd.Nodes.Clear()
                nd.Remove()
            ElseIf nd.Name = "ndMoghayeratS" Then
                nd.Nodes.Clear()
                nd.Remove()
            End If
        Next

        ' The arrays are paired by position: d(i) is the F_Kind code whose rows are labelled
        ' mand(i), and p(i) pairs with mandP(i) in the same way. The string literals in d convert
        ' implicitly to Integer.
        Dim d() As Integer = {"10", "6", "15", "1", "14", "16", "7"}
        Dim mand() As String = {"فاکتور فروش کالا", "مرجوع فروش کالا", "فروش امانی کالا", "فاکتور خرید کالا", _
                               "مرجوع خرید کالا", "حواله انبار", "رسید انبار"}

        Dim p() As Integer = {1, 2, 3, 4, 5, 6, 7, 8}
        Dim mandP() As String = {"برگه دریافت", "برگه پرداخت", "انتقال حساب اشخاص", _
                                 "وصول و واگذاري چک دريافتي", "پرداخت چک هاي سررسيد شده", _
                                 "انتقال به حسابها", "دفترچه قسط", "پرداخت چک های مدت دار"}
        ' The roots were removed above, so every kept index is cleared until its root is added again.
        indexAn = 0 : indexkh = 0 : indexh = 0
        Dim dta As New DataTable
        Dim da As New SqlClient.SqlDataAdapter("", DBYear)
        Dim drw As DataRow
        Dim i As Integer
        Dim flag As Boolean
        Try
            ' For each of the seven kinds, a union of nine subqueries returns F_No for any factor
            ' that meets at least one mismatch condition. Union removes duplicates, so a factor
            ' number is listed once per kind even if several conditions match it. The kind code
            ' comes from the fixed d array.
            For i = 0 To 6
                da.SelectCommand.CommandText = "Select F_No As 'شماره برگه'  From Factor1 Inner Join Moshtari On M_Code = F_Moshtari  Where F_Kind = " & CStr(d(i)) & " and  not M_Acc in ( Select Acc From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) Union  Select F_No As 'شماره برگه' From Factor1  Where F_Kind = " & CStr(d(i)) & " and  not F_Mab in ( Select Bed + Bes From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) Union  Select F_No As 'شماره برگه' From Factor1 Join KAFactorL On L_Factor = F_Factor  Where F_Kind = " & CStr(d(i)) & " and  L_Sabet > 0 and Not L_Sabet In (Select (Bed + Bes) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor)  Union  Select F_No As 'شماره برگه' From Factor1  Where F_Kind = " & CStr(d(i)) & " and  F_Kosor > 0 and F_Ezafat > 0 and (Select Count(*) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) < 6  Union  Select F_No As 'شماره برگه' From Factor1  Where F_Kind = " & CStr(d(i)) & " and  ( F_Kosor > 0 Or F_Ezafat > 0 ) and (Select Count(*) From SanadITM Where SanadITM.F_Factor = Factor1.F_Factor) < 4  Union  Select F_No As 'شماره برگه' From Factor1 Join SanadITM On SanadITM.F_Factor = Factor1.F_Factor  Where F_Kind = " & CStr(d(i)) & " Group By F_No Having SUM(Bed - Bes) <> 0  Union  Select F_No As 'شماره برگه' From Factor1 Left Outer Join Factor2 On F_Factor = FK_Factor  Where F_Kind = " & CStr(d(i)) & " Group By F_No Having Count(FK_Factor) = 0  Union  Select F_No As 'شماره برگه' From Factor1 As F Join SanadITM On F.F_Factor = SanadITM.F_Factor  Where F_Kind = " & CStr(d(i)) & " and  F_Kosor = 0 and F_Ezafat = 0 and F_Maliat = 0 and F_Avarez = 0 and Acc In (Select KA_Acc From KAFactor Where KA_Acc = Acc) Union  Select F_No As 'شماره برگه' From Factor1 Join KAFactorL On L_Factor = F_Factor  Where F_Kind = " & CStr(d(i)) & " and  F_Kosor = 0 and F_Ezafat = 0 and L_Darsad > 0"
                dta.Clear()
                da.Fill(dta)
                ' The root is created lazily, when the first kind that returns rows finds node
                ' still Nothing. Later kinds reuse the same node, so all factor rows share one
                ' root.
                If dta.Rows.Count > 0 AndAlso node Is Nothing Then
                    node = trvTodayReminder.Nodes.Add("ndMoghayeratF", " مشاهده مغایرت اسناد انبار")
                    indexAn = node.Index
                End If

                For Each drw In dta.Rows
                    Me.BeginInvoke(_AddNode, node, mand(i) & " " & drw(0).ToString)
                Next
            Next
            If Not node Is Nothing Then
                node.ExpandAll()
            End If

            ' For payment kinds 1 to 8, a four-part union returns P1_No values. These are vouchers
            ' whose SanadITM lines do not net to zero, that have no Payment2 lines, whose P1_Sum
            ' differs from the netted lines, or whose P1_sanad is NULL.
            For i = 0 To 7
                da.SelectCommand.CommandText = " Select P1_No As 'شماره برگه'  From Payment1 Join SanadITM On P_Payment = P1_No and P_Kind = P1_Kind  Where P1_Kind = " & CStr(p(i)) & " Group By P1_No Having SUM(Bed - Bes) <> 0  Union  Select P1_No As 'شماره برگه' From Payment1 Left Outer Join Payment2 On P1_Kind = P2_Kind and P1_No = P2_No  Where P1_Kind = " & CStr(p(i)) & " Group By P1_No Having Count(P2_No) = 0  Union SELECT     dbo.Payment1.P1_No AS 'شماره برگه' FROM  dbo.Payment1 INNER JOIN dbo.SanadITM ON dbo.SanadITM.P_Payment = dbo.Payment1.P1_No WHERE     dbo.SanadITM.P_Kind = " & CStr(p(i)) & " AND dbo.Payment1.P1_Kind = " & CStr(p(i)) & " AND dbo.Payment1.P1_Sum <> (SELECT     SUM(Bed - bes) FROM SanadITM  WHERE     SanadITM.p_payment = Payment1.p1_no AND SanadITM.p_kind =  " & CStr(p(i)) & ") GROUP BY dbo.Payment1.P1_No HAVING      (SUM(dbo.SanadITM.Bed - dbo.SanadITM.Bes) <> 0) Union  Select P1_No As 'شماره برگه' From Payment1    Where P1_sanad IS NULL  and P1_Kind=" & p(i) & ""
                dta.Clear()
                da.Fill(dta)
                If dta.Rows.Count > 0 Then
                    flag = False
                    ' Scans the roots by name so that ndMoghayeratP is added only once. Later
                    ' kinds find it already present and keep adding to node, which still refers to
                    ' the root added on the first match.
                    For Each nd In trvTodayReminder.Nodes
                        If nd.Name = "ndMoghayeratP" Then
                            flag = True
                        End If
                    Next
                    If Not flag Then
                        node = trvTodayReminder.Nodes.Add("ndMoghayeratP", "مغایرت های خزانه")
                        indexkh = node.Index
                    End If

                    For Each drw In dta.Rows
                        Me.BeginInvoke(_AddNode, node, mandP(i) & " " & drw(0).ToString)
                    Next
                End If
            Next

            If Not node Is Nothing Then
                node.ExpandAll()
            End If

            ' Returns each S_Sanad whose total Bed differs from its total Bes. The query has no
            ' date filter, so it covers the whole database behind DBYear.
            da.SelectCommand.CommandText = " Select S_Sanad As 'شماره برگه'  From SanadITM  Group By S_Sanad Having Sum(Bed) <> Sum(Bes) "
            dta.Clear()
            da.Fill(dta)
            ' ndMoghayeratS is added only when unbalanced vouchers exist. With no rows, the loop
            ' below runs zero times.
            If dta.Rows.Count > 0 Then
                node = trvTodayReminder.Nodes.Add("ndMoghayeratS", "مشاهده مغایرت اسناد حسابداری")
                indexh = node.Index
            End If

            For Each drw In dta.Rows
                Me.BeginInvoke(_AddNode, node, "سند حسابداری " & drw(0).ToString)
            Next

            If Not node Is Nothing Then
                node.ExpandAll()
            End If

        Catch ex As Exception
            ' Any query failure stops the remaining groups and shows the message. Roots and rows
            ' already queued stay in the tree.
            Class_Library.MessageBox.ShowMessage(ex.Message & "    0    ", Class_Library.MessageBox.MessageDlgType.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only while DBEMP is open. It lists employees whose P1_MabPrdkhti is negative for the
    ''' year and month of the MonthHgh row with Active = 1. Each subquery must yield a single value,
    ''' or the SQL fails and the empty Catch ends the method.
    ''' </summary>
    Private Sub CheckEmp(ByVal node As TreeNode)
        Try
            If DBEMP.State = ConnectionState.Open Then
                Dim dta As New DataTable
                Dim daCheck As New SqlClient.SqlDataAdapter("Select P_Code, P_Family + ' ' + P_Name AS Name From Payment1 Join Personly On P_Code = P1_Code Where P1_MabPrdkhti < 0 and P1_Year = (Select [Year] From MonthHgh Where Active = 1)    and P1_Mon = (Select [Month] From MonthHgh Where Active = 1)", DBEMP)
                daCheck.Fill(dta)
                Dim drw As DataRow
                ' The root is added only when it is missing and rows exist. When the root is
                ' missing and there are no rows, the Else branch meets Nothing, and the Catch
                ' absorbs the resulting exception, so nothing is shown.
                If node Is Nothing And dta.Rows.Count > 0 Then
                    node = trvTodayReminder.Nodes.Add("ndEmp", "پرسنل با حقوق منفی")
                    indexPe = node.Index
                Else
                    node.Nodes.Clear()
                    ' The discrepancy roots were removed and added again after this root, so its index is taken anew.
                    indexPe = node.Index
                End If
                For Each drw In dta.Rows

                    Me.BeginInvoke(_AddNode, node, drw(0) & "    " & drw(1))

                Next
                node.ExpandAll()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores the selection in indxCmbPro before redrawing, because SetChartProfitability reads
    ''' that field and not the combo.
    ''' </summary>
    Private Sub cmbProfitability_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProfitability.SelectedIndexChanged
        indxCmbPro = cmbProfitability.SelectedIndex
        SetChartProfitability()
    End Sub

    ''' <summary>
    ''' Builds a 12-row table of month names with Sum1 and Sum2 set to 0, so every month has a bar
    ''' even when it has no data. Selection 0 filters the query to the current year/month (first 7
    ''' characters of today), 1 to the previous month, and 2 applies no filter. A single batch of
    ''' two statements fills tde.Tables(0) with F_Kind 1 sums and Tables(1) with F_Kind 10 sums.
    ''' </summary>
    Private Sub SetChartProfitability()

        Dim dta As New DataTable

        dta.Columns.Add("cMonth")
        dta.Columns.Add("Sum1", GetType(Long))
        dta.Columns.Add("Sum2", GetType(Long))

        Dim i As Integer
        For i = 0 To 11
            Dim d As DataRow = dta.NewRow
            d(0) = GetMonthName(i + 1)
            d(1) = 0
            d(2) = 0
            dta.Rows.Add(d)
        Next

        Dim mon As String
        Dim whr As String = ""

        If indxCmbPro = 0 Then
            mon = sysInfo.today.Substring(0, 7)
            whr = " and SubString(F_Date, 1, 7) = @Mon"
        ElseIf indxCmbPro = 1 Then
            ' If the month part is above 1, the previous month keeps the "yyyy/" prefix and
            ' appends SetCode(month - 1, 2). In the first month, it is the year minus one followed
            ' by "/12". IIf evaluates both branches before choosing one.
            mon = IIf(sysInfo.today.Substring(5, 2) > 1, sysInfo.today.Substring(0, 5) & SetCode(sysInfo.today.Substring(5, 2) - 1, 2), CInt(sysInfo.today.Substring(0, 4)) - 1 & "/12")
            whr = " and SubString(F_Date, 1, 7) = @Mon"
        End If
        Dim tde As New DataSet
        Dim da As New SqlClient.SqlDataAdapter("Select SubString(F_Date, 1, 7), Sum(F_Mab) From Factor1   Where F_Kind = 1 " & IIf(whr = "", "", whr) & " Group By SubString(F_Date, 1, 7) " & " Select SubString(F_Date, 1, 7), Sum(F_Mab) From Factor1 " & " Where F_Kind = 10 " & IIf(whr = "", "", whr) & " Group By SubString(F_Date, 1, 7) ", DBYear)
        If whr <> "" Then da.SelectCommand.Parameters.AddWithValue("@Mon", mon)
        da.Fill(tde)
        Dim drw As DataRow
        Try
            For Each drw In tde.Tables(0).Rows
                ' The row position is the month digits minus one, so a key whose characters 5 to 6
                ' are "07" writes row 6. Any failure, such as a month outside 1 to 12, ends the
                ' loops quietly and keeps the values already copied.
                dta.Rows(drw(0).ToString.Substring(5, 2) - 1).Item(1) = drw(1)
            Next
            For Each drw In tde.Tables(1).Rows
                dta.Rows(drw(0).ToString.Substring(5, 2) - 1).Item(2) = drw(1)
            Next
        Catch ex As Exception
        End Try

        Dim dtvw As DataView
        dtvw = dta.DefaultView
        ' In all-months mode, only months with a nonzero sum are shown, or all twelve zero rows
        ' when both queries are empty. Otherwise the view keeps the single row whose name matches
        ' the month in mon.
        If indxCmbPro = 2 Then
            If tde.Tables(0).Rows.Count <> 0 Or tde.Tables(1).Rows.Count <> 0 Then
                dtvw.RowFilter = "Sum1 <> 0 Or Sum2 <> 0"
            Else
                dtvw.RowFilter = ""
            End If

        Else
            dtvw.RowFilter = "cMonth = '" & GetMonthName(mon.Substring(5, 2)) & "'"
        End If

        ChartProfitability.DataSource = dtvw
        ChartProfitability.DataBind()

    End Sub

    ''' <summary>
    ''' Same construction as SetChartProfitability, but on Payment1: P1_Kind 1 sums go to Sum1 and
    ''' P1_Kind 2 sums go to Sum2, grouped by year/month. It reads cmbDP.SelectedIndex directly
    ''' instead of a stored field.
    ''' </summary>
    Private Sub cmbDP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDP.SelectedIndexChanged

        Dim dta As New DataTable

        dta.Columns.Add("cMonth")
        dta.Columns.Add("Sum1", GetType(Long))
        dta.Columns.Add("Sum2", GetType(Long))

        Dim i As Integer
        For i = 0 To 11
            Dim d As DataRow = dta.NewRow
            d(0) = GetMonthName(i + 1)
            d(1) = 0
            d(2) = 0
            dta.Rows.Add(d)
        Next

        Dim mon As String
        Dim whr As String = ""

        If cmbDP.SelectedIndex = 0 Then
            mon = sysInfo.today.Substring(0, 7)
            whr = " and SubString(P1_Date, 1, 7) = @Mon"
        ElseIf cmbDP.SelectedIndex = 1 Then
            mon = IIf(sysInfo.today.Substring(5, 2) > 1, sysInfo.today.Substring(0, 5) & SetCode(sysInfo.today.Substring(5, 2) - 1, 2), CInt(sysInfo.today.Substring(0, 4)) - 1 & "/12")
            whr = " and SubString(P1_Date, 1, 7) = @Mon"
        End If
        Dim tde As New DataSet
        Dim da As New SqlClient.SqlDataAdapter("Select SubString(P1_Date, 1, 7), Sum(P1_Sum)  From Payment1 Where P1_Kind = 1 " & IIf(whr = "", "", whr) & " Group By SubString(P1_Date, 1, 7) " & " Select SubString(P1_Date, 1, 7), Sum(P1_Sum) " & " From Payment1 Where P1_Kind = 2 " & IIf(whr = "", "", whr) & " Group By SubString(P1_Date, 1, 7)", DBYear)
        If whr <> "" Then da.SelectCommand.Parameters.AddWithValue("@Mon", mon)
        da.Fill(tde)
        Dim drw As DataRow
        Try
            For Each drw In tde.Tables(0).Rows
                dta.Rows(drw(0).ToString.Substring(5, 2) - 1).Item(1) = drw(1)
            Next
            For Each drw In tde.Tables(1).Rows
                dta.Rows(drw(0).ToString.Substring(5, 2) - 1).Item(2) = drw(1)
            Next
        Catch ex As Exception
        End Try
        Dim dtvw As DataView
        dtvw = dta.DefaultView
        If cmbDP.SelectedIndex = 2 Then
            If tde.Tables(0).Rows.Count <> 0 Or tde.Tables(1).Rows.Count <> 0 Then
                dtvw.RowFilter = "Sum1 <> 0 Or Sum2 <> 0"
            Else
                dtvw.RowFilter = ""
            End If

        Else
            dtvw.RowFilter = "cMonth = '" & GetMonthName(mon.Substring(5, 2)) & "'"
        End If

        ChartDP.DataSource = dtvw
        ChartDP.DataBind()

    End Sub

    ''' <summary>
    ''' Lists accounts with O_Sub 0 and O_Kind 1 or 2, with their net Bed - Bes. The left join keeps
    ''' accounts that have no SanadITM lines; their NULL Mab1 converts to "", so Mab stays ''. A
    ''' positive net is formatted with one side suffix. A negative net is negated and given the
    ''' other suffix. Zero leaves Mab ''. For example, Mab1 -2500 becomes 2500, formatted by
    ''' Float2Money.
    ''' </summary>
    Private Sub WriteAccountSummary()
        Dim dta As New DataTable("Account")

        Dim da As New SqlClient.SqlDataAdapter("Select O_ACC, O_Name, Sum(Bed-Bes) As Mab1, '' AS Mab  From Goroh Inner Join Onvan On GH_Code = O_Goroh Left Outer Join SanadITM On Acc = O_Acc  Where O_Sub = 0 and ( O_Kind = 2 Or O_Kind = 1 ) Group By O_ACC, O_Name Order By O_Name", DBYear)
        da.Fill(dta)

        Dim drw As DataRow
        For Each drw In dta.Rows
            If drw("Mab1").ToString() = "" Then

            Else
                drw("Mab1") = SetMoneyNumeric(drw("Mab1"))

                If CDbl(drw("Mab1")) > 0 Then
                    drw("Mab") = Float2Money(drw("Mab1").ToString()) & " بد"
                ElseIf CDbl(drw("Mab1")) < 0 Then
                    drw("Mab") = -1 * CDbl(drw("Mab1"))
                    drw("Mab") = Float2Money(drw("Mab")) & " بس"
                End If
            End If
        Next
        grdAccount.DataSource = dta
        ' Points the grid's first table style at the table name "Account" so that style applies to
        ' this table; the grid must already have a style at index 0.
        grdAccount.TableStyles(0).MappingName = dta.TableName
    End Sub

    ''' <summary>
    ''' Clears the note box, then loads the NoteBook rows for the date that are shared (User -1) or
    ''' belong to the logged-in user. Notes are joined with vbCr and prefixed with the full date
    ''' when any exist. Substring(2, 8) drops the first two characters, so a "yyyy/mm/dd" value is
    ''' matched as "yy/mm/dd". lblToday always shows today, whatever date is passed in.
    ''' </summary>
    Private Sub WriteTodayInfo(ByVal dat As String)
        txtTodayNote.Text = ""
        Dim date_s As String = dat.Substring(2, 8)
        Try
            lblToday.Text = "امروز: " & clsGeneralModule.DateTime()

            Dim da As New SqlClient.SqlDataAdapter("Select * From NoteBook" & _
             " Where Date = @Date and [User] In ( -1, @User)", DBBase)
            da.SelectCommand.Parameters.AddWithValue("@Date", date_s)
            da.SelectCommand.Parameters.AddWithValue("@User", sysLogin.UserID)
            Dim dta As New DataTable
            da.Fill(dta)
            Dim drw As DataRow
            For Each drw In dta.Rows
                If txtTodayNote.Text <> "" Then
                    txtTodayNote.Text &= vbCr
                End If
                txtTodayNote.Text += drw("Note")
            Next
            If txtTodayNote.Text <> "" Then txtTodayNote.Text = dat & "      " & txtTodayNote.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marks every key press as handled, so the user cannot type into the note box and it acts as
    ''' read-only from the keyboard.
    ''' </summary>
    Private Sub txtTodayNote_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTodayNote.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Hit-tests the pointer against the bounds of lblNext and lblPreview, edges included. It shows
    ''' the hand cursor over either one. The 0/1 integers combined with And and Or act as logical
    ''' tests; for example, X inside but Y outside gives 1 And 0 = 0.
    ''' </summary>
    Private Sub lblReminder_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblReminder.MouseMove
        Dim isNextX As Integer = If(e.X >= lblNext.Location.X And e.X <= lblNext.Location.X + lblNext.Width, 1, 0)
        Dim isNextY As Integer = If(e.Y >= lblNext.Location.Y And e.Y <= lblNext.Location.Y + lblNext.Height, 1, 0)
        Dim isNext As Integer = isNextX And isNextY

        Dim isPreviewX As Integer = If(e.X >= lblPreview.Location.X And e.X <= lblPreview.Location.X + lblPreview.Width, 1, 0)
        Dim isPreviewY As Integer = If(e.Y >= lblPreview.Location.Y And e.Y <= lblPreview.Location.Y + lblPreview.Height, 1, 0)
        Dim isPreview As Integer = isPreviewX And isPreviewY

        If (isPreview Or isNext) > 0 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' The EventArgs is treated as MouseEventArgs to get the click position. Next is tested first,
    ''' so a point inside both areas counts as Next, and a point outside both does nothing.
    ''' </summary>
    Private Sub lblReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReminder.Click
        Dim m As MouseEventArgs = e

        Dim isNextX As Integer = If(m.X >= lblNext.Location.X And m.X <= lblNext.Location.X + lblNext.Width, 1, 0)
        Dim isNextY As Integer = If(m.Y >= lblNext.Location.Y And m.Y <= lblNext.Location.Y + lblNext.Height, 1, 0)
        Dim isNext As Integer = isNextX And isNextY
        If isNext > 0 Then
            ShowReminderInfo("Next")
        Else
            Dim isPreviewX As Integer = If(m.X >= lblPreview.Location.X And m.X <= lblPreview.Location.X + lblPreview.Width, 1, 0)
            Dim isPreviewY As Integer = If(m.Y >= lblPreview.Location.Y And m.Y <= lblPreview.Location.Y + lblPreview.Height, 1, 0)
            Dim isPreview As Integer = isPreviewX And isPreviewY

            If isPreview > 0 Then
                ShowReminderInfo("Preview")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves inDate one day forward or back. It converts to DateTime with ShToMi, adds or subtracts
    ''' a day, and converts back with MiToSh, keeping 10 characters. The label shows the today
    ''' caption only when inDate equals today. The date-filtered checks then re-run; CheckMoghayerat
    ''' is left out, and its queries take no date. Any other btn value keeps the date but still
    ''' refreshes the label and the tree.
    ''' </summary>
    Private Sub ShowReminderInfo(ByVal btn As String)

        Dim date_mi As DateTime
        Dim prc As New Globalization.PersianCalendar

        If btn = "Next" Then
            date_mi = ShToMi(inDate).AddDays(1)
            inDate = MiToSh(date_mi.Year, date_mi.Month, date_mi.Day).Substring(0, 10)
            WriteTodayInfo(inDate)
        ElseIf btn = "Preview" Then
            date_mi = ShToMi(inDate).AddDays(-1)
            inDate = MiToSh(date_mi.Year, date_mi.Month, date_mi.Day).Substring(0, 10)
            WriteTodayInfo(inDate)
        End If

        If inDate = sysInfo.today.Substring(0, 10) Then
            lblReminder.Text = "<         یادآوری های امروز        >"
        Else
            lblReminder.Text = "<             " & inDate & "             >"
        End If

        CheckPardakhti(trvTodayReminder.Nodes.Item("ndCheckP"))
        CheckDaryafti(trvTodayReminder.Nodes.Item("ndCheckD"))
        CheckSefaresh(trvTodayReminder.Nodes.Item("ndSefaresh"))
        CheckEmp(trvTodayReminder.Nodes.Item("ndEmp"))
    End Sub

    ''' <summary>
    ''' Opens a help topic from the HelpURL file instead of printing.
    ''' </summary>
    Public Overrides Sub btnPrint_Click()
        Help.ShowHelp(Me, HelpURL, "URL/اطلاعات%20مديريت/گزارش%20عملکرد.htm")
    End Sub

    Private Sub trvTodayReminder_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvTodayReminder.AfterSelect

    End Sub

    Private Sub lblAlmas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAlmas.Click

    End Sub

    Private Sub CustomLabel5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomLabel5.Click

    End Sub

    Private Sub lblNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNext.Click

    End Sub

    ''' <summary>
    ''' On each tick, every stored root index above 1 switches between Red and Black, so those roots
    ''' blink at the timer's interval. A root that starts in any other color turns Red first. Each
    ''' stored index must still point at an existing root, or the indexer throws.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If indexAn > 1 Then
            If trvTodayReminder.Nodes(indexAn).ForeColor = Color.Red Then
                trvTodayReminder.Nodes(indexAn).ForeColor = Color.Black
            Else
                trvTodayReminder.Nodes(indexAn).ForeColor = Color.Red
            End If
        End If

        If indexkh > 1 Then
            If trvTodayReminder.Nodes(indexkh).ForeColor = Color.Red Then
                trvTodayReminder.Nodes(indexkh).ForeColor = Color.Black
            Else
                trvTodayReminder.Nodes(indexkh).ForeColor = Color.Red
            End If
        End If

        If indexh > 1 Then
            If trvTodayReminder.Nodes(indexh).ForeColor = Color.Red Then
                trvTodayReminder.Nodes(indexh).ForeColor = Color.Black
            Else
                trvTodayReminder.Nodes(indexh).ForeColor = Color.Red
            End If
        End If

        If indexs > 1 Then
            If trvTodayReminder.Nodes(indexs).ForeColor = Color.Red Then
                trvTodayReminder.Nodes(indexs).ForeColor = Color.Black
            Else
                trvTodayReminder.Nodes(indexs).ForeColor = Color.Red
            End If
        End If

        If indexPe > 1 Then
            If trvTodayReminder.Nodes(indexPe).ForeColor = Color.Red Then
                trvTodayReminder.Nodes(indexPe).ForeColor = Color.Black
            Else
                trvTodayReminder.Nodes(indexPe).ForeColor = Color.Red
            End If
        End If
    End Sub

End Class
