Partial Public Class MainForm
    ''' <summary>
    ''' Indexed (value, stream): feed(0, n) is stream n's temperature and feed(1, n) the heat summed
    ''' over its components; streams are numbered from 1, so hsolution never reads column 0, and a
    ''' stream number above UBound(feed, 2) fails on the array index.
    ''' </summary>
    Private feed(,) As Double
    ''' <summary>
    ''' Laid out as feed, for the product streams.
    ''' </summary>
    Private prod(,) As Double
    Private heat(,) As Double
    Private h_count As Integer
    Private comp_count As Integer
    Private ghcols As Integer
    Private prow As Integer
    ''' <summary>
    ''' Row counter of DataGridHeat: component rows go to index t_rows - 2 and the four summary rows
    ''' of hsolution to t_rows - 1 through t_rows + 2, so the caller must raise it by one for each
    ''' component entered.
    ''' </summary>
    Private t_rows As Integer
    Private colk As Integer
    Private coltotal As Integer
    Private zf As Integer
    Private fz As Integer
    Private wid_col As Integer
    ''' <summary>
    ''' Last row index gensave exports from the heat grid; it is inclusive and is clipped to the
    ''' grid's last row.
    ''' </summary>
    Private heat_total_rows As Integer
    ''' <summary>
    ''' Selects the grid for gensave: 1 the heat grid, 2 the mole table, any other value the stream
    ''' grid.
    ''' </summary>
    Private general_print As Integer
    Private HTOTALS As Double
    Private htotal As Double
    Private hhtotal As Double
    Private pptotal As Double
    ''' <summary>
    ''' Slope of the operating line, used by solve_quad in beta and in the base of the logarithm.
    ''' </summary>
    Private s As Double
    Private b As Double
    ''' <summary>
    ''' Coefficients of A1.k^2 + B1.k + C1 = 0 solved by solve_quad; A1 = 0 is treated as having no
    ''' root.
    ''' </summary>
    Private A1 As Double
    Private B1 As Double
    Private C1 As Double
    ''' <summary>
    ''' Relative volatility of the equilibrium curve in solve_quad; it must differ from s.c^2 for a
    ''' stage count to be found.
    ''' </summary>
    Private fact_ass As Double
    ''' <summary>
    ''' Result of solve_quad, left at 0 when it stops with a message; it is not rounded to a whole
    ''' number of stages.
    ''' </summary>
    Private num_stages As Double
    ''' <summary>
    ''' True selects the stripping section (feed to bottoms) in solve_quad, false the rectifying
    ''' section (tops to feed).
    ''' </summary>
    Private strip As Boolean
    Private rect As Boolean
    ''' <summary>
    ''' Section name put into solve_quad's messages.
    ''' </summary>
    Private wrong_text As String
    ''' <summary>
    ''' Solved values for the dilution streams; the case_ routines put them in place of the matching
    ''' boxes' values before display.
    ''' </summary>
    Private t_mass_str1 As Double
    Private t_mass_str2 As Double
    Private t_mass_str3 As Double
    Private per_mass_str1 As Double
    Private per_mass_str2 As Double
    Private per_mass_str3 As Double
    Private mass_str_int As Double
    Private mass_str_int1 As Double
    Private mass_str_int2 As Double
    Private t_mass_sub_1_st1 As Double
    ''' <summary>
    ''' Must be True for gensave to export the stream grid; save_option plays the same role for the
    ''' mole table and is cleared by mol_clear_cells.
    ''' </summary>
    Private dilute_save_option As Boolean
    Private save_option As Boolean
    ''' <summary>
    ''' Last row and column indices, inclusive, exported by gensave from the stream grid (d_) and
    ''' the mole table (t_).
    ''' </summary>
    Private d_rows_mol As Integer
    Private d_cols_mol As Integer
    Private t_rows_mol As Integer
    Private t_cols_mol As Integer
    ''' <summary>
    ''' Next entry row of molgrid; component rows run from 1 to com, so mol_clear_cells sets it back
    ''' to 1.
    ''' </summary>
    Private k As Integer
    ''' <summary>
    ''' Number of components: rows 1 to com of molgrid hold them, row com + 1 stays empty and row
    ''' com + 2 holds the totals.
    ''' </summary>
    Private com As Integer
    Private dat_true As Integer
    ''' <summary>
    ''' Lines of the text being printed and the index of the next one to draw; gensave fills them
    ''' and gensave_PrintPage consumes them page by page.
    ''' </summary>
    Private gen_print_lines() As String
    Private gen_print_line As Integer

    Public Sub hsolution()
        ' The balance: the heat in with the feed streams, plus the heat evolved by the phase
        ' changes/reactions (_Text5_7), less the heat out with the product streams. It is written
        ' below the blank row that ends the last product stream.
        Dim i As Integer
        ' Both totals are rebuilt from the stream arrays, replacing the running sums kept by
        ' grid_display and gridprod.
        htotal = 0
        pptotal = 0
        For i = 1 To UBound(feed, 2)
            htotal = htotal + feed(1, i)
        Next
        For i = 1 To UBound(prod, 2)
            pptotal = pptotal + prod(1, i)
        Next
        ' Val reads a blank or non-numeric box as 0, so a missing heat of reaction leaves the
        ' balance of the streams alone.
        hhtotal = Val(_Text5_7.Text)
        ' Example: feeds of 100 and 50, 20 evolved and products of 140 give 100 + 50 + 20 - 140 =
        ' 30, a positive value, so 30 must be removed.
        HTOTALS = htotal + hhtotal - pptotal
        With DataGridHeat
            ' Rows up to index t_rows + 2 are written, hence at least t_rows + 3 rows.
            If .RowCount < t_rows + 3 Then .RowCount = t_rows + 3
            .Item(0, t_rows - 1).Value = "Heat in, feed streams"
            .Item(8, t_rows - 1).Value = Format(htotal, strunit_set)
            .Item(0, t_rows).Value = "Heat evolved, phase changes/reactions"
            .Item(8, t_rows).Value = Format(hhtotal, strunit_set)
            .Item(0, t_rows + 1).Value = "Heat out, product streams"
            .Item(8, t_rows + 1).Value = Format(pptotal, strunit_set)
            .Item(0, t_rows + 2).Value = "Heat to remove (+) or to supply (-)"
            .Item(8, t_rows + 2).Value = Format(HTOTALS, strunit_set)
        End With
    End Sub

    Public Sub grid_display()
        ' One row a feed component, at row t_rows - 2 (t_rows starts at 1 and is raised before the
        ' call). Its heat is flowrate x heat capacity x temperature change; feed(0, n) keeps the
        ' stream's temperature and feed(1, n) its heat, also shown in _Text5_5.
        Dim n As Integer = Val(nstream.Text)
        ' CDbl, unlike Val, throws on an empty or non-numeric box. Example: flowrate 2, heat
        ' capacity 4.2 and change 10 give 2 x 4.2 x 10 = 84.
        Dim hcomp As Double = CDbl(_Text5_1.Text) * CDbl(_Text5_2.Text) * CDbl(Temp_change.Text)
        ' Only the last temperature entered for the stream is kept.
        feed(0, n) = CDbl(Text4.Text)
        ' The heat adds up over the stream's components, while htotal adds up over all feeds.
        feed(1, n) = feed(1, n) + hcomp
        htotal = htotal + hcomp
        _Text5_5.Text = feed(1, n)
        Call heat_row("Feed " & n, hcomp, feed(1, n), htotal)
    End Sub

    Public Sub gridprod()
        ' As grid_display, for a product component: prod() and _Text5_6.
        Dim n As Integer = Val(nstream.Text)
        Dim hcomp As Double = CDbl(_Text5_1.Text) * CDbl(_Text5_2.Text) * CDbl(Temp_change.Text)
        prod(0, n) = CDbl(Text4.Text)
        prod(1, n) = prod(1, n) + hcomp
        pptotal = pptotal + hcomp
        _Text5_6.Text = prod(1, n)
        Call heat_row("Product " & n, hcomp, prod(1, n), pptotal)
    End Sub

    ' A component's row of the heat grid.
    Private Sub heat_row(ByVal stream As String, ByVal hcomp As Double, ByVal stotal As Double, ByVal total As Double)
        With DataGridHeat
            ' Row index t_rows - 2 exists only when there are at least t_rows - 1 rows; calling
            ' again with the same t_rows overwrites the previous component's row.
            If .RowCount < t_rows - 1 Then .RowCount = t_rows - 1
            .Item(0, t_rows - 2).Value = stream
            .Item(1, t_rows - 2).Value = com_name.Text
            .Item(2, t_rows - 2).Value = Text4.Text
            .Item(3, t_rows - 2).Value = _Text5_1.Text
            .Item(4, t_rows - 2).Value = _Text5_2.Text
            .Item(5, t_rows - 2).Value = Temp_change.Text
            ' Columns 0 to 8 follow the nine headers set in setup_heat_options.
            .Item(6, t_rows - 2).Value = Format(hcomp, strunit_set)
            .Item(7, t_rows - 2).Value = Format(stotal, strunit_set)
            .Item(8, t_rows - 2).Value = Format(total, strunit_set)
        End With
    End Sub

    Public Sub gensave()
        ' Saves the results of one balance to a text file, or prints them. general_print names
        ' the grid: 1 heat balance, 2 mole calculations, 3 stream (dilution) calculations.
        Dim grid As DataGridView
        Dim title As String
        Dim nrows, ncols, r, c As Integer
        Dim line As String
        Dim text As New System.Text.StringBuilder
        ' nrows and ncols are the last row and column indices to export, counted inclusively.
        Select Case general_print
            Case 1
                grid = DataGridHeat
                title = "Heat Balance"
                nrows = heat_total_rows
                ncols = DataGridHeat.ColumnCount - 1
            Case 2
                grid = molgrid
                title = "Mole Calculations"
                nrows = t_rows_mol
                ncols = t_cols_mol
                ' The mole and stream grids are exported only once their save flag is set;
                ' clearing grid sends them to the same message as an empty grid.
                If save_option = False Then grid = Nothing
            Case Else
                grid = DataGridView2
                title = "Stream Calculations"
                nrows = d_rows_mol
                ncols = d_cols_mol
                If dilute_save_option = False Then grid = Nothing
        End Select
        If IsNothing(grid) OrElse grid.RowCount = 0 Then
            Call MsgBox("There are no results to save yet, calculate them first.", MsgBoxStyle.Information, program_name)
            Exit Sub
        End If
        text.AppendLine(program_name & " - " & title)
        line = ""
        ' Math.Min keeps the bounds inside the grid when the stored counts exceed its size.
        For c = 0 To Math.Min(ncols, grid.ColumnCount - 1)
            line = line & grid.Columns(c).HeaderText & vbTab
        Next
        ' Headers are written only when at least one is not blank; TrimEnd drops the trailing tab,
        ' and in data rows also the tabs of empty trailing cells.
        If line.Trim <> "" Then text.AppendLine(line.TrimEnd(vbTab))
        For r = 0 To Math.Min(nrows, grid.RowCount - 1)
            line = ""
            For c = 0 To Math.Min(ncols, grid.ColumnCount - 1)
                ' An empty cell gives an empty field, so the columns stay aligned by tab count.
                line = line & CStr(grid.Item(c, r).Value) & vbTab
            Next
            text.AppendLine(line.TrimEnd(vbTab))
        Next

        ' Cancel matches neither case and does nothing.
        Select Case MsgBox("Save the results to a file ? (No prints them)", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, program_name & " - " & title)
            Case MsgBoxResult.Yes
                Dim sfd As New SaveFileDialog
                sfd.Title = "Save " & title & " Results"
                sfd.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
                sfd.DefaultExt = "txt"
                sfd.OverwritePrompt = True
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Try
                        ' A write failure is reported in a message box rather than raised.
                        System.IO.File.WriteAllText(sfd.FileName, text.ToString)
                    Catch ex As Exception
                        Call MsgBox("The results could not be saved : " & ex.Message, MsgBoxStyle.Information, program_name)
                    End Try
                End If
            Case MsgBoxResult.No
                ' The text is split back into lines for the page handler; splitting on both CR LF
                ' and LF handles either line ending, and the final newline leaves one empty last
                ' line.
                gen_print_lines = text.ToString.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                gen_print_line = 0
                Dim pdoc As New System.Drawing.Printing.PrintDocument
                pdoc.DocumentName = title
                ' Each call builds a new document with its own handler, and the shared line index
                ' is reset before it is printed.
                AddHandler pdoc.PrintPage, AddressOf gensave_PrintPage
                ' Checked before the preview, so a machine without a printer gets a message and no
                ' preview.
                If Not pdoc.PrinterSettings.IsValid Then
                    Call MsgBox("No printer is installed, the results cannot be printed.", MsgBoxStyle.Information, program_name)
                    Exit Sub
                End If
                Dim preview As New PrintPreviewDialog
                preview.Document = pdoc
                Try
                    preview.ShowDialog()
                Catch ex As Exception
                    Call MsgBox("The results could not be printed : " & ex.Message, MsgBoxStyle.Information, program_name)
                End Try
        End Select
    End Sub

    Private Sub gensave_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The lines of the results, a page at a time.
        Dim pfont As New Font("Courier New", 9)
        Dim y As Single = e.MarginBounds.Top
        ' A line is drawn only when it fits entirely above the bottom margin; the rest go to the
        ' next page.
        Do While gen_print_line < gen_print_lines.Length And y + pfont.GetHeight(e.Graphics) < e.MarginBounds.Bottom
            e.Graphics.DrawString(gen_print_lines(gen_print_line).Replace(vbTab, "   "), pfont, Brushes.Black, e.MarginBounds.Left, y)
            y = y + pfont.GetHeight(e.Graphics)
            gen_print_line = gen_print_line + 1
        Loop
        ' More pages follow while lines remain.
        e.HasMorePages = gen_print_line < gen_print_lines.Length
        ' Resetting at the end lets a second pass over the same document, such as printing from
        ' the preview, start again at the first line.
        If Not e.HasMorePages Then gen_print_line = 0
    End Sub

    Public Sub solve_quad()
        ' Smoker's method for the section named by wrong_text: k is the root in 0 to 1 of
        ' A1.k^2 + B1.k + C1 = 0, where the operating line y = s.x + b meets the equilibrium curve of
        ' relative volatility fact_ass. With c = 1 + (fact_ass - 1).k and
        ' beta = s.c.(fact_ass - 1) / (fact_ass - s.c^2), the stages from x0 down to xn are
        ' ln(x0*(1 - beta.xn*) / (xn*(1 - beta.x0*))) / ln(fact_ass / (s.c^2)), with x* = x - k.
        ' The rectifying section runs from the tops to the feed, the stripping from the feed to the
        ' bottoms.
        Dim disc, kroot, c, beta, x0, xn, ratio As Double
        num_stages = 0
        ' For stripping, x0 is the feed composition and xn the bottoms; otherwise they are the
        ' tops and the feed.
        If strip Then
            x0 = CDbl(f_text.Text) : xn = CDbl(bots_text.Text)
        Else
            x0 = CDbl(tops_text.Text) : xn = CDbl(f_text.Text)
        End If
        disc = B1 * B1 - 4 * A1 * C1
        ' -1 marks no usable root; it stays when A1 is 0 or the discriminant is negative.
        kroot = -1
        If A1 <> 0 And disc >= 0 Then
            kroot = (-B1 + Math.Sqrt(disc)) / (2 * A1)
            ' The + root is tried first and the - root only when the + root falls outside 0 to 1.
            ' Example: A1 = 1, B1 = -2.5, C1 = 1 give discriminant 2.25 and roots 2 and 0.5; 2 is
            ' rejected and k = 0.5.
            If kroot < 0 Or kroot > 1 Then kroot = (-B1 - Math.Sqrt(disc)) / (2 * A1)
        End If
        ' Also catches the - root being out of range.
        If kroot < 0 Or kroot > 1 Then
            Call MsgBox("The operating line of the " & wrong_text & " does not meet the equilibrium curve between 0 and 1, check the data entered.", MsgBoxStyle.Information, program_name)
            Exit Sub
        End If
        c = 1 + (fact_ass - 1) * kroot
        beta = s * c * (fact_ass - 1) / (fact_ass - s * c * c)
        ratio = (x0 - kroot) * (1 - beta * (xn - kroot)) / ((xn - kroot) * (1 - beta * (x0 - kroot)))
        ' Not (ratio > 0) also rejects NaN; an infinite ratio comes from xn = k; fact_ass = s.c^2
        ' would make beta's denominator and the log of the base both 0.
        If Not (ratio > 0) Or Double.IsInfinity(ratio) Or Not (fact_ass / (s * c * c) > 0) Or fact_ass = s * c * c Then
            Call MsgBox("The number of stages of the " & wrong_text & " cannot be found for these compositions, check the data entered.", MsgBoxStyle.Information, program_name)
            Exit Sub
        End If
        ' Example: a ratio of 8 with fact_ass / (s.c^2) = 2 gives ln 8 / ln 2 = 3 stages.
        num_stages = Math.Log(ratio) / Math.Log(fact_ass / (s * c * c))
    End Sub

    ''' <summary>
    ''' Index 2i holds stream i + 1's total and 2i + 1 its %, the pairing dilute_display and the
    ''' case_ routines rely on.
    ''' </summary>
    Private Function dilute_known() As Double()
        ' The six boxes: total mass and % of substance 1 of streams 1, 2 and 3 ("?" reads 0).
        Return New Double() {Val(_stream_info_0.Text), Val(_stream_info_1.Text), Val(_stream_info_2.Text), Val(_stream_info_3.Text), Val(_stream_info_4.Text), Val(_stream_info_5.Text)}
    End Function

    Private Sub dilute_display(ByVal v() As Double)
        ' Each stream's total and %, then the mass of substance 1 and of the rest (substance 2).
        Dim i As Integer
        With DataGridView2
            ' Nine rows: 0 to 2 the streams, 3 to 5 substance 1 and 6 to 8 substance 2, each block
            ' in stream order.
            If .RowCount < 9 Then .RowCount = 9
            For i = 0 To 2
                .Item(0, i).Value = "Stream " & (i + 1)
                .Item(1, i).Value = Format(v(2 * i), strunit_set)
                .Item(2, i).Value = Format(v(2 * i + 1), strunit_set)
                .Item(0, i + 3).Value = "Substance 1, stream " & (i + 1)
                ' Example: a stream of 200 at 30 % gives 200 x 30 / 100 = 60 of substance 1, and
                ' 140 of substance 2 at 70 %.
                .Item(1, i + 3).Value = Format(v(2 * i) * v(2 * i + 1) / 100, strunit_set)
                .Item(2, i + 3).Value = Format(v(2 * i + 1), strunit_set)
                .Item(0, i + 6).Value = "Substance 2, stream " & (i + 1)
                .Item(1, i + 6).Value = Format(v(2 * i) * (100 - v(2 * i + 1)) / 100, strunit_set)
                .Item(2, i + 6).Value = Format(100 - v(2 * i + 1), strunit_set)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Each case_ routine rereads the boxes and replaces only the unknowns it names with solved
    ''' values before display; case_0 takes stream 1's total as an argument, while the others read
    ''' the solved fields.
    ''' </summary>
    Public Sub case_0(ByVal mass As Double)
        Dim v() As Double = dilute_known()
        v(0) = mass
        Call dilute_display(v)
    End Sub

    ''' <summary>
    ''' Replaces v(1), stream 1's %.
    ''' </summary>
    Public Sub case_1()
        Dim v() As Double = dilute_known()
        v(1) = per_mass_str1
        Call dilute_display(v)
    End Sub

    Public Sub case_2()
        Dim v() As Double = dilute_known()
        v(2) = t_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_3()
        Dim v() As Double = dilute_known()
        v(3) = per_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_4()
        Dim v() As Double = dilute_known()
        v(4) = t_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_5()
        Dim v() As Double = dilute_known()
        v(5) = per_mass_str3
        Call dilute_display(v)
    End Sub

    ''' <summary>
    ''' The two-unknown cases replace two entries: case_12, for example, fills v(0) and v(3), stream
    ''' 1's total and stream 2's %, and case_15 fills v(2) and v(4), the totals of streams 2 and 3.
    ''' </summary>
    Public Sub case_6()
        Dim v() As Double = dilute_known()
        v(0) = t_mass_str1
        v(1) = per_mass_str1
        Call dilute_display(v)
    End Sub

    Public Sub case_02()
        Dim v() As Double = dilute_known()
        v(2) = t_mass_str2
        v(3) = per_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_03()
        Dim v() As Double = dilute_known()
        v(4) = t_mass_str3
        v(5) = per_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_04()
        Dim v() As Double = dilute_known()
        v(0) = t_mass_str1
        v(2) = t_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_12()
        Dim v() As Double = dilute_known()
        v(0) = t_mass_str1
        v(3) = per_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_13()
        Dim v() As Double = dilute_known()
        v(0) = t_mass_str1
        v(4) = t_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_14()
        Dim v() As Double = dilute_known()
        v(0) = t_mass_str1
        v(5) = per_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_15()
        Dim v() As Double = dilute_known()
        v(2) = t_mass_str2
        v(4) = t_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_23()
        Dim v() As Double = dilute_known()
        v(2) = t_mass_str2
        v(5) = per_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_24()
        Dim v() As Double = dilute_known()
        v(1) = per_mass_str1
        v(2) = t_mass_str2
        Call dilute_display(v)
    End Sub

    Public Sub case_25()
        Dim v() As Double = dilute_known()
        v(1) = per_mass_str1
        v(4) = t_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub case_34()
        Dim v() As Double = dilute_known()
        v(3) = per_mass_str2
        v(4) = t_mass_str3
        Call dilute_display(v)
    End Sub

    Public Sub molcase()
        ' Mol %: each component's moles (column 4) over the moles of all the components.
        Dim i As Integer
        ' tmol sums rows 1 to com only, so the totals row is never counted; a sum of 0 makes every
        ' share a non-finite Double.
        Dim tmol As Double = 0
        With molgrid
            For i = 1 To com
                tmol = tmol + CDbl(.Item(4, i).Value)
            Next
            For i = 1 To com
                ' Example: 1 and 3 moles give 25 and 75 mol %.
                .Item(5, i).Value = CDbl(.Item(4, i).Value) / tmol * 100
            Next
            ' The totals go on row com + 2, leaving row com + 1 empty.
            .Item(4, com + 2).Value = tmol
            .Item(5, com + 2).Value = 100
        End With
    End Sub

    Public Sub volcase()
        ' % v/v: a component's volume is its share of the total volume (_data_1_0); its moles are
        ' given, its mass is moles x mol. wt. and its density mass / volume.
        Dim i As Integer
        ' Columns: 1 volume, 2 mol. wt., 3 %, 4 moles, 5 mol %, 6 moles per volume, 7 density, 8
        ' mass.
        Dim vtotal As Double = CDbl(_data_1_0.Text)
        Dim vol, mass, tvol, tper, tmass As Double
        With molgrid
            For i = 1 To com
                ' Example: a total of 500 at 20 % gives a volume of 100; 2 moles of mol. wt. 18
                ' weigh 36, so the density is 0.36 and the concentration 2 / 500 = 0.004.
                vol = vtotal * CDbl(.Item(3, i).Value) / 100
                mass = CDbl(.Item(4, i).Value) * CDbl(.Item(2, i).Value)
                .Item(1, i).Value = vol
                .Item(6, i).Value = CDbl(.Item(4, i).Value) / vtotal
                ' A 0 % component has volume 0 and a non-finite density.
                .Item(7, i).Value = mass / vol
                .Item(8, i).Value = mass
                tvol = tvol + vol
                tper = tper + CDbl(.Item(3, i).Value)
                tmass = tmass + mass
            Next
            ' molcase must run after the loop and before the totals, since the totals row's
            ' concentration reads the total moles it writes in column 4.
            Call molcase()
            .Item(1, com + 2).Value = tvol
            .Item(3, com + 2).Value = tper
            .Item(6, com + 2).Value = CDbl(.Item(4, com + 2).Value) / vtotal
            .Item(7, com + 2).Value = tmass / tvol
            .Item(8, com + 2).Value = tmass
        End With
    End Sub

    Public Sub masscase()
        ' % m/v: the components' masses are dissolved in the total volume of solution (_data_1_0);
        ' moles are mass / mol. wt., the concentration moles / volume and the density mass / volume.
        Dim i As Integer
        Dim vtotal As Double = CDbl(_data_1_0.Text)
        Dim mass, tmass As Double
        With molgrid
            For i = 1 To com
                ' Here column 3 holds the mass itself, not a percentage.
                mass = CDbl(.Item(3, i).Value)
                ' Each component is spread over the whole solution volume, so its volume column
                ' repeats the total.
                .Item(1, i).Value = vtotal
                ' Example: 10 of mol. wt. 40 is 0.25 moles; in a volume of 0.5 that is 0.5 moles
                ' per volume, and the mass per volume is 20.
                .Item(4, i).Value = mass / CDbl(.Item(2, i).Value)
                .Item(6, i).Value = CDbl(.Item(4, i).Value) / vtotal
                .Item(7, i).Value = mass / vtotal
                tmass = tmass + mass
            Next
            ' Same order rule as volcase: the moles must be in column 4 before molcase sums them.
            Call molcase()
            .Item(1, com + 2).Value = vtotal
            .Item(3, com + 2).Value = tmass
            .Item(6, com + 2).Value = CDbl(.Item(4, com + 2).Value) / vtotal
            .Item(7, com + 2).Value = tmass / vtotal
        End With
    End Sub

    Public Sub wghtcase()
        ' % w/w: a component's mass is its share of the total mass (_data_1_0), its moles
        ' mass / mol. wt.; the mol factor is the mole fraction.
        Dim i As Integer
        Dim mass, tmass, tper As Double
        With molgrid
            For i = 1 To com
                ' Example: a total mass of 200 at 25 % gives 50; with mol. wt. 50 that is 1 mole.
                mass = CDbl(_data_1_0.Text) * CDbl(.Item(3, i).Value) / 100
                .Item(1, i).Value = mass
                .Item(4, i).Value = mass / CDbl(.Item(2, i).Value)
                tmass = tmass + mass
                tper = tper + CDbl(.Item(3, i).Value)
            Next
            ' molcase has to fill column 5 before the loop below reads it.
            Call molcase()
            For i = 1 To com
                .Item(6, i).Value = CDbl(.Item(5, i).Value) / 100
            Next
            .Item(1, com + 2).Value = tmass
            .Item(3, com + 2).Value = tper
            ' The mole fractions sum to 1 whatever percentages were entered, because they come
            ' from the mol % shares.
            .Item(6, com + 2).Value = 1
        End With
    End Sub

    Public Sub for_decpoints()
        ' The numbers of the table are shown in the number format of the options (strunit_set).
        Dim i, j As Integer
        With molgrid
            ' Row 0 and column 0 are left untouched, and rows stop at the totals row com + 2 or
            ' the grid's end; cells that are not numeric, such as blanks, stay as they are.
            For i = 1 To Math.Min(com + 2, .RowCount - 1)
                For j = 1 To .ColumnCount - 1
                    ' The cells then hold formatted text instead of numbers.
                    If IsNumeric(.Item(j, i).Value) Then .Item(j, i).Value = Format(CDbl(.Item(j, i).Value), strunit_set)
                Next
            Next
        End With
    End Sub

    Public Sub molclear()
        ' Clear grid: the options are unticked, so that ticking one starts a new table, and the
        ' table and the entry boxes are emptied.
        weights.Checked = False
        massv.Checked = False
        volume.Checked = False
        Call mol_clear_cells()
        comp_name.Text = ""
        _data_1_0.Text = ""
        _data_1_1.Text = ""
        _data_1_2.Text = ""
        _data_1_3.Text = ""
        ' Command4 goes back to the caption Calculate, the & marking its access key, and is
        ' disabled.
        Command4.Text = "&Calculate"
        Command4.Enabled = False
    End Sub

    Public Sub mol_clear_cells()
        ' Empties every cell of the table; the entry starts again at the first component's row.
        Dim row As DataGridViewRow
        Dim cell As DataGridViewCell
        ' The rows are kept and only their values emptied, so RowCount and the columns are
        ' unchanged.
        For Each row In molgrid.Rows
            For Each cell In row.Cells
                cell.Value = Nothing
            Next
        Next
        k = 1
        ' Clearing the flag makes gensave refuse the mole table until it is calculated again.
        save_option = False
    End Sub

    Public Sub heat_solvers_setup()
        ' The balances take the place of the equation solvers on their tab; the side tree lists
        ' them and setup_heat_options shows the one chosen.
        Dim root As TreeNode
        ' pan_heat takes the hidden panel's place, size and anchoring, so it sits and resizes
        ' where the equation solvers were.
        panel_equations.Visible = False
        pan_heat.Location = panel_equations.Location
        pan_heat.Size = panel_equations.Size
        pan_heat.Anchor = panel_equations.Anchor
        pan_heat.Visible = True
        With treeView1
            .Visible = True
            .Nodes.Clear()
            ' The leaf texts must match the Case labels of setup_heat_options exactly; any other
            ' text, such as a group node's, reaches its Case Else and leaves every frame hidden.
            root = .Nodes.Add("Balances")
            root.Nodes.Add("Heat Balance")
            root.Nodes.Add("Dilution/Mixing of Streams")
            root.Nodes.Add("Limiting Reagent")
            root.Nodes.Add("Mole/Mass/Volume Composition")
            root = .Nodes.Add("Distillation")
            root.Nodes.Add("Number of Stages (Smoker)")
            .ExpandAll()
        End With
    End Sub

    Public Sub setup_heat_options(ByVal text As String, ByVal sender As Object)
        ' Shows the frame of the balance chosen in the side tree, at the top of pan_heat.
        Dim frame As GroupBox
        Dim i As Integer
        ' All five frames are hidden first, so only the chosen one shows.
        Frame1.Visible = False
        Frame2.Visible = False
        Frame3.Visible = False
        Frame8.Visible = False
        Frame9.Visible = False
        Select Case text
            Case "Heat Balance"
                frame = Frame1
                Dim heads() As String = {"Stream", "Component", "Temperature", "Flowrate", "Heat Capacity", "Temp. Change", "Heat", "Stream Total", "Total"}
                DataGridHeat.AllowUserToAddRows = False
                ' Nine headers for columns 0 to 8, the columns heat_row and hsolution fill.
                For i = 0 To 8
                    DataGridHeat.Columns(i).HeaderText = heads(i)
                Next
                ' Then runs Command1's click handler with the tree's sender.
                Call Command1_Click_1(sender, EventArgs.Empty)
            Case "Dilution/Mixing of Streams"
                frame = Frame3
                frame.Size = New Size(990, 545)
                DataGridView2.AllowUserToAddRows = False
                DataGridView2.Size = New Size(349, 250)
                DataGridView2.Columns(0).HeaderText = "Stream"
                DataGridView2.Columns(1).HeaderText = "Mass"
                DataGridView2.Columns(2).HeaderText = "%"
                DataGridView2.Columns(0).Width = 150
                DataGridView2.Columns(1).Width = 70
                DataGridView2.Columns(2).Width = 70
            Case "Limiting Reagent"
                frame = Frame9
                frame.Size = New Size(760, 455)
            Case "Mole/Mass/Volume Composition"
                frame = Frame2
                frame.Size = New Size(830, 625)
                molgrid.AllowUserToAddRows = False
                If molgrid.RowCount = 0 Then molgrid.RowCount = 1
                molgrid.Height = 180
            Case "Number of Stages (Smoker)"
                frame = Frame8
                frame.Size = New Size(910, 425)
            Case Else
                Exit Sub
        End Select
        ' frame is always assigned here, because Case Else leaves before this point.
        frame.Location = New Point(3, 3)
        frame.Visible = True
        Call displayinstructions(9, text)
    End Sub
End Class
