''' <summary>
''' Drives Form2 through the shared default instances and checks the flows it computes and writes
''' back to Form1. Each test starts from Utenze, which resets the windows, then types powers and
''' heating values and paints the grid so that its painting handler runs. Separate tests cover
''' number parsing, the gas defaults behind the picture box, the locking of unticked rows and the
''' key filter of the power cells.
''' </summary>
Public Class Form2Tests

    ''' <summary>Form2 shown with every point on, no power typed, no CUC. tick and P.C.I. 34425, P.C.S. 38162.</summary>
    Private Function Utenze() As WindowsApplication2.Form2
        Dim f1 = MainWindow(True, False)
        Dim f2 = Forms.Form2
        f2.Show()
        For row = 0 To 24
            ' Check boxes are found by name, so row r is switched on by CheckBox(r+1). The same
            ' mapping is why CheckBox3 governs row 2 further down.
            CType(f1.Controls("CheckBox" & (row + 1)), CheckBox).Checked = True
            ' These end names appear in Form2's column 0, as the P3 check further down reads.
            f1.DataGridView1.Item(1, row).Value = "P" & row
            ' Powers and CUC ticks are cleared because the default instance keeps whatever an
            ' earlier test typed.
            f2.DataGridView1.Item(2, row).Value = Nothing
            f2.DataGridView1.Item(3, row).Value = False
        Next
        f2.TextBox1.Text = "34425"
        f2.TextBox2.Text = "38162"
        Return f2
    End Function

    <Fact>
    Sub PowerGivesFlowAndTotalsAlongTheTreeIntoForm1()
        Dim f2 = Utenze()
        f2.DataGridView1.Item(2, 24).Value = "10"
        Paint(f2.DataGridView1)
        Paint(f2.DataGridView1)

        ' A power of 10 on row 24 gives 10 × 3600 / 34425 ≈ 1.0458. It is divided by the P.C.I.
        ' because the row's tick is off.
        Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(4, 24).Value), 6)
        ' These rows form the path from row 24 to row 0, and each one carries the same total. The
        ' rows in the next loop lie off that path and stay at 0.
        For Each row In {24, 19, 14, 12, 9, 6, 3, 1, 0}
            Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(5, row).Value), 6)
            Assert.Equal(36000 / 34425, CDbl(Forms.Form1.DataGridView1.Item(5, row).Value), 6)
        Next
        For Each row In {2, 4, 5, 7, 23}
            Assert.Equal(0.0, CDbl(Forms.Form1.DataGridView1.Item(5, row).Value))
        Next
    End Sub

    ''' <summary>A heating value that is not a number or is 0 is ignored; a power of only points counts as 0.</summary>
    <Fact>
    Sub CucTickUsesPcsAndANonNumericOrZeroInputIsIgnored()
        Dim f2 = Utenze()
        ' Row 0 is unticked and still divides by 34425, while row 1 is ticked and divides by
        ' 38162, even though both boxes now hold rejected text. Row 2's ".." counts as no power.
        f2.DataGridView1.Item(2, 0).Value = "10"
        f2.DataGridView1.Item(2, 1).Value = "10"
        f2.DataGridView1.Item(3, 1).Value = True
        f2.DataGridView1.Item(2, 2).Value = ".."
        f2.TextBox1.Text = "."
        f2.TextBox2.Text = "0"
        Paint(f2.DataGridView1)

        Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(4, 0).Value), 6)
        Assert.Equal(36000 / 38162, CDbl(f2.DataGridView1.Item(4, 1).Value), 6)
        Assert.Equal(0.0, CDbl(f2.DataGridView1.Item(4, 2).Value))
    End Sub

    ''' <summary>The point typed in heating values and powers stays the decimal point where the culture's is a comma.</summary>
    <Fact>
    Sub APointIsTheDecimalSeparatorUnderAnItalianCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            Dim f2 = Utenze()
            f2.TextBox2.Text = "38162.5"
            f2.DataGridView1.Item(2, 0).Value = "1.5"
            f2.DataGridView1.Item(2, 1).Value = "10"
            f2.DataGridView1.Item(3, 1).Value = True
            Paint(f2.DataGridView1)

            ' 5400 is 1.5 × 3600, so the point was read as the decimal separator. Row 0's total
            ' adds row 1's flow because row 1 feeds row 0 along the path.
            Assert.Equal(5400 / 34425, CDbl(f2.DataGridView1.Item(4, 0).Value), 6)
            Assert.Equal(36000 / 38162.5, CDbl(f2.DataGridView1.Item(4, 1).Value), 6)
            Assert.Equal(5400 / 34425 + 36000 / 38162.5, CDbl(f2.DataGridView1.Item(5, 0).Value), 6)
        Finally
            ' The culture is put back even when an assertion fails, because the tests that follow
            ' run on the same thread.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Sub PictureBoxRestoresTheDefaultsOfTheGasOnForm1()
        Dim f2 = Utenze()
        f2.TextBox1.Text = "12345"
        MainWindow(False, False)
        Raise(f2.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.Equal({"91588", "101800"}, {f2.TextBox1.Text, f2.TextBox2.Text})

        MainWindow(True, False)
        Raise(f2.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.Equal({"34425", "38162"}, {f2.TextBox1.Text, f2.TextBox2.Text})
    End Sub

    <Fact>
    Sub AnUntickedPointsRowIsLockedAndGrey()
        Dim f2 = Utenze()
        f2.DataGridView1.Item(2, 2).Value = "10"
        Paint(f2.DataGridView1)
        ' Unticking after a first paint must lock row 2, blank its name and take its power out of
        ' the totals. The asserts below check all three.
        Forms.Form1.CheckBox3.Checked = False
        Paint(f2.DataGridView1)
        Paint(f2.DataGridView1)

        Assert.Equal("", f2.DataGridView1.Item(0, 2).Value)
        Assert.True(f2.DataGridView1.Item(2, 2).ReadOnly)
        Assert.Equal(Color.Silver, f2.DataGridView1.Item(2, 2).Style.BackColor)
        Assert.Equal("P3", f2.DataGridView1.Item(0, 3).Value)
        Assert.False(f2.DataGridView1.Item(2, 3).ReadOnly)
        Assert.Equal(Color.Khaki, f2.DataGridView1.Item(0, 3).Style.BackColor)
        Assert.Equal(0.0, CDbl(f2.DataGridView1.Item(4, 2).Value))
        Assert.Equal(0.0, CDbl(Forms.Form1.DataGridView1.Item(5, 0).Value))
    End Sub

    ''' <summary>
    ''' The power cells' key filter leaves the editing box with them, even after two power edits:
    ''' raised by hand, because .NET hands one editing box to every text cell where Mono makes new ones.
    ''' </summary>
    <Fact>
    Sub LettersAreRefusedInPowerCellsOnly()
        Dim f2 = Utenze()
        Dim box = New DataGridViewTextBoxEditingControl()
        Dim typeA = Function(column As Integer)
                        f2.DataGridView1.CurrentCell = f2.DataGridView1.Item(column, 0)
                        Raise(f2.DataGridView1, "OnEditingControlShowing", New DataGridViewEditingControlShowingEventArgs(box, New DataGridViewCellStyle()))
                        Dim e = New KeyPressEventArgs("a"c)
                        Raise(box, "OnKeyPress", e)
                        Return e.Handled
                    End Function

        ' The same box is handed out for column 2 twice and then for column 1. The final False
        ' shows that the filter was removed once editing moved off a power column.
        Assert.Equal({True, True, False}, {typeA(2), typeA(2), typeA(1)})
    End Sub
End Class
