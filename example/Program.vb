''' <summary>Does the host grid's part: loads Template_MT0322, lists its captions and its row's entry rules, then releases it.</summary>
Module Program

    Sub Main()
        ' UTF-8 lets the Japanese captions print, and passing False keeps the encoder from
        ' emitting a byte-order mark.
        Console.OutputEncoding = New System.Text.UTF8Encoding(False)
        Dim template As New Template_MT0322()
        Console.WriteLine("Template_MT0322: {0} wide, {1} high", template.Width, template.Height)
        For Each section In template.ColumnHeaders
            Console.WriteLine("Column header section {0} ({1} high), captions:", section.Name, section.Height)
            For Each caption In section.Cells
                ' A caption with no value is shown as (corner); in this template that is the
                ' single header cell standing above the row header.
                Console.WriteLine("  {0,-14} at ({1},{2}) size {3}x{4}", If(caption.Value, "(corner)"),
                                  caption.Location.X, caption.Location.Y, caption.Size.Width, caption.Size.Height)
            Next
        Next
        Console.WriteLine("Row ({0} high), cells in tab order:", template.Row.Height)
        ' Cells print in tab order, not in the order Row.Cells holds them; OrderBy is stable, so
        ' cells with equal tab indexes keep their list order.
        For Each cell In template.Row.Cells.OrderBy(Function(c) c.TabIndex)
            Console.WriteLine("  {0,2} {1,-14} {2,-17} at ({3},{4}) size {5}x{6}: {7}", cell.TabIndex, cell.Name, cell.GetType().Name,
                              cell.Location.X, cell.Location.Y, cell.Size.Width, cell.Size.Height, EntryRules(cell))
        Next
        template.Dispose()
        Console.WriteLine("Template disposed.")
    End Sub

    ''' <summary>
    ''' The row header returns early with only its format and indicator. Any other cell gets the
    ''' rules of its own type, then its IME mode and its enabled, selectable and tab stop flags. For
    ''' chkDelete this gives: true value "1", IME NoControl, enabled, selectable, no tab stop.
    ''' </summary>
    Private Function EntryRules(cell As Cell) As String
        Dim header = TryCast(cell, RowHeaderCell)
        If header IsNot Nothing Then Return String.Format("row header, value format {0}, indicator {1}", header.ValueFormat, If(header.ShowIndicator, "shown", "hidden"))
        Dim rules As New List(Of String)
        Dim numeric = TryCast(cell, NumericUpDownCell)
        If numeric IsNot Nothing Then
            ' For KAKERITU this reads 0 to 9999999999, 2 decimals.
            rules.Add(String.Format("{0} to {1}, {2} decimals", numeric.Minimum, numeric.Maximum, numeric.DecimalPlaces))
            If numeric.ThousandsSeparator Then rules.Add("thousands separator")
        End If
        Dim text = TryCast(cell, TextBoxCell)
        If text IsNot Nothing Then rules.Add("max length " & text.MaxLength)
        Dim check = TryCast(cell, CheckBoxCell)
        If check IsNot Nothing Then rules.Add("true value """ & check.TrueValue & """")
        If TypeOf cell Is ButtonCell Then rules.Add("value """ & cell.Value & """")
        rules.Add("IME " & cell.Style.ImeMode.ToString())
        rules.Add(If(cell.Enabled, "enabled", "disabled"))
        rules.Add(If(cell.Selectable, "selectable", "not selectable"))
        rules.Add(If(cell.TabStop, "tab stop", "no tab stop"))
        Return String.Join(", ", rules)
    End Function

End Module
