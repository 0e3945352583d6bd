' Builds a two-series comparison chart whose content is chosen by the frmName value given to the
' constructor. On load, a Select Case runs one of five SetData routines; each builds a SQL query
' on DBYear, fills a DataSet and binds the rows to Chart1, where series 0 plots the SumBed column
' and series 1 plots SumBes against Name. WhereClause adds an optional date filter through the
' @DateFrom and @DateTo parameters. The date, item-code, popup and season-combo handlers rerun the
' routine that matches mformName, so the chart follows the filter controls.
Imports الماس

Public Class misAccChart
    ''' <summary>
    ''' Values run from 0 to 4 in this order; misAccChart_Load matches them by integer literal and
    ''' WhereClause tests 2 and 3 directly, so reordering members changes which query and which date
    ''' column each mode uses.
    ''' </summary>
    Public Enum frmName
        GrpHsab
        Hsab
        GrpKala
        ForoshKala
        ForoshPishbini
    End Enum
    ''' <summary>
    ''' Set once in the constructor before InitializeComponent; the load routine, WhereClause and
    ''' every refresh handler read it to pick the query.
    ''' </summary>
    Public mformName As frmName
    Public Sub New(ByVal formName As frmName)
        mformName = formName
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub misAccChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Case 0 to 4 follow the enum order: GrpHsab, Hsab, GrpKala, ForoshKala, ForoshPishbini.
        Select Case mformName
            Case 0 'نمودار میزان گردش گروه ها
                SetDataGrpHsab()
                Me.Text = "نمودار میزان گردش گروه ها"
                Chart1.Titles(0).Text = Me.Text
            Case 1 'نمودار میزان گردش حسابها
                SetDataHsab()
                Me.Text = "نمودار میزان گردش حسابها"
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).Color = Color.FromArgb(220, 241, 185, 168)
                Chart1.Series(1).Color = Color.FromArgb(220, 120, 147, 190)
            Case 2 'مقایسه مقدار خرید و فروش گروه کالا
                SetDataGrpKala()
                Me.Text = "مقایسه خرید و فروش گروه کالا"
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).Color = Color.Tomato
                Chart1.Series(0).BorderColor = Color.Maroon
                Chart1.Series(1).Color = Color.LightSlateGray
                Chart1.Series(1).BorderColor = Color.Black
                Chart1.Series(0).LegendText = "خرید کالا"
                Chart1.Series(1).LegendText = "فروش کالا"
            Case 3 'مقایسه مقدار خرید و فروش کالا
                ' Modes 3 and 4 can return one row per item, so the x axis shows a window 35 units
                ' wide with a scrollbar instead of squeezing every bar in.
                Chart1.ChartAreas(0).AxisX.View.Size = 35
                Chart1.ChartAreas(0).AxisX.TitleFont = New Font("Tahoma", 9, FontStyle.Regular)
                Chart1.ChartAreas(0).AxisX.ScrollBar.LineColor = Color.Black
                SetDataForoshKala()
                Me.Text = "مقایسه خرید و فروش کالا"
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).Color = Color.Tomato
                Chart1.Series(0).BorderColor = Color.Maroon
                Chart1.Series(1).Color = Color.LightSlateGray
                Chart1.Series(0).LegendText = "خرید کالا"
                Chart1.Series(1).LegendText = "فروش کالا"
                GroupBox2.Visible = True
            Case 4 'مقایسه مقدار فروش و پیش بینی
                Chart1.ChartAreas(0).AxisX.View.Size = 35
                Chart1.ChartAreas(0).AxisX.TitleFont = New Font("Tahoma", 9, FontStyle.Regular)
                Chart1.ChartAreas(0).AxisX.ScrollBar.LineColor = Color.Black

                ' This first call uses whatever cmbFsl holds at this point; an index other than 0
                ' to 2, including -1, falls into the last season branch of the query.
                SetDataForoshPishbini()
                Me.Text = "مقایسه فروش و پیش بینی"
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).Color = Color.Tomato
                Chart1.Series(0).BorderColor = Color.Maroon
                Chart1.Series(1).Color = Color.LightSlateGray
                Chart1.Series(0).LegendText = "مقدار فروش"
                Chart1.Series(1).LegendText = "مقدار پیش بینی"
                GroupBox1.Visible = False
                GroupBox2.Visible = True
                GroupBox3.Visible = True
                ' Changing the index raises cmbFsl_SelectedIndexChanged, which queries again with
                ' the first season.
                cmbFsl.SelectedIndex = 0
        End Select
        ' Every SetData query aliases its output columns Name, SumBed and SumBes, so these
        ' bindings suit every mode.
        Chart1.Series(0).ValueMemberX = "Name"
        Chart1.Series(0).ValueMembersY = "SumBed"
        Chart1.Series(1).ValueMemberX = "Name"
        Chart1.Series(1).ValueMembersY = "SumBes"
        Me.WindowState = FormWindowState.Maximized
    End Sub


    Private Sub SetDataGrpHsab()
        UseWaitCursor = True

        ' The Sanad join goes into the SQL only together with a non-empty filter, and the filter
        ' text follows the join.
        Dim Where As String = WhereClause()
        Dim ds As New DataSet, dr As DataRow
        ' Net Bed-Bes is summed per GH_Code and cast to bigint; SumBes starts as a zero
        ' placeholder that the loop below fills.
        Dim ada As New SqlClient.SqlDataAdapter("Select GH_Name As Name, CAST(Sum(Bed-Bes) AS bigint) As SumBed, Cast(0 As bigint) As SumBes  From SanadITM Inner Join Onvan On Acc = O_Acc Inner Join Goroh On GH_Code = O_Goroh " & IIf(Where = "", "", " Left Outer Join Sanad On Sanad.S_Sanad = SanadITM.S_Sanad " & Where) & " Group By GH_Code, GH_Name Order By GH_Name ", DBYear)
        ' Both parameters are added even when WhereClause leaves one or both out of the query
        ' text.
        ada.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        ada.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        ada.Fill(ds)
        ' A negative net moves to SumBes as a positive value, so each row draws a bar on only one
        ' series: a net of -500 becomes SumBed 0 and SumBes 500. A zero net leaves both columns at
        ' 0.
        For Each dr In ds.Tables(0).Rows
            If dr(1) < 0 Then
                dr(2) = -dr(1)
                dr(1) = 0
            End If
        Next
        Chart1.DataSource = ds.Tables(0)
        Chart1.DataBind()
        UseWaitCursor = False
    End Sub
    Private Sub SetDataHsab()
        UseWaitCursor = True

        Dim Where As String = WhereClause()
        Dim ds As New DataSet, dr As DataRow
        ' Acc values that share their first LenOfCode(2) characters are summed together and named
        ' from the Onvan row whose O_Acc equals that prefix; the rows are ordered by the prefix,
        ' not by name.
        Dim ada As New SqlClient.SqlDataAdapter("Select O_Name As Name, CAST(Sum(Bed-Bes) AS bigint) As SumBed, Cast(0 As bigint) As SumBes  From SanadITM Inner Join Onvan On O_Acc = SubString(Acc, 1, " & LenOfCode(2) & ") " & IIf(Where = "", "", " Left Outer Join Sanad On Sanad.S_Sanad = SanadITM.S_Sanad " & Where) & " Group By SubString(Acc, 1, " & LenOfCode(2) & "), O_Name Order By SubString(Acc, 1, " & LenOfCode(2) & ") ", DBYear)
        ada.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        ada.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        ada.Fill(ds)
        For Each dr In ds.Tables(0).Rows
            If dr(1) < 0 Then
                dr(2) = -dr(1)
                dr(1) = 0
            End If
        Next
        Chart1.DataSource = ds.Tables(0)
        Chart1.DataBind()
        UseWaitCursor = False
    End Sub

    Private Sub SetDataGrpKala()
        UseWaitCursor = True

        Dim Where As String = WhereClause()
        Dim ds As New DataSet, dv As DataView
        ' Each GorohK row gets two correlated subqueries that sum FK_Mab*FK_Num, with F_Kind 1 for
        ' SumBed and F_Kind 10 for SumBes. The date filter is joined on by replacing its leading
        ' Where with And.
        Dim ada As New SqlClient.SqlDataAdapter("Select GK_Name As Name, " & _
                                                " (Select Sum(FK_Mab*FK_Num) From Kala Inner Join Factor2 On FK_Kala = K_Code Inner Join Factor1 On F_Factor = FK_Factor " & _
                                                "	  Where F_Kind = 1 and K_Goroh = GK_Code " & IIf(Where = "", "", Where.Replace("Where", "And")) & " ) As SumBed," & _
                                                " (Select Sum(FK_Mab*FK_Num) From Kala Inner Join Factor2 On FK_Kala = K_Code Inner Join Factor1 On F_Factor = FK_Factor " & _
                                                " 	 Where F_Kind = 10 and K_Goroh = GK_Code " & IIf(Where = "", "", Where.Replace("Where", "And")) & ") As SumBes " & _
                                                " From GorohK Order By Name", DBYear)
        ada.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        ada.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        ada.Fill(ds)
        dv = ds.Tables(0).DefaultView
        ' A subquery with no matching rows returns NULL, so groups with neither kind of row are
        ' hidden, while a group with only one kind still shows.
        dv.RowFilter = "Not ( SumBed is Null ) Or Not ( SumBes is Null ) "
        Chart1.DataSource = dv
        Chart1.DataBind()
        UseWaitCursor = False
    End Sub
    Private Sub SetDataForoshKala()
        UseWaitCursor = True
        Dim Where As String = WhereClause()
        ' Each item bound ends in " and ", and the Substring below removes the last five
        ' characters. With both boxes empty, "Where" is cut to nothing. With only txtKala1 set,
        ' "Where K_Code >= @Kala1 and " becomes "Where K_Code >= @Kala1".
        Dim KalaWhere As String = "Where" & IIf(Not txtKala1.Text = "", " K_Code >= @Kala1 and ", "") & IIf(Not txtKala2.Text = "", " K_Code <= @Kala2 and ", "")

        Dim ds As New DataSet, dv As DataView
        ' K1 is the outer item row; the subqueries' Kala rows are tied to it by K1.K_Code =
        ' Kala.K_Code, so each bar sums one item.
        Dim ada As New SqlClient.SqlDataAdapter("Select K_Name As Name, " & _
                                                " (Select Sum(FK_Mab*FK_Num) From Kala Inner Join Factor2 On FK_Kala = K_Code Inner Join Factor1 On F_Factor = FK_Factor " & _
                                                "	  Where F_Kind = 1 and K1.K_Code = Kala.K_Code " & IIf(Where = "", "", Where.Replace("Where", "And")) & " ) As SumBed," & _
                                                " (Select Sum(FK_Mab*FK_Num) From Kala Inner Join Factor2 On FK_Kala = K_Code Inner Join Factor1 On F_Factor = FK_Factor " & _
                                                " 	 Where F_Kind = 10 and K1.K_Code = Kala.K_Code " & IIf(Where = "", "", Where.Replace("Where", "And")) & ") As SumBes " & _
                                                " From Kala As K1 " & KalaWhere.Substring(0, KalaWhere.Length - 5) & " Order By Name", DBYear)
        ada.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        ada.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        ' Val turns an empty box into 0; the parameter is still sent even though KalaWhere then
        ' leaves it out of the query.
        ada.SelectCommand.Parameters.AddWithValue("@Kala1", Val(txtKala1.Text))
        ada.SelectCommand.Parameters.AddWithValue("@Kala2", Val(txtKala2.Text))
        ada.Fill(ds)
        dv = ds.Tables(0).DefaultView
        dv.RowFilter = "Not ( SumBed is Null ) Or Not ( SumBes is Null ) "
        Chart1.DataSource = dv
        Chart1.DataBind()
        UseWaitCursor = False
    End Sub
    Private Sub SetDataForoshPishbini()
        UseWaitCursor = True
        ' No Where prefix here, because the query already has one for the forecast test; removing
        ' four characters drops the final "and " and leaves the condition that comes before it.
        Dim KalaWhere As String = IIf(Not txtKala1.Text = "", " K_Code >= @Kala1 and ", "") & IIf(Not txtKala2.Text = "", " K_Code <= @Kala2 and ", "")
        If Not KalaWhere = "" Then
            KalaWhere = KalaWhere.Substring(0, KalaWhere.Length - 4)
        End If
        Dim ds As New DataSet, dv As DataView
        ' Season index 0 to 3 selects months 01-03, 04-06, 07-09 or 10-12 and the forecast, the sum
        ' of that season's three K_FMonthN. Any other index falls into the last branch.
        Dim Pishbini As String = IIf(cmbFsl.SelectedIndex = 0, "(K_FMonth1 + K_FMonth2 + K_FMonth3)", IIf(cmbFsl.SelectedIndex = 1, "(K_FMonth4 + K_FMonth5 + K_FMonth6)", IIf(cmbFsl.SelectedIndex = 2, "(K_FMonth7 + K_FMonth8 + K_FMonth9)", "(K_FMonth10 + K_FMonth11 + K_FMonth12)")))
        ' The month is read from characters 6-7 of F_Date, the "____/__/__" layout. Two-digit
        ' zero-padded months compare correctly as strings.
        Dim ada As New SqlClient.SqlDataAdapter("Select K_Name As Name, " & _
         " (Select Sum(FK_Num) From Kala Join Factor2 On FK_Kala = K_Code Join Factor1 On F_Factor = FK_Factor  " & _
         "	 Where F_Kind = 10 and K1.K_Code = Kala.K_Code " & _
         "              and SubString(F_Date, 6, 2) >= " & IIf(cmbFsl.SelectedIndex = 0, "'01'", IIf(cmbFsl.SelectedIndex = 1, "'04'", IIf(cmbFsl.SelectedIndex = 2, "'07'", "'10'"))) & _
         "             and SubString(F_Date, 6, 2) <= " & IIf(cmbFsl.SelectedIndex = 0, "'03'", IIf(cmbFsl.SelectedIndex = 1, "'06'", IIf(cmbFsl.SelectedIndex = 2, "'09'", "'12'"))) & _
         ") AS SumBed, " & _
         Pishbini & _
         " As SumBes" & _
         " From Kala As K1 " & _
         " Where " & Pishbini & " <> 0 " & _
         IIf(KalaWhere = "", "", " and " & KalaWhere) & _
         " Order By Name", DBYear)
        ' Only the item bounds are bound, because this mode never calls WhereClause and so has no
        ' date filter.
        ada.SelectCommand.Parameters.AddWithValue("@Kala1", Val(txtKala1.Text))
        ada.SelectCommand.Parameters.AddWithValue("@Kala2", Val(txtKala2.Text))

        ada.Fill(ds)
        dv = ds.Tables(0).DefaultView
        ' SumBes comes from a column expression, not a subquery. The query keeps only items whose
        ' forecast sum is non-zero, so rows with no F_Kind 10 quantity in the season still show
        ' their forecast.
        dv.RowFilter = "Not ( SumBed is Null ) Or Not ( SumBes is Null ) "
        Chart1.DataSource = dv
        Chart1.DataBind()
        UseWaitCursor = False
    End Sub


    Private Function WhereClause() As String
        Dim Where As String = ""
        If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then
            Where = " Where " & IIf(mformName = 2, "F_Date", IIf(mformName = 3, "F_Date", "S_Date")) & " >= @DateFrom and "
        End If
        If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then
            If Where = "" Then
                Where = " Where " & IIf(mformName = 2, "F_Date", IIf(mformName = 3, "F_Date", "S_Date")) & " <= @DateTo and "
            Else
                Where &= IIf(mformName = 2, "F_Date", IIf(mformName = 3, "F_Date", "S_Date")) & " <= @DateTo and "
            End If
        End If
        If Where <> "" Then
            Where = Where.Substring(0, Where.Length - 4)
        End If
        Return Where
    End Function


    Private Sub txtDateFrom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateFrom.TextChanged
        ' Partly typed dates are skipped. A complete date or a fully blank mask triggers a
        ' refresh, and the blank mask runs the query without that bound.
        If InStr(txtDateFrom.Text, "_") = 0 Or txtDateFrom.Text = "____/__/__" Then
            ' Modes 0, 2 and 3 have their own branch; every other mode falls to the last branch.
            If mformName = frmName.GrpHsab Then
                SetDataGrpHsab()
            ElseIf mformName = frmName.GrpKala Then
                SetDataGrpKala()
            ElseIf mformName = frmName.ForoshKala Then
                SetDataForoshKala()
            Else
                SetDataHsab()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same completeness test and dispatch as txtDateFrom_TextChanged.
    ''' </summary>
    Private Sub txtDateTo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateTo.TextChanged
        If InStr(txtDateTo.Text, "_") = 0 Or txtDateTo.Text = "____/__/__" Then
            If mformName = frmName.GrpHsab Then
                SetDataGrpHsab()
            ElseIf mformName = frmName.GrpKala Then
                SetDataGrpKala()
            ElseIf mformName = frmName.ForoshKala Then
                SetDataForoshKala()
            Else
                SetDataHsab()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also runs when misAccChart_Load sets the first season.
    ''' </summary>
    Private Sub cmbFsl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFsl.SelectedIndexChanged
        SetDataForoshPishbini()
    End Sub

    ''' <summary>
    ''' WithEvents lets PopupMenuKala_Closed attach to each new dialog assigned here.
    ''' </summary>
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private Sub txt_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala2.DropDown, txtKala1.DropDown
        ' The combo that opened the list goes in as the last argument; the Closed handler casts
        ' its sender to a PopupComboBox and uses that control's Name to decide which pair of boxes
        ' to fill.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, "", 0, sender)
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        Select Case CType(sender, Component_Library.PopupComboBox).Name
            Case "txtKala1"
                ' An empty returnTitle means nothing was picked, so the boxes keep their values,
                ' but the dialog is still disposed.
                If PopupMenuKala.returnTitle <> "" Then
                    txtKala1.Text = PopupMenuKala.returnCode
                    txtKalaName1.Text = PopupMenuKala.returnTitle
                    ' The chart refreshes only in modes 3 and 4, the ones that filter by item
                    ' code.
                    If mformName = frmName.ForoshKala Then SetDataForoshKala() Else If mformName = frmName.ForoshPishbini Then SetDataForoshPishbini()
                End If
                PopupMenuKala.Dispose()
            Case "txtKala2"
                If PopupMenuKala.returnTitle <> "" Then
                    txtKala2.Text = PopupMenuKala.returnCode
                    txtKalaName2.Text = PopupMenuKala.returnTitle
                    If mformName = frmName.ForoshKala Then SetDataForoshKala() Else If mformName = frmName.ForoshPishbini Then SetDataForoshPishbini()
                End If
                PopupMenuKala.Dispose()
        End Select
    End Sub

    Private Sub txtKala1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala1.Leave
        If txtKala1.Text = "" Then
            txtKalaName1.Text = ""
        Else
            ' Only rows with K_Log = 1 give a name. ExecuteReader needs DBYear to be open already,
            ' unlike Fill, which opens a closed connection by itself.
            Dim comm As New SqlClient.SqlCommand("SELECT K_Name FROM Kala WHERE K_Log = 1 and K_code = @Code", DBYear)
            comm.Parameters.AddWithValue("@Code", txtKala1.Text)
            Dim dr As SqlClient.SqlDataReader = comm.ExecuteReader
            ' If no row matches, Read returns False and dr(0) throws; the empty Catch leaves the
            ' name box blank, which was set just before.
            Try
                txtKalaName1.Text = ""
                dr.Read()
                txtKalaName1.Text = CStr(dr(0))
            Catch
            End Try
            ' The reader must be closed before the refresh below, because the connection cannot
            ' run another query while a reader is still open on it.
            dr.Close()
        End If
        ' The query runs again on every Leave, even when the code text has not changed.
        If mformName = frmName.ForoshKala Then SetDataForoshKala() Else If mformName = frmName.ForoshPishbini Then SetDataForoshPishbini()
    End Sub
    ''' <summary>
    ''' Same lookup and refresh as txtKala1_Leave, for the upper bound.
    ''' </summary>
    Private Sub txtKala2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala2.Leave
        If txtKala2.Text = "" Then
            txtKalaName2.Text = ""
        Else
            Dim comm As New SqlClient.SqlCommand("SELECT K_Name FROM Kala WHERE K_Log = 1 and K_code = @Code", DBYear)
            comm.Parameters.AddWithValue("@Code", txtKala2.Text)
            Dim dr As SqlClient.SqlDataReader = comm.ExecuteReader
            Try
                txtKalaName2.Text = ""
                dr.Read()
                txtKalaName2.Text = CStr(dr(0))
            Catch
            End Try
            dr.Close()
        End If
        If mformName = frmName.ForoshKala Then SetDataForoshKala() Else If mformName = frmName.ForoshPishbini Then SetDataForoshPishbini()
    End Sub

End Class
