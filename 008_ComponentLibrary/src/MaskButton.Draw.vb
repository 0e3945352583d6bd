Partial Public Class MaskButton

#Region " Draw "
    ''' <summary>
    ''' Fills the face with a gradient of the scheme colour; darker while pressed, lighter while the
    ''' mouse is over it, grey when disabled.
    ''' </summary>
    Sub DrawButton(ByVal g As Graphics)
        MainRect = New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        If MainRect.Width <= 0 Or MainRect.Height <= 0 Then Exit Sub
        Dim top As Color
        Dim bottom As Color
        Select Case state
            Case States.MouseOver
                top = Color.White
                bottom = StyleColor.Light(mScheme.ToString, 0.45)
            Case States.MouseDown
                top = StyleColor.Light(mScheme.ToString, 0.3)
                bottom = StyleColor.Light(mScheme.ToString, 0.7)
            Case States.Disable
                top = Color.FromName("control")
                bottom = Color.FromName("control")
            Case Else
                top = Color.White
                bottom = StyleColor.Light(mScheme.ToString, 0.65)
        End Select
        If ButtonBrush IsNot Nothing Then ButtonBrush.Dispose()
        ButtonBrush = New Drawing2D.LinearGradientBrush(MainRect, top, bottom, Drawing2D.LinearGradientMode.Vertical)
        g.FillRectangle(ButtonBrush, MainRect)
    End Sub

    ''' <summary>
    ''' A one-pixel frame in the scheme colour; a focused button gets a second, inner frame.
    ''' </summary>
    Sub DrawBorder(ByVal g As Graphics, ByVal focused As Boolean)
        If BorderPen IsNot Nothing Then BorderPen.Dispose()
        If Me.Enabled Then
            BorderPen = New Pen(StyleColor.Border(mScheme.ToString))
        Else
            BorderPen = New Pen(Color.DarkGray)
        End If
        g.DrawRectangle(BorderPen, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
        If focused Or _focus Then
            g.DrawRectangle(BorderPen, New Rectangle(1, 1, Me.Width - 3, Me.Height - 3))
        End If
    End Sub

    ''' <summary>
    ''' The Text centred on the face, shifted by a pixel while pressed.
    ''' </summary>
    Sub DrawText(ByVal g As Graphics)
        If TextBrush IsNot Nothing Then TextBrush.Dispose()
        If Me.Enabled Then
            TextBrush = New SolidBrush(Me.ForeColor)
        Else
            TextBrush = New SolidBrush(Color.DarkGray)
        End If
        Dim format As New StringFormat
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        If Me.RightToLeft = Windows.Forms.RightToLeft.Yes Then format.FormatFlags = StringFormatFlags.DirectionRightToLeft
        Dim rect As New RectangleF(0, 0, Me.Width, Me.Height)
        If state = States.MouseDown Then rect.Offset(1, 1)
        g.DrawString(Me.Text, Me.Font, TextBrush, rect, format)
    End Sub
#End Region

End Class
