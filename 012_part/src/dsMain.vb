Partial Public Class dsMain
End Class
