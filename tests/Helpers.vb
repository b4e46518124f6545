' The windows are the program's own default instances, shared by every test, so the tests run
' one at a time and each sets the values it reads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>Raises an event through the control's protected On… method, so its Handles wiring runs.</summary>
    Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>Paints the grid once, which runs its CellPainting handler.</summary>
    Sub Paint(grid As DataGridView)
        grid.DrawToBitmap(New Bitmap(900, 500), New Rectangle(0, 0, 900, 500))
    End Sub

    ''' <summary>Shows Form1 with the gas and limit chosen, and every row's drop and flags cleared.</summary>
    Function MainWindow(metano As Boolean, radioButton3 As Boolean) As WindowsApplication2.Form1
        Dim f1 = Forms.Form1
        f1.Show()
        f1.RadioButton1.Checked = metano
        f1.RadioButton2.Checked = Not metano
        f1.RadioButton3.Checked = radioButton3
        f1.RadioButton4.Checked = Not radioButton3
        For row = 0 To 24
            f1.DataGridView1.Item(22, row).Value = Nothing
            f1.DataGridView1.Item(23, row).Value = False
            f1.DataGridView1.Item(24, row).Value = False
        Next
        Return f1
    End Function
End Module
