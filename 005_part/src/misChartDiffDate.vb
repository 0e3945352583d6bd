' Draws a twelve-month chart that compares two monthly totals, chosen by the enum value passed to
' the constructor. Load builds a table with one zeroed row per month and then calls one of two
' loaders. Each loader runs a two-query SQL batch against DBYear, writes the first result set into
' Sum1 and the second into Sum2 by month, and binds the chart. The rows must exist before a loader
' runs because it indexes them by month.
Option Strict On
Imports Dundas.Charting.WinControl
Imports Class_Library
Imports الماس

Public Class misChartDiffDate
    ''' <summary>
    ''' Set only in the constructor; Load reads it to pick the loader, titles and legends.
    ''' </summary>
    Public mformName As frmName
    ''' <summary>
    ''' Shared by Load and both loaders; row index 0 to 11 is month 1 to 12.
    ''' </summary>
    Private dt As New DataTable
    Sub New(ByVal formName As frmName)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        mformName = formName
    End Sub

    Private Sub misChartDiffDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add columns
        dt.Columns.Add("cMonth")
        ' Months with no matching query row keep the 0 set below.
        dt.Columns.Add("Sum1", GetType(Int64))
        dt.Columns.Add("Sum2", GetType(Int64))

        ' Add one row per month
        Dim row As DataRow
        For I As Integer = 0 To 11
            row = dt.NewRow
            row.Item(0) = clsDate.GetMonthName(CStr(I + 1))
            row.Item(1) = 0
            row.Item(2) = 0
            dt.Rows.Add(row)
        Next
        ' A value outside the two cases skips data loading, so the chart is never bound.
        Select Case mformName
            Case frmName.DaryaftPardakht
                SetDataDaryaftPardakht()
                Me.Text = "نمودار مقایسه اسناد دریافتی و پرداختی"
                ' The chart title copies the form caption set just above.
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).LegendText = "اسناد دریافتی"
                Chart1.Series(1).LegendText = "اسناد پرداختی"
            Case frmName.KharidForosh
                SetDataKharidForosh()
                Me.Text = "نمودار مقایسه خرید و فروش ماهیانه"
                Chart1.Titles(0).Text = Me.Text
                Chart1.Series(0).LegendText = "خرید"
                Chart1.Series(1).LegendText = "فروش"

                Chart1.Series(0).Color = Color.SteelBlue
                Chart1.Series(0).BackGradientEndColor = Color.MidnightBlue
                Chart1.Series(0).BackGradientType = GradientType.LeftRight


                Chart1.Series(1).Color = Color.Red
                Chart1.Series(1).BackGradientEndColor = Color.DarkRed
                Chart1.Series(1).BackGradientType = GradientType.LeftRight
        End Select
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub SetDataDaryaftPardakht()
        Me.UseWaitCursor = True
        Dim DS As New DataSet
        ' The one command holds two SELECT statements, so Fill creates two tables: Tables(0) for
        ' kind 1 and Tables(1) for kind 2.
        Dim da As New SqlClient.SqlDataAdapter("Select SubString(P1_Date, 1, 7), Sum(P1_Sum) " & _
                                               " From Payment1 Where P1_Kind = 1 Group By SubString(P1_Date, 1, 7) " & _
                                               " Select SubString(P1_Date, 1, 7), Sum(P1_Sum) " & _
                                               " From Payment1 Where P1_Kind = 2 Group By SubString(P1_Date, 1, 7)", DBYear)
        da.Fill(DS)
        Dim R As DataRow
        For Each R In DS.Tables(0).Rows
            ' SQL SubString from position 1 with length 7 returns the year and month of the
            ' date, one row per month. The two characters at index 5-6 must be a month from 01 to 12; "07" lands in
            ' row 6. Any other layout throws.
            dt.Rows(CInt(R.Item(0).ToString.Substring(5, 2)) - 1).Item(1) = R.Item(1)
        Next
        ' The second result set fills Sum2, the column after Sum1.
        For Each R In DS.Tables(1).Rows
            dt.Rows(CInt(R.Item(0).ToString.Substring(5, 2)) - 1).Item(2) = R.Item(1)
        Next

        ' Binding happens only after both columns are written, so the chart sees complete data.
        Chart1.DataSource = dt
        Chart1.DataBind()
        Me.UseWaitCursor = False
    End Sub


    Private Sub SetDataKharidForosh()
        Me.UseWaitCursor = True
        Dim DS As New DataSet
        ' Same two-table pattern as the other loader: kind 1 fills Sum1 and kind 10 fills Sum2.
        Dim da As New SqlClient.SqlDataAdapter("Select SubString(F_Date, 1, 7), Sum(F_Mab)" & _
                                               " From Factor1  " & _
                                               " Where F_Kind = 1 Group By SubString(F_Date, 1, 7) " & _
                                               " Select SubString(F_Date, 1, 7), Sum(F_Mab)" & _
                                               " From Factor1 " & _
                                               " Where F_Kind = 10 Group By SubString(F_Date, 1, 7) ", DBYear)
        da.Fill(DS)
        Dim R As DataRow
        For Each R In DS.Tables(0).Rows
            dt.Rows(CInt(R.Item(0).ToString.Substring(5, 2)) - 1).Item(1) = R.Item(1)
        Next
        For Each R In DS.Tables(1).Rows
            dt.Rows(CInt(R.Item(0).ToString.Substring(5, 2)) - 1).Item(2) = R.Item(1)
        Next

        Chart1.DataSource = dt
        Chart1.DataBind()
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' The numeric values match the order of the Load cases.
    ''' </summary>
    Public Enum frmName
        DaryaftPardakht = 0
        KharidForosh = 1
    End Enum
End Class
