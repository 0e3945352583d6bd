''' <summary>
''' فهرست انتخاب کالا (یا گروه کالا)
''' </summary>
Public Class dlgStrMenuKala
    Inherits dlgMenu

    ''' <summary>
    ''' Only Kala, K_Grp and Tolidi pick distinct queries; every other member equals Kala, so
    ''' passing any of them lists goods like Kala does.
    ''' </summary>
    Public Enum BankName As Integer
        Kala = 0
        K_Grp = 1
        Tolidi = 2

        ALBaraBartar = Kala
        bankKala = Kala
        CodeKala = Kala
        Kala_Karkerd = Kala
        KalaAll = Kala
        KalaName = Kala
        Name = Kala
        none = Kala
        tbl_Kala = Kala
    End Enum

    ''' <summary>
    ''' Filter: کد گروه کالا ("" همه گروه ها)
    ''' </summary>
    Public Sub New(ByVal Bank As BankName, ByVal Filter As String, ByVal Mode As Integer, ByVal Target As Object)
        MyBase.New()
        Dim dt As DataTable
        ' Each branch sets the dialog caption and builds a Code/Title table, which ShowMenu then
        ' shows keyed on Code for Target.
        Select Case Bank
            Case BankName.K_Grp
                dt = Fill("Select GK_Code As Code, GK_Name As Title From GorohK", DBYear)
                Me.Text = "گروه کالا"
            Case BankName.Tolidi
                ' Only goods whose code appears as T_Kala in KalaT are listed.
                dt = Fill("Select K_Code As Code, K_Name As Title From Kala Where K_Code In (Select T_Kala From KalaT)", DBYear)
                Me.Text = "کالاهای تولیدی"
            Case Else
                ' Filter is trimmed first, so a blank or whitespace-only group code lists every
                ' good; Mode is not read here.
                If Filter Is Nothing OrElse Filter.Trim = "" Then
                    dt = Fill("Select K_Code As Code, K_Name As Title From Kala", DBYear)
                Else
                    dt = Fill("Select K_Code As Code, K_Name As Title From Kala Where K_Goroh = @Goroh", DBYear, "@Goroh", Filter.Trim)
                End If
                Me.Text = "کالا"
        End Select
        ShowMenu(dt, "Code", Target)
    End Sub

    Public Sub New(ByVal Bank As BankName, ByVal Target As Object)
        Me.New(Bank, "", 0, Target)
    End Sub

    Public Sub New(ByVal Target As Object)
        Me.New(BankName.Kala, "", 0, Target)
    End Sub

End Class
