' Turns the form's toolbar buttons into HTML markup typed into the TextBox1 editor. Each handler
' first puts an opening and closing tag into the shared starttag and endtag fields, then calls
' InsertTags or InsertList, which read those fields, so a handler must set both before the call.
' InsertTags wraps the current selection in the pair. InsertList turns each selected line into a
' list item inside the pair. Load fills the link-target list and the special-character labels and
' marks the document as untitled, and FormClosing uses that marker to decide whether to ask about
' saving before the program ends.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'INITIALIZE SOME VARIABLES AND SUBS, FUNCTIONS----------------------------------------------------
    Private Sub InsertTags()
        ' The selection is saved before it is replaced, because assigning SelectedText collapses
        ' the selection to a caret after the inserted text.
        Dim selectStart, selectLength As Integer
        selectStart = TextBox1.SelectionStart
        selectLength = TextBox1.SelectionLength
        ' An empty selection yields just the two tags, with the caret placed between them by the
        ' next lines.
        TextBox1.SelectedText = starttag + TextBox1.SelectedText + endtag
        ' Shifts the saved start by the opening tag's length so the original text is selected
        ' again inside the tags. For example, "abc" selected at 5 and wrapped in "<i>" becomes
        ' "<i>abc</i>", selected at 8 with length 3.
        TextBox1.SelectionStart = selectStart + Len(starttag)
        TextBox1.SelectionLength = selectLength
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Builds the whole list as one string and replaces the selection with it, one list item per
    ''' selected line.
    ''' </summary>
    Private Sub InsertList()
        Dim htmlOUT As String = ""
        Dim selectStart As Integer = TextBox1.SelectionStart
        Dim selectedtext As String = TextBox1.SelectedText
        ' The length is kept separately so the caret step at the end can tell an empty selection
        ' from a real one.
        Dim SelectedLength As Integer = Len(selectedtext)
        Dim listStart As Integer = 1
        Dim tagsLength As Integer
        htmlOUT = starttag & vbCrLf  '<ol type="A" start="1">\r\nA 
        ' Counts the opening tag plus its CRLF. The empty-selection case uses this to find the
        ' first item's content.
        tagsLength = Len(htmlOUT)
        For listItem As Integer = 1 To Len(selectedtext)
            ' Each CR ends a line. The item text runs from listStart up to, but not including, the
            ' CR.
            If Mid(selectedtext, listItem, 1) = vbCr Then
                htmlOUT = htmlOUT & "<li>" & Mid(selectedtext, listStart, listItem - listStart) & "</li>" & vbCrLf
                ' Skips the CR and the LF assumed to follow it, so the next line starts two
                ' characters on. For "one" CRLF "two", the CR at 4 emits "one" and sets listStart
                ' to 6.
                listStart = listItem + 2
            End If
        Next
        ' Takes whatever follows the last CR as the final item. Mid returns an empty string when
        ' listStart is past the end, so a selection ending in a line break, or an empty one,
        ' produces a final "<li></li>".
        htmlOUT = htmlOUT & "<li>" & Mid(selectedtext, listStart, Len(selectedtext)) & "</li>" & vbCrLf
        htmlOUT = htmlOUT & endtag
        TextBox1.SelectedText = htmlOUT
        If (SelectedLength = 0) Then
            ' With no selection the output is the opening tag, CRLF, then "<li></li>", so adding
            ' tagsLength and the 4 characters of "<li>" puts the caret inside that empty item.
            TextBox1.SelectionStart = selectStart + tagsLength + 4
            TextBox1.SelectionLength = 0
        End If
        TextBox1.Focus()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The file name still being "untitled.html", as set in Load, counts as unsaved even when
        ' the text is unmodified, so a fresh document always prompts.
        If TextBox1.Modified Or HTMLFileName = "untitled.html" Then
            response = MessageBox.Show("Do you want to save the changes", _
                                       "New Document", MessageBoxButtons.YesNoCancel)
            If response = DialogResult.Cancel Then
                ' Setting e.Cancel keeps the form open. Exit Sub skips the End statement that
                ' would otherwise stop the program.
                e.Cancel = True
                Exit Sub
            ElseIf response = DialogResult.Yes Then
                SaveFileDialog1.Filter = "HTML Files (*.htm, *.html)|*.htm;*.html|Text Files (*.txt)|*.txt"
                ' The dialog opens with the current name, so the first save of a new document
                ' offers "untitled.html".
                SaveFileDialog1.FileName = HTMLFileName
                If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    ' Cancelling the save dialog also aborts the close, so choosing Yes never
                    ' quits without writing.
                    e.Cancel = True
                    Exit Sub
                End If
                ' The False argument overwrites the chosen file rather than appending. Answering
                ' No skips this and falls through to End.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text, False)
            End If
        End If
        End
    End Sub

    'CODE EDITOR FORM------------------------------------------------------------------------------
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This name doubles as the marker that FormClosing tests for a never-saved document.
        HTMLFileName = "untitled.html"
        'ADD TARGET IN DROP DOWN LIST IN INSERT LINKS---------------------------------------------------------
        comboLinkTarget.Items.Add("(none)")
        ' The target values are placed after "(none)", which index 0 selects by default.
        comboLinkTarget.Items.Add("_blank")
        comboLinkTarget.Items.Add("_self")
        comboLinkTarget.Items.Add("_parent")
        comboLinkTarget.Items.Add("_top")
        comboLinkTarget.SelectedIndex = 0


        'Special Characters -------------------------------------------------------------
        SpecialCharacter224.Text = Chr(224)
        ' Each label shows the character whose code matches the number in its name. Chr maps codes
        ' above 127 through the system's ANSI code page, so what appears depends on that setting.
        SpecialCharacter225.Text = Chr(225)
        SpecialCharacter226.Text = Chr(226)
        SpecialCharacter227.Text = Chr(227)
        SpecialCharacter228.Text = Chr(228)
        SpecialCharacter229.Text = Chr(229)
        SpecialCharacter192.Text = Chr(192)
        SpecialCharacter193.Text = Chr(193)
        SpecialCharacter194.Text = Chr(194)
        SpecialCharacter195.Text = Chr(195)
        SpecialCharacter196.Text = Chr(196)
        SpecialCharacter197.Text = Chr(197)
        SpecialCharacter232.Text = Chr(232)
        SpecialCharacter233.Text = Chr(233)
        SpecialCharacter234.Text = Chr(234)
        SpecialCharacter235.Text = Chr(235)
        SpecialCharacter200.Text = Chr(200)
        SpecialCharacter201.Text = Chr(201)
        SpecialCharacter202.Text = Chr(202)
        SpecialCharacter203.Text = Chr(203)
        SpecialCharacter236.Text = Chr(236)
        SpecialCharacter237.Text = Chr(237)
        SpecialCharacter238.Text = Chr(238)
        SpecialCharacter239.Text = Chr(239)
        SpecialCharacter204.Text = Chr(204)
        SpecialCharacter205.Text = Chr(205)
        SpecialCharacter206.Text = Chr(206)
        SpecialCharacter207.Text = Chr(207)
        SpecialCharacter242.Text = Chr(242)
        SpecialCharacter243.Text = Chr(243)
        SpecialCharacter244.Text = Chr(244)
        SpecialCharacter245.Text = Chr(245)
        SpecialCharacter246.Text = Chr(246)
        SpecialCharacter210.Text = Chr(210)
        SpecialCharacter211.Text = Chr(211)
        SpecialCharacter212.Text = Chr(212)
        SpecialCharacter213.Text = Chr(213)
        SpecialCharacter214.Text = Chr(214)
        SpecialCharacter249.Text = Chr(249)
        SpecialCharacter250.Text = Chr(250)
        SpecialCharacter251.Text = Chr(251)
        SpecialCharacter252.Text = Chr(252)
        SpecialCharacter217.Text = Chr(217)
        SpecialCharacter218.Text = Chr(218)
        SpecialCharacter219.Text = Chr(219)
        SpecialCharacter220.Text = Chr(220)
        SpecialCharacter231.Text = Chr(231)
        SpecialCharacter199.Text = Chr(199)
        SpecialCharacter241.Text = Chr(241)
        SpecialCharacter209.Text = Chr(209)
        ' Codes below 128 are written as literal strings instead of through Chr.
        SpecialCharacter60.Text = "<"
        SpecialCharacter62.Text = ">"
        SpecialCharacter35.Text = "#"
        SpecialCharacter188.Text = Chr(188)
        SpecialCharacter189.Text = Chr(189)
        SpecialCharacter190.Text = Chr(190)
        SpecialCharacter176.Text = Chr(176)
        SpecialCharacter185.Text = Chr(185)
        SpecialCharacter178.Text = Chr(178)
        SpecialCharacter179.Text = Chr(179)
        SpecialCharacter177.Text = Chr(177)
        SpecialCharacter215.Text = Chr(215)
        SpecialCharacter247.Text = Chr(247)
        SpecialCharacter171.Text = Chr(171)
        SpecialCharacter187.Text = Chr(187)
        SpecialCharacter162.Text = Chr(162)
        SpecialCharacter163.Text = Chr(163)
        SpecialCharacter165.Text = Chr(165)
        SpecialCharacter169.Text = Chr(169)
        SpecialCharacter174.Text = Chr(174)
        ' This label gets the two letters "TM" rather than Chr(153), unlike its neighbours.
        SpecialCharacter153.Text = "TM"
        SpecialCharacter183.Text = Chr(183)
        SpecialCharacter33.Text = "!"

        'End Special Characters----------------------------------------------------------

    End Sub

    'alphabetic order--------------------------------------------------------------------
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Chr(34) supplies the double quotes around attribute values.
        starttag = "<ol type=" & Chr(34) & "A" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        ' Uses the same start and end tags as btnListAlphabetUppercase_Click.
        InsertList()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the same tags as btnListAlphabetLowercase_Click.
        starttag = "<ol type=" & Chr(34) & "a" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'Roman numeral----------------------------------------------------------------------
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the same tags as btnListRomanUppercase_Click.
        starttag = "<ol type=" & Chr(34) & "I" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the same tags as btnListRomanLowercase_Click.
        starttag = "<ol type=" & Chr(34) & "i" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'bullet list----------------------------------------------------------------------------
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the same tags as btnListBullet_Click.
        starttag = "<ul type=" & Chr(34) & "disc" & Chr(34) & ">"
        endtag = "</ul>"
        InsertList()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the same tags as btnListCircle_Click.
        starttag = "<ul type=" & Chr(34) & "circle" & Chr(34) & ">"
        endtag = "</ul>"
        InsertList()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This square style has no btnList counterpart in the file.
        starttag = "<ul type=" & Chr(34) & "square" & Chr(34) & ">"
        endtag = "</ul>"
        InsertList()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each tab click sends focus back to the editor, so typing continues in TextBox1.
        TextBox1.Focus()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub TabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Focus()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'IMAGES
        OpenFileDialog1.Filter = "Graphics Files (jpg, jpeg, gif, png)|*.jpg;*.jpeg;*.gif;*.png|JPG Format (jpg, jpeg)|*.jpg;*.jpeg|GIF Format (gif)|*.gif|PNG Format (png)|*.png"
        ' The dialog result is not checked. The path is copied whenever FileName is non-empty.
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            txtImageName.Text = OpenFileDialog1.FileName
        End If
    End Sub

    'list----------------------------------------------
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Goes through InsertTags, not InsertList, so the whole selection becomes one item with no
        ' splitting on line breaks.
        starttag = "<li>"
        endtag = "</li>"
        InsertTags()
    End Sub

    'controlcolor template------------------------------------------------------------
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hex gives uppercase digits without leading zeros, and PadLeft makes each channel two
        ' digits. For example, R=10, G=255, B=0 becomes "#0AFF00". The code replaces any selection
        ' and is inserted without tags.
        TextBox1.SelectedText = "#" & Hex(PictureBox9.BackColor.R).PadLeft(2, "0"c) & Hex(PictureBox9.BackColor.G).PadLeft(2, "0"c) & Hex(PictureBox9.BackColor.B).PadLeft(2, "0"c)
        TextBox1.Focus()
    End Sub


    'custom color
    Private Sub updownRed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        ' Same colour-to-text conversion as PictureBox9_Click, using the custom colour box.
        TextBox1.SelectedText = "#" & Hex(PictureBox49.BackColor.R).PadLeft(2, "0"c) & Hex(PictureBox49.BackColor.G).PadLeft(2, "0"c) & Hex(PictureBox49.BackColor.B).PadLeft(2, "0"c)
        TextBox1.Focus()
    End Sub

    Private Sub PictureBox49_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.BackColorChanged
        'set RGB controls
        updownRed.Value = PictureBox49.BackColor.R
        updownGreen.Value = PictureBox49.BackColor.G
        updownBlue.Value = PictureBox49.BackColor.B
    End Sub

    'texts-----------------------------
    Private Sub btnSuperscript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuperscript.Click
        starttag = "<sup>"
        endtag = "</sup>"
        ' The selection stays selected inside the tags afterwards, so repeated clicks nest further
        ' tags around the same text.
        InsertTags()
    End Sub

    Private Sub btnSubscript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubscript.Click
        starttag = "<sub>"
        endtag = "</sub>"
        InsertTags()
    End Sub

    'italic-------------------
    Private Sub btnItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItalic.Click
        starttag = "<i>"
        endtag = "</i>"
        InsertTags()
    End Sub

    'underline-------------------
    Private Sub btnUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnderline.Click

        starttag = "<u>"
        endtag = "</u>"
        InsertTags()
    End Sub

    'edit----------------------------------
    Private Sub btnEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCopy.Click
        ' Focus is handed back because clicking the button took it from the editor.
        TextBox1.Copy()
        TextBox1.Focus()
    End Sub

    Private Sub btnEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditPaste.Click
        TextBox1.Paste()
        TextBox1.Focus()
    End Sub

    'PARAGRAPH--------------------------------------------------------------------------------------
    Private Sub btnParagraphLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphLeft.Click
        ' The style attribute is built up piece by piece, and its closing quote and ">" are added
        ' only after the optional parts.
        starttag = "<p style=" & Chr(34) & "text-align:left;"
        If chkParagraphIncludeFontSize.Checked Then
            ' The font size is fixed at 12pt, whatever else is chosen.
            starttag = starttag & " font-size:12pt;"
        End If
        If chkParagraphIncludeFontColor.Checked Then
            ' Uses the label's text unchanged as the CSS colour value.
            starttag = starttag & " color" & ":" & lblRGBColor.Text & ";"
        End If
        starttag = starttag & Chr(34) & ">"
        ' <b> is opened inside <p>, so the end tag must close them in reverse order, as the next
        ' check does.
        If chkParagraphIncludeBold.Checked Then
            starttag = starttag & "<b>"
        End If
        If chkParagraphIncludeBold.Checked Then
            endtag = "</b></p>"
        Else
            endtag = "</p>"
        End If
        ' With every option checked, the opening tag is <p style="text-align:left; font-size:12pt;
        ' color:X;"><b>, where X is the label text, and its full length decides where InsertTags
        ' reselects the text.
        InsertTags()
    End Sub

    Private Sub btnParagraphCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphCenter.Click
        ' Same construction as btnParagraphLeft_Click. Only the alignment value differs.
        starttag = "<p style=" & Chr(34) & "text-align:center;"
        If chkParagraphIncludeFontSize.Checked Then
            starttag = starttag & " font-size:12pt;"
        End If
        If chkParagraphIncludeFontColor.Checked Then
            starttag = starttag & " color" & ":" & lblRGBColor.Text & ";"
        End If
        starttag = starttag & Chr(34) & ">"
        If chkParagraphIncludeBold.Checked Then
            starttag = starttag & "<b>"
        End If
        If chkParagraphIncludeBold.Checked Then
            endtag = "</b></p>"
        Else
            endtag = "</p>"
        End If
        InsertTags()
    End Sub

    Private Sub btnParagraphRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphRight.Click
        ' Same construction as btnParagraphLeft_Click, with right alignment.
        starttag = "<p style=" & Chr(34) & "text-align:right;"
        If chkParagraphIncludeFontSize.Checked Then
            starttag = starttag & " font-size:12pt;"
        End If
        If chkParagraphIncludeFontColor.Checked Then
            starttag = starttag & " color" & ":" & lblRGBColor.Text & ";"
        End If
        starttag = starttag & Chr(34) & ">"
        If chkParagraphIncludeBold.Checked Then
            starttag = starttag & "<b>"
        End If
        If chkParagraphIncludeBold.Checked Then
            endtag = "</b></p>"
        Else
            endtag = "</p>"
        End If
        InsertTags()
    End Sub


    'LISTS-------------------------------------------------------------------------------------------------------
    'numbers
    Private Sub btnListNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListNumbers.Click
        ' type "1" gives decimal numbering, and start "1" begins the count at one.
        starttag = "<ol type=" & Chr(34) & "1" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'roman numeral uppercase
    Private Sub btnListRomanUppercase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListRomanUppercase.Click
        ' The quoted letter or word in type selects the marker style of the list.
        starttag = "<ol type=" & Chr(34) & "I" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'roman numeral lowercase
    Private Sub btnListRomanLowercase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListRomanLowercase.Click
        starttag = "<ol type=" & Chr(34) & "i" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'alphabet uppercase
    Private Sub btnListAlphabetUppercase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListAlphabetUppercase.Click
        starttag = "<ol type=" & Chr(34) & "A" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'alphabet lowercase
    Private Sub btnListAlphabetLowercase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListAlphabetLowercase.Click
        starttag = "<ol type=" & Chr(34) & "a" & Chr(34) & " start=" & Chr(34) & "1" & Chr(34) & ">"
        endtag = "</ol>"
        InsertList()
    End Sub

    'bullet
    Private Sub btnListBullet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListBullet.Click
        ' Bullet lists use <ul> with a type attribute and no start value.
        starttag = "<ul type=" & Chr(34) & "disc" & Chr(34) & ">"
        endtag = "</ul>"
        InsertList()
    End Sub

    'circle
    Private Sub btnListCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListCircle.Click
        ' Every list handler sets the tag pair and then calls InsertList, which reads both fields.
        starttag = "<ul type=" & Chr(34) & "circle" & Chr(34) & ">"
        endtag = "</ul>"
        InsertList()
    End Sub

End Class
