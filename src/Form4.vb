''' <summary>
''' Customer and installation data. Form7 copies these boxes from this form's default instance
''' (TextBox13 is the street and TextBox12 the house number).
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Hides instead of closing, as Form2 and Form6 do, so the data are still there for Form7.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
End Class
