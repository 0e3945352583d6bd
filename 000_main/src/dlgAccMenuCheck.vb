''' <summary>
''' فهرست انتخاب چک (جدول [Check] سال مالی)
''' </summary>
Public Class dlgAccMenuCheck
    Inherits dlgMenu

    ''' <summary>
    ''' Filter: نوع های چک (C_Kind) جدا شده با کاما؛ "" همه چک ها
    ''' </summary>
    Public Sub New(ByVal Filter As String, ByVal Target As Object)
        MyBase.New()
        Dim sql As String = "Select C_Check As Code, IsNull(C_Name, '') + ' - ' + IsNull(C_DateC, '') + ' - ' + Cast(C_Mab As nvarchar(30)) As Title From [Check]"
        Dim kinds As New System.Text.StringBuilder
        For Each p As String In Filter.Split(","c)
            Dim n As Integer
            If Integer.TryParse(p.Trim, n) Then
                If kinds.Length > 0 Then kinds.Append(", ")
                kinds.Append(n)
            End If
        Next
        If kinds.Length > 0 Then sql &= " Where C_Kind In (" & kinds.ToString & ")"
        Me.Text = "چک"
        ShowMenu(Fill(sql, DBYear), "Code", Target)
    End Sub

    Public Sub New(ByVal Target As Object)
        Me.New("", Target)
    End Sub

End Class
