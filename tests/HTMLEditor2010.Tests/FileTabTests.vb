Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test opens its own editor; the file tests use a fresh temp path named by a GUID and delete
''' it only after Using has disposed the form.
''' </summary>
Public Class FileTabTests

    <Fact>
    Public Sub BoldWrapsTheSelectionAndKeepsItSelected()
        Using form = OpenEditor()
            form.TextBox1.Text = "say hello now"
            ' Select(4, 5) picks "hello"; the expected start of 7 is 4 plus the three characters
            ' of "<b>", and the length stays 5.
            form.TextBox1.Select(4, 5)
            Click(form, form.btnBold)
            Assert.Equal("say <b>hello</b> now", form.TextBox1.Text)
            Assert.Equal(7, form.TextBox1.SelectionStart)
            Assert.Equal("hello", form.TextBox1.SelectedText)
        End Using
    End Sub

    <Fact>
    Public Sub NewGivesTheTemplateWithTheCaretInsideBody()
        Using form = OpenEditor()
            Click(form, form.btnFileNew)
            Dim text = form.TextBox1.Text
            Assert.StartsWith("<html>", text)
            Assert.EndsWith("</body>" & vbCrLf & vbCrLf & "</html>", text)
            ' The text before the caret must end with "<body>" and a blank line, which places the
            ' caret inside the body.
            Assert.EndsWith("<body>" & vbCrLf & vbCrLf, text.Substring(0, form.TextBox1.SelectionStart))
            Assert.EndsWith(" - untitled.html", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewAndOpenCancelledAtThePromptOrTheSaveDialogLeaveTheDocumentAsItWas()
        Using form = OpenEditor()
            form.TextBox1.Text = "draft"
            For Each button In {form.btnFileNew, form.btnFileOpen}
                For Each result In {DialogResult.Cancel, DialogResult.Yes}
                    ' After Yes, the save dialog is the one stray that the watch cancels.
                    Dim prompt = Answer(result)
                    ' Answer is set up again on every pass because each WhenDialogOpens call stops
                    ' the previous watch and resets Strays to 0.
                    Click(form, button)
                    Assert.StartsWith("Do you want to save the changes", prompt(0))
                    Assert.Equal("draft", form.TextBox1.Text)
                    Assert.Equal(If(result = DialogResult.Yes, 1, 0), Strays)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsTheChosenFileAndItsPath()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
        File.WriteAllText(path, "<p>opened</p>")
        Using form = OpenEditor()
            ' ChooseFile is set up before the click, since the open dialog blocks until the timer
            ' types the path and presses Open.
            ChooseFile(path)
            Click(form, form.btnFileOpen)
            Assert.Equal("<p>opened</p>", form.TextBox1.Text)
            Assert.EndsWith(" - " & path, form.Text)
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveAsksForANameOnceThenOverwrites()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
        Using form = OpenEditor()
            form.TextBox1.Text = "first"
            ' Deleting untitled.html first lets the File.Exists check show that a cancelled save
            ' dialog writes nothing under that name.
            File.Delete("untitled.html")
            ' OpenEditor's watch cancels this first dialog.
            Click(form, form.btnFileSave)
            Assert.False(File.Exists("untitled.html"))
            ChooseFile(path)
            Click(form, form.btnFileSave)
            Assert.Equal("first", File.ReadAllText(path))
            Assert.EndsWith(" - " & path, form.Text)
            form.TextBox1.Text = "second"
            Dim asked = False
            ' This watch only records whether a dialog opens; asked staying False shows that the
            ' second save reuses the stored name without asking.
            WhenDialogOpens(Sub(dialog)
                                asked = True
                                dialog.DialogResult = DialogResult.Cancel
                            End Sub)
            Click(form, form.btnFileSave)
            Assert.False(asked)
            Assert.Equal("second", File.ReadAllText(path))
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ClipboardUndoAndSelectAllWorkOnTheEditor()
        Using form = OpenEditor()
            form.TextBox1.Text = "one two"
            ' Select(0, 4) covers "one ", so the cut leaves "two" and pasting at 3 gives "twoone
            ' ".
            form.TextBox1.Select(0, 4)
            Click(form, form.btnEditCut)
            Assert.Equal("two", form.TextBox1.Text)
            form.TextBox1.Select(3, 0)
            Click(form, form.btnEditPaste)
            Assert.Equal("twoone ", form.TextBox1.Text)
            ' A single undo takes back the paste and restores "two".
            Click(form, form.btnUndo)
            Assert.Equal("two", form.TextBox1.Text)
            form.TextBox1.Select(0, 3)
            Click(form, form.btnEditCopy)
            form.TextBox1.Select(3, 0)
            Click(form, form.btnEditPaste)
            Assert.Equal("twotwo", form.TextBox1.Text)
            Click(form, form.btnSelectAll)
            Assert.Equal(6, form.TextBox1.SelectionLength)
            form.TextBox1.Select(0, 0)
            ' Convert.ToChar(1) is the character Ctrl+A produces, and the key press must select
            ' all six characters starting from an empty selection.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TextBox1, {New KeyPressEventArgs(Convert.ToChar(1))})
            Assert.Equal(6, form.TextBox1.SelectionLength)
        End Using
    End Sub

    <Fact>
    Public Sub ParagraphCarriesSizeColourAndBold()
        Using form = OpenEditor()
            form.chkParagraphIncludeFontSize.Checked = True
            form.chkParagraphIncludeFontColor.Checked = True
            form.chkParagraphIncludeBold.Checked = True
            ' The expected color "#FF0000" follows from red 255 with green and blue at zero, and
            ' it is inserted from lblRGBColor as the CSS color value.
            form.updownRed.Value = 255
            form.TextBox1.Text = "text"
            form.TextBox1.SelectAll()
            Click(form, form.btnParagraphCenter)
            ' The order matches the paragraph handler: alignment, font size and color inside the
            ' quoted style, then "<b>" after the p tag's ">", and "</b></p>" closing them in
            ' reverse.
            Assert.Equal("<p style=""text-align:center; font-size:12pt; color:#FF0000;""><b>text</b></p>", form.TextBox1.Text)
        End Using
    End Sub
End Class
