Imports System.Windows.Forms
Imports Xunit

Public Class WiringTests

    <Fact>
    Public Sub LoadFillsTheTargetsAndCharactersAndResizeKeepsTheMinimum()
        Using form = OpenEditor()
            ' Load fills the target list in this order and selects "(none)" as the default.
            Assert.Equal({"(none)", "_blank", "_self", "_parent", "_top"}, form.comboLinkTarget.Items.Cast(Of String)())
            Assert.Equal("(none)", form.comboLinkTarget.SelectedItem)
            ' Character buttons show the character itself, except 153, which shows the text "TM".
            Assert.Equal(Chr(233), form.SpecialCharacter233.Text)
            Assert.Equal("TM", form.SpecialCharacter153.Text)
            ' A request for 400 by 300 is pushed back up to the 1000 by 670 minimum. The text box
            ' follows the window: it is 25 narrower, and its height is what remains after the tab
            ' control and 50 more.
            form.Size = New Drawing.Size(400, 300)
            Assert.Equal(1000, form.Width)
            Assert.Equal(670, form.Height)
            Assert.Equal(form.Width - 25, form.TextBox1.Width)
            Assert.Equal(form.Height - form.TabControl2.Height - 50, form.TextBox1.Height)
        End Using
    End Sub

    <Fact>
    Public Sub SearchAndReplaceChangesEveryMatchAndIgnoresAnEmptySearch()
        Using form = OpenEditor()
            form.TextBox1.Text = "a cat and a cat"
            form.txtSearch.Text = "cat"
            form.txtReplace.Text = "dog"
            ' Every occurrence is replaced, not just the first.
            Click(form, form.btnSearchReplace)
            Assert.Equal("a dog and a dog", form.TextBox1.Text)
            form.txtSearch.Text = ""
            ' An empty search string must leave the text as it is.
            Click(form, form.btnSearchReplace)
            Assert.Equal("a dog and a dog", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DateAndUpdatedInsertToday()
        Using form = OpenEditor()
            form.TextBox1.Text = ""
            Click(form, form.btnDate)
            Assert.Equal(Date.Now.ToString("dddd, MMMM dd, yyyy"), form.TextBox1.Text)
            form.TextBox1.Text = ""
            Click(form, form.btnUpdated)
            ' Only the start and end are compared, because the time of day in between changes from
            ' run to run.
            Assert.StartsWith("<p align=""left"">Updated on " & Date.Now.ToString("MMMM dd, yyyy") & " at ", form.TextBox1.Text)
            Assert.EndsWith(".</p>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnThePreviewInsertsItsColour()
        Using form = OpenEditor()
            form.updownRed.Value = 10
            form.updownGreen.Value = 255
            form.updownBlue.Value = 0
            form.TextBox1.Text = ""
            Click(form, form.PictureBox49)
            ' Each channel becomes two uppercase hex digits: 10 gives 0A, 255 gives FF and 0 gives
            ' 00, so the result is #0AFF00.
            Assert.Equal("#0AFF00", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAnUntitledDocumentCancelledAtThePromptOrTheSaveDialogKeepsTheWindowOpen()
        Using form = OpenEditor()
            ' Neither Cancel at the save prompt nor Yes for an untitled document may close the
            ' window. The form must stay visible after both.
            For Each result In {DialogResult.Cancel, DialogResult.Yes}
                Dim prompt = Answer(result)
                form.Close()
                Assert.Equal("Do you want to save the changes", prompt(0))
                Assert.True(form.Visible)
            Next
        End Using
    End Sub
End Class
