''' <summary>
''' پیغام برنامه: یک فرم کوچک راست به چپ با متن، نشانه و دکمه های فارسی. نوع پیغام دکمه ها و نشانه
''' را تعیین می کند؛ نتیجه همان DialogResult دکمه زده شده است (سؤال: OK یا Cancel).
''' </summary>
Public Class MessageBox
    Inherits Form

    ''' <summary>
    ''' Each value picks the buttons and icon in ShowMessage: Question gives OK and Cancel,
    ''' YesNoCancel gives three buttons, and OK or any unmatched value gives a single OK button with
    ''' no icon.
    ''' </summary>
    Public Enum MessageDlgType
        OK
        Information
        Warning
        [Error]
        Question
        YesNoCancel
    End Enum

    Friend WithEvents lblText As Label
    Friend WithEvents picIcon As PictureBox
    Friend WithEvents pnlButtons As FlowLayoutPanel

    ''' <summary>
    ''' The form is built entirely in code. The constructor is private, so only the shared
    ''' ShowMessage creates and shows it.
    ''' </summary>
    Private Sub New(ByVal text As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton)
        Me.Text = Application.ProductName
        Me.RightToLeft = Windows.Forms.RightToLeft.Yes
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.Font = New Font("Tahoma", 9)
        Me.ClientSize = New Size(380, 130)

        ' The icon sits at the right edge (336 + 32 = 368 of the 380-pixel width) to suit the
        ' right-to-left layout. MessageBoxIcon.None and any unlisted icon leave the picture empty.
        picIcon = New PictureBox With {.Size = New Size(32, 32), .Location = New Point(336, 16)}
        Select Case icon
            Case MessageBoxIcon.Information : picIcon.Image = SystemIcons.Information.ToBitmap
            Case MessageBoxIcon.Warning : picIcon.Image = SystemIcons.Warning.ToBitmap
            Case MessageBoxIcon.Error : picIcon.Image = SystemIcons.Error.ToBitmap
            Case MessageBoxIcon.Question : picIcon.Image = SystemIcons.Question.ToBitmap
        End Select
        lblText = New Label With {.Text = text, .Location = New Point(12, 16), .Size = New Size(316, 64), .TextAlign = ContentAlignment.MiddleRight}
        ' With RightToLeft flow, the first button added is placed rightmost, so it is read first.
        pnlButtons = New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}

        Select Case buttons
            Case MessageBoxButtons.OKCancel
                AddButton("تاييد", Windows.Forms.DialogResult.OK)
                AddButton("انصراف", Windows.Forms.DialogResult.Cancel)
            Case MessageBoxButtons.YesNo
                AddButton("بلی", Windows.Forms.DialogResult.Yes)
                AddButton("خير", Windows.Forms.DialogResult.No)
            Case MessageBoxButtons.YesNoCancel
                AddButton("بلی", Windows.Forms.DialogResult.Yes)
                AddButton("خير", Windows.Forms.DialogResult.No)
                AddButton("انصراف", Windows.Forms.DialogResult.Cancel)
            Case MessageBoxButtons.RetryCancel
                AddButton("تکرار", Windows.Forms.DialogResult.Retry)
                AddButton("انصراف", Windows.Forms.DialogResult.Cancel)
            Case Else
                AddButton("تاييد", Windows.Forms.DialogResult.OK)
        End Select
        ' MessageBoxDefaultButton values are steps of &H100, so dividing gives the button index:
        ' Button1 gives 0 and Button3 gives 2. Math.Min clamps the index to the last button, so
        ' Button3 on a two-button dialog selects index 1.
        Dim btnDefault As Button = pnlButtons.Controls(Math.Min(CInt(defaultButton) \ &H100, pnlButtons.Controls.Count - 1))
        Me.AcceptButton = btnDefault
        ' Esc triggers the last button added: Cancel for OKCancel, RetryCancel and YesNoCancel, No
        ' for YesNo, and OK when there is only one button.
        Me.CancelButton = pnlButtons.Controls(pnlButtons.Controls.Count - 1)
        Me.Controls.AddRange(New Control() {lblText, picIcon, pnlButtons})
        ' Focus is set once the form is shown, because a control cannot take focus before its form
        ' is visible.
        AddHandler Me.Shown, Sub() btnDefault.Focus()
    End Sub

    Private Sub AddButton(ByVal text As String, ByVal result As DialogResult)
        ' A button's DialogResult closes the modal form, and that value becomes what ShowDialog
        ' returns.
        pnlButtons.Controls.Add(New Button With {.Text = text, .DialogResult = result, .Width = 80})
    End Sub

    ''' <summary>متن پیغام، برای کسی که پنجره باز را می خواند.</summary>
    Public ReadOnly Property Message() As String
        Get
            Return lblText.Text
        End Get
    End Property

    ''' <summary>
    ''' The default button is always the first one added.
    ''' </summary>
    Public Shared Function ShowMessage(ByVal text As String, Optional ByVal type As MessageDlgType = MessageDlgType.OK) As DialogResult
        Select Case type
            Case MessageDlgType.Information
                Return ShowMessage(text, type, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Case MessageDlgType.Warning
                Return ShowMessage(text, type, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Case MessageDlgType.Error
                Return ShowMessage(text, type, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Case MessageDlgType.Question
                Return ShowMessage(text, type, MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Case MessageDlgType.YesNoCancel
                Return ShowMessage(text, type, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Case Else
                Return ShowMessage(text, type, MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        End Select
    End Function

    Public Shared Function ShowMessage(ByVal text As String, ByVal type As Object, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
        ' Using disposes the form after ShowDialog returns. Closing the form with the title-bar
        ' box returns Cancel.
        Using dlg As New MessageBox(text, buttons, icon, defaultButton)
            Return dlg.ShowDialog()
        End Using
    End Function

End Class
