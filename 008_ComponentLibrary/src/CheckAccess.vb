Module CheckAccess
    Public Function Check() As Boolean
        Dim str As String

        ' Only listed product names reach the registry check. Garratia passes without it, and any
        ' other name fails.
        Select Case Application.ProductName
            Case "الماس"
                str = "+2053;87:@B?AEHM"
            Case "الماس2"
                str = "+20313:<9=@EADJL"
            Case "Garratia"

                Return True
            Case Else
                Return False

        End Select
        Dim registry As New RegistryClient.RegistryClient(str)
        Return registry.FunR1
    End Function
End Module
