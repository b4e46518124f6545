Public Class Form2Tests

    ''' <summary>Form2 shown with every point on, no power typed, no CUC. tick and P.C.I. 34425, P.C.S. 38162.</summary>
    Private Function Utenze() As WindowsApplication2.Form2
        Dim f1 = MainWindow(True, False)
        Dim f2 = Forms.Form2
        f2.Show()
        For row = 0 To 24
            CType(f1.Controls("CheckBox" & (row + 1)), CheckBox).Checked = True
            f1.DataGridView1.Item(1, row).Value = "P" & row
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

        Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(4, 24).Value), 6)
        For Each row In {24, 19, 14, 12, 9, 6, 3, 1, 0}
            Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(5, row).Value), 6)
            Assert.Equal(36000 / 34425, CDbl(Forms.Form1.DataGridView1.Item(5, row).Value), 6)
        Next
        For Each row In {2, 4, 5, 7, 23}
            Assert.Equal(0.0, CDbl(Forms.Form1.DataGridView1.Item(5, row).Value))
        Next
    End Sub

    <Fact>
    Sub CucTickUsesPcsAndANonNumericPciIsIgnored()
        Dim f2 = Utenze()
        f2.DataGridView1.Item(2, 0).Value = "10"
        f2.DataGridView1.Item(2, 1).Value = "10"
        f2.DataGridView1.Item(3, 1).Value = True
        f2.TextBox1.Text = "."
        Paint(f2.DataGridView1)

        Assert.Equal(36000 / 34425, CDbl(f2.DataGridView1.Item(4, 0).Value), 6)
        Assert.Equal(36000 / 38162, CDbl(f2.DataGridView1.Item(4, 1).Value), 6)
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
        Forms.Form1.CheckBox3.Checked = False
        Paint(f2.DataGridView1)

        Assert.Equal("", f2.DataGridView1.Item(0, 2).Value)
        Assert.True(f2.DataGridView1.Item(2, 2).ReadOnly)
        Assert.Equal(Color.Silver, f2.DataGridView1.Item(2, 2).Style.BackColor)
        Assert.Equal("P3", f2.DataGridView1.Item(0, 3).Value)
        Assert.False(f2.DataGridView1.Item(2, 3).ReadOnly)
        Assert.Equal(Color.Khaki, f2.DataGridView1.Item(0, 3).Style.BackColor)
    End Sub
End Class
