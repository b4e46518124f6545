''' <summary>
''' Window where each of the 25 supply points listed on Form1 gets a description, a power and a
''' choice of heating value. It works out each point's flow and the cumulative flow along the
''' network, then writes the totals back into Form1's grid. It reads Form1's default instance
''' directly (radio buttons, check boxes and grid), so that form must exist with those controls.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Heating values in kJ/m³, used as divisors in CellPainting: pci for rows whose "CUC." box is
    ''' unticked, pcs for ticked ones. Both are 0 until Form2_Load, the picture box or a numeric
    ''' entry above 0 in the text boxes sets them.
    ''' </summary>
    Dim pci As Decimal
    ''' <summary>
    ''' Both fields are Decimal, while Val and the flow formula work in Double. The text-box
    ''' handlers narrow Val's result into these fields, and CellPainting widens them back when it
    ''' divides, so every Q it writes is a Double.
    ''' </summary>
    Dim pcs As Decimal

    ''' <summary>
    ''' The grid does not let the user add or delete rows, so these 25 are all there will be.
    ''' CellPainting reads and writes rows 0 to 24 by number, so the count must stay 25.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so these rows exist before the first
        ' CellPainting call. That handler indexes rows 0 to 24 without checking the row count.
        ' Button1 only hides the form, and showing the same instance again does not raise Load
        ' again, so one instance never gets its rows added twice.
        DataGridView1.Rows.Add(25)
        ' The defaults depend on which radio button is checked on Form1. If neither is, pci and
        ' pcs keep their current values, which are 0 on the first load.
        If Form1.RadioButton1.Checked Then
            ' Form1's radio buttons are read only here and in PictureBox1_Click. A gas switched on
            ' Form1 after this form has loaded leaves pci and pcs unchanged until the picture box
            ' is clicked. The assignments are implicit Double-to-Decimal conversions, exact for
            ' these whole numbers.
            pci = 34425.0
            ' Here pcs is 38162 / 34425 = 1.1086 times pci. A ticked row therefore shows 34425 /
            ' 38162 = 0.9021 of the flow the same power gives unticked, about 9.8 % less.
            pcs = 38162.0
        ElseIf Form1.RadioButton2.Checked Then
            ' Second pair of heating values, in the same kJ/m³. Example: 10 kW on this pci gives
            ' 36000 / 91588 = 0.3931 m³/h.
            pci = 91588.0
            ' For this pair the ratio is 101800 / 91588 = 1.1115, so ticking a row cuts its flow
            ' to about 0.8997 of the unticked one. Example: 10 kW ticked gives 36000 / 101800 =
            ' 0.3536 m³/h. Any further gas option would need a branch here and a matching one in
            ' PictureBox1_Click, since neither method has an Else.
            pcs = 101800.0
        End If

        ' Writing the boxes fires their TextChanged handlers, which parse the text back into pci
        ' and pcs. With these whole numbers the round trip leaves the values unchanged.
        TextBox1.Text = pci
        ' If neither radio button was checked, both boxes now show "0". IsNumeric accepts that
        ' text, but the above-zero test in the handlers rejects it, so the fields stay 0 until a
        ' positive number is typed.
        TextBox2.Text = pcs
    End Sub

    ''' <summary>
    ''' Restores the default heating values for the gas selected on Form1, discarding whatever was
    ''' typed into the two boxes. These numbers must stay the same as the ones in Form2_Load.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Form1 is read at click time, so clicking is also how this form picks up a gas changed on
        ' Form1 after it loaded. With neither radio button checked nothing is reset. The two
        ' writes below then just put the values in use back into the boxes, replacing any rejected
        ' text such as "" or "0".
        If Form1.RadioButton1.Checked Then
            pci = 34425.0
            pcs = 38162.0
        ElseIf Form1.RadioButton2.Checked Then
            ' These must be the same two numbers as the second branch in Form2_Load. If only one
            ' place is changed, the picture box restores values different from those the form
            ' opened with.
            pci = 91588.0
            pcs = 101800.0
        End If


        ' Setting the text fires TextChanged, which parses the value back into pci. Nothing here
        ' repaints the grid, so the Q and TOT Q columns keep the flows from the old divisors until
        ' something makes the grid repaint.
        TextBox1.Text = pci
        TextBox2.Text = pcs
    End Sub

    ''' <summary>
    ''' This handler fires once for every cell the grid paints, headers included. So the whole block
    ''' below reruns on every repaint rather than when a value is edited: flows, totals, the
    ''' hand-back to Form1, point names, locking and colours. Column indexes follow the order the
    ''' designer adds the columns, not their names: 0 point, 1 description, 2 power in kW, 3 the
    ''' "CUC." check box (Column5), 4 Q (Column4), 5 TOT Q. Rows 0 to 24 are addressed by number and
    ''' must match the 25 rows added in Form2_Load.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting

        ' Q = kW × 3600 / heating value. kW times 3600 gives kJ per hour, so pcs and pci must be
        ' in kJ per m³ for Q to come out in m³/h as the header says. A ticked "CUC." box uses pcs,
        ' an unticked one pci. A box the user never touched holds Nothing, which compares equal to
        ' False, so such rows take the pci branch and column 4 gets written for every row.
        ' Example: 10 kW with pci 34425 gives 36000 / 34425 = 1.0458 m³/h, and with pcs 38162
        ' gives 0.9433 m³/h. An empty power cell counts as 0 and gives Q 0, and so do a power that
        ' is not a number, such as ".", and the row of a point not in use (empty name cell). Val
        ' reads "." as the decimal point whatever the system's culture.
        If DataGridView1.Item(3, 0).Value = True Then
            ' Item takes the column first and the row second, so Item(4, 0) is row 0's Q and
            ' Item(0, 0) its name. The If operator yields Object here, mixing 0 with the cell's
            ' value, so Val receives an Object. A power held as text such as "12.5" reads as 12.5,
            ' and "1.2.3" as 1.2 because Val stops at the second point. Row 0's flow enters only
            ' its own TOT Q.
            DataGridView1.Item(4, 0).Value = (Val(If(DataGridView1.Item(0, 0).Value = "", 0, DataGridView1.Item(2, 0).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 0).Value = False Then
            ' Val returns a Double, so the whole division is done in Double: a pci still at 0
            ' raises no exception here and gives a non-finite result instead, with 0 over 0 giving
            ' NaN. The name test reads column 0 as the previous pass left it, because names are
            ' refreshed from Form1 further down. So a point just unticked on Form1 still gets its
            ' flow in this pass and drops to 0 on the next.
            DataGridView1.Item(4, 0).Value = (Val(If(DataGridView1.Item(0, 0).Value = "", 0, DataGridView1.Item(2, 0).Value)) * 3600) / pci
        End If

        ' Row 1's flow is a term in the TOT Q of rows 1 and 0 only.
        If DataGridView1.Item(3, 1).Value = True Then
            ' Example: 20 kW ticked with pcs 38162 gives 72000 / 38162 = 1.8867 m³/h.
            DataGridView1.Item(4, 1).Value = (Val(If(DataGridView1.Item(0, 1).Value = "", 0, DataGridView1.Item(2, 1).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 1).Value = False Then
            ' The same 20 kW unticked with pci 34425 gives 72000 / 34425 = 2.0915 m³/h.
            DataGridView1.Item(4, 1).Value = (Val(If(DataGridView1.Item(0, 1).Value = "", 0, DataGridView1.Item(2, 1).Value)) * 3600) / pci
        End If

        ' Row 2's flow reaches only the TOT Q of rows 2 and 0. Rows 1, 3 and 4 never see it, since
        ' row 2 heads the separate chain 2-5-15-20.
        If DataGridView1.Item(3, 2).Value = True Then
            ' Example: 1 kW ticked with pcs 38162 gives 3600 / 38162 = 0.0943 m³/h.
            DataGridView1.Item(4, 2).Value = (Val(If(DataGridView1.Item(0, 2).Value = "", 0, DataGridView1.Item(2, 2).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 2).Value = False Then
            ' Example: with 1.0458 in row 1, 1.0458 in row 2 and 0 everywhere else, row 0's total
            ' is 2.0916 while rows 1 and 2 each show 1.0458.
            DataGridView1.Item(4, 2).Value = (Val(If(DataGridView1.Item(0, 2).Value = "", 0, DataGridView1.Item(2, 2).Value)) * 3600) / pci
        End If


        ' Row 3's flow reaches the TOT Q of rows 3, 1 and 0.
        If DataGridView1.Item(3, 3).Value = True Then
            ' Example: 5 kW ticked with pcs 38162 gives 18000 / 38162 = 0.4717 m³/h, and that
            ' figure then appears inside the totals of rows 3, 1 and 0.
            DataGridView1.Item(4, 3).Value = (Val(If(DataGridView1.Item(0, 3).Value = "", 0, DataGridView1.Item(2, 3).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 3).Value = False Then
            ' Unticked, the same 5 kW gives 18000 / 34425 = 0.5229 m³/h.
            DataGridView1.Item(4, 3).Value = (Val(If(DataGridView1.Item(0, 3).Value = "", 0, DataGridView1.Item(2, 3).Value)) * 3600) / pci
        End If


        ' Row 4's flow reaches the TOT Q of rows 4, 1 and 0 but not row 3, because rows 3 and 4
        ' are siblings under row 1.
        If DataGridView1.Item(3, 4).Value = True Then
            DataGridView1.Item(4, 4).Value = (Val(If(DataGridView1.Item(0, 4).Value = "", 0, DataGridView1.Item(2, 4).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 4).Value = False Then
            DataGridView1.Item(4, 4).Value = (Val(If(DataGridView1.Item(0, 4).Value = "", 0, DataGridView1.Item(2, 4).Value)) * 3600) / pci
        End If


        ' Row 5's flow reaches the TOT Q of rows 5, 2 and 0.
        If DataGridView1.Item(3, 5).Value = True Then
            DataGridView1.Item(4, 5).Value = (Val(If(DataGridView1.Item(0, 5).Value = "", 0, DataGridView1.Item(2, 5).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 5).Value = False Then
            DataGridView1.Item(4, 5).Value = (Val(If(DataGridView1.Item(0, 5).Value = "", 0, DataGridView1.Item(2, 5).Value)) * 3600) / pci
        End If


        ' Row 6's flow reaches the TOT Q of rows 6, 3, 1 and 0.
        If DataGridView1.Item(3, 6).Value = True Then
            DataGridView1.Item(4, 6).Value = (Val(If(DataGridView1.Item(0, 6).Value = "", 0, DataGridView1.Item(2, 6).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 6).Value = False Then
            ' Example: 15 kW unticked with pci 34425 gives 54000 / 34425 = 1.5686 m³/h.
            DataGridView1.Item(4, 6).Value = (Val(If(DataGridView1.Item(0, 6).Value = "", 0, DataGridView1.Item(2, 6).Value)) * 3600) / pci
        End If


        ' Row 7's flow reaches rows 7, 3, 1 and 0. It is row 6's sibling, so row 6's total leaves
        ' it out.
        If DataGridView1.Item(3, 7).Value = True Then
            DataGridView1.Item(4, 7).Value = (Val(If(DataGridView1.Item(0, 7).Value = "", 0, DataGridView1.Item(2, 7).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 7).Value = False Then
            DataGridView1.Item(4, 7).Value = (Val(If(DataGridView1.Item(0, 7).Value = "", 0, DataGridView1.Item(2, 7).Value)) * 3600) / pci
        End If


        ' Row 8's flow reaches the TOT Q of rows 8, 4, 1 and 0.
        If DataGridView1.Item(3, 8).Value = True Then
            DataGridView1.Item(4, 8).Value = (Val(If(DataGridView1.Item(0, 8).Value = "", 0, DataGridView1.Item(2, 8).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 8).Value = False Then
            DataGridView1.Item(4, 8).Value = (Val(If(DataGridView1.Item(0, 8).Value = "", 0, DataGridView1.Item(2, 8).Value)) * 3600) / pci
        End If

        ' Row 9's flow reaches the TOT Q of rows 9, 6, 3, 1 and 0.
        If DataGridView1.Item(3, 9).Value = True Then
            DataGridView1.Item(4, 9).Value = (Val(If(DataGridView1.Item(0, 9).Value = "", 0, DataGridView1.Item(2, 9).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 9).Value = False Then
            DataGridView1.Item(4, 9).Value = (Val(If(DataGridView1.Item(0, 9).Value = "", 0, DataGridView1.Item(2, 9).Value)) * 3600) / pci
        End If

        ' Row 10's flow reaches rows 10, 6, 3, 1 and 0. It is row 9's sibling, so row 9's total
        ' leaves it out.
        If DataGridView1.Item(3, 10).Value = True Then
            DataGridView1.Item(4, 10).Value = (Val(If(DataGridView1.Item(0, 10).Value = "", 0, DataGridView1.Item(2, 10).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 10).Value = False Then
            DataGridView1.Item(4, 10).Value = (Val(If(DataGridView1.Item(0, 10).Value = "", 0, DataGridView1.Item(2, 10).Value)) * 3600) / pci
        End If


        ' Row 11's flow reaches the TOT Q of rows 11, 7, 3, 1 and 0.
        If DataGridView1.Item(3, 11).Value = True Then
            DataGridView1.Item(4, 11).Value = (Val(If(DataGridView1.Item(0, 11).Value = "", 0, DataGridView1.Item(2, 11).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 11).Value = False Then
            DataGridView1.Item(4, 11).Value = (Val(If(DataGridView1.Item(0, 11).Value = "", 0, DataGridView1.Item(2, 11).Value)) * 3600) / pci
        End If


        ' Row 12's flow reaches the TOT Q of rows 12, 9, 6, 3, 1 and 0.
        If DataGridView1.Item(3, 12).Value = True Then
            DataGridView1.Item(4, 12).Value = (Val(If(DataGridView1.Item(0, 12).Value = "", 0, DataGridView1.Item(2, 12).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 12).Value = False Then
            ' A power of 0 or an empty power adds 0 to row 12's total and to every total above it.
            ' The row's name still keeps it unlocked and white.
            DataGridView1.Item(4, 12).Value = (Val(If(DataGridView1.Item(0, 12).Value = "", 0, DataGridView1.Item(2, 12).Value)) * 3600) / pci
        End If


        ' Row 13's flow reaches the TOT Q of rows 13, 10, 6, 3, 1 and 0.
        If DataGridView1.Item(3, 13).Value = True Then
            DataGridView1.Item(4, 13).Value = (Val(If(DataGridView1.Item(0, 13).Value = "", 0, DataGridView1.Item(2, 13).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 13).Value = False Then
            DataGridView1.Item(4, 13).Value = (Val(If(DataGridView1.Item(0, 13).Value = "", 0, DataGridView1.Item(2, 13).Value)) * 3600) / pci
        End If


        ' Row 14's flow reaches rows 14, 12, 9, 6, 3, 1 and 0, seven totals in all. Row 14 hangs
        ' below row 12 although row 13 lies between them in the grid, so grid order is not network
        ' order.
        If DataGridView1.Item(3, 14).Value = True Then
            DataGridView1.Item(4, 14).Value = (Val(If(DataGridView1.Item(0, 14).Value = "", 0, DataGridView1.Item(2, 14).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 14).Value = False Then
            DataGridView1.Item(4, 14).Value = (Val(If(DataGridView1.Item(0, 14).Value = "", 0, DataGridView1.Item(2, 14).Value)) * 3600) / pci
        End If


        ' Row 15's flow reaches rows 15, 5, 2 and 0. It sits below row 5, not below row 14 as grid
        ' order might suggest.
        If DataGridView1.Item(3, 15).Value = True Then
            DataGridView1.Item(4, 15).Value = (Val(If(DataGridView1.Item(0, 15).Value = "", 0, DataGridView1.Item(2, 15).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 15).Value = False Then
            DataGridView1.Item(4, 15).Value = (Val(If(DataGridView1.Item(0, 15).Value = "", 0, DataGridView1.Item(2, 15).Value)) * 3600) / pci
        End If


        ' Row 16's flow reaches the TOT Q of rows 16, 8, 4, 1 and 0.
        If DataGridView1.Item(3, 16).Value = True Then
            DataGridView1.Item(4, 16).Value = (Val(If(DataGridView1.Item(0, 16).Value = "", 0, DataGridView1.Item(2, 16).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 16).Value = False Then
            DataGridView1.Item(4, 16).Value = (Val(If(DataGridView1.Item(0, 16).Value = "", 0, DataGridView1.Item(2, 16).Value)) * 3600) / pci
        End If


        ' Row 17's flow reaches the TOT Q of rows 17, 11, 7, 3, 1 and 0.
        If DataGridView1.Item(3, 17).Value = True Then
            DataGridView1.Item(4, 17).Value = (Val(If(DataGridView1.Item(0, 17).Value = "", 0, DataGridView1.Item(2, 17).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 17).Value = False Then
            DataGridView1.Item(4, 17).Value = (Val(If(DataGridView1.Item(0, 17).Value = "", 0, DataGridView1.Item(2, 17).Value)) * 3600) / pci
        End If


        ' Row 18's flow reaches the TOT Q of rows 18, 13, 10, 6, 3, 1 and 0.
        If DataGridView1.Item(3, 18).Value = True Then
            DataGridView1.Item(4, 18).Value = (Val(If(DataGridView1.Item(0, 18).Value = "", 0, DataGridView1.Item(2, 18).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 18).Value = False Then
            DataGridView1.Item(4, 18).Value = (Val(If(DataGridView1.Item(0, 18).Value = "", 0, DataGridView1.Item(2, 18).Value)) * 3600) / pci
        End If


        ' Row 19's flow reaches rows 19, 14, 12, 9, 6, 3, 1 and 0, eight totals in all.
        If DataGridView1.Item(3, 19).Value = True Then
            DataGridView1.Item(4, 19).Value = (Val(If(DataGridView1.Item(0, 19).Value = "", 0, DataGridView1.Item(2, 19).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 19).Value = False Then
            ' Example: 2.5 kW unticked with pci 34425 gives 9000 / 34425 = 0.2614 m³/h. When no
            ' other row carries flow, that figure shows in all eight of those totals.
            DataGridView1.Item(4, 19).Value = (Val(If(DataGridView1.Item(0, 19).Value = "", 0, DataGridView1.Item(2, 19).Value)) * 3600) / pci
        End If


        ' Row 20 ends the chain under row 2. Its flow reaches rows 20, 15, 5, 2 and 0 and nothing
        ' under row 1.
        If DataGridView1.Item(3, 20).Value = True Then
            DataGridView1.Item(4, 20).Value = (Val(If(DataGridView1.Item(0, 20).Value = "", 0, DataGridView1.Item(2, 20).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 20).Value = False Then
            DataGridView1.Item(4, 20).Value = (Val(If(DataGridView1.Item(0, 20).Value = "", 0, DataGridView1.Item(2, 20).Value)) * 3600) / pci
        End If


        ' Row 21 ends the chain under row 4, so its flow reaches rows 21, 16, 8, 4, 1 and 0.
        If DataGridView1.Item(3, 21).Value = True Then
            DataGridView1.Item(4, 21).Value = (Val(If(DataGridView1.Item(0, 21).Value = "", 0, DataGridView1.Item(2, 21).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 21).Value = False Then
            DataGridView1.Item(4, 21).Value = (Val(If(DataGridView1.Item(0, 21).Value = "", 0, DataGridView1.Item(2, 21).Value)) * 3600) / pci
        End If


        ' Row 22 ends the chain under row 7, so its flow reaches rows 22, 17, 11, 7, 3, 1 and 0.
        If DataGridView1.Item(3, 22).Value = True Then
            DataGridView1.Item(4, 22).Value = (Val(If(DataGridView1.Item(0, 22).Value = "", 0, DataGridView1.Item(2, 22).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 22).Value = False Then
            DataGridView1.Item(4, 22).Value = (Val(If(DataGridView1.Item(0, 22).Value = "", 0, DataGridView1.Item(2, 22).Value)) * 3600) / pci
        End If


        ' Row 23 ends the chain under row 10, so its flow reaches rows 23, 18, 13, 10, 6, 3, 1 and
        ' 0.
        If DataGridView1.Item(3, 23).Value = True Then
            DataGridView1.Item(4, 23).Value = (Val(If(DataGridView1.Item(0, 23).Value = "", 0, DataGridView1.Item(2, 23).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 23).Value = False Then
            DataGridView1.Item(4, 23).Value = (Val(If(DataGridView1.Item(0, 23).Value = "", 0, DataGridView1.Item(2, 23).Value)) * 3600) / pci
        End If


        ' Last row, 24. Any extra row would need its own block here, a term in the totals below, a
        ' copy to Form1 and its own locking and colouring.
        If DataGridView1.Item(3, 24).Value = True Then
            ' Example on the other gas: 100 kW ticked with pcs 101800 gives 360000 / 101800 =
            ' 3.5363 m³/h.
            DataGridView1.Item(4, 24).Value = (Val(If(DataGridView1.Item(0, 24).Value = "", 0, DataGridView1.Item(2, 24).Value)) * 3600) / pcs
        ElseIf DataGridView1.Item(3, 24).Value = False Then
            ' Unticked, the same 100 kW with pci 91588 gives 360000 / 91588 = 3.9306 m³/h.
            DataGridView1.Item(4, 24).Value = (Val(If(DataGridView1.Item(0, 24).Value = "", 0, DataGridView1.Item(2, 24).Value)) * 3600) / pci
        End If


        ' These copies run before column 5 is recomputed further down, so Form1 receives the TOT Q
        ' values of the previous pass. Form1 only matches the figures shown here after a further
        ' pass. Form1's grid must have at least 25 rows and 6 columns, and its column 5 takes the
        ' total for the same row index.
        Form1.DataGridView1.Item(5, 0).Value = DataGridView1.Item(5, 0).Value
        ' Form1's Item uses the same column-then-row order, so each line writes column 5 of
        ' Form1's row with the same index. On the very first call no total exists yet and column 5
        ' here is still empty, so Form1 first receives empty values and gets totals from the next
        ' call on.
        Form1.DataGridView1.Item(5, 1).Value = DataGridView1.Item(5, 1).Value
        ' The value object is handed over as it is, a Double once computed, so Form1's column 5
        ' shows it with whatever formatting Form1's grid applies.
        Form1.DataGridView1.Item(5, 2).Value = DataGridView1.Item(5, 2).Value
        Form1.DataGridView1.Item(5, 3).Value = DataGridView1.Item(5, 3).Value
        Form1.DataGridView1.Item(5, 4).Value = DataGridView1.Item(5, 4).Value
        Form1.DataGridView1.Item(5, 5).Value = DataGridView1.Item(5, 5).Value
        Form1.DataGridView1.Item(5, 6).Value = DataGridView1.Item(5, 6).Value
        Form1.DataGridView1.Item(5, 7).Value = DataGridView1.Item(5, 7).Value
        Form1.DataGridView1.Item(5, 8).Value = DataGridView1.Item(5, 8).Value
        Form1.DataGridView1.Item(5, 9).Value = DataGridView1.Item(5, 9).Value
        Form1.DataGridView1.Item(5, 10).Value = DataGridView1.Item(5, 10).Value
        Form1.DataGridView1.Item(5, 11).Value = DataGridView1.Item(5, 11).Value
        Form1.DataGridView1.Item(5, 12).Value = DataGridView1.Item(5, 12).Value
        Form1.DataGridView1.Item(5, 13).Value = DataGridView1.Item(5, 13).Value
        Form1.DataGridView1.Item(5, 14).Value = DataGridView1.Item(5, 14).Value
        Form1.DataGridView1.Item(5, 15).Value = DataGridView1.Item(5, 15).Value
        Form1.DataGridView1.Item(5, 16).Value = DataGridView1.Item(5, 16).Value
        Form1.DataGridView1.Item(5, 17).Value = DataGridView1.Item(5, 17).Value
        Form1.DataGridView1.Item(5, 18).Value = DataGridView1.Item(5, 18).Value
        Form1.DataGridView1.Item(5, 19).Value = DataGridView1.Item(5, 19).Value
        Form1.DataGridView1.Item(5, 20).Value = DataGridView1.Item(5, 20).Value
        Form1.DataGridView1.Item(5, 21).Value = DataGridView1.Item(5, 21).Value
        Form1.DataGridView1.Item(5, 22).Value = DataGridView1.Item(5, 22).Value
        Form1.DataGridView1.Item(5, 23).Value = DataGridView1.Item(5, 23).Value
        ' Every call makes all 25 writes to Form1's grid, whichever cell of this grid is being
        ' painted.
        Form1.DataGridView1.Item(5, 24).Value = DataGridView1.Item(5, 24).Value

        ' Column 0 takes the point's name from Form1 column 1 only while Form1's matching check
        ' box is ticked, with CheckBox1 for row 0 up to CheckBox25 for row 24. Otherwise it is
        ' blanked. The locking and colouring below key on this name, so unticking a point on Form1
        ' greys its row at the next repaint.
        If Form1.CheckBox1.Checked = True Then
            ' The name is whatever object Form1's cell holds, copied without conversion. A ticked
            ' point whose name cell on Form1 is empty still ends up with an empty name here. It
            ' therefore stays unused: locked, grey and at zero flow.
            DataGridView1.Item(0, 0).Value = Form1.DataGridView1.Item(1, 0).Value
        Else
            ' An unticked point gets "", which passes the = "" tests below the same way Nothing
            ' does.
            DataGridView1.Item(0, 0).Value = ""
        End If


        ' Check box numbers run one ahead of row indexes: CheckBox2 drives row 1, and CheckBox10
        ' drives row 9.
        If Form1.CheckBox2.Checked = True Then
            DataGridView1.Item(0, 1).Value = Form1.DataGridView1.Item(1, 1).Value
        Else
            DataGridView1.Item(0, 1).Value = ""
        End If


        If Form1.CheckBox3.Checked = True Then
            DataGridView1.Item(0, 2).Value = Form1.DataGridView1.Item(1, 2).Value
        Else
            DataGridView1.Item(0, 2).Value = ""
        End If

        If Form1.CheckBox4.Checked = True Then
            DataGridView1.Item(0, 3).Value = Form1.DataGridView1.Item(1, 3).Value
        Else
            DataGridView1.Item(0, 3).Value = ""
        End If

        If Form1.CheckBox5.Checked = True Then
            DataGridView1.Item(0, 4).Value = Form1.DataGridView1.Item(1, 4).Value
        Else
            DataGridView1.Item(0, 4).Value = ""
        End If

        If Form1.CheckBox6.Checked = True Then
            DataGridView1.Item(0, 5).Value = Form1.DataGridView1.Item(1, 5).Value
        Else
            DataGridView1.Item(0, 5).Value = ""
        End If


        If Form1.CheckBox7.Checked = True Then
            DataGridView1.Item(0, 6).Value = Form1.DataGridView1.Item(1, 6).Value
        Else
            DataGridView1.Item(0, 6).Value = ""
        End If


        If Form1.CheckBox8.Checked = True Then
            DataGridView1.Item(0, 7).Value = Form1.DataGridView1.Item(1, 7).Value
        Else
            DataGridView1.Item(0, 7).Value = ""
        End If

        If Form1.CheckBox9.Checked = True Then
            DataGridView1.Item(0, 8).Value = Form1.DataGridView1.Item(1, 8).Value
        Else
            DataGridView1.Item(0, 8).Value = ""
        End If

        If Form1.CheckBox10.Checked = True Then
            DataGridView1.Item(0, 9).Value = Form1.DataGridView1.Item(1, 9).Value
        Else
            DataGridView1.Item(0, 9).Value = ""
        End If

        If Form1.CheckBox11.Checked = True Then
            DataGridView1.Item(0, 10).Value = Form1.DataGridView1.Item(1, 10).Value
        Else
            DataGridView1.Item(0, 10).Value = ""
        End If


        If Form1.CheckBox12.Checked = True Then
            DataGridView1.Item(0, 11).Value = Form1.DataGridView1.Item(1, 11).Value
        Else
            DataGridView1.Item(0, 11).Value = ""
        End If


        If Form1.CheckBox13.Checked = True Then
            DataGridView1.Item(0, 12).Value = Form1.DataGridView1.Item(1, 12).Value
        Else
            DataGridView1.Item(0, 12).Value = ""
        End If


        If Form1.CheckBox14.Checked = True Then
            DataGridView1.Item(0, 13).Value = Form1.DataGridView1.Item(1, 13).Value
        Else
            DataGridView1.Item(0, 13).Value = ""
        End If

        If Form1.CheckBox15.Checked = True Then
            DataGridView1.Item(0, 14).Value = Form1.DataGridView1.Item(1, 14).Value
        Else
            DataGridView1.Item(0, 14).Value = ""
        End If

        If Form1.CheckBox16.Checked = True Then
            DataGridView1.Item(0, 15).Value = Form1.DataGridView1.Item(1, 15).Value
        Else
            DataGridView1.Item(0, 15).Value = ""
        End If

        If Form1.CheckBox17.Checked = True Then
            DataGridView1.Item(0, 16).Value = Form1.DataGridView1.Item(1, 16).Value
        Else
            DataGridView1.Item(0, 16).Value = ""
        End If

        If Form1.CheckBox18.Checked = True Then
            DataGridView1.Item(0, 17).Value = Form1.DataGridView1.Item(1, 17).Value
        Else
            DataGridView1.Item(0, 17).Value = ""
        End If


        If Form1.CheckBox19.Checked = True Then
            DataGridView1.Item(0, 18).Value = Form1.DataGridView1.Item(1, 18).Value
        Else
            DataGridView1.Item(0, 18).Value = ""
        End If

        If Form1.CheckBox20.Checked = True Then
            DataGridView1.Item(0, 19).Value = Form1.DataGridView1.Item(1, 19).Value
        Else
            DataGridView1.Item(0, 19).Value = ""
        End If

        If Form1.CheckBox21.Checked = True Then
            DataGridView1.Item(0, 20).Value = Form1.DataGridView1.Item(1, 20).Value
        Else
            DataGridView1.Item(0, 20).Value = ""
        End If

        If Form1.CheckBox22.Checked = True Then
            DataGridView1.Item(0, 21).Value = Form1.DataGridView1.Item(1, 21).Value
        Else
            DataGridView1.Item(0, 21).Value = ""
        End If

        If Form1.CheckBox23.Checked = True Then
            DataGridView1.Item(0, 22).Value = Form1.DataGridView1.Item(1, 22).Value
        Else
            DataGridView1.Item(0, 22).Value = ""
        End If


        If Form1.CheckBox24.Checked = True Then
            DataGridView1.Item(0, 23).Value = Form1.DataGridView1.Item(1, 23).Value
        Else
            DataGridView1.Item(0, 23).Value = ""
        End If


        If Form1.CheckBox25.Checked = True Then
            ' Form1 must have CheckBox1 to CheckBox25 and a grid of at least 25 rows. The check
            ' box names are bound when the project compiles, the grid rows only when this runs.
            DataGridView1.Item(0, 24).Value = Form1.DataGridView1.Item(1, 24).Value
        Else
            ' After this last name every row's column 0 is final for this call. The locking and
            ' colouring below read these fresh names, while the flow blocks above read the
            ' previous ones.
            DataGridView1.Item(0, 24).Value = ""
        End If

        ' One variable per row's Q: q0 holds row 0, and so on to q24 for row 24.
        Dim q0 As Decimal
        ' The locals are Decimal and are recreated at 0 on every call. Each is overwritten from
        ' column 4 before use, so nothing carries over between calls except what the grid cells
        ' hold.
        Dim q1 As Decimal
        Dim q2 As Decimal
        Dim q3 As Decimal
        Dim q4 As Decimal
        Dim q5 As Decimal
        Dim q6 As Decimal
        Dim q7 As Decimal
        Dim q8 As Decimal
        Dim q9 As Decimal
        Dim q10 As Decimal
        Dim q11 As Decimal
        Dim q12 As Decimal
        Dim q13 As Decimal
        Dim q14 As Decimal
        Dim q15 As Decimal
        Dim q16 As Decimal
        Dim q17 As Decimal
        Dim q18 As Decimal
        Dim q19 As Decimal
        Dim q20 As Decimal
        Dim q21 As Decimal
        Dim q22 As Decimal
        Dim q23 As Decimal
        Dim q24 As Decimal


        ' These are the column 4 flows written earlier in this same pass, so the totals below
        ' always use the current divisors.
        q0 = DataGridView1.Item(4, 0).Value
        ' Assigning the cell's Object to a Decimal converts the Double written above. Each q is
        ' read right after its cell was written in this call, so it is never a stale value.
        q1 = DataGridView1.Item(4, 1).Value
        q2 = DataGridView1.Item(4, 2).Value
        q3 = DataGridView1.Item(4, 3).Value
        q4 = DataGridView1.Item(4, 4).Value
        q5 = DataGridView1.Item(4, 5).Value
        q6 = DataGridView1.Item(4, 6).Value
        q7 = DataGridView1.Item(4, 7).Value
        q8 = DataGridView1.Item(4, 8).Value
        q9 = DataGridView1.Item(4, 9).Value
        q10 = DataGridView1.Item(4, 10).Value
        q11 = DataGridView1.Item(4, 11).Value
        q12 = DataGridView1.Item(4, 12).Value
        q13 = DataGridView1.Item(4, 13).Value
        q14 = DataGridView1.Item(4, 14).Value
        q15 = DataGridView1.Item(4, 15).Value
        q16 = DataGridView1.Item(4, 16).Value
        q17 = DataGridView1.Item(4, 17).Value
        q18 = DataGridView1.Item(4, 18).Value
        q19 = DataGridView1.Item(4, 19).Value
        q20 = DataGridView1.Item(4, 20).Value
        q21 = DataGridView1.Item(4, 21).Value
        q22 = DataGridView1.Item(4, 22).Value
        q23 = DataGridView1.Item(4, 23).Value
        q24 = DataGridView1.Item(4, 24).Value


        ' Each TOT Q is the row's own Q plus the TOT Q of the rows it feeds, so the rows form a
        ' tree rooted at row 0. Row 0 feeds 1 and 2, 1 feeds 3 and 4, 3 feeds 6 and 7, and 6 feeds
        ' 9 and 10. The rest hang in chains: 2-5-15-20, 4-8-16-21, 7-11-17-22, 9-12-14-19-24 and
        ' 10-13-18-23. Row 0 therefore sums all 25 flows, row 1 twenty, row 3 fifteen and row 6
        ' ten, while rows 20 to 24 hold only their own. Moving a row to another branch means
        ' changing its term in the sum of every row above it, not just its direct parent. Example:
        ' if only row 24 carries 1.0458, rows 24, 19, 14, 12, 9, 6, 3, 1 and 0 each show 1.0458
        ' and all the others show 0.
        DataGridView1.Item(5, 0).Value = Val(q0) + Val(q1) + Val(q2) + Val(q3) + Val(q4) + Val(q5) + Val(q6) + Val(q7) + Val(q8) + Val(q9) + Val(q10) + Val(q11) + Val(q12) + Val(q13) + Val(q14) + Val(q15) + Val(q16) + Val(q17) + Val(q18) + Val(q19) + Val(q20) + Val(q21) + Val(q22) + Val(q23) + Val(q24)
        ' Row 1 sums twenty flows: itself and every row beneath it, which is every row except 0
        ' and the chain 2-5-15-20. Example: flows of 1.0 in rows 1, 2 and 3 and 0 elsewhere give
        ' row 1 a total of 2.0 and row 0 a total of 3.0. Val turns each Decimal back into a
        ' Double, so the totals are Doubles.
        DataGridView1.Item(5, 1).Value = Val(q1) + Val(q3) + Val(q4) + Val(q6) + Val(q7) + Val(q8) + Val(q9) + Val(q10) + Val(q11) + Val(q12) + Val(q13) + Val(q14) + Val(q16) + Val(q17) + Val(q18) + Val(q19) + Val(q21) + Val(q22) + Val(q23) + Val(q24)
        ' Row 2's four terms are its whole chain. Example: 0.5 in row 15 and 0.25 in row 20 give
        ' 0.75 in rows 2, 5 and 15 and 0.25 in row 20.
        DataGridView1.Item(5, 2).Value = Val(q2) + Val(q5) + Val(q15) + Val(q20)
        ' The fifteen terms run through row 7's chain first and then everything under row 6. A row
        ' added under either must be added here, to row 1 and to row 0 as well.
        DataGridView1.Item(5, 3).Value = Val(q3) + Val(q7) + Val(q11) + Val(q17) + Val(q22) + Val(q6) + Val(q10) + Val(q13) + Val(q18) + Val(q23) + Val(q9) + Val(q12) + Val(q14) + Val(q19) + Val(q24)
        ' Row 4 sums its chain 4-8-16-21, none of which reaches row 3's total.
        DataGridView1.Item(5, 4).Value = Val(q4) + Val(q8) + Val(q16) + Val(q21)
        ' Row 5 has three terms, so its total always equals row 2's total minus row 2's own flow.
        DataGridView1.Item(5, 5).Value = Val(q5) + Val(q15) + Val(q20)
        ' Row 6's ten terms are its own flow, the chain under row 10 (10, 13, 18, 23) and the
        ' chain under row 9 (9, 12, 14, 19, 24).
        DataGridView1.Item(5, 6).Value = Val(q6) + Val(q10) + Val(q13) + Val(q18) + Val(q23) + Val(q9) + Val(q12) + Val(q14) + Val(q19) + Val(q24)
        ' Row 7 sums 7-11-17-22, and the same four flows also sit inside the totals of rows 3, 1
        ' and 0.
        DataGridView1.Item(5, 7).Value = Val(q7) + Val(q11) + Val(q17) + Val(q22)
        ' Row 8's total is row 4's total minus row 4's own flow.
        DataGridView1.Item(5, 8).Value = Val(q8) + Val(q16) + Val(q21)
        ' Row 9 sums the longest chain, 9-12-14-19-24, five terms.
        DataGridView1.Item(5, 9).Value = Val(q9) + Val(q12) + Val(q14) + Val(q19) + Val(q24)
        ' Row 10 sums 10-13-18-23. The totals of rows 9 and 10 plus row 6's own flow make up row
        ' 6's total.
        DataGridView1.Item(5, 10).Value = Val(q10) + Val(q13) + Val(q18) + Val(q23)
        ' Row 11's total is row 7's total minus row 7's own flow.
        DataGridView1.Item(5, 11).Value = Val(q11) + Val(q17) + Val(q22)
        ' Row 12 sums 12, 14, 19 and 24, skipping row 13, which hangs under row 10.
        DataGridView1.Item(5, 12).Value = Val(q12) + Val(q14) + Val(q19) + Val(q24)
        ' Row 13 sums 13, 18 and 23, the tail of row 10's chain.
        DataGridView1.Item(5, 13).Value = Val(q13) + Val(q18) + Val(q23)
        ' Row 14 sums 14, 19 and 24, the tail of row 9's chain.
        DataGridView1.Item(5, 14).Value = Val(q14) + Val(q19) + Val(q24)
        ' Rows 15 to 19 each add just one child: here row 15 adds row 20.
        DataGridView1.Item(5, 15).Value = Val(q15) + Val(q20)
        ' Row 16 adds its one child, row 21.
        DataGridView1.Item(5, 16).Value = Val(q16) + Val(q21)
        ' Row 17 adds its one child, row 22.
        DataGridView1.Item(5, 17).Value = Val(q17) + Val(q22)
        ' Row 18 adds its one child, row 23.
        DataGridView1.Item(5, 18).Value = Val(q18) + Val(q23)
        ' Row 19 adds its one child, row 24.
        DataGridView1.Item(5, 19).Value = Val(q19) + Val(q24)
        ' Rows 20 to 24 have no rows beneath them, so each TOT Q equals that row's own Q.
        DataGridView1.Item(5, 20).Value = Val(q20)
        DataGridView1.Item(5, 21).Value = Val(q21)
        DataGridView1.Item(5, 22).Value = Val(q22)
        DataGridView1.Item(5, 23).Value = Val(q23)
        ' Every total is written on every call, as 0 when its flows are 0, so no TOT Q cell is
        ' left empty once a call has finished.
        DataGridView1.Item(5, 24).Value = Val(q24)

        ' A row whose name cell is empty is unused: its other cells become read-only, so no power
        ' can be typed into it. A name cell holding Nothing also counts as empty, since Nothing
        ' equals "" in this comparison. The flows above make the same test, so a power typed
        ' before the point was switched off stays in its cell but counts as 0 in its own row and
        ' in every total above it. Column 0 is left out because its whole column is already read-only.
        If (DataGridView1.Item(0, 0).Value = "") Then
            ' ReadOnly only blocks the user. This handler still writes Q and TOT Q into locked
            ' cells on every call, which is how an unused row shows 0.
            DataGridView1.Item(1, 0).ReadOnly = True
            DataGridView1.Item(2, 0).ReadOnly = True
            ' Locking column 3 freezes the CUC. box as it was left. When the point is switched
            ' back on, its old tick takes effect again.
            DataGridView1.Item(3, 0).ReadOnly = True
            DataGridView1.Item(4, 0).ReadOnly = True
            DataGridView1.Item(5, 0).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 0).Value <> "") Then
            ' Unlocking also opens the computed columns 4 and 5 to typing. Anything typed there is
            ' replaced on a later call, since both columns are rewritten every time.
            DataGridView1.Item(1, 0).ReadOnly = False
            DataGridView1.Item(2, 0).ReadOnly = False
            DataGridView1.Item(3, 0).ReadOnly = False
            DataGridView1.Item(4, 0).ReadOnly = False
            DataGridView1.Item(5, 0).ReadOnly = False
        End If

        ' The remaining blocks repeat this pattern with the row index as the second argument. A
        ' row without its block would keep whatever lock it last had.
        If (DataGridView1.Item(0, 1).Value = "") Then
            DataGridView1.Item(1, 1).ReadOnly = True
            DataGridView1.Item(2, 1).ReadOnly = True
            DataGridView1.Item(3, 1).ReadOnly = True
            DataGridView1.Item(4, 1).ReadOnly = True
            DataGridView1.Item(5, 1).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 1).Value <> "") Then
            DataGridView1.Item(1, 1).ReadOnly = False
            DataGridView1.Item(2, 1).ReadOnly = False
            DataGridView1.Item(3, 1).ReadOnly = False
            DataGridView1.Item(4, 1).ReadOnly = False
            DataGridView1.Item(5, 1).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 2).Value = "") Then
            DataGridView1.Item(1, 2).ReadOnly = True
            DataGridView1.Item(2, 2).ReadOnly = True
            DataGridView1.Item(3, 2).ReadOnly = True
            DataGridView1.Item(4, 2).ReadOnly = True
            DataGridView1.Item(5, 2).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 2).Value <> "") Then
            DataGridView1.Item(1, 2).ReadOnly = False
            DataGridView1.Item(2, 2).ReadOnly = False
            DataGridView1.Item(3, 2).ReadOnly = False
            DataGridView1.Item(4, 2).ReadOnly = False
            DataGridView1.Item(5, 2).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 3).Value = "") Then
            DataGridView1.Item(1, 3).ReadOnly = True
            DataGridView1.Item(2, 3).ReadOnly = True
            DataGridView1.Item(3, 3).ReadOnly = True
            DataGridView1.Item(4, 3).ReadOnly = True
            DataGridView1.Item(5, 3).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 3).Value <> "") Then
            DataGridView1.Item(1, 3).ReadOnly = False
            DataGridView1.Item(2, 3).ReadOnly = False
            DataGridView1.Item(3, 3).ReadOnly = False
            DataGridView1.Item(4, 3).ReadOnly = False
            DataGridView1.Item(5, 3).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 4).Value = "") Then
            DataGridView1.Item(1, 4).ReadOnly = True
            DataGridView1.Item(2, 4).ReadOnly = True
            DataGridView1.Item(3, 4).ReadOnly = True
            DataGridView1.Item(4, 4).ReadOnly = True
            DataGridView1.Item(5, 4).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 4).Value <> "") Then
            DataGridView1.Item(1, 4).ReadOnly = False
            DataGridView1.Item(2, 4).ReadOnly = False
            DataGridView1.Item(3, 4).ReadOnly = False
            DataGridView1.Item(4, 4).ReadOnly = False
            DataGridView1.Item(5, 4).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 5).Value = "") Then
            DataGridView1.Item(1, 5).ReadOnly = True
            DataGridView1.Item(2, 5).ReadOnly = True
            DataGridView1.Item(3, 5).ReadOnly = True
            DataGridView1.Item(4, 5).ReadOnly = True
            DataGridView1.Item(5, 5).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 5).Value <> "") Then
            DataGridView1.Item(1, 5).ReadOnly = False
            DataGridView1.Item(2, 5).ReadOnly = False
            DataGridView1.Item(3, 5).ReadOnly = False
            DataGridView1.Item(4, 5).ReadOnly = False
            DataGridView1.Item(5, 5).ReadOnly = False
        End If

        If (DataGridView1.Item(0, 6).Value = "") Then
            DataGridView1.Item(1, 6).ReadOnly = True
            DataGridView1.Item(2, 6).ReadOnly = True
            DataGridView1.Item(3, 6).ReadOnly = True
            DataGridView1.Item(4, 6).ReadOnly = True
            DataGridView1.Item(5, 6).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 6).Value <> "") Then
            DataGridView1.Item(1, 6).ReadOnly = False
            DataGridView1.Item(2, 6).ReadOnly = False
            DataGridView1.Item(3, 6).ReadOnly = False
            DataGridView1.Item(4, 6).ReadOnly = False
            DataGridView1.Item(5, 6).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 7).Value = "") Then
            DataGridView1.Item(1, 7).ReadOnly = True
            DataGridView1.Item(2, 7).ReadOnly = True
            DataGridView1.Item(3, 7).ReadOnly = True
            DataGridView1.Item(4, 7).ReadOnly = True
            DataGridView1.Item(5, 7).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 7).Value <> "") Then
            DataGridView1.Item(1, 7).ReadOnly = False
            DataGridView1.Item(2, 7).ReadOnly = False
            DataGridView1.Item(3, 7).ReadOnly = False
            DataGridView1.Item(4, 7).ReadOnly = False
            DataGridView1.Item(5, 7).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 8).Value = "") Then
            DataGridView1.Item(1, 8).ReadOnly = True
            DataGridView1.Item(2, 8).ReadOnly = True
            DataGridView1.Item(3, 8).ReadOnly = True
            DataGridView1.Item(4, 8).ReadOnly = True
            DataGridView1.Item(5, 8).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 8).Value <> "") Then
            DataGridView1.Item(1, 8).ReadOnly = False
            DataGridView1.Item(2, 8).ReadOnly = False
            DataGridView1.Item(3, 8).ReadOnly = False
            DataGridView1.Item(4, 8).ReadOnly = False
            DataGridView1.Item(5, 8).ReadOnly = False
        End If


        If (DataGridView1.Item(0, 9).Value = "") Then
            DataGridView1.Item(1, 9).ReadOnly = True
            DataGridView1.Item(2, 9).ReadOnly = True
            DataGridView1.Item(3, 9).ReadOnly = True
            DataGridView1.Item(4, 9).ReadOnly = True
            DataGridView1.Item(5, 9).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 9).Value <> "") Then
            DataGridView1.Item(1, 9).ReadOnly = False
            DataGridView1.Item(2, 9).ReadOnly = False
            DataGridView1.Item(3, 9).ReadOnly = False
            DataGridView1.Item(4, 9).ReadOnly = False
            DataGridView1.Item(5, 9).ReadOnly = False

        End If

        If (DataGridView1.Item(0, 10).Value = "") Then
            DataGridView1.Item(1, 10).ReadOnly = True
            DataGridView1.Item(2, 10).ReadOnly = True
            DataGridView1.Item(3, 10).ReadOnly = True
            DataGridView1.Item(4, 10).ReadOnly = True
            DataGridView1.Item(5, 10).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 10).Value <> "") Then
            DataGridView1.Item(1, 10).ReadOnly = False
            DataGridView1.Item(2, 10).ReadOnly = False
            DataGridView1.Item(3, 10).ReadOnly = False
            DataGridView1.Item(4, 10).ReadOnly = False
            DataGridView1.Item(5, 10).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 11).Value = "") Then
            DataGridView1.Item(1, 11).ReadOnly = True
            DataGridView1.Item(2, 11).ReadOnly = True
            DataGridView1.Item(3, 11).ReadOnly = True
            DataGridView1.Item(4, 11).ReadOnly = True
            DataGridView1.Item(5, 11).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 11).Value <> "") Then
            DataGridView1.Item(1, 11).ReadOnly = False
            DataGridView1.Item(2, 11).ReadOnly = False
            DataGridView1.Item(3, 11).ReadOnly = False
            DataGridView1.Item(4, 11).ReadOnly = False
            DataGridView1.Item(5, 11).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 12).Value = "") Then
            DataGridView1.Item(1, 12).ReadOnly = True
            DataGridView1.Item(2, 12).ReadOnly = True
            DataGridView1.Item(3, 12).ReadOnly = True
            DataGridView1.Item(4, 12).ReadOnly = True
            DataGridView1.Item(5, 12).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 12).Value <> "") Then
            DataGridView1.Item(1, 12).ReadOnly = False
            DataGridView1.Item(2, 12).ReadOnly = False
            DataGridView1.Item(3, 12).ReadOnly = False
            DataGridView1.Item(4, 12).ReadOnly = False
            DataGridView1.Item(5, 12).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 13).Value = "") Then
            DataGridView1.Item(1, 13).ReadOnly = True
            DataGridView1.Item(2, 13).ReadOnly = True
            DataGridView1.Item(3, 13).ReadOnly = True
            DataGridView1.Item(4, 13).ReadOnly = True
            DataGridView1.Item(5, 13).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 13).Value <> "") Then
            DataGridView1.Item(1, 13).ReadOnly = False
            DataGridView1.Item(2, 13).ReadOnly = False
            DataGridView1.Item(3, 13).ReadOnly = False
            DataGridView1.Item(4, 13).ReadOnly = False
            DataGridView1.Item(5, 13).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 14).Value = "") Then
            DataGridView1.Item(1, 14).ReadOnly = True
            DataGridView1.Item(2, 14).ReadOnly = True
            DataGridView1.Item(3, 14).ReadOnly = True
            DataGridView1.Item(4, 14).ReadOnly = True
            DataGridView1.Item(5, 14).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 14).Value <> "") Then
            DataGridView1.Item(1, 14).ReadOnly = False
            DataGridView1.Item(2, 14).ReadOnly = False
            DataGridView1.Item(3, 14).ReadOnly = False
            DataGridView1.Item(4, 14).ReadOnly = False
            DataGridView1.Item(5, 14).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 15).Value = "") Then
            DataGridView1.Item(1, 15).ReadOnly = True
            DataGridView1.Item(2, 15).ReadOnly = True
            DataGridView1.Item(3, 15).ReadOnly = True
            DataGridView1.Item(4, 15).ReadOnly = True
            DataGridView1.Item(5, 15).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 15).Value <> "") Then
            DataGridView1.Item(1, 15).ReadOnly = False
            DataGridView1.Item(2, 15).ReadOnly = False
            DataGridView1.Item(3, 15).ReadOnly = False
            DataGridView1.Item(4, 15).ReadOnly = False
            DataGridView1.Item(5, 15).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 16).Value = "") Then
            DataGridView1.Item(1, 16).ReadOnly = True
            DataGridView1.Item(2, 16).ReadOnly = True
            DataGridView1.Item(3, 16).ReadOnly = True
            DataGridView1.Item(4, 16).ReadOnly = True
            DataGridView1.Item(5, 16).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 16).Value <> "") Then
            DataGridView1.Item(1, 16).ReadOnly = False
            DataGridView1.Item(2, 16).ReadOnly = False
            DataGridView1.Item(3, 16).ReadOnly = False
            DataGridView1.Item(4, 16).ReadOnly = False
            DataGridView1.Item(5, 16).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 17).Value = "") Then
            DataGridView1.Item(1, 17).ReadOnly = True
            DataGridView1.Item(2, 17).ReadOnly = True
            DataGridView1.Item(3, 17).ReadOnly = True
            DataGridView1.Item(4, 17).ReadOnly = True
            DataGridView1.Item(5, 17).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 17).Value <> "") Then
            DataGridView1.Item(1, 17).ReadOnly = False
            DataGridView1.Item(2, 17).ReadOnly = False
            DataGridView1.Item(3, 17).ReadOnly = False
            DataGridView1.Item(4, 17).ReadOnly = False
            DataGridView1.Item(5, 17).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 18).Value = "") Then
            DataGridView1.Item(1, 18).ReadOnly = True
            DataGridView1.Item(2, 18).ReadOnly = True
            DataGridView1.Item(3, 18).ReadOnly = True
            DataGridView1.Item(4, 18).ReadOnly = True
            DataGridView1.Item(5, 18).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 18).Value <> "") Then
            DataGridView1.Item(1, 18).ReadOnly = False
            DataGridView1.Item(2, 18).ReadOnly = False
            DataGridView1.Item(3, 18).ReadOnly = False
            DataGridView1.Item(4, 18).ReadOnly = False
            DataGridView1.Item(5, 18).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 19).Value = "") Then
            DataGridView1.Item(1, 19).ReadOnly = True
            DataGridView1.Item(2, 19).ReadOnly = True
            DataGridView1.Item(3, 19).ReadOnly = True
            DataGridView1.Item(4, 19).ReadOnly = True
            DataGridView1.Item(5, 19).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 19).Value <> "") Then
            DataGridView1.Item(1, 19).ReadOnly = False
            DataGridView1.Item(2, 19).ReadOnly = False
            DataGridView1.Item(3, 19).ReadOnly = False
            DataGridView1.Item(4, 19).ReadOnly = False
            DataGridView1.Item(5, 19).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 20).Value = "") Then
            DataGridView1.Item(1, 20).ReadOnly = True
            DataGridView1.Item(2, 20).ReadOnly = True
            DataGridView1.Item(3, 20).ReadOnly = True
            DataGridView1.Item(4, 20).ReadOnly = True
            DataGridView1.Item(5, 20).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 20).Value <> "") Then
            DataGridView1.Item(1, 20).ReadOnly = False
            DataGridView1.Item(2, 20).ReadOnly = False
            DataGridView1.Item(3, 20).ReadOnly = False
            DataGridView1.Item(4, 20).ReadOnly = False
            DataGridView1.Item(5, 20).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 21).Value = "") Then
            DataGridView1.Item(1, 21).ReadOnly = True
            DataGridView1.Item(2, 21).ReadOnly = True
            DataGridView1.Item(3, 21).ReadOnly = True
            DataGridView1.Item(4, 21).ReadOnly = True
            DataGridView1.Item(5, 21).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 21).Value <> "") Then
            DataGridView1.Item(1, 21).ReadOnly = False
            DataGridView1.Item(2, 21).ReadOnly = False
            DataGridView1.Item(3, 21).ReadOnly = False
            DataGridView1.Item(4, 21).ReadOnly = False
            DataGridView1.Item(5, 21).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 22).Value = "") Then
            DataGridView1.Item(1, 22).ReadOnly = True
            DataGridView1.Item(2, 22).ReadOnly = True
            DataGridView1.Item(3, 22).ReadOnly = True
            DataGridView1.Item(4, 22).ReadOnly = True
            DataGridView1.Item(5, 22).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 22).Value <> "") Then
            DataGridView1.Item(1, 22).ReadOnly = False
            DataGridView1.Item(2, 22).ReadOnly = False
            DataGridView1.Item(3, 22).ReadOnly = False
            DataGridView1.Item(4, 22).ReadOnly = False
            DataGridView1.Item(5, 22).ReadOnly = False
        End If
        If (DataGridView1.Item(0, 23).Value = "") Then
            DataGridView1.Item(1, 23).ReadOnly = True
            DataGridView1.Item(2, 23).ReadOnly = True
            DataGridView1.Item(3, 23).ReadOnly = True
            DataGridView1.Item(4, 23).ReadOnly = True
            DataGridView1.Item(5, 23).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 23).Value <> "") Then
            DataGridView1.Item(1, 23).ReadOnly = False
            DataGridView1.Item(2, 23).ReadOnly = False
            DataGridView1.Item(3, 23).ReadOnly = False
            DataGridView1.Item(4, 23).ReadOnly = False
            DataGridView1.Item(5, 23).ReadOnly = False
        End If
        ' Row 24 is the last locking block, and the colouring below splits the same 25 rows by the
        ' same name test.
        If (DataGridView1.Item(0, 24).Value = "") Then
            DataGridView1.Item(1, 24).ReadOnly = True
            DataGridView1.Item(2, 24).ReadOnly = True
            DataGridView1.Item(3, 24).ReadOnly = True
            DataGridView1.Item(4, 24).ReadOnly = True
            DataGridView1.Item(5, 24).ReadOnly = True
        ElseIf (DataGridView1.Item(0, 24).Value <> "") Then
            DataGridView1.Item(1, 24).ReadOnly = False
            DataGridView1.Item(2, 24).ReadOnly = False
            DataGridView1.Item(3, 24).ReadOnly = False
            DataGridView1.Item(4, 24).ReadOnly = False
            DataGridView1.Item(5, 24).ReadOnly = False
        End If

        ' Same test as the locking above. Unused rows are painted Silver throughout, while rows in
        ' use get a Khaki name cell and White data cells. Both branches set every cell of the row,
        ' so a row changing state loses all of its old colours.
        If (DataGridView1.Item(0, 0).Value = "") Then
            ' Setting Style.BackColor gives the cell its own style, which takes precedence over
            ' row and column defaults. A selected cell still shows the grid's selection colour,
            ' not these.
            DataGridView1.Item(0, 0).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 0).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 0).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 0).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 0).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 0).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 0).Value <> "") Then
            ' Khaki marks the name cell of a point in use. The data cells go White, matching the
            ' locks just cleared on them.
            DataGridView1.Item(0, 0).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 0).Style.BackColor = Color.White
            DataGridView1.Item(2, 0).Style.BackColor = Color.White
            DataGridView1.Item(3, 0).Style.BackColor = Color.White
            DataGridView1.Item(4, 0).Style.BackColor = Color.White
            DataGridView1.Item(5, 0).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 1).Value = "") Then
            DataGridView1.Item(0, 1).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 1).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 1).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 1).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 1).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 1).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 1).Value <> "") Then
            DataGridView1.Item(0, 1).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 1).Style.BackColor = Color.White
            DataGridView1.Item(2, 1).Style.BackColor = Color.White
            DataGridView1.Item(3, 1).Style.BackColor = Color.White
            DataGridView1.Item(4, 1).Style.BackColor = Color.White
            DataGridView1.Item(5, 1).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 2).Value = "") Then
            DataGridView1.Item(0, 2).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 2).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 2).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 2).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 2).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 2).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 2).Value <> "") Then
            DataGridView1.Item(0, 2).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 2).Style.BackColor = Color.White
            DataGridView1.Item(2, 2).Style.BackColor = Color.White
            DataGridView1.Item(3, 2).Style.BackColor = Color.White
            DataGridView1.Item(4, 2).Style.BackColor = Color.White
            DataGridView1.Item(5, 2).Style.BackColor = Color.White
        End If

        If (DataGridView1.Item(0, 3).Value = "") Then
            DataGridView1.Item(0, 3).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 3).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 3).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 3).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 3).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 3).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 3).Value <> "") Then
            DataGridView1.Item(0, 3).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 3).Style.BackColor = Color.White
            DataGridView1.Item(2, 3).Style.BackColor = Color.White
            DataGridView1.Item(3, 3).Style.BackColor = Color.White
            DataGridView1.Item(4, 3).Style.BackColor = Color.White
            DataGridView1.Item(5, 3).Style.BackColor = Color.White


        End If


        If (DataGridView1.Item(0, 4).Value = "") Then
            DataGridView1.Item(0, 4).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 4).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 4).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 4).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 4).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 4).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 4).Value <> "") Then
            DataGridView1.Item(0, 4).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 4).Style.BackColor = Color.White
            DataGridView1.Item(2, 4).Style.BackColor = Color.White
            DataGridView1.Item(3, 4).Style.BackColor = Color.White
            DataGridView1.Item(4, 4).Style.BackColor = Color.White
            DataGridView1.Item(5, 4).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 5).Value = "") Then
            DataGridView1.Item(0, 5).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 5).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 5).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 5).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 5).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 5).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 5).Value <> "") Then
            DataGridView1.Item(0, 5).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 5).Style.BackColor = Color.White
            DataGridView1.Item(2, 5).Style.BackColor = Color.White
            DataGridView1.Item(3, 5).Style.BackColor = Color.White
            DataGridView1.Item(4, 5).Style.BackColor = Color.White
            DataGridView1.Item(5, 5).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 6).Value = "") Then
            DataGridView1.Item(0, 6).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 6).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 6).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 6).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 6).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 6).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 6).Value <> "") Then
            DataGridView1.Item(0, 6).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 6).Style.BackColor = Color.White
            DataGridView1.Item(2, 6).Style.BackColor = Color.White
            DataGridView1.Item(3, 6).Style.BackColor = Color.White
            DataGridView1.Item(4, 6).Style.BackColor = Color.White
            DataGridView1.Item(5, 6).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 7).Value = "") Then
            DataGridView1.Item(0, 7).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 7).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 7).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 7).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 7).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 7).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 7).Value <> "") Then
            DataGridView1.Item(0, 7).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 7).Style.BackColor = Color.White
            DataGridView1.Item(2, 7).Style.BackColor = Color.White
            DataGridView1.Item(3, 7).Style.BackColor = Color.White
            DataGridView1.Item(4, 7).Style.BackColor = Color.White
            DataGridView1.Item(5, 7).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 8).Value = "") Then
            DataGridView1.Item(0, 8).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 8).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 8).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 8).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 8).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 8).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 8).Value <> "") Then
            DataGridView1.Item(0, 8).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 8).Style.BackColor = Color.White
            DataGridView1.Item(2, 8).Style.BackColor = Color.White
            DataGridView1.Item(3, 8).Style.BackColor = Color.White
            DataGridView1.Item(4, 8).Style.BackColor = Color.White
            DataGridView1.Item(5, 8).Style.BackColor = Color.White
        End If


        If (DataGridView1.Item(0, 9).Value = "") Then
            DataGridView1.Item(0, 9).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 9).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 9).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 9).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 9).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 9).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 9).Value <> "") Then
            DataGridView1.Item(0, 9).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 9).Style.BackColor = Color.White
            DataGridView1.Item(2, 9).Style.BackColor = Color.White
            DataGridView1.Item(3, 9).Style.BackColor = Color.White
            DataGridView1.Item(4, 9).Style.BackColor = Color.White
            DataGridView1.Item(5, 9).Style.BackColor = Color.White

        End If

        If (DataGridView1.Item(0, 10).Value = "") Then
            DataGridView1.Item(0, 10).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 10).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 10).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 10).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 10).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 10).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 10).Value <> "") Then
            DataGridView1.Item(0, 10).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 10).Style.BackColor = Color.White
            DataGridView1.Item(2, 10).Style.BackColor = Color.White
            DataGridView1.Item(3, 10).Style.BackColor = Color.White
            DataGridView1.Item(4, 10).Style.BackColor = Color.White
            DataGridView1.Item(5, 10).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 11).Value = "") Then
            DataGridView1.Item(0, 11).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 11).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 11).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 11).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 11).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 11).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 11).Value <> "") Then
            DataGridView1.Item(0, 11).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 11).Style.BackColor = Color.White
            DataGridView1.Item(2, 11).Style.BackColor = Color.White
            DataGridView1.Item(3, 11).Style.BackColor = Color.White
            DataGridView1.Item(4, 11).Style.BackColor = Color.White
            DataGridView1.Item(5, 11).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 12).Value = "") Then
            DataGridView1.Item(0, 12).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 12).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 12).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 12).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 12).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 12).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 12).Value <> "") Then
            DataGridView1.Item(0, 12).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 12).Style.BackColor = Color.White
            DataGridView1.Item(2, 12).Style.BackColor = Color.White
            DataGridView1.Item(3, 12).Style.BackColor = Color.White
            DataGridView1.Item(4, 12).Style.BackColor = Color.White
            DataGridView1.Item(5, 12).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 13).Value = "") Then
            DataGridView1.Item(0, 13).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 13).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 13).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 13).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 13).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 13).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 13).Value <> "") Then
            DataGridView1.Item(0, 13).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 13).Style.BackColor = Color.White
            DataGridView1.Item(2, 13).Style.BackColor = Color.White
            DataGridView1.Item(3, 13).Style.BackColor = Color.White
            DataGridView1.Item(4, 13).Style.BackColor = Color.White
            DataGridView1.Item(5, 13).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 14).Value = "") Then
            DataGridView1.Item(0, 14).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 14).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 14).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 14).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 14).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 14).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 14).Value <> "") Then
            DataGridView1.Item(0, 14).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 14).Style.BackColor = Color.White
            DataGridView1.Item(2, 14).Style.BackColor = Color.White
            DataGridView1.Item(3, 14).Style.BackColor = Color.White
            DataGridView1.Item(4, 14).Style.BackColor = Color.White
            DataGridView1.Item(5, 14).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 15).Value = "") Then
            DataGridView1.Item(0, 15).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 15).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 15).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 15).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 15).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 15).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 15).Value <> "") Then
            DataGridView1.Item(0, 15).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 15).Style.BackColor = Color.White
            DataGridView1.Item(2, 15).Style.BackColor = Color.White
            DataGridView1.Item(3, 15).Style.BackColor = Color.White
            DataGridView1.Item(4, 15).Style.BackColor = Color.White
            DataGridView1.Item(5, 15).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 16).Value = "") Then
            DataGridView1.Item(0, 16).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 16).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 16).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 16).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 16).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 16).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 16).Value <> "") Then
            DataGridView1.Item(0, 16).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 16).Style.BackColor = Color.White
            DataGridView1.Item(2, 16).Style.BackColor = Color.White
            DataGridView1.Item(3, 16).Style.BackColor = Color.White
            DataGridView1.Item(4, 16).Style.BackColor = Color.White
            DataGridView1.Item(5, 16).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 17).Value = "") Then
            DataGridView1.Item(0, 17).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 17).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 17).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 17).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 17).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 17).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 17).Value <> "") Then
            DataGridView1.Item(0, 17).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 17).Style.BackColor = Color.White
            DataGridView1.Item(2, 17).Style.BackColor = Color.White
            DataGridView1.Item(3, 17).Style.BackColor = Color.White
            DataGridView1.Item(4, 17).Style.BackColor = Color.White
            DataGridView1.Item(5, 17).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 18).Value = "") Then
            DataGridView1.Item(0, 18).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 18).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 18).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 18).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 18).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 18).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 18).Value <> "") Then
            DataGridView1.Item(0, 18).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 18).Style.BackColor = Color.White
            DataGridView1.Item(2, 18).Style.BackColor = Color.White
            DataGridView1.Item(3, 18).Style.BackColor = Color.White
            DataGridView1.Item(4, 18).Style.BackColor = Color.White
            DataGridView1.Item(5, 18).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 19).Value = "") Then
            DataGridView1.Item(0, 19).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 19).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 19).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 19).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 19).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 19).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 19).Value <> "") Then
            DataGridView1.Item(0, 19).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 19).Style.BackColor = Color.White
            DataGridView1.Item(2, 19).Style.BackColor = Color.White
            DataGridView1.Item(3, 19).Style.BackColor = Color.White
            DataGridView1.Item(4, 19).Style.BackColor = Color.White
            DataGridView1.Item(5, 19).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 20).Value = "") Then
            DataGridView1.Item(0, 20).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 20).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 20).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 20).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 20).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 20).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 20).Value <> "") Then
            DataGridView1.Item(0, 20).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 20).Style.BackColor = Color.White
            DataGridView1.Item(2, 20).Style.BackColor = Color.White
            DataGridView1.Item(3, 20).Style.BackColor = Color.White
            DataGridView1.Item(4, 20).Style.BackColor = Color.White
            DataGridView1.Item(5, 20).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 21).Value = "") Then
            DataGridView1.Item(0, 21).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 21).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 21).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 21).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 21).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 21).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 21).Value <> "") Then
            DataGridView1.Item(0, 21).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 21).Style.BackColor = Color.White
            DataGridView1.Item(2, 21).Style.BackColor = Color.White
            DataGridView1.Item(3, 21).Style.BackColor = Color.White
            DataGridView1.Item(4, 21).Style.BackColor = Color.White
            DataGridView1.Item(5, 21).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 22).Value = "") Then
            DataGridView1.Item(0, 22).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 22).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 22).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 22).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 22).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 22).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 22).Value <> "") Then
            DataGridView1.Item(0, 22).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 22).Style.BackColor = Color.White
            DataGridView1.Item(2, 22).Style.BackColor = Color.White
            DataGridView1.Item(3, 22).Style.BackColor = Color.White
            DataGridView1.Item(4, 22).Style.BackColor = Color.White
            DataGridView1.Item(5, 22).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 23).Value = "") Then
            DataGridView1.Item(0, 23).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 23).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 23).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 23).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 23).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 23).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 23).Value <> "") Then
            DataGridView1.Item(0, 23).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 23).Style.BackColor = Color.White
            DataGridView1.Item(2, 23).Style.BackColor = Color.White
            DataGridView1.Item(3, 23).Style.BackColor = Color.White
            DataGridView1.Item(4, 23).Style.BackColor = Color.White
            DataGridView1.Item(5, 23).Style.BackColor = Color.White
        End If
        If (DataGridView1.Item(0, 24).Value = "") Then
            DataGridView1.Item(0, 24).Style.BackColor = Color.Silver
            DataGridView1.Item(1, 24).Style.BackColor = Color.Silver
            DataGridView1.Item(2, 24).Style.BackColor = Color.Silver
            DataGridView1.Item(3, 24).Style.BackColor = Color.Silver
            DataGridView1.Item(4, 24).Style.BackColor = Color.Silver
            DataGridView1.Item(5, 24).Style.BackColor = Color.Silver
        ElseIf (DataGridView1.Item(0, 24).Value <> "") Then
            ' As with the flows and the locks, each row has its own hard-coded colour block.
            DataGridView1.Item(0, 24).Style.BackColor = Color.Khaki
            DataGridView1.Item(1, 24).Style.BackColor = Color.White
            DataGridView1.Item(2, 24).Style.BackColor = Color.White
            DataGridView1.Item(3, 24).Style.BackColor = Color.White
            DataGridView1.Item(4, 24).Style.BackColor = Color.White
            DataGridView1.Item(5, 24).Style.BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Hides instead of closing, so the same instance and every value typed into the grid are still
    ''' there when the form is shown again. The control box is turned off in the designer, so this
    ''' button is the visible way out of the window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' While hidden the form does not paint, so CellPainting stops running. Neither the flows
        ' nor Form1's column 5 are then updated until the form is shown again and repaints.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Only text that passes IsNumeric and is above 0 replaces pci, read by Val with "." as the
    ''' decimal point. An empty box, a 0 or a half-typed value such as "." leaves the last accepted
    ''' value in use, so the flows keep dividing by that.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' TextChanged fires on each keystroke. Typing 34425 one key at a time sets pci to 3, 34,
        ' 344, 3442 and then 34425, since each prefix is numeric and above 0. A grid repaint in
        ' between divides by the partial value.
        If IsNumeric(TextBox1.Text) AndAlso Val(TextBox1.Text) > 0 Then
            ' Val gives a Double, which is narrowed into the Decimal field. Example: "0.5" sets
            ' pci to 0.5, and 10 kW unticked then shows 36000 / 0.5 = 72000 m³/h.
            pci = Val(TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextBox1_TextChanged, for pcs.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Clearing the box leaves "", which fails IsNumeric. pcs then keeps its last value even
        ' though the box looks empty, and the picture box writes that value back.
        If IsNumeric(TextBox2.Text) AndAlso Val(TextBox2.Text) > 0 Then
            ' Example: "50000" sets pcs to 50000, after which 10 kW ticked shows 36000 / 50000 =
            ' 0.72 m³/h at the next grid repaint.
            pcs = Val(TextBox2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Example: typing 3, a, comma, 4 leaves "34", because the letter and the comma are dropped. A
    ''' keyboard whose decimal key gives a comma cannot enter a fraction here. Delete and the arrow
    ''' keys raise no KeyPress character, so they still work.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Lets through only digits, '.' and backspace, so the decimal separator typed is always
        ' '.'. Nothing here stops a second '.' or pasted text, which is why TextChanged checks
        ' IsNumeric before taking the value.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            ' Setting Handled keeps the TextBox from inserting the character, so the text stays as
            ' it was and TextChanged does not run for that key.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key filter as TextBox1, for the pcs box.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        ' The two bounds admit the ten digits; backspace and '.' are the only other characters let
        ' through.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            ' As in the pci box, a second '.' still gets through, so "1.2.3" can be typed.
            ' IsNumeric then rejects it and pcs keeps its last value.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses one editing TextBox for its text cells. So the key filter is attached only
    ''' while column 2 (power) is being edited and taken off for any other column. Left attached, it
    ''' would stop letters in the description column too. Taking it off before attaching it keeps
    ''' a single copy on the box however many power cells are edited.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' CurrentCellAddress.X is the column index of the cell entering edit mode, so 2 means a
        ' power cell. The CUC. check box column edits without a hosted control, so only the text
        ' columns reach this.
        If DataGridView1.CurrentCellAddress.X = 2 Then
            RemoveHandler e.Control.KeyPress, AddressOf cellTextBox_KeyPress
            AddHandler e.Control.KeyPress, AddressOf cellTextBox_KeyPress
        Else
            ' RemoveHandler on a handler that is not attached does nothing, so editing a
            ' description before any power cell does no harm.
            RemoveHandler e.Control.KeyPress, AddressOf cellTextBox_KeyPress
        End If
    End Sub
    ''' <summary>
    ''' Key filter for the power cells, with the same rule as the two heating-value boxes: digits,
    ''' '.' and backspace only.
    ''' </summary>
    Private Sub cellTextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' sender is the grid's editing TextBox, so filtered characters never reach the cell. A
        ' power can still be left empty or be a bare ".", and both count as 0 kW in the flows.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
