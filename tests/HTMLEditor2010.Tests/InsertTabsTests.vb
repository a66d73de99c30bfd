Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class InsertTabsTests

    <Fact>
    Public Sub ListsTurnLinesIntoItems()
        Using form = OpenEditor()
            form.TextBox1.Text = "one" & vbCrLf & "two"
            form.TextBox1.SelectAll()
            Click(form, form.btnListNumbers)
            Assert.Equal("<ol type=""1"" start=""1"">" & vbCrLf & "<li>one</li>" & vbCrLf & "<li>two</li>" & vbCrLf & "</ol>", form.TextBox1.Text)
            form.TextBox1.Text = ""
            Click(form, form.btnListBullet)
            Assert.Equal("<ul type=""disc"">" & vbCrLf & "<li></li>" & vbCrLf & "</ul>", form.TextBox1.Text)
            ' The caret lands inside the first empty item: `<ul type="disc">` is 16 characters,
            ' the line break adds 2 and `<li>` adds 4, so it sits at 22, between `<li>` and
            ' `</li>`.
            Assert.Equal(22, form.TextBox1.SelectionStart)
            form.TextBox1.Text = ""
            Click(form, form.btnListItem5)
            Assert.Equal(String.Join(vbCrLf, Enumerable.Repeat("<li></li>", 5)), form.TextBox1.Text)
            ' With five empty items and no list wrapper, the caret sits at 4, just after the first
            ' `<li>`.
            Assert.Equal(4, form.TextBox1.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub LinesTypedWithEnterBecomeOneItemEach()
        Using form = OpenEditor()
            form.TextBox1.Text = ""
            For Each key In "one" & vbCr & "two"
                ' A key reaches the editor as a WM_CHAR message.
                GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.TextBox1, {Message.Create(form.TextBox1.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
            Next
            Assert.Equal("one" & vbCrLf & "two", form.TextBox1.Text)
            form.TextBox1.SelectAll()
            Click(form, form.btnListNumbers)
            Assert.Contains("<li>one</li>" & vbCrLf & "<li>two</li>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LineBreakAndCharacterButtonsInsertTheirMarkup()
        Using form = OpenEditor()
            form.TextBox1.Text = ""
            Click(form, form.btnBreak3)
            ' The break button inserts a clearing break. Unlike the image insert, it adds no
            ' trailing `<br />`.
            Assert.Equal("<br clear=""all"" />", form.TextBox1.Text)
            form.TextBox1.Text = ""
            Click(form, form.SpecialCharacter233)
            ' The inserted markup is a numeric character reference that uses the same number as
            ' the button's name.
            Assert.Equal("&#233;", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ImageTagComesFromTheFieldsAndResetClearsThem()
        Using form = OpenEditor()
            form.txtImageName.Text = "cat.png"
            form.txtImageAlternateText.Text = "A cat"
            form.updownHSpace.Value = 5
            form.updownVSpace.Value = 2
            form.chkImageIncludeBreak.Checked = True
            form.TextBox1.Text = ""
            Click(form, form.btnImageInsert)
            ' The alt attribute appears only when alternate text is given. The spacing values are
            ' written as plain numbers and left alignment is the default. With the break option
            ' checked, a new line holding a clearing break and a plain break follows the image.
            Assert.Equal("<img src=""cat.png"" alt=""A cat"" hspace=""5"" vspace=""2"" align=""left"" />" & vbCrLf & "<br clear=""all"" /><br />", form.TextBox1.Text)
            form.radioImageAlignCenter.Checked = True
            Click(form, form.btnImageReset)
            Assert.Equal("", form.txtImageName.Text & form.txtImageAlternateText.Text)
            Assert.Equal(0D, form.updownHSpace.Value + form.updownVSpace.Value)
            Assert.False(form.chkImageIncludeBreak.Checked)
            Assert.True(form.radioImageAlignLeft.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ImageCentredIsWrappedInCenter()
        Using form = OpenEditor()
            form.txtImageName.Text = "cat.png"
            form.radioImageAlignCenter.Checked = True
            form.TextBox1.Text = ""
            Click(form, form.btnImageInsert)
            ' Centred images get no align attribute and are wrapped in `<center>` instead. With no
            ' alternate text there is no alt attribute, but hspace and vspace are still written as
            ' 0.
            Assert.Equal("<center><img src=""cat.png"" hspace=""0"" vspace=""0"" /></center>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkTagComesFromTheFieldsAndResetClearsThem()
        Using form = OpenEditor()
            form.txtLinkURL.Text = "next.html"
            form.txtLinkText.Text = "Next"
            ' Index 1 is `_blank` in the target list that Load fills, as WiringTests shows.
            form.comboLinkTarget.SelectedIndex = 1
            form.TextBox1.Text = ""
            Click(form, form.btnLinkInsert)
            Assert.Equal("<a href=""next.html"" target=""_blank"">Next</a>", form.TextBox1.Text)
            Click(form, form.btnLinkReset)
            Assert.Equal("", form.txtLinkURL.Text & form.txtLinkText.Text & form.txtLinkImage.Text)
            ' Reset goes back to index 0, the "(none)" entry.
            Assert.Equal(0, form.comboLinkTarget.SelectedIndex)
            form.TextBox1.Text = ""
            Click(form, form.btnEmailLink)
            ' Only the prefix is checked, because the address that follows is not set by this
            ' test.
            Assert.StartsWith("<a href=""mailto:", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkTargetTypedIntoTheListIsUsed()
        Using form = OpenEditor()
            form.txtLinkURL.Text = "b.html"
            form.txtLinkText.Text = "B"
            ' Clearing the selection and typing into the combo shows that free text is used as the
            ' target, not just the listed entries.
            form.comboLinkTarget.SelectedIndex = -1
            form.comboLinkTarget.Text = "main"
            form.TextBox1.Text = ""
            Click(form, form.btnLinkInsert)
            Assert.Equal("<a href=""b.html"" target=""main"">B</a>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkWithAnImageOrBothPutsTheImageFirst()
        Using form = OpenEditor()
            form.txtLinkURL.Text = "next.html"
            form.txtLinkImage.Text = "arrow.png"
            form.TextBox1.Text = ""
            Click(form, form.btnLinkInsert)
            ' With "(none)" selected, no target attribute is written. The image gets border 0.
            Assert.Equal("<a href=""next.html""><img src=""arrow.png"" border=""0"" /></a>", form.TextBox1.Text)
            form.txtLinkText.Text = "Next"
            form.TextBox1.Text = ""
            Click(form, form.btnLinkInsert)
            ' When both an image and text are given, the image comes first and a single space
            ' separates it from the text.
            Assert.Equal("<a href=""next.html""><img src=""arrow.png"" border=""0"" /> Next</a>", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MissingFieldsShowTheirMessageAndInsertNothing()
        Using form = OpenEditor()
            form.TextBox1.Text = ""
            ' The reply is set up before the click that raises the message box. The text it showed
            ' is then read from message(0).
            Dim message = Answer(DialogResult.OK)
            Click(form, form.btnImageInsert)
            Assert.Equal("Please specify an image name.", message(0))
            message = Answer(DialogResult.OK)
            Click(form, form.btnLinkInsert)
            Assert.Equal("Please specify an URL for the link.", message(0))
            form.txtLinkURL.Text = "next.html"
            message = Answer(DialogResult.OK)
            Click(form, form.btnLinkInsert)
            Assert.Equal("You must specify text or an image for the link.", message(0))
            ' None of the three refused inserts left anything in the editor.
            Assert.Equal("", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TableHasTheCaptionRowsAndColumnWidths()
        Using form = OpenEditor()
            ' The table tab is selected first because a control on a hidden tab page reports
            ' Visible as False. Without this, the visibility checks would not reflect the column
            ' count.
            form.TabControl2.SelectedTab = form.TabTable
            form.updownTableRows.Value = 2
            form.updownTableColumns.Value = 3
            ' Three columns show spinners 1 to 3 and keep the fourth hidden.
            Assert.True(form.updownColumn3.Visible)
            Assert.False(form.updownColumn4.Visible)
            form.updownColumn1.Value = 50
            form.updownColumn3.Value = 70
            form.txtTableCaption.Text = "Prices"
            form.TextBox1.Text = ""
            Click(form, form.btnTableInsert)
            Dim cell = " bgcolor=""#FFFFFF"" align=""left"" valign=""top"">" & vbCrLf & "</td>" & vbCrLf & vbCrLf
            ' Column 2 was not touched, so it keeps its default width of 100. Each cell is
            ' followed by a blank line.
            Dim row = "<tr>" & vbCrLf & vbCrLf & "<td width=""50""" & cell & "<td width=""100""" & cell & "<td width=""70""" & cell & "</tr>" & vbCrLf & vbCrLf
            ' The opening tag takes its width, padding and spacing from the spinners, and cols
            ' equals the column count. The caption comes next, and each row is preceded by a
            ' comment numbered from 1.
            Assert.Equal("<table bgcolor=""#FFFFFF"" bordercolor=""#000000"" border=""2"" width=""800"" align=""left"" cols=""3"" cellpadding=""2"" cellspacing=""2"">" & vbCrLf &
                         "<caption>Prices</caption>" & vbCrLf & vbCrLf &
                         "<!-- Row Number 1 -->" & vbCrLf & row & "<!-- Row Number 2 -->" & vbCrLf & row & "</table>" & vbCrLf, form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TableResetPutsTheDefaultsBackAndHidesTheColumns()
        Using form = OpenEditor()
            form.TabControl2.SelectedTab = form.TabTable
            form.updownTableRows.Value = 4
            form.updownTableColumns.Value = 3
            form.updownTableWidth.Value = 600
            form.updownTablePadding.Value = 5
            form.updownTableSpacing.Value = 5
            form.updownColumn2.Value = 40
            form.txtTableCaption.Text = "Prices"
            Click(form, form.btnTableReset)
            ' The defaults restored are 1 row, 1 column, width 800, padding 2, spacing 2 and a
            ' column width of 100.
            Assert.Equal({1D, 1D, 800D, 2D, 2D, 100D}, {form.updownTableRows.Value, form.updownTableColumns.Value, form.updownTableWidth.Value, form.updownTablePadding.Value, form.updownTableSpacing.Value, form.updownColumn2.Value})
            Assert.Equal("", form.txtTableCaption.Text)
            ' Dropping back to one column hides both the spinner and the label for column 2.
            Assert.False(form.updownColumn2.Visible)
            Assert.False(form.lblColumn2.Visible)
        End Using
    End Sub
End Class
