''' <summary>
''' Fills Form1's drop and flag columns, shows Form6 and checks the table it builds, the coloured F
''' and SF totals and the semicolon export. Risultati clears all 25 rows through MainWindow before
''' writing the given segments into rows 0, 1, and so on. It then paints Form6 once so that its grid
''' is filled.
''' </summary>
Public Class Form6Tests

    ''' <summary>Form6 painted once Form1 holds one segment per (drop, F, SF), in rows 0, 1, ….</summary>
    Private Function Risultati(metano As Boolean, radioButton3 As Boolean, ParamArray segments As Object()()) As WindowsApplication2.Form6
        Dim f1 = MainWindow(metano, radioButton3)
        For row = 0 To segments.Length - 1
            f1.DataGridView1.Item(22, row).Value = segments(row)(0)
            f1.DataGridView1.Item(23, row).Value = segments(row)(1)
            f1.DataGridView1.Item(24, row).Value = segments(row)(2)
        Next
        Dim f6 = Forms.Form6
        f6.Show()
        Paint(f6.DataGridView1)
        Return f6
    End Function

    <Fact>
    Sub ShowsForm1sSegmentsAndSumsTheFlaggedDrops()
        Dim f1 = Forms.Form1
        f1.Show()
        f1.DataGridView1.Item(0, 0).Value = "A"
        f1.DataGridView1.Item(1, 0).Value = "B"
        f1.DataGridView1.Item(3, 0).Value = "PE"
        f1.DataGridView1.Item(4, 0).Value = "20"
        f1.DataGridView1.Item(10, 0).Value = "1.5"
        ' The F total is 0.4 + 0.35 = 0.75, while the SF total is only 0.35 because row 0 is
        ' flagged F alone. Row 2 has neither flag, so its F cell stays empty.
        Dim f6 = Risultati(True, False, {"0.4", True, False}, {"0.35", True, True}, {"0.2", False, False})

        Assert.Equal({"A—B", "PE", "20", "1.5", "0.4"}, Enumerable.Range(0, 5).Select(Function(c) f6.DataGridView1.Item(c, 0).Value))
        Assert.Equal("", f6.DataGridView1.Item(5, 2).Value)
        Assert.Equal("SOMMA F", f6.DataGridView1.Item(5, 25).Value)
        Assert.Equal(0.75, CDbl(f6.DataGridView1.Item(5, 26).Value), 6)
        Assert.Equal(0.35, CDbl(f6.DataGridView1.Item(6, 26).Value), 6)
    End Sub

    ''' <summary>
    ''' Each pair of radio buttons on Form1 has its limit: a total of 0 is orange, a total up to the
    ''' limit green and one over it red, for SOMMA F and SOMMA SF alike.
    ''' </summary>
    <Theory>
    <InlineData(False, False, 1)>
    <InlineData(True, False, 2)>
    <InlineData(False, True, 2)>
    <InlineData(True, True, 4)>
    Sub TotalsAreColouredAgainstTheLimitOfTheChosenPair(metano As Boolean, radioButton3 As Boolean, limit As Double)
        Dim colours = Function(f6 As WindowsApplication2.Form6) {f6.DataGridView1.Item(5, 26).Style.BackColor, f6.DataGridView1.Item(6, 26).Style.BackColor}

        ' A drop of limit + 0.5 on a row flagged both F and SF pushes both totals over the limit.
        ' The Orange checks after each call show that a colour does not carry over from the
        ' previous paint.
        Assert.Equal({Color.Red, Color.Red}, colours(Risultati(metano, radioButton3, {CStr(limit + 0.5), True, True})))
        Assert.Equal({Color.Orange, Color.Orange}, colours(Risultati(metano, radioButton3)))
        Assert.Equal({Color.Green, Color.Green}, colours(Risultati(metano, radioButton3, {CStr(limit), True, True})))
        Assert.Equal({Color.Orange, Color.Orange}, colours(Risultati(metano, radioButton3)))
    End Sub

    <Fact>
    Sub ExportWritesTheGridAsShown()
        Dim f6 = Risultati(True, False, {"0.4", True, False}, {"0.35", False, False})
        f6.SaveFileDialog1.FileName = IO.Path.GetTempFileName()
        Raise(f6.SaveFileDialog1, "OnFileOk", New ComponentModel.CancelEventArgs())

        Dim lines = IO.File.ReadAllLines(f6.SaveFileDialog1.FileName)
        ' The 28 lines are the header, the 25 segment rows and the two summary rows 25 and 26. The
        ' summary line writes its totals with four decimals.
        Assert.Equal(28, lines.Length)
        Assert.Equal("TRATTO;MATERIALE;Di (MM);V (m/sec);DPadm (mbar);F;SF", lines(0))
        Assert.Equal(String.Join(";", Enumerable.Range(0, 7).Select(Function(c) f6.DataGridView1.Item(c, 0).FormattedValue)), lines(1))
        Assert.EndsWith(";0.4;", lines(1))
        Assert.Equal(";;;;;0.4000;0.0000", lines(27))
    End Sub
End Class
