''' <summary>
''' Module with one public procedure, Check, whose body runs no statements.
''' </summary>
Module CheckAccess

    Public Sub Check()

    End Sub

End Module
