''' <summary>
''' گردش دوره ای (ماهانه) یک کالا: خرید، فروش و برگشت ها در هر ماه سال مالی.
''' </summary>
Public Class misPrsnKalaPriod
    Inherits clsDocView

    Public Enum frmName As Integer
        Mojodi = 0
    End Enum

    Private mName As frmName

    Public Sub New(ByVal Name As frmName, ByVal Kala As Object)
        MyBase.New()
        mName = Name
        Me.Text = "گردش ماهانه کالا"
        ' The header shows the good's stock over all warehouses (-1) with no end date. Detail rows
        ' group invoice lines by characters 6–7 of F_Date, the month of a yyyy/mm/dd date, so
        ' 1403/05/12 counts in month 05. F_Kind 1, 6, 10 and 14 feed the four quantity columns;
        ' other kinds add zero to each.
        LoadDocument("Select K_Code As 'کد کالا', K_Name As 'نام کالا', dbo.GetMojodi(K_Code, -1, '____/__/__') As 'موجودی' From Kala Where K_Code = @Kala", _
                     "Select SubString(F_Date, 6, 2) As 'ماه', " & _
                     " Sum(Case When F_Kind = 1 Then FK_Num Else 0 End) As 'خرید', " & _
                     " Sum(Case When F_Kind = 6 Then FK_Num Else 0 End) As 'برگشت از فروش', " & _
                     " Sum(Case When F_Kind = 10 Then FK_Num Else 0 End) As 'فروش', " & _
                     " Sum(Case When F_Kind = 14 Then FK_Num Else 0 End) As 'برگشت از خرید' " & _
                     " From Factor1 Inner Join Factor2 On FK_Factor = F_Factor Where FK_Kala = @Kala " & _
                     " Group By SubString(F_Date, 6, 2) Order By SubString(F_Date, 6, 2)", _
                     "@Kala", Kala)
    End Sub

End Class
