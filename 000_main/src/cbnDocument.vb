''' <summary>
''' نمایش برگه نقد و بانک (Payment1 / Payment2) با شماره P_No و نوع P1_Kind
''' </summary>
Public Class cbnDocument
    Inherits clsDocView

    Private mP_No As Object
    Protected P1_Kind As Integer

    Public Property P_No() As Object
        Get
            Return mP_No
        End Get
        Set(ByVal Value As Object)
            mP_No = Value
            LoadDocument("Select P1_No As 'شماره', P1_Date As 'تاریخ', P1_Sanad As 'سند' From Payment1 Where P1_No = @No and P1_Kind = @Kind", _
                         "Select P2_Shrh As 'شرح', P2_Mab As 'مبلغ' From Payment2 Where P2_No = @No and P2_Kind = @Kind", _
                         "@No", Value, "@Kind", P1_Kind)
        End Set
    End Property

End Class

''' <summary>
''' دریافت (0) و پرداخت (1) نقدی
''' </summary>
Public Class cbnDP
    Inherits cbnDocument

    Public Sub New(ByVal Kind As Integer)
        MyBase.New()
        P1_Kind = IIf(Kind = 0, 1, 2)
        Me.Text = IIf(Kind = 0, "دریافت", "پرداخت")
    End Sub

End Class

''' <summary>
''' دریافت (0) و پرداخت (1) چک
''' </summary>
Public Class cbnCheckDP
    Inherits cbnDocument

    Public Sub New(ByVal Kind As Integer)
        MyBase.New()
        P1_Kind = IIf(Kind = 0, 4, 5)
        Me.Text = IIf(Kind = 0, "دریافت چک", "پرداخت چک")
    End Sub

End Class

''' <summary>
''' انتقال بین اشخاص (0)، بین حساب ها (1) و پرداخت چک های مدت دار (2)
''' </summary>
Public Class cbnEnteghal
    Inherits cbnDocument

    Public Sub New(ByVal Kind As Integer)
        MyBase.New()
        Select Case Kind
            Case 0
                P1_Kind = 3 : Me.Text = "انتقال بین اشخاص"
            Case 1
                P1_Kind = 6 : Me.Text = "انتقال بین حساب ها"
            Case Else
                P1_Kind = 8 : Me.Text = "پرداخت چک های مدت دار"
        End Select
    End Sub

End Class
