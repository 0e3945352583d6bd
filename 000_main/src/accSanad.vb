''' <summary>
''' نمایش سند حسابداری با شماره S_Sanad
''' </summary>
Public Class accSanad
    Inherits clsDocView

    Private mS_Sanad As Object

    Public Sub New()
        MyBase.New()
        Me.Text = "سند حسابداری"
    End Sub

    Public Property S_Sanad() As Object
        Get
            Return mS_Sanad
        End Get
        Set(ByVal Value As Object)
            ' The setter stores the number and then immediately queries both header and items.
            ' Only after this assignment does the form show data. The one @Sanad pair feeds both
            ' queries. The left outer join keeps item rows whose account has no Onvan row; those
            ' rows show an empty account name.
            mS_Sanad = Value
            LoadDocument("Select S_Sanad As 'شماره سند', S_Date As 'تاریخ' From Sanad Where S_Sanad = @Sanad", _
                         "Select Radif As 'ردیف', Acc As 'کد حساب', O_Name As 'نام حساب', Sharh As 'شرح', Bed As 'بدهکار', Bes As 'بستانکار' From SanadITM Left Outer Join Onvan On O_Acc = Acc Where S_Sanad = @Sanad Order By Radif", _
                         "@Sanad", Value)
        End Set
    End Property

End Class
