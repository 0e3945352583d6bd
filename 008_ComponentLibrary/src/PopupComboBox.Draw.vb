Partial Public Class PopupComboBox

#Region " Draw "
    ''' <summary>
    ''' The button strip left of the inner box, in a light tint of the style colour.
    ''' </summary>
    Sub DrawButton(ByVal g As Graphics)
        ButtonRect = New Rectangle(0, 0, Me.Width - MaskTextBox1.Width, Me.Height - 1)
        If ButtonRect.Width <= 0 Then Exit Sub
        If ButtonBrush IsNot Nothing Then ButtonBrush.Dispose()
        Select Case state
            Case states.disabled
                ButtonBrush = New SolidBrush(Color.FromName("control"))
            Case states.focused, states.dropeddown
                ButtonBrush = New SolidBrush(StyleColor.Light(style.ToString, 0.5))
            Case Else
                ButtonBrush = New SolidBrush(StyleColor.Light(style.ToString, 0.75))
        End Select
        g.FillRectangle(ButtonBrush, ButtonRect)
    End Sub

    ''' <summary>
    ''' One frame round the whole control and a line between the button and the box.
    ''' </summary>
    Sub DrawBorder(ByVal g As Graphics)
        If BorderPen IsNot Nothing Then BorderPen.Dispose()
        If state = states.disabled Then
            BorderPen = New Pen(Color.DarkGray)
        Else
            BorderPen = New Pen(StyleColor.Border(style.ToString))
        End If
        MainRect = New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        g.DrawRectangle(BorderPen, MainRect)
        g.DrawLine(BorderPen, Me.Width - MaskTextBox1.Width - 1, 0, Me.Width - MaskTextBox1.Width - 1, Me.Height - 1)
    End Sub
#End Region

End Class
