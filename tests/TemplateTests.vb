''' <summary>
''' Checks that constructing Template_MT0322 yields the designed grid: its sizes, captions over
''' cells, tab and entry flags, numeric ranges, text lengths, IME modes, the delete and CM cells,
''' styles and disposal. Each test builds its own template, most of them inside Using so that it is
''' disposed afterwards. Cells are found through two shared helpers: one looks a cell up by name,
''' the other finds the caption above a cell by its position. Several expectations follow the order
''' of Row.Cells, so reordering that list breaks them even when the layout stays the same.
''' </summary>
Public Class TemplateTests

    ''' <summary>
    ''' Single throws when no cell or more than one cell has the name, and DirectCast throws when
    ''' the cell is not a T, so either case fails the calling test.
    ''' </summary>
    Private Shared Function CellNamed(Of T As Cell)(template As Template_MT0322, name As String) As T
        Return DirectCast(template.Row.Cells.Single(Function(c) c.Name = name), T)
    End Function

    ''' <summary>The header cell that stands above a row cell: same left edge and width, on the same line.</summary>
    Private Shared Function CaptionAbove(template As Template_MT0322, cell As Cell) As Object
        ' Only the first header section is searched; the first test asserts that there is exactly
        ' one.
        Dim header = template.ColumnHeaders(0)
        ' Y is matched in proportion, with header Y over header height equal to cell Y over row
        ' height, cross-multiplied to stay in integers. With heights 44 and 40, a cell at Y 20
        ' matches a caption at Y 22, since 22 times 40 and 20 times 44 are both 880. Single fails
        ' if no caption or several captions match.
        Return header.Cells.Single(Function(h) h.Location.X = cell.Location.X AndAlso h.Size.Width = cell.Size.Width AndAlso
                                       h.Location.Y * template.Row.Height = cell.Location.Y * header.Height).Value
    End Function

    <Fact>
    Public Sub CreatesHeaderAndRowWithEachCellUnderItsCaption()
        Using template As New Template_MT0322()
            ' The template height of 84 is the header's 44 plus the row's 40.
            Assert.Equal(New Size(991, 84), New Size(template.Width, template.Height))
            Dim header = Assert.Single(template.ColumnHeaders)
            Assert.Equal(New Size(991, 44), New Size(header.Width, header.Height))
            Assert.Equal(New Size(991, 40), New Size(template.Row.Width, template.Row.Height))
            Assert.Equal(21, header.Cells.Count)

            ' Names and captions alternate in Row.Cells order; the last pair shows that the row
            ' header sits under the caption-less corner cell.
            Dim expected = {"JAN", "商品コード*", "HINBAN", "品　番*", "COLOR", "カラー", "SIZE", "サイズ", "KOSU", "数量",
                            "DKIN", "原単価", "UKIN", "売単価(税抜)", "UKINS", "売単価(税込)", "chkDelete", "取消", "CM", "CM",
                            "MAKER", "メーカー*", "BUMON", "部門*", "JAN_NM", "商品名称", "TEIKA", "定　価", "KAKERITU", "掛率",
                            "DKEI", "原価金額", "UKEI", "売価金額", "KISETU", "季節*", "TAG", "タグ*", "MAISU", "枚数", "RowHeaderCell1", Nothing}
            Dim found = template.Row.Cells.SelectMany(Function(c) {c.Name, CaptionAbove(template, c)})
            Assert.Equal(expected, found)
        End Using
    End Sub

    <Fact>
    Public Sub TabOrderSelectableAndEnabledCellsFollowTheDesigner()
        Using template As New Template_MT0322()
            Dim cells = template.Row.Cells.Where(Function(c) TypeOf c IsNot RowHeaderCell).ToList()
            Assert.Equal({"JAN", "KAKERITU", "DKEI", "UKEI", "MAKER", "HINBAN", "BUMON", "JAN_NM", "COLOR", "SIZE", "TEIKA",
                          "KOSU", "DKIN", "UKIN", "UKINS", "KISETU", "TAG", "MAISU", "chkDelete", "CM"},
                         cells.OrderBy(Function(c) c.TabIndex).Select(Function(c) c.Name))
            ' Where keeps Row.Cells order, so these lists follow the list order, not the tab
            ' order.
            Assert.Equal({"CM", "KAKERITU", "DKEI", "UKEI", "TAG", "MAISU"}, cells.Where(Function(c) Not c.Selectable).Select(Function(c) c.Name))
            Assert.Equal({"CM", "TAG", "MAISU"}, cells.Where(Function(c) Not c.Enabled).Select(Function(c) c.Name))
            Assert.Equal({"chkDelete", "CM"}, cells.Where(Function(c) Not c.TabStop).Select(Function(c) c.Name))
        End Using
    End Sub

    <Fact>
    Public Sub NumericCellsCarryTheirRangesDecimalsAndSeparators()
        Using template As New Template_MT0322()
            Dim expected = {
                ("JAN", 0D, 99999999999999D, 0, False), ("MAKER", 0D, 999999999D, 0, False), ("BUMON", 0D, 9999D, 0, False),
                ("TEIKA", -99999999D, 99999999D, 0, True), ("KOSU", -99999999D, 99999999D, 0, True),
                ("DKIN", -99999999D, 99999999D, 0, True), ("UKIN", -99999999D, 99999999D, 0, True),
                ("UKINS", -99999999D, 99999999D, 0, True), ("KAKERITU", 0D, 9999999999D, 2, False),
                ("DKEI", -999999999.99D, 999999999.99D, 0, True), ("UKEI", -999999999.99D, 999999999.99D, 0, True),
                ("KISETU", 0D, 9999D, 0, False), ("TAG", 0D, 9999D, 0, False), ("MAISU", 0D, 9999D, 0, True)}
            For Each rule In expected
                Dim cell = CellNamed(Of NumericUpDownCell)(template, rule.Item1)
                ' The tuple compares the name, the Decimal bounds, the decimal places and the
                ' separator at once; DKEI and UKEI have bounds with two decimals yet 0 decimal
                ' places.
                Assert.Equal(rule, (cell.Name, cell.Minimum, cell.Maximum, cell.DecimalPlaces, cell.ThousandsSeparator))
                ' Value is compared as a boxed Double, so a zero stored as a Decimal or an Integer
                ' would fail this assertion.
                Assert.Equal(0.0R, cell.Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TextCellsCarryTheirLengthsAndEveryCellItsImeMode()
        Using template As New Template_MT0322()
            Assert.Equal(15, CellNamed(Of TextBoxCell)(template, "HINBAN").MaxLength)
            Assert.Equal(30, CellNamed(Of TextBoxCell)(template, "JAN_NM").MaxLength)
            ' ToDictionary throws on a duplicate name; the expected arrays below follow Row.Cells
            ' order.
            Dim modes = template.Row.Cells.Where(Function(c) TypeOf c IsNot RowHeaderCell).ToDictionary(Function(c) c.Name, Function(c) c.Style.ImeMode)
            Assert.Equal(ImeMode.Hiragana, modes("JAN_NM"))
            ' Together with JAN_NM, the 3 Disable, 5 NoControl and 11 Off cells account for all 20
            ' entry cells.
            Assert.Equal({"JAN", "MAKER", "BUMON"}, modes.Where(Function(m) m.Value = ImeMode.Disable).Select(Function(m) m.Key))
            Assert.Equal({"chkDelete", "CM", "KAKERITU", "DKEI", "UKEI"}, modes.Where(Function(m) m.Value = ImeMode.NoControl).Select(Function(m) m.Key))
            Assert.Equal({"HINBAN", "COLOR", "SIZE", "KOSU", "DKIN", "UKIN", "UKINS", "TEIKA", "KISETU", "TAG", "MAISU"},
                         modes.Where(Function(m) m.Value = ImeMode.Off).Select(Function(m) m.Key))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteCheckBoxAndCmButtonKeepTheirValues()
        Using template As New Template_MT0322()
            Dim delete = CellNamed(Of CheckBoxCell)(template, "chkDelete")
            Assert.Equal("1", delete.TrueValue)
            ' The unchecked Value is the Boolean False, while TrueValue is the string "1", so the
            ' two values are of different types.
            Assert.Equal(False, delete.Value)
            Assert.Equal(ContentAlignment.MiddleCenter, delete.CheckAlign)
            Dim cm = CellNamed(Of ButtonCell)(template, "CM")
            Assert.Equal("CM", cm.Value)
            Assert.Equal(Color.Fuchsia, cm.Style.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub StylesColourTheCaptionsAndAlignTheEntries()
        Using template As New Template_MT0322()
            ' Skipping the Nothing value leaves out the corner cell, so 20 of the 21 header cells
            ' remain.
            Dim captions = template.ColumnHeaders(0).Cells.Where(Function(h) h.Value IsNot Nothing).ToList()
            Assert.Equal(20, captions.Count)
            Assert.All(captions, Sub(h)
                                     ' The colours are compared through ToArgb because Color
                                     ' equality also weighs the name, so a named colour with the
                                     ' same channels would not equal the FromArgb result.
                                     Assert.Equal(Color.FromArgb(128, 128, 255).ToArgb(), h.Style.BackColor.ToArgb())
                                     Assert.Equal(SystemColors.Info, h.Style.ForeColor)
                                     Assert.True(h.Style.Font.Bold)
                                     Assert.Equal(11.25F, h.Style.Font.Size)
                                 End Sub)
            Assert.All(template.Row.Cells.OfType(Of NumericUpDownCell)(), Sub(c) Assert.Equal(MultiRowContentAlignment.MiddleRight, c.Style.TextAlign))
            Assert.All(template.Row.Cells.OfType(Of TextBoxCell)(), Sub(c) Assert.Equal(MultiRowContentAlignment.MiddleLeft, c.Style.TextAlign))
            ' Line is a structure, so Equal compares its style and colour by value.
            Assert.Equal(New Line(LineStyle.Thin, Color.Black), template.Row.Border.Outline)
            Assert.Equal(Color.LightGray, CellNamed(Of Cell)(template, "KOSU").Style.Border.Right.Color)
        End Using
    End Sub

    <Fact>
    Public Sub DisposeRunsDownToTheComponent()
        ' There is no Using here because the test itself calls Dispose and watches for it;
        ' Component raises Disposed from Dispose.
        Dim template As New Template_MT0322()
        Dim disposed = False
        AddHandler template.Disposed, Sub() disposed = True
        template.Dispose()
        Assert.True(disposed)
    End Sub

End Class
