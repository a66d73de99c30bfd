Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test drives a visible Form1 through the Editor helpers and disposes it at the end of its
''' Using block, and the watch that OpenEditor starts cancels any dialog not answered through Answer
''' or WhenDialogOpens.
''' </summary>
Public Class EditAndColourTests

    <Fact>
    Public Sub EditToolsChangeTheSelection()
        Using form = OpenEditor()
            form.TextBox1.Text = "Some <b>Text</b>"
            form.TextBox1.SelectAll()
            Click(form, form.btnUpperCase)
            Assert.Equal("SOME <B>TEXT</B>", form.TextBox1.Text)
            form.TextBox1.SelectAll()
            Click(form, form.btnLowerCase)
            Assert.Equal("some <b>text</b>", form.TextBox1.Text)
            form.TextBox1.SelectAll()
            ' Answer is set up before the click because the message box is modal, so the click
            ' returns only after the timer answers it; question(0) stays Nothing if no box
            ' appears.
            Dim question = Answer(DialogResult.Yes)
            Click(form, form.btnRemoveHTML)
            Assert.NotNull(question(0))
            Assert.Equal("some text", form.TextBox1.Text)
            ' Lines end in vbCrLf, so the expected text puts "<br />" before the break and also
            ' after the last line.
            form.TextBox1.Text = "a" & vbCrLf & "b"
            form.TextBox1.SelectAll()
            Click(form, form.btnReplaceEntersWithBR)
            Assert.Equal("a<br />" & vbCrLf & "b<br />", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveHtmlAnsweredNoChangesNothing()
        Using form = OpenEditor()
            form.TextBox1.Text = "<b>bold</b>"
            form.TextBox1.SelectAll()
            Dim question = Answer(DialogResult.No)
            Click(form, form.btnRemoveHTML)
            Assert.NotNull(question(0))
            Assert.Equal("<b>bold</b>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwatchBecomesTheCustomColourForInsertAndFontColour()
        Using form = OpenEditor()
            ' Red 10, green 128 and blue 255 give the hex pairs 0A, 80 and FF that the label and
            ' inserted-code checks below expect.
            form.PictureBox5.BackColor = Drawing.Color.FromArgb(10, 128, 255)
            Click(form, form.PictureBox5)
            Dim preview = form.PictureBox49.BackColor
            Assert.Equal({10, 128, 255}, {CInt(preview.R), CInt(preview.G), CInt(preview.B)})
            ' The up-downs match because PictureBox49_BackColorChanged copies R, G and B into them
            ' whenever the custom swatch's color changes.
            Assert.Equal({10D, 128D, 255D}, {form.updownRed.Value, form.updownGreen.Value, form.updownBlue.Value})
            Assert.Equal("0A 80 FF", String.Join(" ", form.lblRed.Text, form.lblGreen.Text, form.lblBlue.Text))
            Assert.Equal("#0A80FF", form.lblRGBColor.Text)
            form.TextBox1.Text = ""
            Click(form, form.btnInsertRGBCode)
            ' The inserted "#0A80FF" is seven characters long, so Select(7, 0) puts the caret at
            ' its end and the font-color text is appended straight after it.
            form.TextBox1.Select(7, 0)
            Click(form, form.btnFontColor)
            Assert.Equal("#0A80FFcolor:#0A80FF;", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditorOptionsChangeTheFontFaceAndSize()
        Using form = OpenEditor()
            form.EditorFontVerdana.Checked = True
            Assert.Equal("Verdana", form.TextBox1.Font.OriginalFontName)
            form.EditorFontSize.Value = 14
            Assert.Equal(14.0F, form.TextBox1.Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsTextAndPicture()
        Using form = OpenEditor()
            form.TabControl2.SelectedTab = form.TabAbout
            Assert.Contains("HTML Editor 2010", form.Label14.Text)
            Assert.NotNull(form.PictureBox50.Image)
        End Using
    End Sub
End Class
