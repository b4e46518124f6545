''' <summary>
''' Builds a read-only summary of Form1's grid and keeps it in step with that grid. Each of rows 0
''' to 24 copies five of Form1's columns from the row with the same index. The value in column 4 is
''' repeated into column 5 or column 6 wherever Form1's columns 23 or 24 hold True. The two columns
''' are totalled in row 26, and each total is coloured against a limit set by Form1's radio buttons.
''' All of this runs in the CellPainting handler on every repaint, reading Form1's default instance,
''' so that grid needs at least 25 rows and 25 columns. Button2 exports the grid as
''' semicolon-separated text.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Hides the form rather than closing it, so this instance and its grid survive and can be
    ''' shown again. Its contents are rebuilt from Form1 the next time the grid repaints.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs once, before the first paint, so the rows that the CellPainting handler indexes already
    ''' exist when it first runs.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows.Add with a count adds that many empty rows, giving indices 0 to 26. Rows 0 to 24
        ' mirror Form1, row 25 holds the labels and row 26 the totals. The painting handler writes
        ' up to row 26, so a smaller count makes it fail on an index out of range.
        DataGridView1.Rows.Add(27)
        ' The labels sit one row above the totals, in the same columns 5 and 6. The painting
        ' handler never writes these cells, so they keep the text set here.
        DataGridView1.Item(5, 25).Value = "SOMMA F"
        DataGridView1.Item(6, 25).Value = "SOMMA SF"
    End Sub

    ''' <summary>
    ''' Raised for each cell as it is drawn, so every run recopies all of Form1's values, recomputes
    ''' both totals and recolours them. Edits made on Form1 show up here only when this grid
    ''' repaints. Form1 is reached through its default instance, so values on any other Form1
    ''' instance are not seen.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Shows numbers with digit grouping and exactly four decimals, using the current culture's
        ' separators; a Double of 1234.5 shows as 1,234.5000 under an English culture. The format
        ' affects display and FormattedValue, not the stored Value. A string value, such as the
        ' empty string of an excluded row, is shown as it is.
        DataGridView1.Columns(5).DefaultCellStyle.Format = "#,####0.0000"
        ' Column 6 gets the same format, so the two totals in row 26 are shown with the same
        ' precision.
        DataGridView1.Columns(6).DefaultCellStyle.Format = "#,####0.0000"

        ' Every row from 0 to 24 gets the same five-cell mapping from Form1's row of equal index.
        ' Column 0 joins Form1's columns 0 and 1 with an em dash, and columns 1 to 4 take Form1's
        ' columns 3, 4, 10 and 22.
        DataGridView1.Item(0, 0).Value = Form1.DataGridView1.Item(0, 0).Value + "—" + Form1.DataGridView1.Item(1, 0).Value
        ' Columns 1 to 4 take the source value with no conversion. The column 4 value that is
        ' summed below therefore keeps whatever type Form1 stores in its column 22.
        DataGridView1.Item(1, 0).Value = Form1.DataGridView1.Item(3, 0).Value
        DataGridView1.Item(2, 0).Value = Form1.DataGridView1.Item(4, 0).Value
        DataGridView1.Item(3, 0).Value = Form1.DataGridView1.Item(10, 0).Value
        ' Column 4 feeds both columns 5 and 6 further down, so changing its source column changes
        ' both totals.
        DataGridView1.Item(4, 0).Value = Form1.DataGridView1.Item(22, 0).Value
        DataGridView1.Item(0, 1).Value = Form1.DataGridView1.Item(0, 1).Value + "—" + Form1.DataGridView1.Item(1, 1).Value
        DataGridView1.Item(1, 1).Value = Form1.DataGridView1.Item(3, 1).Value
        DataGridView1.Item(2, 1).Value = Form1.DataGridView1.Item(4, 1).Value
        DataGridView1.Item(3, 1).Value = Form1.DataGridView1.Item(10, 1).Value
        DataGridView1.Item(4, 1).Value = Form1.DataGridView1.Item(22, 1).Value
        DataGridView1.Item(0, 2).Value = Form1.DataGridView1.Item(0, 2).Value + "—" + Form1.DataGridView1.Item(1, 2).Value
        DataGridView1.Item(1, 2).Value = Form1.DataGridView1.Item(3, 2).Value
        DataGridView1.Item(2, 2).Value = Form1.DataGridView1.Item(4, 2).Value
        DataGridView1.Item(3, 2).Value = Form1.DataGridView1.Item(10, 2).Value
        DataGridView1.Item(4, 2).Value = Form1.DataGridView1.Item(22, 2).Value
        DataGridView1.Item(0, 3).Value = Form1.DataGridView1.Item(0, 3).Value + "—" + Form1.DataGridView1.Item(1, 3).Value
        DataGridView1.Item(1, 3).Value = Form1.DataGridView1.Item(3, 3).Value
        DataGridView1.Item(2, 3).Value = Form1.DataGridView1.Item(4, 3).Value
        DataGridView1.Item(3, 3).Value = Form1.DataGridView1.Item(10, 3).Value
        DataGridView1.Item(4, 3).Value = Form1.DataGridView1.Item(22, 3).Value
        DataGridView1.Item(0, 4).Value = Form1.DataGridView1.Item(0, 4).Value + "—" + Form1.DataGridView1.Item(1, 4).Value
        DataGridView1.Item(1, 4).Value = Form1.DataGridView1.Item(3, 4).Value
        DataGridView1.Item(2, 4).Value = Form1.DataGridView1.Item(4, 4).Value
        DataGridView1.Item(3, 4).Value = Form1.DataGridView1.Item(10, 4).Value
        DataGridView1.Item(4, 4).Value = Form1.DataGridView1.Item(22, 4).Value
        DataGridView1.Item(0, 5).Value = Form1.DataGridView1.Item(0, 5).Value + "—" + Form1.DataGridView1.Item(1, 5).Value
        DataGridView1.Item(1, 5).Value = Form1.DataGridView1.Item(3, 5).Value
        DataGridView1.Item(2, 5).Value = Form1.DataGridView1.Item(4, 5).Value
        DataGridView1.Item(3, 5).Value = Form1.DataGridView1.Item(10, 5).Value
        DataGridView1.Item(4, 5).Value = Form1.DataGridView1.Item(22, 5).Value
        DataGridView1.Item(0, 6).Value = Form1.DataGridView1.Item(0, 6).Value + "—" + Form1.DataGridView1.Item(1, 6).Value
        DataGridView1.Item(1, 6).Value = Form1.DataGridView1.Item(3, 6).Value
        DataGridView1.Item(2, 6).Value = Form1.DataGridView1.Item(4, 6).Value
        DataGridView1.Item(3, 6).Value = Form1.DataGridView1.Item(10, 6).Value
        DataGridView1.Item(4, 6).Value = Form1.DataGridView1.Item(22, 6).Value
        DataGridView1.Item(0, 7).Value = Form1.DataGridView1.Item(0, 7).Value + "—" + Form1.DataGridView1.Item(1, 7).Value
        DataGridView1.Item(1, 7).Value = Form1.DataGridView1.Item(3, 7).Value
        DataGridView1.Item(2, 7).Value = Form1.DataGridView1.Item(4, 7).Value
        DataGridView1.Item(3, 7).Value = Form1.DataGridView1.Item(10, 7).Value
        DataGridView1.Item(4, 7).Value = Form1.DataGridView1.Item(22, 7).Value
        DataGridView1.Item(0, 8).Value = Form1.DataGridView1.Item(0, 8).Value + "—" + Form1.DataGridView1.Item(1, 8).Value
        DataGridView1.Item(1, 8).Value = Form1.DataGridView1.Item(3, 8).Value
        DataGridView1.Item(2, 8).Value = Form1.DataGridView1.Item(4, 8).Value
        DataGridView1.Item(3, 8).Value = Form1.DataGridView1.Item(10, 8).Value
        DataGridView1.Item(4, 8).Value = Form1.DataGridView1.Item(22, 8).Value
        DataGridView1.Item(0, 9).Value = Form1.DataGridView1.Item(0, 9).Value + "—" + Form1.DataGridView1.Item(1, 9).Value
        DataGridView1.Item(1, 9).Value = Form1.DataGridView1.Item(3, 9).Value
        DataGridView1.Item(2, 9).Value = Form1.DataGridView1.Item(4, 9).Value
        DataGridView1.Item(3, 9).Value = Form1.DataGridView1.Item(10, 9).Value
        DataGridView1.Item(4, 9).Value = Form1.DataGridView1.Item(22, 9).Value
        DataGridView1.Item(0, 10).Value = Form1.DataGridView1.Item(0, 10).Value + "—" + Form1.DataGridView1.Item(1, 10).Value
        DataGridView1.Item(1, 10).Value = Form1.DataGridView1.Item(3, 10).Value
        DataGridView1.Item(2, 10).Value = Form1.DataGridView1.Item(4, 10).Value
        DataGridView1.Item(3, 10).Value = Form1.DataGridView1.Item(10, 10).Value
        DataGridView1.Item(4, 10).Value = Form1.DataGridView1.Item(22, 10).Value
        DataGridView1.Item(0, 11).Value = Form1.DataGridView1.Item(0, 11).Value + "—" + Form1.DataGridView1.Item(1, 11).Value
        DataGridView1.Item(1, 11).Value = Form1.DataGridView1.Item(3, 11).Value
        DataGridView1.Item(2, 11).Value = Form1.DataGridView1.Item(4, 11).Value
        DataGridView1.Item(3, 11).Value = Form1.DataGridView1.Item(10, 11).Value
        DataGridView1.Item(4, 11).Value = Form1.DataGridView1.Item(22, 11).Value
        DataGridView1.Item(0, 12).Value = Form1.DataGridView1.Item(0, 12).Value + "—" + Form1.DataGridView1.Item(1, 12).Value
        DataGridView1.Item(1, 12).Value = Form1.DataGridView1.Item(3, 12).Value
        DataGridView1.Item(2, 12).Value = Form1.DataGridView1.Item(4, 12).Value
        DataGridView1.Item(3, 12).Value = Form1.DataGridView1.Item(10, 12).Value
        DataGridView1.Item(4, 12).Value = Form1.DataGridView1.Item(22, 12).Value
        DataGridView1.Item(0, 13).Value = Form1.DataGridView1.Item(0, 13).Value + "—" + Form1.DataGridView1.Item(1, 13).Value
        DataGridView1.Item(1, 13).Value = Form1.DataGridView1.Item(3, 13).Value
        DataGridView1.Item(2, 13).Value = Form1.DataGridView1.Item(4, 13).Value
        DataGridView1.Item(3, 13).Value = Form1.DataGridView1.Item(10, 13).Value
        DataGridView1.Item(4, 13).Value = Form1.DataGridView1.Item(22, 13).Value
        DataGridView1.Item(0, 14).Value = Form1.DataGridView1.Item(0, 14).Value + "—" + Form1.DataGridView1.Item(1, 14).Value
        DataGridView1.Item(1, 14).Value = Form1.DataGridView1.Item(3, 14).Value
        DataGridView1.Item(2, 14).Value = Form1.DataGridView1.Item(4, 14).Value
        DataGridView1.Item(3, 14).Value = Form1.DataGridView1.Item(10, 14).Value
        DataGridView1.Item(4, 14).Value = Form1.DataGridView1.Item(22, 14).Value
        DataGridView1.Item(0, 15).Value = Form1.DataGridView1.Item(0, 15).Value + "—" + Form1.DataGridView1.Item(1, 15).Value
        DataGridView1.Item(1, 15).Value = Form1.DataGridView1.Item(3, 15).Value
        DataGridView1.Item(2, 15).Value = Form1.DataGridView1.Item(4, 15).Value
        DataGridView1.Item(3, 15).Value = Form1.DataGridView1.Item(10, 15).Value
        DataGridView1.Item(4, 15).Value = Form1.DataGridView1.Item(22, 15).Value
        DataGridView1.Item(0, 16).Value = Form1.DataGridView1.Item(0, 16).Value + "—" + Form1.DataGridView1.Item(1, 16).Value
        DataGridView1.Item(1, 16).Value = Form1.DataGridView1.Item(3, 16).Value
        DataGridView1.Item(2, 16).Value = Form1.DataGridView1.Item(4, 16).Value
        DataGridView1.Item(3, 16).Value = Form1.DataGridView1.Item(10, 16).Value
        DataGridView1.Item(4, 16).Value = Form1.DataGridView1.Item(22, 16).Value
        DataGridView1.Item(0, 17).Value = Form1.DataGridView1.Item(0, 17).Value + "—" + Form1.DataGridView1.Item(1, 17).Value
        DataGridView1.Item(1, 17).Value = Form1.DataGridView1.Item(3, 17).Value
        DataGridView1.Item(2, 17).Value = Form1.DataGridView1.Item(4, 17).Value
        DataGridView1.Item(3, 17).Value = Form1.DataGridView1.Item(10, 17).Value
        DataGridView1.Item(4, 17).Value = Form1.DataGridView1.Item(22, 17).Value
        DataGridView1.Item(0, 18).Value = Form1.DataGridView1.Item(0, 18).Value + "—" + Form1.DataGridView1.Item(1, 18).Value
        DataGridView1.Item(1, 18).Value = Form1.DataGridView1.Item(3, 18).Value
        DataGridView1.Item(2, 18).Value = Form1.DataGridView1.Item(4, 18).Value
        DataGridView1.Item(3, 18).Value = Form1.DataGridView1.Item(10, 18).Value
        DataGridView1.Item(4, 18).Value = Form1.DataGridView1.Item(22, 18).Value
        DataGridView1.Item(0, 19).Value = Form1.DataGridView1.Item(0, 19).Value + "—" + Form1.DataGridView1.Item(1, 19).Value
        DataGridView1.Item(1, 19).Value = Form1.DataGridView1.Item(3, 19).Value
        DataGridView1.Item(2, 19).Value = Form1.DataGridView1.Item(4, 19).Value
        DataGridView1.Item(3, 19).Value = Form1.DataGridView1.Item(10, 19).Value
        DataGridView1.Item(4, 19).Value = Form1.DataGridView1.Item(22, 19).Value
        DataGridView1.Item(0, 20).Value = Form1.DataGridView1.Item(0, 20).Value + "—" + Form1.DataGridView1.Item(1, 20).Value
        DataGridView1.Item(1, 20).Value = Form1.DataGridView1.Item(3, 20).Value
        DataGridView1.Item(2, 20).Value = Form1.DataGridView1.Item(4, 20).Value
        DataGridView1.Item(3, 20).Value = Form1.DataGridView1.Item(10, 20).Value
        DataGridView1.Item(4, 20).Value = Form1.DataGridView1.Item(22, 20).Value
        DataGridView1.Item(0, 21).Value = Form1.DataGridView1.Item(0, 21).Value + "—" + Form1.DataGridView1.Item(1, 21).Value
        DataGridView1.Item(1, 21).Value = Form1.DataGridView1.Item(3, 21).Value
        DataGridView1.Item(2, 21).Value = Form1.DataGridView1.Item(4, 21).Value
        DataGridView1.Item(3, 21).Value = Form1.DataGridView1.Item(10, 21).Value
        DataGridView1.Item(4, 21).Value = Form1.DataGridView1.Item(22, 21).Value
        DataGridView1.Item(0, 22).Value = Form1.DataGridView1.Item(0, 22).Value + "—" + Form1.DataGridView1.Item(1, 22).Value
        DataGridView1.Item(1, 22).Value = Form1.DataGridView1.Item(3, 22).Value
        DataGridView1.Item(2, 22).Value = Form1.DataGridView1.Item(4, 22).Value
        DataGridView1.Item(3, 22).Value = Form1.DataGridView1.Item(10, 22).Value
        DataGridView1.Item(4, 22).Value = Form1.DataGridView1.Item(22, 22).Value
        DataGridView1.Item(0, 23).Value = Form1.DataGridView1.Item(0, 23).Value + "—" + Form1.DataGridView1.Item(1, 23).Value
        DataGridView1.Item(1, 23).Value = Form1.DataGridView1.Item(3, 23).Value
        DataGridView1.Item(2, 23).Value = Form1.DataGridView1.Item(4, 23).Value
        DataGridView1.Item(3, 23).Value = Form1.DataGridView1.Item(10, 23).Value
        DataGridView1.Item(4, 23).Value = Form1.DataGridView1.Item(22, 23).Value
        ' Row 24 is the last mirrored row. Rows 25 and 26 belong to the labels and totals, so
        ' Form1 rows after 24 never appear here.
        DataGridView1.Item(0, 24).Value = Form1.DataGridView1.Item(0, 24).Value + "—" + Form1.DataGridView1.Item(1, 24).Value
        DataGridView1.Item(1, 24).Value = Form1.DataGridView1.Item(3, 24).Value
        DataGridView1.Item(2, 24).Value = Form1.DataGridView1.Item(4, 24).Value
        DataGridView1.Item(3, 24).Value = Form1.DataGridView1.Item(10, 24).Value
        DataGridView1.Item(4, 24).Value = Form1.DataGridView1.Item(22, 24).Value

        ' Column 5 repeats column 4 where Form1's column 23 in the same row equals True, and is
        ' blanked where it equals False. These are two separate statements, not If/Else, so a
        ' value for which neither comparison holds leaves column 5 as it was. Column 4 was
        ' refreshed above, so this copy sees the current value.
        If Form1.DataGridView1.Item(23, 0).Value = True Then : DataGridView1.Item(5, 0).Value = DataGridView1.Item(4, 0).Value : End If
        ' An empty string, not Nothing, is written for an excluded row. The cell then shows blank
        ' and Val reads it as 0 in the total.
        If Form1.DataGridView1.Item(23, 0).Value = False Then : DataGridView1.Item(5, 0).Value = "" : End If
        If Form1.DataGridView1.Item(23, 1).Value = True Then : DataGridView1.Item(5, 1).Value = DataGridView1.Item(4, 1).Value : End If
        If Form1.DataGridView1.Item(23, 1).Value = False Then : DataGridView1.Item(5, 1).Value = "" : End If
        If Form1.DataGridView1.Item(23, 2).Value = True Then : DataGridView1.Item(5, 2).Value = DataGridView1.Item(4, 2).Value : End If
        If Form1.DataGridView1.Item(23, 2).Value = False Then : DataGridView1.Item(5, 2).Value = "" : End If
        If Form1.DataGridView1.Item(23, 3).Value = True Then : DataGridView1.Item(5, 3).Value = DataGridView1.Item(4, 3).Value : End If
        If Form1.DataGridView1.Item(23, 3).Value = False Then : DataGridView1.Item(5, 3).Value = "" : End If
        If Form1.DataGridView1.Item(23, 4).Value = True Then : DataGridView1.Item(5, 4).Value = DataGridView1.Item(4, 4).Value : End If
        If Form1.DataGridView1.Item(23, 4).Value = False Then : DataGridView1.Item(5, 4).Value = "" : End If
        If Form1.DataGridView1.Item(23, 5).Value = True Then : DataGridView1.Item(5, 5).Value = DataGridView1.Item(4, 5).Value : End If
        If Form1.DataGridView1.Item(23, 5).Value = False Then : DataGridView1.Item(5, 5).Value = "" : End If
        If Form1.DataGridView1.Item(23, 6).Value = True Then : DataGridView1.Item(5, 6).Value = DataGridView1.Item(4, 6).Value : End If
        If Form1.DataGridView1.Item(23, 6).Value = False Then : DataGridView1.Item(5, 6).Value = "" : End If
        If Form1.DataGridView1.Item(23, 7).Value = True Then : DataGridView1.Item(5, 7).Value = DataGridView1.Item(4, 7).Value : End If
        If Form1.DataGridView1.Item(23, 7).Value = False Then : DataGridView1.Item(5, 7).Value = "" : End If
        If Form1.DataGridView1.Item(23, 8).Value = True Then : DataGridView1.Item(5, 8).Value = DataGridView1.Item(4, 8).Value : End If
        If Form1.DataGridView1.Item(23, 8).Value = False Then : DataGridView1.Item(5, 8).Value = "" : End If
        If Form1.DataGridView1.Item(23, 9).Value = True Then : DataGridView1.Item(5, 9).Value = DataGridView1.Item(4, 9).Value : End If
        If Form1.DataGridView1.Item(23, 9).Value = False Then : DataGridView1.Item(5, 9).Value = "" : End If
        If Form1.DataGridView1.Item(23, 10).Value = True Then : DataGridView1.Item(5, 10).Value = DataGridView1.Item(4, 10).Value : End If
        If Form1.DataGridView1.Item(23, 10).Value = False Then : DataGridView1.Item(5, 10).Value = "" : End If
        If Form1.DataGridView1.Item(23, 11).Value = True Then : DataGridView1.Item(5, 11).Value = DataGridView1.Item(4, 11).Value : End If
        If Form1.DataGridView1.Item(23, 11).Value = False Then : DataGridView1.Item(5, 11).Value = "" : End If
        If Form1.DataGridView1.Item(23, 12).Value = True Then : DataGridView1.Item(5, 12).Value = DataGridView1.Item(4, 12).Value : End If
        If Form1.DataGridView1.Item(23, 12).Value = False Then : DataGridView1.Item(5, 12).Value = "" : End If
        If Form1.DataGridView1.Item(23, 13).Value = True Then : DataGridView1.Item(5, 13).Value = DataGridView1.Item(4, 13).Value : End If
        If Form1.DataGridView1.Item(23, 13).Value = False Then : DataGridView1.Item(5, 13).Value = "" : End If
        If Form1.DataGridView1.Item(23, 14).Value = True Then : DataGridView1.Item(5, 14).Value = DataGridView1.Item(4, 14).Value : End If
        If Form1.DataGridView1.Item(23, 14).Value = False Then : DataGridView1.Item(5, 14).Value = "" : End If
        If Form1.DataGridView1.Item(23, 15).Value = True Then : DataGridView1.Item(5, 15).Value = DataGridView1.Item(4, 15).Value : End If
        If Form1.DataGridView1.Item(23, 15).Value = False Then : DataGridView1.Item(5, 15).Value = "" : End If
        If Form1.DataGridView1.Item(23, 16).Value = True Then : DataGridView1.Item(5, 16).Value = DataGridView1.Item(4, 16).Value : End If
        If Form1.DataGridView1.Item(23, 16).Value = False Then : DataGridView1.Item(5, 16).Value = "" : End If
        If Form1.DataGridView1.Item(23, 17).Value = True Then : DataGridView1.Item(5, 17).Value = DataGridView1.Item(4, 17).Value : End If
        If Form1.DataGridView1.Item(23, 17).Value = False Then : DataGridView1.Item(5, 17).Value = "" : End If
        If Form1.DataGridView1.Item(23, 18).Value = True Then : DataGridView1.Item(5, 18).Value = DataGridView1.Item(4, 18).Value : End If
        If Form1.DataGridView1.Item(23, 18).Value = False Then : DataGridView1.Item(5, 18).Value = "" : End If
        If Form1.DataGridView1.Item(23, 19).Value = True Then : DataGridView1.Item(5, 19).Value = DataGridView1.Item(4, 19).Value : End If
        If Form1.DataGridView1.Item(23, 19).Value = False Then : DataGridView1.Item(5, 19).Value = "" : End If
        If Form1.DataGridView1.Item(23, 20).Value = True Then : DataGridView1.Item(5, 20).Value = DataGridView1.Item(4, 20).Value : End If
        If Form1.DataGridView1.Item(23, 20).Value = False Then : DataGridView1.Item(5, 20).Value = "" : End If
        If Form1.DataGridView1.Item(23, 21).Value = True Then : DataGridView1.Item(5, 21).Value = DataGridView1.Item(4, 21).Value : End If
        If Form1.DataGridView1.Item(23, 21).Value = False Then : DataGridView1.Item(5, 21).Value = "" : End If
        If Form1.DataGridView1.Item(23, 22).Value = True Then : DataGridView1.Item(5, 22).Value = DataGridView1.Item(4, 22).Value : End If
        If Form1.DataGridView1.Item(23, 22).Value = False Then : DataGridView1.Item(5, 22).Value = "" : End If
        If Form1.DataGridView1.Item(23, 23).Value = True Then : DataGridView1.Item(5, 23).Value = DataGridView1.Item(4, 23).Value : End If
        If Form1.DataGridView1.Item(23, 23).Value = False Then : DataGridView1.Item(5, 23).Value = "" : End If
        If Form1.DataGridView1.Item(23, 24).Value = True Then : DataGridView1.Item(5, 24).Value = DataGridView1.Item(4, 24).Value : End If
        If Form1.DataGridView1.Item(23, 24).Value = False Then : DataGridView1.Item(5, 24).Value = "" : End If

        ' Column 6 follows the same rule, keyed on Form1's column 24. With column 23 True and
        ' column 24 False, a row's column 4 value counts toward the F total only; with both True
        ' it counts toward both totals.
        If Form1.DataGridView1.Item(24, 0).Value = True Then : DataGridView1.Item(6, 0).Value = DataGridView1.Item(4, 0).Value : End If
        If Form1.DataGridView1.Item(24, 0).Value = False Then : DataGridView1.Item(6, 0).Value = "" : End If
        If Form1.DataGridView1.Item(24, 1).Value = True Then : DataGridView1.Item(6, 1).Value = DataGridView1.Item(4, 1).Value : End If
        If Form1.DataGridView1.Item(24, 1).Value = False Then : DataGridView1.Item(6, 1).Value = "" : End If
        If Form1.DataGridView1.Item(24, 2).Value = True Then : DataGridView1.Item(6, 2).Value = DataGridView1.Item(4, 2).Value : End If
        If Form1.DataGridView1.Item(24, 2).Value = False Then : DataGridView1.Item(6, 2).Value = "" : End If
        If Form1.DataGridView1.Item(24, 3).Value = True Then : DataGridView1.Item(6, 3).Value = DataGridView1.Item(4, 3).Value : End If
        If Form1.DataGridView1.Item(24, 3).Value = False Then : DataGridView1.Item(6, 3).Value = "" : End If
        If Form1.DataGridView1.Item(24, 4).Value = True Then : DataGridView1.Item(6, 4).Value = DataGridView1.Item(4, 4).Value : End If
        If Form1.DataGridView1.Item(24, 4).Value = False Then : DataGridView1.Item(6, 4).Value = "" : End If
        If Form1.DataGridView1.Item(24, 5).Value = True Then : DataGridView1.Item(6, 5).Value = DataGridView1.Item(4, 5).Value : End If
        If Form1.DataGridView1.Item(24, 5).Value = False Then : DataGridView1.Item(6, 5).Value = "" : End If
        If Form1.DataGridView1.Item(24, 6).Value = True Then : DataGridView1.Item(6, 6).Value = DataGridView1.Item(4, 6).Value : End If
        If Form1.DataGridView1.Item(24, 6).Value = False Then : DataGridView1.Item(6, 6).Value = "" : End If
        If Form1.DataGridView1.Item(24, 7).Value = True Then : DataGridView1.Item(6, 7).Value = DataGridView1.Item(4, 7).Value : End If
        If Form1.DataGridView1.Item(24, 7).Value = False Then : DataGridView1.Item(6, 7).Value = "" : End If
        If Form1.DataGridView1.Item(24, 8).Value = True Then : DataGridView1.Item(6, 8).Value = DataGridView1.Item(4, 8).Value : End If
        If Form1.DataGridView1.Item(24, 8).Value = False Then : DataGridView1.Item(6, 8).Value = "" : End If
        If Form1.DataGridView1.Item(24, 9).Value = True Then : DataGridView1.Item(6, 9).Value = DataGridView1.Item(4, 9).Value : End If
        If Form1.DataGridView1.Item(24, 9).Value = False Then : DataGridView1.Item(6, 9).Value = "" : End If
        If Form1.DataGridView1.Item(24, 10).Value = True Then : DataGridView1.Item(6, 10).Value = DataGridView1.Item(4, 10).Value : End If
        If Form1.DataGridView1.Item(24, 10).Value = False Then : DataGridView1.Item(6, 10).Value = "" : End If
        If Form1.DataGridView1.Item(24, 11).Value = True Then : DataGridView1.Item(6, 11).Value = DataGridView1.Item(4, 11).Value : End If
        If Form1.DataGridView1.Item(24, 11).Value = False Then : DataGridView1.Item(6, 11).Value = "" : End If
        If Form1.DataGridView1.Item(24, 12).Value = True Then : DataGridView1.Item(6, 12).Value = DataGridView1.Item(4, 12).Value : End If
        If Form1.DataGridView1.Item(24, 12).Value = False Then : DataGridView1.Item(6, 12).Value = "" : End If
        If Form1.DataGridView1.Item(24, 13).Value = True Then : DataGridView1.Item(6, 13).Value = DataGridView1.Item(4, 13).Value : End If
        If Form1.DataGridView1.Item(24, 13).Value = False Then : DataGridView1.Item(6, 13).Value = "" : End If
        If Form1.DataGridView1.Item(24, 14).Value = True Then : DataGridView1.Item(6, 14).Value = DataGridView1.Item(4, 14).Value : End If
        If Form1.DataGridView1.Item(24, 14).Value = False Then : DataGridView1.Item(6, 14).Value = "" : End If
        If Form1.DataGridView1.Item(24, 15).Value = True Then : DataGridView1.Item(6, 15).Value = DataGridView1.Item(4, 15).Value : End If
        If Form1.DataGridView1.Item(24, 15).Value = False Then : DataGridView1.Item(6, 15).Value = "" : End If
        If Form1.DataGridView1.Item(24, 16).Value = True Then : DataGridView1.Item(6, 16).Value = DataGridView1.Item(4, 16).Value : End If
        If Form1.DataGridView1.Item(24, 16).Value = False Then : DataGridView1.Item(6, 16).Value = "" : End If
        If Form1.DataGridView1.Item(24, 17).Value = True Then : DataGridView1.Item(6, 17).Value = DataGridView1.Item(4, 17).Value : End If
        If Form1.DataGridView1.Item(24, 17).Value = False Then : DataGridView1.Item(6, 17).Value = "" : End If
        If Form1.DataGridView1.Item(24, 18).Value = True Then : DataGridView1.Item(6, 18).Value = DataGridView1.Item(4, 18).Value : End If
        If Form1.DataGridView1.Item(24, 18).Value = False Then : DataGridView1.Item(6, 18).Value = "" : End If
        If Form1.DataGridView1.Item(24, 19).Value = True Then : DataGridView1.Item(6, 19).Value = DataGridView1.Item(4, 19).Value : End If
        If Form1.DataGridView1.Item(24, 19).Value = False Then : DataGridView1.Item(6, 19).Value = "" : End If
        If Form1.DataGridView1.Item(24, 20).Value = True Then : DataGridView1.Item(6, 20).Value = DataGridView1.Item(4, 20).Value : End If
        If Form1.DataGridView1.Item(24, 20).Value = False Then : DataGridView1.Item(6, 20).Value = "" : End If
        If Form1.DataGridView1.Item(24, 21).Value = True Then : DataGridView1.Item(6, 21).Value = DataGridView1.Item(4, 21).Value : End If
        If Form1.DataGridView1.Item(24, 21).Value = False Then : DataGridView1.Item(6, 21).Value = "" : End If
        If Form1.DataGridView1.Item(24, 22).Value = True Then : DataGridView1.Item(6, 22).Value = DataGridView1.Item(4, 22).Value : End If
        If Form1.DataGridView1.Item(24, 22).Value = False Then : DataGridView1.Item(6, 22).Value = "" : End If
        If Form1.DataGridView1.Item(24, 23).Value = True Then : DataGridView1.Item(6, 23).Value = DataGridView1.Item(4, 23).Value : End If
        If Form1.DataGridView1.Item(24, 23).Value = False Then : DataGridView1.Item(6, 23).Value = "" : End If
        If Form1.DataGridView1.Item(24, 24).Value = True Then : DataGridView1.Item(6, 24).Value = DataGridView1.Item(4, 24).Value : End If
        If Form1.DataGridView1.Item(24, 24).Value = False Then : DataGridView1.Item(6, 24).Value = "" : End If

        ' Adds the 25 cells of column 5 through Val, which turns the empty string of an excluded
        ' row into 0. Val reads digits only up to the first character it cannot parse and takes a
        ' period as the decimal separator whatever the culture. For example, 0.25, "" and 0.5 in
        ' rows 0 to 2, with the other rows empty, give 0.75.
        DataGridView1.Item(5, 26).Value = Val(DataGridView1.Item(5, 0).Value) + Val(DataGridView1.Item(5, 1).Value) + Val(DataGridView1.Item(5, 2).Value) + Val(DataGridView1.Item(5, 3).Value) + Val(DataGridView1.Item(5, 4).Value) + Val(DataGridView1.Item(5, 5).Value) + Val(DataGridView1.Item(5, 6).Value) + Val(DataGridView1.Item(5, 7).Value) + Val(DataGridView1.Item(5, 8).Value) + Val(DataGridView1.Item(5, 9).Value) + Val(DataGridView1.Item(5, 10).Value) + Val(DataGridView1.Item(5, 11).Value) + Val(DataGridView1.Item(5, 12).Value) + Val(DataGridView1.Item(5, 13).Value) + Val(DataGridView1.Item(5, 14).Value) + Val(DataGridView1.Item(5, 15).Value) + Val(DataGridView1.Item(5, 16).Value) + Val(DataGridView1.Item(5, 17).Value) + Val(DataGridView1.Item(5, 18).Value) + Val(DataGridView1.Item(5, 19).Value) + Val(DataGridView1.Item(5, 20).Value) + Val(DataGridView1.Item(5, 21).Value) + Val(DataGridView1.Item(5, 22).Value) + Val(DataGridView1.Item(5, 23).Value) + Val(DataGridView1.Item(5, 24).Value)
        ' The SF total is built the same way from column 6. Both totals are stored as Double, so
        ' the four-decimal format set above applies to them.
        DataGridView1.Item(6, 26).Value = Val(DataGridView1.Item(6, 0).Value) + Val(DataGridView1.Item(6, 1).Value) + Val(DataGridView1.Item(6, 2).Value) + Val(DataGridView1.Item(6, 3).Value) + Val(DataGridView1.Item(6, 4).Value) + Val(DataGridView1.Item(6, 5).Value) + Val(DataGridView1.Item(6, 6).Value) + Val(DataGridView1.Item(6, 7).Value) + Val(DataGridView1.Item(6, 8).Value) + Val(DataGridView1.Item(6, 9).Value) + Val(DataGridView1.Item(6, 10).Value) + Val(DataGridView1.Item(6, 11).Value) + Val(DataGridView1.Item(6, 12).Value) + Val(DataGridView1.Item(6, 13).Value) + Val(DataGridView1.Item(6, 14).Value) + Val(DataGridView1.Item(6, 15).Value) + Val(DataGridView1.Item(6, 16).Value) + Val(DataGridView1.Item(6, 17).Value) + Val(DataGridView1.Item(6, 18).Value) + Val(DataGridView1.Item(6, 19).Value) + Val(DataGridView1.Item(6, 20).Value) + Val(DataGridView1.Item(6, 21).Value) + Val(DataGridView1.Item(6, 22).Value) + Val(DataGridView1.Item(6, 23).Value) + Val(DataGridView1.Item(6, 24).Value)

        ' The limit for the F total depends on the pair of radio buttons checked on Form1.
        ' RadioButton2 with RadioButton4 gives 1, RadioButton1 with RadioButton4 gives 2,
        ' RadioButton2 with RadioButton3 gives 2, and RadioButton1 with RadioButton3 gives 4. For
        ' example, a total of 1.2 with RadioButton2 and RadioButton4 checked turns red.
        If Form1.RadioButton2.Checked And Val(DataGridView1.Item(5, 26).Value) > 1 And Form1.RadioButton4.Checked Then
            ' Red and green both set white text. The orange branches set only the background, so
            ' white text left by an earlier red or green stays on an orange cell.
            DataGridView1.Item(5, 26).Style.BackColor = Color.Red
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton2.Checked And 0 < Val(DataGridView1.Item(5, 26).Value) And Val(DataGridView1.Item(5, 26).Value) <= 1 And Form1.RadioButton4.Checked Then
            ' Green needs a total above zero and no greater than the limit. Under this pair a
            ' total of exactly 1 is green and 1.0001 is red.
            DataGridView1.Item(5, 26).Style.BackColor = Color.Green
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(5, 26).Value) <= 0 Then
            ' A zero or negative total turns orange whatever buttons are checked. With every row
            ' excluded the total is 0 and ends here.
            DataGridView1.Item(5, 26).Style.BackColor = Color.Orange
        End If

        ' The four blocks run one after another, not as one chain. Only the block matching the
        ' checked pair can reach red or green. The last branch of every block re-tests for a zero
        ' total and colours it orange alike, so the order of the blocks does not change the colour.
        If Form1.RadioButton1.Checked And Val(DataGridView1.Item(5, 26).Value) > 2 And Form1.RadioButton4.Checked Then
            ' Worked case: RadioButton1 and RadioButton4 checked with a total of 1.5 turns green
            ' here, since 0 < 1.5 <= 2. The first block already passed over 1.5, because its pair
            ' was not checked and its orange test failed.
            DataGridView1.Item(5, 26).Style.BackColor = Color.Red
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton1.Checked And 0 < Val(DataGridView1.Item(5, 26).Value) And Val(DataGridView1.Item(5, 26).Value) <= 2 And Form1.RadioButton4.Checked Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Green
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(5, 26).Value) <= 0 Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Orange
        End If

        ' The limit is 2 again, this time for RadioButton2 with RadioButton3. This block and the
        ' one above give the same colour for the same total and differ only in which pair must be
        ' checked.
        If Form1.RadioButton2.Checked And Val(DataGridView1.Item(5, 26).Value) > 2 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Red
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton2.Checked And 0 < Val(DataGridView1.Item(5, 26).Value) And Val(DataGridView1.Item(5, 26).Value) <= 2 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Green
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(5, 26).Value) <= 0 Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Orange
        End If

        ' The highest limit, 4, applies to RadioButton1 with RadioButton3. A total of 3.9 is green
        ' here but red under each of the other three pairs.
        If Form1.RadioButton1.Checked And Val(DataGridView1.Item(5, 26).Value) > 4 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Red
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton1.Checked And 0 < Val(DataGridView1.Item(5, 26).Value) And Val(DataGridView1.Item(5, 26).Value) <= 4 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Green
            DataGridView1.Item(5, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(5, 26).Value) <= 0 Then
            DataGridView1.Item(5, 26).Style.BackColor = Color.Orange
        End If
        ' The SF total in column 6 goes through the same four blocks with the same limits,
        ' independently of the F total. One total can therefore be red while the other is green.
        If Form1.RadioButton2.Checked And Val(DataGridView1.Item(6, 26).Value) > 1 And Form1.RadioButton4.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Red
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton2.Checked And 0 < Val(DataGridView1.Item(6, 26).Value) And Val(DataGridView1.Item(6, 26).Value) <= 1 And Form1.RadioButton4.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Green
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(6, 26).Value) <= 0 Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Orange
        End If

        ' If none of the four pairs is checked, a positive total matches no branch in any block
        ' and keeps the colours from the last paint that did match.
        If Form1.RadioButton1.Checked And Val(DataGridView1.Item(6, 26).Value) > 2 And Form1.RadioButton4.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Red
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton1.Checked And 0 < Val(DataGridView1.Item(6, 26).Value) And Val(DataGridView1.Item(6, 26).Value) <= 2 And Form1.RadioButton4.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Green
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(6, 26).Value) <= 0 Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Orange
        End If

        If Form1.RadioButton2.Checked And Val(DataGridView1.Item(6, 26).Value) > 2 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Red
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton2.Checked And 0 < Val(DataGridView1.Item(6, 26).Value) And Val(DataGridView1.Item(6, 26).Value) <= 2 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Green
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(6, 26).Value) <= 0 Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Orange
        End If

        ' Whichever block matched last decides the colour the grid draws. The CSV export carries
        ' text only, so these colours never reach the file.
        If Form1.RadioButton1.Checked And Val(DataGridView1.Item(6, 26).Value) > 4 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Red
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Form1.RadioButton1.Checked And 0 < Val(DataGridView1.Item(6, 26).Value) And Val(DataGridView1.Item(6, 26).Value) <= 4 And Form1.RadioButton3.Checked Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Green
            DataGridView1.Item(6, 26).Style.ForeColor = Color.White
        ElseIf Val(DataGridView1.Item(6, 26).Value) <= 0 Then
            DataGridView1.Item(6, 26).Style.BackColor = Color.Orange
        End If
    End Sub

    ''' <summary>
    ''' Only prepares and opens the dialog. The file is written in the FileOk handler, which the
    ''' dialog raises when a name is confirmed, so cancelling writes nothing and the ShowDialog
    ''' result needs no check.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Offers only the .csv pattern, and the filter is set again on every click.
        SaveFileDialog1.Filter = "File CSV (*.csv)|*.csv"
        ' ShowDialog blocks until the dialog closes, and the FileOk handler runs inside this call
        ' before it returns.
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the grid as it is shown, for Excel to open: the header row, then rows 0 to 26, each
    ''' cell's formatted value, with ";" between the columns.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' The first line joins every column's HeaderText, in the order of the Columns collection,
        ' with semicolons. Header and data lines therefore have the same number of fields in the
        ' same order.
        Dim righe As New List(Of String) From {String.Join(";", DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))}
        ' Walks every grid row in index order, so the 25 mirrored rows come first and the labels
        ' of row 25 and the totals of row 26 end the file.
        For Each riga As DataGridViewRow In DataGridView1.Rows
            ' FormattedValue is the text as drawn, so columns 5 and 6 and both totals carry the
            ' grouped four-decimal format with the current culture's separators. Empty cells
            ' become empty fields.
            righe.Add(String.Join(";", riga.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue)))
        Next
        ' Encoding.UTF8 writes a byte order mark before the text and keeps column 0's em dash
        ' intact. WriteAllLines replaces any file already at the chosen path.
        IO.File.WriteAllLines(SaveFileDialog1.FileName, righe, System.Text.Encoding.UTF8)
    End Sub
End Class
