''' <summary>
''' Checks Form7's tick boxes, its one-choice groups, hiding and reopening, copying from Form4, and
''' the RTF export. Modulo shows the shared instance and empties every text box and rich text box
''' first, so no value left by an earlier test is read.
''' </summary>
Public Class Form7Tests

    ''' <summary>Form7 shown with every box empty.</summary>
    Private Function Modulo() As WindowsApplication2.Form7
        Dim f7 = Forms.Form7
        f7.Show()
        For Each box In f7.Controls.OfType(Of TextBoxBase)()
            box.Text = ""
        Next
        Return f7
    End Function

    ''' <summary>
    ''' A single left click at (1,1), used for both the click handler and the double-click handler.
    ''' </summary>
    Private Shared ReadOnly Click As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)

    <Fact>
    Sub ClickMarksATickBoxAndDoubleClickClearsIt()
        Dim f7 = Modulo()
        Raise(f7.TextBox9, "OnMouseClick", Click)
        Assert.Equal("X", f7.TextBox9.Text)
        Raise(f7.TextBox9, "OnMouseDoubleClick", Click)
        Assert.Equal("", f7.TextBox9.Text)
    End Sub

    ''' <summary>Marking one box of a group clears the others; TextBox33 and TextBox22 follow TextBox34 and TextBox21.</summary>
    <Fact>
    Sub OneChoiceGroupsAndTheFieldsTheyEnable()
        Dim f7 = Modulo()
        Assert.False(f7.TextBox33.Enabled)
        ' Marking TextBox34 enables TextBox33. Marking TextBox36 in the same group then clears
        ' TextBox34 and disables TextBox33 again.
        Raise(f7.TextBox34, "OnMouseClick", Click)
        Assert.True(f7.TextBox33.Enabled)
        Raise(f7.TextBox36, "OnMouseClick", Click)
        Assert.Equal({"", "", "X", ""}, {f7.TextBox34.Text, f7.TextBox35.Text, f7.TextBox36.Text, f7.TextBox37.Text})
        Assert.False(f7.TextBox33.Enabled)

        Raise(f7.TextBox21, "OnMouseClick", Click)
        Assert.True(f7.TextBox22.Enabled)
        Raise(f7.TextBox18, "OnMouseClick", Click)
        Assert.Equal({"", "X", "", "", ""}, {f7.TextBox17.Text, f7.TextBox18.Text, f7.TextBox19.Text, f7.TextBox20.Text, f7.TextBox21.Text})
        Assert.False(f7.TextBox22.Enabled)
    End Sub

    <Fact>
    Sub ChiudiAndButton8HideTheFormAndKeepItsValues()
        Dim f7 = Modulo()
        f7.TextBox1.Text = "kept"
        f7.ChiudiToolStripMenuItem.PerformClick()
        Assert.False(f7.Visible)
        Forms.Form1.Show()
        ' Button4 on Form1 shows the hidden default instance again, so the text typed before
        ' hiding is still there.
        Forms.Form1.Button4.PerformClick()
        Assert.True(Forms.Form7.Visible)
        Assert.Equal("kept", Forms.Form7.TextBox1.Text)
        Forms.Form7.Button8.PerformClick()
        Assert.False(f7.Visible)
    End Sub

    <Fact>
    Sub MouseMoveCopiesTheCustomerDataFromForm4()
        Dim f7 = Modulo()
        Dim f4 = Forms.Form4
        f4.TextBox2.Text = "Rossi"
        f4.TextBox8.Text = "Mario"
        f4.TextBox13.Text = "Via Roma"
        f4.TextBox12.Text = "12"
        f4.RichTextBox1.Text = "Note"
        ' A mouse move over the form is enough to pull in Form4's boxes. TextBox2 goes to
        ' TextBox4, TextBox8 to TextBox2, the street and house number joined by a space to
        ' TextBox24, and the note to RichTextBox2.
        Raise(f7, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))

        Assert.Equal({"Rossi", "Mario", "Via Roma 12", "Note"}, {f7.TextBox4.Text, f7.TextBox2.Text, f7.TextBox24.Text, f7.RichTextBox2.Text})
    End Sub

    <Fact>
    Sub ExportWritesEveryFilledBoxAsAnRtfParagraph()
        Dim f7 = Modulo()
        Raise(f7.TextBox9, "OnMouseClick", Click)
        f7.TextBox4.Text = "Rossi"
        f7.RichTextBox1.Text = "Note"
        f7.SaveFileDialog1.FileName = IO.Path.GetTempFileName()
        Raise(f7.SaveFileDialog1, "OnFileOk", New ComponentModel.CancelEventArgs())

        ' The file is loaded back into a rich text box so its plain lines can be read. Empty boxes
        ' write nothing, and blank lines are dropped before the comparison.
        Dim document As New RichTextBox
        document.LoadFile(f7.SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
        Assert.Equal({"TextBox4: Rossi", "TextBox9: X", "RichTextBox1: Note"}, document.Lines.Where(Function(l) l <> ""))
    End Sub
End Class
