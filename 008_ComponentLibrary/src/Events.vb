''' <summary>
''' Defines a four-value interaction state enum and delegate signatures for cell-formatting and
''' boolean-change events.
''' </summary>
Public Enum State
    Normal = 1
    MouseOver = 2
    MouseDown = 3
    Disable = 4
End Enum

Public Delegate Sub FormatCellEventHandler(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
Public Delegate Sub BoolValueChangedEventHandler(ByVal sender As Object, ByVal e As BoolValueChangedEventArgs)
