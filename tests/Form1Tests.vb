Public Class Form1Tests

    ''' <summary>Each button shows its window's default instance; the windows' own buttons hide them again.</summary>
    <Fact>
    Sub ButtonsOpenTheOtherWindows()
        Dim f1 = Forms.Form1
        f1.Show()
        f1.Button1.PerformClick()
        f1.Button2.PerformClick()
        f1.Button3.PerformClick()
        f1.Button4.PerformClick()
        Assert.True(Forms.Form2.Visible And Forms.Form6.Visible And Forms.Form4.Visible And Forms.Form7.Visible)

        Forms.Form4.Button1.PerformClick()
        Assert.False(Forms.Form4.Visible)
    End Sub
End Class
