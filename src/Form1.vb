''' <summary>
''' Main window. Its grid holds the 25 segments of the network, one per row: columns 0 and 1 are
''' the two ends of a segment, 3 the material, 4 the inner diameter, 5 the TOT Q that Form2 writes
''' back, 10 the velocity, 22 the allowable drop, 23 and 24 the F and SF flags that Form6 sums.
''' The other columns only keep those indexes in place. The radio buttons choose the gas and the
''' drop limit, and each check box switches on the supply point of its row. Form2 and Form6 read
''' all of these through this form's default instance.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Form2 and Form6 address rows 0 to 24 by number, so the grid gets exactly 25 rows.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Add(25)
    End Sub

    ' The other windows hide themselves instead of closing, so each Show brings back the same
    ' default instance with the values it held.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form6.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form4.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form7.Show()
    End Sub
End Class
