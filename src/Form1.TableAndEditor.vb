' Handles the HTML editor's toolbar and tab controls, all of which work on the text in TextBox1.
' Most buttons do one of two things. Some paste fixed markup into TextBox1.SelectedText, which
' replaces any selection, and then give focus back to the editor. Others load the shared starttag
' and endtag fields and then call InsertTags. The red, green and blue spinners keep PictureBox49
' and lblRGBColor in step, and those two controls later feed the font colour and paragraph colour
' options. The table tab shows one width spinner per chosen column and turns its settings into a
' full table element; every text change sets the dirty flag.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a CSS colour declaration from the colour shown in PictureBox49, which the red, green
    ''' and blue spinners set. Only starttag is filled; endtag stays empty.
    ''' </summary>
    Private Sub btnFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontColor.Click
        Dim getredhex, getgreenhex, getbluehex As String

        getredhex = Trim(Hex(Me.PictureBox49.BackColor.R))
        getgreenhex = Trim(Hex(Me.PictureBox49.BackColor.G))
        getbluehex = Trim(Hex(Me.PictureBox49.BackColor.B))

        ' Hex gives no leading zero, so single-digit parts are padded to keep six hex digits. For
        ' example, R=10, G=128, B=255 gives "A", "80", "FF", which becomes "color:#0A80FF;".
        If Len(getredhex) = 1 Then getredhex = "0" + getredhex
        If Len(getgreenhex) = 1 Then getgreenhex = "0" + getgreenhex
        If Len(getbluehex) = 1 Then getbluehex = "0" + getbluehex
        starttag = "color:#" + getredhex + getgreenhex + getbluehex + ";"
        endtag = ""

        Call InsertTags()
    End Sub

    ''' <summary>
    ''' Shows one width spinner and label for each chosen column. Column 1's controls are not
    ''' touched here, so they stay as they are.
    ''' </summary>
    Private Sub updownTableColumns_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updownTableColumns.ValueChanged

        ' Hides every optional column control first, so lowering the count also hides the controls
        ' that are no longer needed.
        Me.updownColumn2.Visible = False
        Me.updownColumn3.Visible = False
        Me.updownColumn4.Visible = False
        Me.updownColumn5.Visible = False
        Me.updownColumn6.Visible = False
        Me.updownColumn7.Visible = False
        Me.updownColumn8.Visible = False
        Me.updownColumn9.Visible = False
        Me.updownColumn10.Visible = False
        Me.updownColumn11.Visible = False
        Me.updownColumn12.Visible = False

        Me.lblColumn2.Visible = False
        Me.lblColumn3.Visible = False
        Me.lblColumn4.Visible = False
        Me.lblColumn5.Visible = False
        Me.lblColumn6.Visible = False
        Me.lblColumn7.Visible = False
        Me.lblColumn8.Visible = False
        Me.lblColumn9.Visible = False
        Me.lblColumn10.Visible = False
        Me.lblColumn11.Visible = False
        Me.lblColumn12.Visible = False

        ' Each test shows column N when the count is above N-1. For example, a value of 4 shows
        ' columns 2, 3 and 4, and columns 5 to 12 stay hidden.
        If updownTableColumns.Value > 1 Then
            Me.updownColumn2.Visible = True
            Me.lblColumn2.Visible = True
        End If

        If updownTableColumns.Value > 2 Then
            Me.updownColumn3.Visible = True
            Me.lblColumn3.Visible = True
        End If

        If updownTableColumns.Value > 3 Then
            Me.updownColumn4.Visible = True
            Me.lblColumn4.Visible = True
        End If

        If updownTableColumns.Value > 4 Then
            Me.updownColumn5.Visible = True
            Me.lblColumn5.Visible = True
        End If

        If updownTableColumns.Value > 5 Then
            Me.updownColumn6.Visible = True
            Me.lblColumn6.Visible = True
        End If

        If updownTableColumns.Value > 6 Then
            Me.updownColumn7.Visible = True
            Me.lblColumn7.Visible = True
        End If

        If updownTableColumns.Value > 7 Then
            Me.updownColumn8.Visible = True
            Me.lblColumn8.Visible = True
        End If

        If updownTableColumns.Value > 8 Then
            Me.updownColumn9.Visible = True
            Me.lblColumn9.Visible = True
        End If

        If updownTableColumns.Value > 9 Then
            Me.updownColumn10.Visible = True
            Me.lblColumn10.Visible = True
        End If

        If updownTableColumns.Value > 10 Then
            Me.updownColumn11.Visible = True
            Me.lblColumn11.Visible = True
        End If

        If updownTableColumns.Value > 11 Then
            Me.updownColumn12.Visible = True
            Me.lblColumn12.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The counters are Decimal because they are compared with NumericUpDown.Value, which is a
    ''' Decimal.
    ''' </summary>
    Private Sub btnTableInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableInsert.Click
        Dim colCount As Decimal
        Dim rowCount As Decimal

        Dim strTable As String = "<table bgcolor=""#FFFFFF""" ' background color
        strTable = strTable & " bordercolor=""#000000""" ' border color
        strTable = strTable & " border=""2""" ' border
        ' Str puts a leading space before positive numbers, and Trim removes it. For example, 800
        ' becomes width="800" rather than width=" 800".
        strTable = strTable & " width=""" & Trim(Str(updownTableWidth.Value)) & """" ' width
        strTable = strTable & " align=""left""" ' aligning (left/right)
        strTable = strTable & " cols=""" & Trim(Str(updownTableColumns.Value)) & """" ' number of columns
        strTable = strTable & " cellpadding=""" & Trim(Str(updownTablePadding.Value)) & """" ' padding
        strTable = strTable & " cellspacing=""" & Trim(Str(updownTableSpacing.Value)) & """" ' spacing
        strTable = strTable & ">" & vbCrLf ' end table tag

        ' add caption tag for table caption
        If txtTableCaption.Text <> "" Then
            strTable = strTable & "<caption>" & txtTableCaption.Text & "</caption>" & vbCrLf
        End If

        ' Adds a blank line so the rows start apart from the table tag and caption.
        strTable = strTable & vbCrLf

        ' Now, build the ROWS section. The first row is built
        ' cell by cell, one cell for each column the user
        ' selected.

        strTable = strTable & "<!-- Row Number 1 -->" & vbCrLf
        Dim rowData As String ' hold each row's data
        ' rowData holds one complete row and is built only once. Every later row reuses the same
        ' string, so all rows get the same column widths and empty cells.
        rowData = "<tr>" & vbCrLf & vbCrLf ' initialize with the first row's data

        ' Now build the row information
        For colCount = 1 To updownTableColumns.Value

            ' Each test picks the width spinner that matches the current column, so cell N takes
            ' its width from updownColumnN.
            If colCount = 1 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn1.Value)) & """" ' width of column
            End If
            If colCount = 2 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn2.Value)) & """" ' width of column
            End If
            If colCount = 3 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn3.Value)) & """" ' width of column
            End If
            If colCount = 4 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn4.Value)) & """" ' width of column
            End If
            If colCount = 5 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn5.Value)) & """" ' width of column
            End If
            If colCount = 6 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn6.Value)) & """" ' width of column
            End If
            If colCount = 7 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn7.Value)) & """" ' width of column
            End If
            If colCount = 8 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn8.Value)) & """" ' width of column
            End If
            If colCount = 9 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn9.Value)) & """" ' width of column
            End If
            If colCount = 10 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn10.Value)) & """" ' width of column
            End If
            If colCount = 11 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn11.Value)) & """" ' width of column
            End If
            If colCount = 12 Then
                rowData = rowData & "<td width=""" & Trim(Str(updownColumn12.Value)) & """" ' width of column
            End If

            ' Every cell gets the same white background, left alignment and top alignment, and is
            ' closed straight away with no content.
            rowData = rowData & " bgcolor=""#FFFFFF""" ' background cell color
            rowData = rowData & " align=""left""" ' cell alignment (left/center/right)
            rowData = rowData & " valign=""top"">" & vbCrLf ' cell's vertical alignment (top/center/bottom)
            rowData = rowData & "</td>" & vbCrLf & vbCrLf 'end the rows data and add some line breaks

        Next colCount

        rowData = rowData & "</tr>" & vbCrLf & vbCrLf ' add closing tr tags and more line breaks
        ' Row 1 goes into the table here, under the literal "Row Number 1" comment written above.
        strTable = strTable & rowData  ' add row information to the table tag/information and continue

        ' After building the first row's HTML snippet, we start
        ' adding to it (based on our actual number of rows)
        ' starting with row number 2.
        For rowCount = 2 To updownTableRows.Value
            ' Str without Trim keeps its leading space, which supplies the gap. For example, row 2
            ' gives "<!-- Row Number 2 -->". If the row count is 1, this loop does not run and the
            ' table has only row 1.
            strTable = strTable & "<!-- Row Number" & Str(rowCount) & " -->" & vbCrLf ' add comment after each row
            strTable = strTable & rowData
        Next rowCount

        strTable = strTable & "</table>" & vbCrLf ' end the table
        ' Setting SelectedText replaces any selected text with the table, or inserts it at the
        ' caret if nothing is selected.
        TextBox1.SelectedText = strTable ' insert code into the textbox
        TextBox1.Focus() ' return focus to the textbox
    End Sub

    ''' <summary>
    ''' Sets every table setting back to its starting value. Setting updownTableColumns to 1 raises
    ''' its ValueChanged event when the value actually changes, and that handler hides columns 2 to
    ''' 12.
    ''' </summary>
    Private Sub btnTableReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableReset.Click
        Me.txtTableCaption.Text = "" ' reset caption
        Me.updownTableRows.Value = 1 ' reset rows value
        Me.updownTableColumns.Value = 1 ' reset columns value
        Me.updownTableWidth.Value = 800 ' reset width
        Me.updownTablePadding.Value = 2 ' reset padding
        Me.updownTableSpacing.Value = 2 ' reset spacing

        ' All twelve column widths are reset, including the hidden ones, so a column shows 100 the
        ' next time it is shown.
        Me.updownColumn1.Value = 100
        Me.updownColumn2.Value = 100
        Me.updownColumn3.Value = 100
        Me.updownColumn4.Value = 100
        Me.updownColumn5.Value = 100
        Me.updownColumn6.Value = 100
        Me.updownColumn7.Value = 100
        Me.updownColumn8.Value = 100
        Me.updownColumn9.Value = 100
        Me.updownColumn10.Value = 100
        Me.updownColumn11.Value = 100
        Me.updownColumn12.Value = 100
    End Sub

    ''' <summary>
    ''' The three colour handlers work the same way. Each pads its own label to two hex digits, then
    ''' reads all three spinners to update the preview and the combined label.
    ''' </summary>
    Private Sub updownRed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updownRed.ValueChanged
        ' Set label for Red
        If (updownRed.Value < 16) Then
            lblRed.Text = "0" & Trim(Hex(updownRed.Value))
        Else
            lblRed.Text = Trim(Hex(updownRed.Value))
        End If

        ' Set preview background color
        PictureBox49.BackColor = Color.FromArgb(updownRed.Value, _
        updownGreen.Value, updownBlue.Value)

        ' Set label for RGB color control
        lblRGBColor.Text = "#" & lblRed.Text & lblGreen.Text & lblBlue.Text
    End Sub

    Private Sub updownGreen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updownGreen.ValueChanged
        ' Set label for Green
        If (updownGreen.Value < 16) Then
            lblGreen.Text = "0" & Trim(Hex(updownGreen.Value))
        Else
            lblGreen.Text = Trim(Hex(updownGreen.Value))
        End If

        ' Set preview background color
        PictureBox49.BackColor = Color.FromArgb(updownRed.Value, _
        updownGreen.Value, updownBlue.Value)

        ' Set label for RGB color control
        lblRGBColor.Text = "#" & lblRed.Text & lblGreen.Text & lblBlue.Text
    End Sub

    Private Sub updownBlue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updownBlue.ValueChanged
        ' Set label for Blue
        If (updownBlue.Value < 16) Then
            lblBlue.Text = "0" & Trim(Hex(updownBlue.Value))
        Else
            lblBlue.Text = Trim(Hex(updownBlue.Value))
        End If

        ' Set preview background color
        PictureBox49.BackColor = Color.FromArgb(updownRed.Value, _
        updownGreen.Value, updownBlue.Value)

        ' Set label for RGB color control
        lblRGBColor.Text = "#" & lblRed.Text & lblGreen.Text & lblBlue.Text
    End Sub

    Private Sub btnNOBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNOBR.Click
        ' Wraps the selection in nobr tags, which stop the browser from breaking the text across
        ' lines.
        starttag = "<nobr>" : endtag = "</nobr>" : Call InsertTags()
    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        ' Undoes the last edit the TextBox recorded, then puts focus back in the editor.
        Me.TextBox1.Undo() : Me.TextBox1.Focus()
    End Sub

    Private Sub btnBreak4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreak4.Click
        ' With an empty start tag, only the line break that clears floats is placed after the
        ' selection or at the caret.
        starttag = "" : endtag = "<br clear=""all"" /><br />" : Call InsertTags() ' clear both
    End Sub

    Private Sub btnFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets the copy count to one before each print, so every print job makes a single copy.
        PrintDocument1.PrinterSettings.Copies = 1 : PrintDocument1.Print()
    End Sub

    Private Sub TabCharacters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabCharacters.Click

    End Sub

    ''' <summary>
    ''' Each special-character button inserts a decimal numeric character reference instead of the
    ''' character itself, replacing any selection, then gives focus back.
    ''' </summary>
    Private Sub SpecialCharacter177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter177.Click
        Me.TextBox1.SelectedText = "&#177;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter215.Click
        Me.TextBox1.SelectedText = "&#215;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter247_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter247.Click
        Me.TextBox1.SelectedText = "&#247;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter176.Click
        Me.TextBox1.SelectedText = "&#176;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter185.Click
        Me.TextBox1.SelectedText = "&#185;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter178.Click
        Me.TextBox1.SelectedText = "&#178;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter179.Click
        Me.TextBox1.SelectedText = "&#179;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter188.Click
        Me.TextBox1.SelectedText = "&#188;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter189.Click
        Me.TextBox1.SelectedText = "&#189;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter190.Click
        Me.TextBox1.SelectedText = "&#190;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter60.Click
        ' &#60; and &#62; put literal angle brackets into the page text without the browser
        ' reading them as markup.
        Me.TextBox1.SelectedText = "&#60;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter62.Click
        Me.TextBox1.SelectedText = "&#62;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter171.Click
        Me.TextBox1.SelectedText = "&#171;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter187.Click
        Me.TextBox1.SelectedText = "&#187;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter162.Click
        Me.TextBox1.SelectedText = "&#162;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter163.Click
        Me.TextBox1.SelectedText = "&#163;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter165.Click
        Me.TextBox1.SelectedText = "&#165;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter169.Click
        Me.TextBox1.SelectedText = "&#169;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter174.Click
        Me.TextBox1.SelectedText = "&#174;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter153.Click
        Me.TextBox1.SelectedText = "&#153;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter183.Click
        Me.TextBox1.SelectedText = "&#183;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter33.Click
        Me.TextBox1.SelectedText = "&#33;" : Me.TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter35.Click
        Me.TextBox1.SelectedText = "&#35;" : Me.TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets a minimum window size of 1000 by 670, then stretches the editor to fit the form.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Changing Width or Height here raises Resize again. On that second pass the size already
        ' meets the minimum, so the handler goes straight on to sizing the editor.
        If Me.Width < 1000 Then Me.Width = 1000
        If Me.Height < 670 Then Me.Height = 670

        TextBox1.Width = Me.Width - 25
        ' The editor takes the height left over after the tab strip, minus a 50-pixel margin. For
        ' example, a form 800 high with a tab control 200 high gives an editor 550 high.
        TextBox1.Height = Me.Height - (TabControl2.Height) - 50
    End Sub

    Private Sub btnListItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListItem5.Click

        Dim position As Integer

        ' Saves the caret before inserting, because the inserted text starts at that position.
        position = TextBox1.SelectionStart
        TextBox1.SelectedText = "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" 'InsertLink5
        ' Adding 4 skips past the first "<li>", so the caret lands inside the first empty item.
        ' For example, a caret at 10 moves to 14.
        TextBox1.SelectionStart = position + 4 : TextBox1.Focus()
    End Sub

    Private Sub btnListItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListItem10.Click

        Dim position As Integer

        position = TextBox1.SelectionStart
        TextBox1.SelectedText = "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" & vbCrLf & "<li></li>" 'InsertLink10
        ' As with the five-item list, the caret goes inside the first of the ten items.
        TextBox1.SelectionStart = position + 4 : TextBox1.Focus()

    End Sub

    Private Sub btnEmailLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailLink.Click
        ' Inserts a fixed mailto link with a placeholder address for the user to edit.
        TextBox1.SelectedText = "<a href=""mailto:name@mail.example"">Email name@mail.example</a>" : TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Character code 1 is what Ctrl+A produces. Marking it handled stops the default key
        ' handling once the whole text has been selected.
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        ' Enter reaches KeyPress as character code 13. The list and line break tools split lines on
        ' vbCrLf, so Enter puts in both characters.
        If e.KeyChar = Convert.ToChar(13) Then
            DirectCast(sender, TextBox).SelectedText = vbCrLf
            ' Marking Enter as handled stops the TextBox from adding its own line break as well as
            ' the inserted vbCrLf.
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Any change to the text sets the flag, including text inserted by the toolbar buttons.
        dirty = True
    End Sub

    Private Sub btnSpace1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace1.Click
        TextBox1.SelectedText = "&nbsp;" : TextBox1.Focus()
    End Sub

    Private Sub btnSpace5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace5.Click
        TextBox1.SelectedText = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" : TextBox1.Focus()
    End Sub

    Private Sub EditorFontArial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles EditorFontArial.CheckedChanged
        ' Runs on CheckedChanged, which fires both when this option is selected and when it is
        ' cleared. The size comes from EditorFontSize.
        TextBox1.Font = New Font("Arial", EditorFontSize.Value)
    End Sub

    Private Sub EditorFontVerdana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EditorFontVerdana.CheckedChanged
        TextBox1.Font = New Font("Verdana", EditorFontSize.Value)
    End Sub

    Private Sub EditorFontTimesNewRoman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EditorFontTimesNewRoman.CheckedChanged
        TextBox1.Font = New Font("Times New Roman", EditorFontSize.Value)
    End Sub

    Private Sub EditorFontTahoma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EditorFontTahoma.CheckedChanged
        TextBox1.Font = New Font("Tahoma", EditorFontSize.Value)
    End Sub

    Private Sub EditorFontSize_ValueChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EditorFontSize.ValueChanged
        ' Keeps the current font family and changes only the size, so it works with whichever font
        ' option is selected.
        TextBox1.Font = New Font(TextBox1.Font.FontFamily, EditorFontSize.Value)
    End Sub

    Private Sub btnParagraphWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphWidth.Click
        ' The paragraph buttons build an inline style one piece at a time. Optional font size and
        ' colour are added inside the style attribute before its closing quote.
        starttag = "<p style=""width:700px; text-align:left;"  'ParaWidth 
        If chkParagraphIncludeFontSize.Checked = True Then starttag = starttag & " font-size:12pt;"
        ' The colour comes from lblRGBColor, so it uses whatever the colour spinners last set. For
        ' example, "#0A80FF" gives " color:#0A80FF;".
        If chkParagraphIncludeFontColor.Checked = True Then starttag = starttag & " color:" + lblRGBColor.Text + ";"
        ' When bold is ticked, <b> goes inside the paragraph and endtag closes it first as
        ' "</b></p>", so the tags nest correctly.
        starttag = starttag + """>" : If chkParagraphIncludeBold.Checked = True Then starttag = starttag + "<b>"
        If chkParagraphIncludeBold.Checked = True Then endtag = "</b></p>" Else endtag = "</p>"
        Call InsertTags()
    End Sub

    Private Sub btnParagraphBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This version always adds bold, whatever the bold checkbox says.
        starttag = "<p style=""text-align:left;" 'ParaBold
        If chkParagraphIncludeFontSize.Checked = True Then starttag = starttag & " font-size:12pt;"
        If chkParagraphIncludeFontColor.Checked = True Then starttag = starttag & " color:" + lblRGBColor.Text + ";"
        starttag = starttag + """><b>" : endtag = "</b></p>" : Call InsertTags()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        TextBox1.SelectAll() : TextBox1.Focus()
    End Sub

    Private Sub btnParagraphJustified_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphJustified.Click
        ' For example, with colour #0A80FF and bold ticked, starttag becomes <p
        ' style="text-align:justify; color:#0A80FF;"><b> and endtag becomes </b></p>.
        starttag = "<p style=""text-align:justify;"
        If chkParagraphIncludeFontSize.Checked = True Then starttag = starttag + " font-size:12pt;"
        If chkParagraphIncludeFontColor.Checked = True Then starttag = starttag + " color:" + lblRGBColor.Text + ";"
        starttag = starttag + """>" : If chkParagraphIncludeBold.Checked = True Then starttag = starttag + "<b>"
        If chkParagraphIncludeBold.Checked = True Then endtag = "</b></p>" Else endtag = "</p>"
        Call InsertTags()
    End Sub

    Private Sub btnComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComment.Click
        ' Turns the selection into an HTML comment, so the browser does not show it.
        starttag = "<!-- " : endtag = " -->" : Call InsertTags()
    End Sub

    Private Sub btnParagraphIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParagraphIndent.Click
        ' Adds a 50-pixel left margin, and otherwise uses the same optional size, colour and bold
        ' rules as the other paragraph buttons.
        starttag = "<p style=""margin-left:50px; text-align:left;" 'ParaIndent
        If chkParagraphIncludeFontSize.Checked = True Then starttag = starttag + " font-size: 12pt;"
        If chkParagraphIncludeFontColor.Checked = True Then starttag = starttag + " color: " + lblRGBColor.Text + ";"
        starttag = starttag + """>" : If chkParagraphIncludeBold.Checked = True Then starttag = starttag + "<b>"
        If chkParagraphIncludeBold.Checked = True Then endtag = "</b></p>" Else endtag = "</p>" 'ParaIndent
        Call InsertTags()
    End Sub

End Class
