' Shows a form that is partly filled from Form4's default instance and partly by the user, then
' exports its boxes to an RTF file. Values from Form4 are copied each time the mouse moves over
' the form's own surface. Many boxes act as tick marks: a click on an empty box writes X and a
' double-click empties it. In the groups TextBox17 to TextBox21 and TextBox34 to TextBox37,
' ticking one clears the rest, and TextChanged handlers keep TextBox22 and TextBox33 enabled only
' while TextBox21 or TextBox34 holds text. The export menu item and Button7 only open
' SaveFileDialog1, and its FileOk handler writes the file; closing hides the form, so its contents
' survive until it is shown again.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox1 to TextBox58 and both rich boxes are read by name in SaveFileDialog1_FileOk, so
    ''' renaming any of them changes or breaks the export.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Tick box: a click writes X when empty and a double-click clears it.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Overwritten with the plain text of Form4.RichTextBox1 on every mouse move over the form.
    ''' </summary>
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Enabled only while TextBox21 holds text, through TextBox21_TextChanged.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Independent tick box like TextBox50 to TextBox52: ticking it clears no other box.
    ''' </summary>
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label

    ''' <summary>
    ''' Opens the save dialog; its FileOk handler writes the RTF file. Button7 does the same.
    ''' </summary>
    Private Sub EsportaRTFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsportaRTFToolStripMenuItem.Click
        ' The dialog's result is not checked here because FileOk is raised only when the user
        ' confirms a file name, so cancelling writes nothing.
        SaveFileDialog1.ShowDialog()

    End Sub


    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Hide keeps the form and everything typed into it, so showing it again finds the same
        ' values.
        Me.Hide()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same path as the export menu item: the writing happens in SaveFileDialog1_FileOk.
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the chosen file as RTF: one paragraph for every box that holds text, TextBox1 to
    ''' TextBox58 and then RichTextBox1 and RichTextBox2, as the box's name, ": " and its text.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Collects one "name: text" line per non-empty box, in the order the names are generated
        ' below.
        Dim righe As New List(Of String)
        ' Names are built from numbers, so the order is TextBox1, TextBox2 … TextBox9, TextBox10,
        ' not text-sorted, followed by the two rich boxes. Controls(nome) looks only among the
        ' form's direct children, so all 60 controls must sit directly on the form.
        For Each nome As String In Enumerable.Range(1, 58).Select(Function(n) "TextBox" & n).Concat({"RichTextBox1", "RichTextBox2"})
            ' Empty boxes are skipped. For example, if TextBox4 holds abc, TextBox9 holds X and
            ' all else is empty, the lines are "TextBox4: abc" then "TextBox9: X". A box holding
            ' only spaces counts as non-empty.
            If Controls(nome).Text <> "" Then righe.Add(nome & ": " & Controls(nome).Text)
        Next
        ' A RichTextBox that is never shown does the RTF encoding: each LF-separated line becomes
        ' its own paragraph. With no lines the text is empty, and an empty RTF document is still
        ' written.
        Dim documento As New RichTextBox With {.Text = String.Join(vbLf, righe)}
        ' Any I/O exception from SaveFile is not caught here and leaves the FileOk handler.
        documento.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Same as the Chiudi menu item: the form is hidden, not disposed.
        Me.Hide()
    End Sub

    Private Sub TextBox9_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseClick

        ' A click ticks an empty box with X; a box already holding any text, typed or X, is left
        ' unchanged.
        If TextBox9.Text = "" Then
            TextBox9.Text = "X"
        End If
    End Sub

    Private Sub TextBox9_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseDoubleClick

        ' A double-click empties the box whatever it holds, and it is the only way these handlers
        ' untick it.
        If TextBox9.Text <> "" Then
            TextBox9.Text = ""

        End If
    End Sub

    Private Sub TextBox14_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseClick

        ' Same tick behaviour as TextBox9; TextBox14 belongs to no group.
        If TextBox14.Text = "" Then
            TextBox14.Text = "X"

        End If
    End Sub

    Private Sub TextBox14_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseDoubleClick

        If TextBox14.Text <> "" Then
            TextBox14.Text = ""

        End If
    End Sub


    Private Sub TextBox34_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox34.MouseClick

        ' TextBox34 to TextBox37 form one group: ticking any member empties the other three, so
        ' the X moves between them on successive clicks.
        If TextBox34.Text = "" Then
            ' Setting the text raises TextBox34_TextChanged, which enables TextBox33.
            TextBox34.Text = "X"
            TextBox35.Text = ""
            TextBox36.Text = ""
            TextBox37.Text = ""


        End If
    End Sub

    Private Sub TextBox34_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox34.MouseDoubleClick

        If TextBox34.Text <> "" Then
            ' Emptying TextBox34 raises its TextChanged handler, which disables TextBox33.
            TextBox34.Text = ""

        End If
    End Sub

    Private Sub TextBox35_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox35.MouseClick

        ' Ticking TextBox35 clears TextBox34, which disables TextBox33 through
        ' TextBox34_TextChanged.
        If TextBox35.Text = "" Then
            TextBox35.Text = "X"
            TextBox34.Text = ""
            TextBox36.Text = ""
            TextBox37.Text = ""
        End If
    End Sub

    Private Sub TextBox35_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox35.MouseDoubleClick

        If TextBox35.Text <> "" Then
            TextBox35.Text = ""

        End If
    End Sub

    Private Sub TextBox36_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox36.MouseClick

        ' Same group rule: the X moves to TextBox36, and clearing TextBox34 disables TextBox33.
        If TextBox36.Text = "" Then
            TextBox36.Text = "X"
            TextBox35.Text = ""
            TextBox34.Text = ""
            TextBox37.Text = ""
        End If
    End Sub

    Private Sub TextBox36_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox36.MouseDoubleClick

        If TextBox36.Text <> "" Then
            TextBox36.Text = ""

        End If
    End Sub

    Private Sub TextBox37_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox37.MouseClick

        ' Same group rule for TextBox37, which also disables TextBox33 by clearing TextBox34.
        If TextBox37.Text = "" Then
            TextBox37.Text = "X"
            TextBox35.Text = ""
            TextBox36.Text = ""
            TextBox34.Text = ""
        End If
    End Sub

    Private Sub TextBox37_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox37.MouseDoubleClick

        If TextBox37.Text <> "" Then
            TextBox37.Text = ""

        End If
    End Sub

    Private Sub TextBox17_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseClick

        ' TextBox17 to TextBox21 form a second group of five with the same rule: ticking one
        ' empties the other four.
        If TextBox17.Text = "" Then
            TextBox17.Text = "X"
            ' Clearing TextBox21 below raises TextBox21_TextChanged, which disables TextBox22.
            TextBox18.Text = ""
            TextBox19.Text = ""
            TextBox20.Text = ""
            TextBox21.Text = ""
        End If
    End Sub

    Private Sub TextBox17_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseDoubleClick

        If TextBox17.Text <> "" Then
            TextBox17.Text = ""

        End If
    End Sub

    Private Sub TextBox18_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseClick

        ' Same group rule: TextBox18 takes the X and TextBox21's emptying disables TextBox22.
        If TextBox18.Text = "" Then
            TextBox18.Text = "X"
            TextBox17.Text = ""
            TextBox19.Text = ""
            TextBox20.Text = ""
            TextBox21.Text = ""
        End If
    End Sub

    Private Sub TextBox18_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseDoubleClick

        If TextBox18.Text <> "" Then
            TextBox18.Text = ""

        End If
    End Sub

    Private Sub TextBox19_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseClick

        ' Same group rule for TextBox19.
        If TextBox19.Text = "" Then
            TextBox19.Text = "X"
            TextBox17.Text = ""
            TextBox18.Text = ""
            TextBox20.Text = ""
            TextBox21.Text = ""
        End If
    End Sub

    Private Sub TextBox19_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseDoubleClick

        If TextBox19.Text <> "" Then
            TextBox19.Text = ""

        End If
    End Sub

    Private Sub TextBox20_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseClick

        ' Same group rule for TextBox20.
        If TextBox20.Text = "" Then
            TextBox20.Text = "X"
            TextBox17.Text = ""
            TextBox18.Text = ""
            TextBox19.Text = ""
            TextBox21.Text = ""
        End If
    End Sub

    Private Sub TextBox20_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseDoubleClick

        If TextBox20.Text <> "" Then
            TextBox20.Text = ""

        End If
    End Sub

    Private Sub TextBox21_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseClick

        If TextBox21.Text = "" Then
            ' Ticking TextBox21 raises TextBox21_TextChanged and enables TextBox22. Ticking any
            ' other member of the group clears TextBox21 and disables TextBox22 again.
            TextBox21.Text = "X"
            TextBox17.Text = ""
            TextBox18.Text = ""
            TextBox19.Text = ""
            TextBox20.Text = ""
        End If
    End Sub

    Private Sub TextBox21_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseDoubleClick

        If TextBox21.Text <> "" Then
            ' Emptying TextBox21 disables TextBox22 through TextBox21_TextChanged.
            TextBox21.Text = ""

        End If
    End Sub

    Private Sub TextBox38_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox38.MouseClick

        ' TextBox38, TextBox43 and TextBox48 to TextBox55 are independent ticks: none of them
        ' clears another box.
        If TextBox38.Text = "" Then
            TextBox38.Text = "X"

        End If
    End Sub

    Private Sub TextBox38_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox38.MouseDoubleClick

        If TextBox38.Text <> "" Then
            TextBox38.Text = ""

        End If
    End Sub

    Private Sub TextBox48_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox48.MouseClick

        ' Plain tick with no side effects on other boxes.
        If TextBox48.Text = "" Then
            TextBox48.Text = "X"

        End If
    End Sub

    Private Sub TextBox48_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox48.MouseDoubleClick

        If TextBox48.Text <> "" Then
            TextBox48.Text = ""

        End If
    End Sub

    Private Sub TextBox43_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox43.MouseClick

        ' Plain tick with no side effects on other boxes.
        If TextBox43.Text = "" Then
            TextBox43.Text = "X"

        End If
    End Sub

    Private Sub TextBox43_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox43.MouseDoubleClick

        If TextBox43.Text <> "" Then
            TextBox43.Text = ""

        End If
    End Sub


    Private Sub TextBox49_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox49.MouseClick

        ' Plain tick with no side effects on other boxes.
        If TextBox49.Text = "" Then
            TextBox49.Text = "X"

        End If
    End Sub

    Private Sub TextBox49_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox49.MouseDoubleClick

        If TextBox49.Text <> "" Then
            TextBox49.Text = ""

        End If
    End Sub

    Private Sub TextBox50_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox50.MouseClick

        ' Plain tick; TextBox50 to TextBox55 all follow this pattern.
        If TextBox50.Text = "" Then
            TextBox50.Text = "X"

        End If
    End Sub

    Private Sub TextBox50_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox50.MouseDoubleClick

        If TextBox50.Text <> "" Then
            TextBox50.Text = ""

        End If
    End Sub

    Private Sub TextBox51_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox51.MouseClick

        If TextBox51.Text = "" Then
            TextBox51.Text = "X"

        End If
    End Sub

    Private Sub TextBox51_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox51.MouseDoubleClick

        If TextBox51.Text <> "" Then
            TextBox51.Text = ""

        End If
    End Sub

    Private Sub TextBox52_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox52.MouseClick

        If TextBox52.Text = "" Then
            TextBox52.Text = "X"

        End If
    End Sub

    Private Sub TextBox52_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox52.MouseDoubleClick

        If TextBox52.Text <> "" Then
            TextBox52.Text = ""

        End If
    End Sub

    Private Sub TextBox53_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox53.MouseClick

        If TextBox53.Text = "" Then
            TextBox53.Text = "X"

        End If
    End Sub

    Private Sub TextBox53_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox53.MouseDoubleClick

        If TextBox53.Text <> "" Then
            TextBox53.Text = ""

        End If
    End Sub

    Private Sub TextBox54_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox54.MouseClick

        If TextBox54.Text = "" Then
            TextBox54.Text = "X"

        End If
    End Sub

    Private Sub TextBox54_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox54.MouseDoubleClick

        If TextBox54.Text <> "" Then
            TextBox54.Text = ""

        End If
    End Sub

    Private Sub TextBox55_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox55.MouseClick

        If TextBox55.Text = "" Then
            TextBox55.Text = "X"

        End If
    End Sub

    Private Sub TextBox55_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox55.MouseDoubleClick

        If TextBox55.Text <> "" Then
            TextBox55.Text = ""

        End If
    End Sub


    Private Sub Form7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        ' Runs on each mouse move over the form's own surface, not over its child controls. Each
        ' run overwrites these boxes, so edits typed into them are replaced by Form4's values on
        ' the next move. Form4 here is the default instance.
        TextBox4.Text = Form4.TextBox2.Text
        ' The mapping does not follow box numbers: TextBox4 takes Form4.TextBox2 and TextBox5
        ' takes Form4.TextBox1.
        TextBox5.Text = Form4.TextBox1.Text
        TextBox6.Text = Form4.TextBox4.Text
        TextBox2.Text = Form4.TextBox8.Text
        TextBox7.Text = Form4.TextBox9.Text
        TextBox10.Text = Form4.TextBox7.Text
        TextBox11.Text = Form4.TextBox15.Text
        TextBox8.Text = Form4.TextBox10.Text
        TextBox12.Text = Form4.TextBox6.Text
        TextBox3.Text = Form4.TextBox5.Text
        TextBox13.Text = Form4.TextBox19.Text
        ' Only the plain Text is copied, so formatting in Form4.RichTextBox1 does not carry over.
        RichTextBox2.Text = Form4.RichTextBox1.Text
        TextBox15.Text = Form4.TextBox21.Text
        TextBox16.Text = Form4.TextBox20.Text
        ' Two Form4 boxes are joined with one space: "A" and "B" give "A B". If both are empty,
        ' TextBox24 still gets a single space, which the export then writes as a non-empty line.
        TextBox24.Text = Form4.TextBox13.Text + " " + Form4.TextBox12.Text
        TextBox25.Text = Form4.TextBox14.Text
        TextBox27.Text = Form4.TextBox16.Text
        TextBox26.Text = Form4.TextBox18.Text
        ' TextBox28 is the last box filled; boxes not assigned here are never overwritten by a
        ' mouse move.
        TextBox28.Text = Form4.TextBox22.Text

    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        ' The two checks together set TextBox22.Enabled to whether TextBox21 holds any text. They
        ' also run when a click in TextBox17 to TextBox20 clears TextBox21.
        If TextBox21.Text <> "" Then
            TextBox22.Enabled = True
        End If
        If TextBox21.Text = "" Then
            TextBox22.Enabled = False
        End If

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        ' TextBox33 follows TextBox34 the same way: it is enabled while TextBox34 holds text and
        ' disabled once it is emptied, including when a click on TextBox35, TextBox36 or TextBox37
        ' clears it.
        If TextBox34.Text <> "" Then
            TextBox33.Enabled = True
        End If
        If TextBox34.Text = "" Then
            TextBox33.Enabled = False
        End If

    End Sub

End Class
