''' <summary>
''' Adds no members or handlers of its own to dlgStrSort.
''' </summary>
Public Class dlgStrSort

End Class
