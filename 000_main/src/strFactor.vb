''' <summary>
''' نمایش برگه انبار / فاکتور با شماره F_Factor ؛ نوع برگه همان F_Kind است.
''' </summary>
Public Class strFactor
    Inherits clsDocView

    Public Enum FactorKinds As Integer
        BuyFactor = 1
        Transfer = 2
        EditP = 3
        GhabzBarBargasht = 4
        Tolid = 5
        MorjoeSale = 6
        SaleFactor = 10
        Havale = 11
        EditM = 12
        HavaleMasraf = 13
        MorjoeKharid = 14
        amani = 15
        PishFactor = 20
        SefareshKharid = 21
    End Enum

    Private mKind As FactorKinds
    Private mF_Factor As Object

    Public Sub New(ByVal Kind As FactorKinds)
        MyBase.New()
        mKind = Kind
        Me.Text = KindName(Kind)
    End Sub

    Public Property F_Factor() As Object
        Get
            Return mF_Factor
        End Get
        Set(ByVal Value As Object)
            mF_Factor = Value
            LoadDocument("Select F_No As 'شماره', F_Date As 'تاریخ', M_Name As 'طرف حساب', F_Sanad As 'سند' From Factor1 Left Outer Join Moshtari On M_Code = F_Moshtari Where F_Factor = @Factor", _
                         "Select FK_Kala As 'کد کالا', K_Name As 'نام کالا', FK_Num As 'مقدار', FK_Mab As 'فی', FK_Num * FK_Mab As 'مبلغ' From Factor2 Left Outer Join Kala On K_Code = FK_Kala Where FK_Factor = @Factor", _
                         "@Factor", Value)
        End Set
    End Property

    Public Shared Function KindName(ByVal Kind As FactorKinds) As String
        Select Case Kind
            Case FactorKinds.BuyFactor : Return "فاکتور خرید"
            Case FactorKinds.Transfer : Return "رسید انتقال"
            Case FactorKinds.EditP : Return "رسید اصلاحی"
            Case FactorKinds.GhabzBarBargasht : Return "رسید برگشت"
            Case FactorKinds.Tolid : Return "رسید تولید"
            Case FactorKinds.MorjoeSale : Return "برگشت از فروش"
            Case FactorKinds.SaleFactor : Return "فاکتور فروش"
            Case FactorKinds.Havale : Return "حواله انتقال"
            Case FactorKinds.EditM : Return "حواله اصلاحی"
            Case FactorKinds.HavaleMasraf : Return "حواله مصرف"
            Case FactorKinds.MorjoeKharid : Return "برگشت از خرید"
            Case FactorKinds.amani : Return "حواله امانی"
            Case FactorKinds.PishFactor : Return "پیش فاکتور"
            Case FactorKinds.SefareshKharid : Return "سفارش خرید"
        End Select
        Return "برگه انبار"
    End Function

End Class
