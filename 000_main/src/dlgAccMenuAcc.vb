''' <summary>
''' فهرست انتخاب حساب (جدول عنوان حساب ها: Onvan). سطح حساب با طول کد: 2 کل، 4 معین، 8 تفصیلی؛
''' صفر یعنی حساب های بدون زیرحساب (O_Sub = '0').
''' </summary>
Public Class dlgAccMenuAcc
    Inherits dlgMenu

    ''' <summary>
    ''' همه به جدول حساب های سال مالی اشاره می کنند.
    ''' </summary>
    Public Enum BankName As Integer
        Onvan = 0
        Acc = Onvan
        AccSanad = Onvan
        Accounting = Onvan
        Almas = Onvan
        An = Onvan
        Duty = Onvan
        Moein = Onvan
        Other = Onvan
        Personly = Onvan
        آرشيو = Onvan
        حقوق = Onvan
    End Enum

    ''' <summary>
    ''' Filter: برای سطح کل (یا بدون سطح) شماره گروه های حساب جدا شده با کاما؛ برای معین و تفصیلی
    ''' کد حساب بالاتر.
    ''' </summary>
    Public Sub New(ByVal Bank As BankName, ByVal Filter As String, ByVal Level As Integer, ByVal Target As Object)
        MyBase.New()
        Dim sql As String = "Select O_Acc As Code, O_Name As Title From Onvan Where "
        Dim dt As DataTable
        Select Case Level
            Case 2, 4, 8
                sql &= "Len(O_Acc) = " & Level
                If Level = 2 Then
                    If Filter <> "" Then sql &= " and O_Goroh In (" & GorohList(Filter) & ")"
                    dt = Fill(sql, DBYear)
                Else
                    sql &= " and O_Acc Like @Parent"
                    dt = Fill(sql, DBYear, "@Parent", Filter & "%")
                End If
            Case Else
                sql &= "O_Sub = '0'"
                If Filter <> "" Then sql &= " and O_Goroh In (" & GorohList(Filter) & ")"
                dt = Fill(sql, DBYear)
        End Select
        Me.Text = "حساب"
        ShowMenu(dt, "Code", Target)
    End Sub

    Public Sub New(ByVal Filter As String, ByVal Target As Object)
        Me.New(BankName.Onvan, Filter, 0, Target)
    End Sub

    ''' <summary>
    ''' فقط عددها از فهرست گروه ها گرفته می شوند.
    ''' </summary>
    Private Shared Function GorohList(ByVal Filter As String) As String
        Dim s As New System.Text.StringBuilder
        For Each p As String In Filter.Split(","c)
            Dim n As Integer
            If Integer.TryParse(p.Trim, n) Then
                If s.Length > 0 Then s.Append(", ")
                s.Append(n)
            End If
        Next
        Return IIf(s.Length = 0, "0", s.ToString)
    End Function

End Class
