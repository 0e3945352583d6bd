Imports Component_Library

''' <summary>The grid's table styles as the parts' designers add them: several at once, all unnamed.</summary>
Public Class DataGridStyleTests

    <Fact>
    Public Sub UnnamedStylesGoInAndTheOneNamedAfterTheTableShowsItsOwnColumns()
        UI.Run(Sub()
                   Dim frm As New Form
                   Dim grd As New DataGridControl
                   frm.Controls.Add(grd)
                   ' Three styles with no MappingName, each holding a "Code" column; the second
                   ' one also gets a "Name" column.
                   Dim styles(2) As DataGridTableStyleControl
                   For i As Integer = 0 To 2
                       styles(i) = New DataGridTableStyleControl
                       styles(i).GridColumnStyles.Add(New DataGridTextBoxColumnControl With {.MappingName = "Code"})
                   Next
                   styles(1).GridColumnStyles.Add(New DataGridTextBoxColumnControl With {.MappingName = "Name"})
                   ' Three styles sharing the same empty MappingName are added together, and all
                   ' three must be accepted.
                   grd.TableStyles.AddRange(styles)
                   ' The third style keeps its empty MappingName after going in.
                   Assert.Equal("", grd.TableStyles(2).MappingName)
                   frm.Show()

                   Dim dt As New DataTable("tblName")
                   dt.Columns.Add("Code")
                   dt.Columns.Add("Name")
                   dt.Columns.Add("Other")
                   dt.Rows.Add("1", "یک", "x")
                   ' The grid is bound to the view, so the grid looks up the style by the name of
                   ' the view's table, "tblName".
                   grd.DataSource = dt.DefaultView
                   ' The second style is renamed after binding, and the grid must switch to it.
                   grd.TableStyles(1).MappingName = dt.TableName
                   UI.Pump()
                   ' grd(0, 1) reads row 0, column 1 of that style, which is "Name", not the
                   ' table's own second column.
                   Assert.Equal("یک", grd(0, 1))
                   ' The style keeps both of its columns, and "Other" is not added to it.
                   Assert.Equal(2, grd.TableStyles(1).GridColumnStyles.Count)
                   frm.Close()
               End Sub)
    End Sub

    ''' <summary>J104: the first row's check boxes are drawn from its flags, like the second row's.</summary>
    <Fact>
    Public Sub TheFirstRowDrawsItsTickedBoxes()
        UI.Run(Sub()
                   Dim frm As New Form
                   ' The grid is made wide enough to show all four columns, so every check box can
                   ' be sampled.
                   Dim grd As New DataGridControl With {.Width = 400}
                   frm.Controls.Add(grd)
                   Dim ts As New DataGridTableStyleControl With {.MappingName = "GorohK"}
                   ts.GridColumnStyles.Add(New DataGridTextBoxColumnControl With {.MappingName = "Name"})
                   ' Each flag column uses a different boolean column type, so the first-row
                   ' drawing is checked for every one of them.
                   ts.GridColumnStyles.Add(New DataGridRowSelectedBoolColumn With {.MappingName = "A"})
                   ts.GridColumnStyles.Add(New DataGridBoolColumnControl With {.MappingName = "B"})
                   ts.GridColumnStyles.Add(New FormattableBooleanColumn With {.MappingName = "C"})
                   grd.TableStyles.Add(ts)
                   Dim dt As New DataTable("GorohK")
                   dt.Columns.Add("Name")
                   For Each c As String In {"A", "B", "C"}
                       ' The flag columns are typed Boolean, so the cells hold true booleans and
                       ' not text.
                       dt.Columns.Add(c, GetType(Boolean))
                   Next
                   ' Both rows have every flag True, so their boxes should be drawn the same.
                   dt.Rows.Add("41", True, True, True)
                   dt.Rows.Add("42", True, True, True)
                   grd.DataSource = dt
                   frm.Show()
                   UI.Pump()
                   For col As Integer = 1 To 3
                       ' PartUI.Dark samples the cell at (row, column); for each flag column, row
                       ' 0 must match row 1.
                       Assert.Equal(PartUI.Dark(grd, 1, col), PartUI.Dark(grd, 0, col))
                   Next
                   frm.Close()
               End Sub)
    End Sub

    ''' <summary>J1209, J109, J118: header and caption text reads on the scheme's colour, dark on light ones.</summary>
    <Fact>
    Public Sub SchemeTextReadsOnItsColour()
        UI.Run(Sub()
                   Dim light As New DataGridTableStyleControl With {.SchemeColor = DataGridTableStyleControl.Scheme.LightYellow}
                   Dim dark As New DataGridTableStyleControl With {.SchemeColor = DataGridTableStyleControl.Scheme.Blue}
                   Dim grd As New DataGridControl With {.SchemeColor = DataGridControl.Scheme.Honeydew}
                   ' The colours are read straight from the properties, so no form is needed: the
                   ' light scheme gives black header text and the dark scheme white.
                   Assert.Equal(Color.Black, light.HeaderForeColor)
                   Assert.Equal(Color.White, dark.HeaderForeColor)
                   ' The grid's own scheme sets its caption text, which is black on this light
                   ' colour.
                   Assert.Equal(Color.Black, grd.CaptionForeColor)
               End Sub)
    End Sub

End Class
