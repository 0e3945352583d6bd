''' <summary>
''' Returns true for one fixed product name and false for any product name not listed.
''' </summary>
Module CheckAccess

  Public Function Check() As Boolean

    Dim accessKey$

    Select Case Application.ProductName

      Case "الماس"
        accessKey = "+2053;87:@B?AEHM"
      Case "الماس2"
        accessKey = "+20313:<9=@EADJL"
      Case "Booali"
        Return True
      ' Unlisted product names are refused.
      Case Else
        Return False

    End Select

  End Function

End Module
