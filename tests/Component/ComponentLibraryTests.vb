Imports Component_Library

''' <summary>The shared controls as the parts' forms use them: masked boxes and the grid.</summary>
Public Class ComponentLibraryTests

    ''' <summary>Types into a MaskTextBox as the keyboard does: KeyPress first, then the box.</summary>
    Private Class TypedMaskTextBox
        Inherits MaskTextBox
        ''' <summary>
        ''' Sends each character to OnKeyPress first and writes it into the selection only when no
        ''' handler set Handled, so a refused key leaves the text untouched and an accepted one
        ''' lands at the caret as a real key would.
        ''' </summary>
        Public Sub Type(ByVal keys As String)
            For Each c As Char In keys
                Dim e As New KeyPressEventArgs(c)
                OnKeyPress(e)
                ' Assigning SelectedText replaces whatever is selected, so typing over a selection
                ' is tested the same way as typing at an empty caret.
                If Not e.Handled Then SelectedText = c
            Next
        End Sub
    End Class

    <Fact>
    Public Sub NumericBoxTakesOneDotAndNoMoreDecimalsThanAllowed()
        UI.Run(Sub()
                   ' MaxFloatLength = 2 allows two digits after the dot, so of "12.345" the final
                   ' 5 is refused and "12.34" remains.
                   Dim box As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.Numeric, .MaxFloatLength = 2}
                   box.Type("12.345")
                   Assert.Equal("12.34", box.Text)
                   ' Once the text holds a dot, a second dot is refused, and so is a letter.
                   box.Type(".a")
                   Assert.Equal("12.34", box.Text)
                   ' The caret sits between "12" and ".34", so the minus typed next falls
                   ' mid-number, where the box refuses it.
                   box.SelectionStart = 2
                   box.Type("-")
                   Assert.Equal("12.34", box.Text)
                   box.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub MoneyBoxGroupsDigitsAndRefusesOtherKeys()
        UI.Run(Sub()
                   Dim box As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.Money}
                   ' The money box groups digits in threes as they arrive, so seven digits show as
                   ' "1,234,567".
                   box.Type("1234567")
                   Assert.Equal("1,234,567", box.Text)
                   ' A dot, a letter and a minus are all refused: the money box takes digits only.
                   box.Type(".x-")
                   Assert.Equal("1,234,567", box.Text)
                   ' ValueOfMoney reads the value back without the group separators.
                   Assert.Equal("1234567", box.ValueOfMoney())
                   box.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub DateBoxTakesADigitTypedAfterBackspace()
        UI.Run(Sub()
                   Dim box As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.LongDate}
                   ' ChrW(8) is Backspace: the two backspaces remove the trailing "01" and the
                   ' second "01" must be accepted again; the box adds the slashes itself, so eight
                   ' digits show as "1403/05/01".
                   box.Type("14030501" & ChrW(8) & ChrW(8) & "01")
                   Assert.Equal("1403/05/01", box.Text)
                   box.Dispose()
               End Sub)
    End Sub

    ''' <summary>A digit typed into a pasted date that cannot be read as one is refused, as other wrong digits are.</summary>
    <Fact>
    Public Sub DateBoxRefusesADigitTypedIntoAPastedDateItCannotRead()
        UI.Run(Sub()
                   Dim box As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.LongDate}
                   box.SelectAll()
                   ' The pasted text has the letter "o" in the month where a digit should be, so
                   ' it cannot be read as a date.
                   box.Paste("1403/o5/12")
                   ' The caret goes just before the final digit of the pasted text.
                   box.Select(9, 0)
                   box.Type("3")
                   ' The 3 is refused, and the pasted text stays exactly as it was.
                   Assert.Equal("1403/o5/12", box.Text)
                   box.Dispose()
               End Sub)
    End Sub

    ''' <summary>A SmallDate box holds the ten-character date its calendar writes: it can be left, and Delete keeps the day.</summary>
    <Fact>
    Public Sub SmallDateBoxCanBeLeftAndKeepsItsDayOnDelete()
        UI.Run(Sub()
                   ' The box sits on a form so PartUI.Leave can find it by its name.
                   Dim form As New Form With {.ShowInTaskbar = False}
                   Dim box As New TypedMaskTextBox With {.Name = "txtDate", .MaskType = MaskTextBox.Type.SmallDate}
                   form.Controls.Add(box)
                   ' Text is set directly to the full ten-character form, as the calendar writes
                   ' it.
                   box.Text = "1403/05/12"
                   PartUI.Leave(form, "txtDate")
                   ' Delete at the start replaces the first digit with the "_" placeholder instead
                   ' of shifting the rest left, so the day 12 stays in place.
                   box.Select(0, 0)
                   PartUI.PressKey(box, Keys.Delete)
                   Assert.Equal("_403/05/12", box.Text)
                   form.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub TimeBoxKeepsItsColonWhenASelectionFromItIsTypedOver()
        UI.Run(Sub()
                   Dim box As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.HMTime}
                   ' After two digits the time box puts in the colon itself, so "1234" shows as
                   ' "12:34".
                   box.Type("1234")
                   Assert.Equal("12:34", box.Text)
                   ' The selection starts at the colon and covers ":34".
                   box.Select(2, 3)
                   box.Type("5")
                   ' The colon is kept, the 5 lands after it, and the empty minute slot shows as
                   ' "_".
                   Assert.Equal("12:5_", box.Text)
                   box.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub GridBoundToTableMovesRowsAndRaisesItsEvents()
        UI.Run(Sub()
                   ' The table's name has to match the style's MappingName, or the grid does not
                   ' use that style.
                   Dim table As New DataTable("Kala")
                   table.Columns.Add("K_Code")
                   table.Columns.Add("K_Name")
                   table.Rows.Add("101", "پیچ")
                   table.Rows.Add("102", "مهره")
                   table.Rows.Add("103", "واشر")
                   Dim form As New Form With {.ShowInTaskbar = False}
                   Dim grid As New DataGridControl With {.Bounds = New Rectangle(0, 0, 300, 150)}
                   Dim style As New DataGridTableStyleControl With {.MappingName = "Kala"}
                   Dim colCode As New DataGridRowSelectedColumnControl With {.MappingName = "K_Code", .Width = 60}
                   Dim colName As New DataGridTextBoxColumnControl With {.MappingName = "K_Name", .Width = 120}
                   style.GridColumnStyles.AddRange(New DataGridColumnStyle() {colCode, colName})
                   grid.TableStyles.Add(style)
                   form.Controls.Add(grid)
                   grid.DataSource = table
                   ' Showing the form and pumping messages gives the grid a handle and completes
                   ' the binding before any rows are moved.
                   form.Show()
                   UI.Pump()

                   Dim rows As New List(Of Integer)
                   Dim enters As Integer = 0
                   ' Each CurrentRowChange records the row the grid holds at that moment, so the
                   ' list shows both how many times the event fired and the row it reported.
                   AddHandler grid.CurrentRowChange, Sub(e) rows.Add(grid.CurrentRowIndex)
                   AddHandler grid.EnterKeyPressed, Sub(ByRef m As Message, k As Keys) enters += 1

                   ' FocusCell takes row, then column: the third row, name column.
                   grid.FocusCell(2, 1)
                   UI.Pump()
                   ' Moving from row 0 to row 2 must raise CurrentRowChange exactly once,
                   ' reporting 2.
                   Assert.Equal(New List(Of Integer) From {2}, rows)
                   ' CurrentItem is indexed by column and reads from the current row, which is now
                   ' ("103", "واشر").
                   Assert.Equal("واشر", grid.CurrentItem(1).ToString)
                   Assert.Equal("103", grid.CurrentItem(0).ToString)

                   ' &H100 is the key-down message, here carrying Keys.Enter, handed to
                   ' PreProcessMessage as the message loop would.
                   Dim enter As Message = Message.Create(grid.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
                   ' True means the grid consumed the key, and EnterKeyPressed must have fired
                   ' once.
                   Assert.True(grid.PreProcessMessage(enter))
                   Assert.Equal(1, enters)

                   form.Close()
                   form.Dispose()
               End Sub)
    End Sub

    ''' <summary>A grid bound to an empty view that gets its table when the form loads (as strKala does) still moves its current row.</summary>
    <Fact>
    Public Sub GridWhoseViewGetsItsTableLaterMovesItsCurrentRow()
        UI.Run(Sub()
                   Dim table As New DataTable("Kala")
                   table.Columns.Add("K_Code")
                   table.Rows.Add("101")
                   table.Rows.Add("102")
                   table.Rows.Add("103")
                   ' At binding time the view has no table; AllowNew = False keeps the grid from
                   ' showing a new-row line.
                   Dim view As New DataView With {.AllowNew = False}
                   Dim form As New Form With {.ShowInTaskbar = False}
                   Dim grid As New DataGridControl With {.Bounds = New Rectangle(0, 0, 300, 150), .ReadOnly = True}
                   Dim style As New DataGridTableStyleControl With {.MappingName = "Kala"}
                   style.GridColumnStyles.Add(New DataGridTextBoxColumnControl With {.MappingName = "K_Code", .Width = 60})
                   grid.TableStyles.Add(style)
                   form.Controls.Add(grid)
                   grid.DataSource = view
                   ' Form.Load runs during Show, so the table reaches the view only after
                   ' DataSource was set.
                   AddHandler form.Load, Sub(o, e) view.Table = table
                   form.Show()
                   UI.Pump()

                   grid.FocusCell(2, 0)
                   Assert.Equal("103", grid.CurrentItem(0).ToString)
                   ' Setting CurrentCell must move CurrentRowIndex as well.
                   grid.CurrentCell = New DataGridCell(1, 0)
                   Assert.Equal(1, grid.CurrentRowIndex)
                   ' Moving the form's CurrencyManager for the view must move the grid's current
                   ' cell too, so the binding works in both directions.
                   CType(form.BindingContext(view), CurrencyManager).Position = 0
                   Assert.Equal(0, grid.CurrentCell.RowNumber)

                   form.Close()
                   form.Dispose()
               End Sub)
    End Sub

    ''' <summary>Clear in the tree picker puts the chosen entries back in the source tree.</summary>
    <Fact>
    Public Sub TreePickerClearReturnsTheChosenEntriesToTheSource()
        UI.Run(Sub()
                   Dim picker As New SelectTreeView
                   picker.Add(New TreeNode("انبار"))
                   picker.Add(New TreeNode("فروشگاه"))
                   ' The buttons are found by name: AddAll moves both nodes into the target, and
                   ' Clear must bring them back.
                   PartUI.Click(picker, "btnAddAll")
                   PartUI.Click(picker, "btnClear")
                   Dim source As TreeView = PartUI.Ctl(Of TreeView)(picker, "lstSource")
                   Assert.Equal(2, source.Nodes.Count)
                   ' The nodes come back in their original order, so the second added is still
                   ' second.
                   Assert.Equal("فروشگاه", source.Nodes(1).Text)
                   Assert.Equal(0, PartUI.Ctl(Of TreeView)(picker, "lstTarget").Nodes.Count)
                   picker.Dispose()
               End Sub)
    End Sub

    ''' <summary>
    ''' Enter in a box that moves with Enter, last in its group box (the collection date of the cheque
    ''' status dialog dlgCbnCheckStatus, the invoice number of rptfrmStrAnbar), keeps the focus there.
    ''' </summary>
    <Fact>
    Public Sub EnterInTheLastBoxOfAGroupThatMovesWithEnterStaysThere()
        UI.Run(Sub()
                   Dim form As New Form With {.ShowInTaskbar = False}
                   ' Each box is alone in its own group box, so each one is the last box of its
                   ' group.
                   Dim grpDate As New GroupBox With {.Bounds = New Rectangle(0, 0, 200, 60)}
                   Dim grpNo As New GroupBox With {.Bounds = New Rectangle(0, 70, 200, 60)}
                   ' The PopupComboBox holds an inner MaskTextBox named "MaskTextBox1", which
                   ' receives the focus and the keys.
                   Dim txtDateV As New PopupComboBox With {.MaskType = MaskTextBox.Type.LongDate, .MoveWithEnter = True}
                   Dim txtNo As New TypedMaskTextBox With {.MaskType = MaskTextBox.Type.Numeric, .MoveWithEnter = True}
                   grpDate.Controls.Add(txtDateV)
                   grpNo.Controls.Add(txtNo)
                   form.Controls.Add(grpDate)
                   form.Controls.Add(grpNo)
                   form.Show()
                   UI.Pump()

                   Dim inner As MaskTextBox = PartUI.Ctl(Of MaskTextBox)(txtDateV, "MaskTextBox1")
                   inner.Focus()
                   PartUI.SetText(txtDateV, "MaskTextBox1", "1403/05/12")
                   PartUI.PressKey(inner, Keys.Enter)
                   ' After Enter, the combo box still holds the date that was set in its inner
                   ' box.
                   Assert.Equal("1403/05/12", txtDateV.Text)
                   txtNo.Focus()
                   txtNo.Type("125")
                   PartUI.PressKey(txtNo, Keys.Enter)
                   ' After Enter, the numeric box still holds the digits that were typed.
                   Assert.Equal("125", txtNo.Text)

                   form.Close()
                   form.Dispose()
               End Sub)
    End Sub

End Class
