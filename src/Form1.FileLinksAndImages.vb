' Event handlers for an HTML editing form whose document is the plain text in TextBox1. Buttons
' insert tags, character references, links, images, dates and colour codes at the caret by
' assigning to SelectedText, which replaces any selection. Tag buttons work indirectly: they set
' the shared starttag and endtag fields, then call InsertTags or InsertList. File handlers share
' the HTMLFileName and dirty fields: New and Open offer to save when dirty is set, Open and Save
' clear it, and the name "untitled.html" tells Save to show the Save As dialog first. Most
' handlers end by returning focus to TextBox1 so typing resumes in the document.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the shared tag pair to a square-bulleted list and hands off to InsertList rather than
    ''' InsertTags, so list wrapping goes through its own routine.
    ''' </summary>
    Private Sub btnListSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListSquare.Click
        starttag = "<ul type=""square"">"
        endtag = "</ul>"
        Call InsertList()
    End Sub

    ''' <summary>
    ''' Item and bold buttons load an opening and a closing tag into the shared fields before
    ''' calling InsertTags; the fields must be assigned first because InsertTags takes no arguments.
    ''' </summary>
    Private Sub btnListItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListItem.Click
        starttag = "<li>"
        endtag = "</li>"
        Call InsertTags()
    End Sub

    Private Sub btnBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBold.Click
        starttag = "<b>"
        endtag = "</b>"
        Call InsertTags()
    End Sub

    Private Sub btnEditCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCut.Click
        ' Cut moves the current selection to the clipboard; focus goes back to the editor because
        ' clicking the button took it away.
        TextBox1.Cut()
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Each font-family handler builds a new Font from the chosen family and the editor's current
    ''' size, so changing the family never resets the size.
    ''' </summary>
    Private Sub EditorFontArial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Font = New Font("Arial", TextBox1.Font.Size)
    End Sub

    Private Sub EditorFontVerdana_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Font = New Font("Verdana", TextBox1.Font.Size)
    End Sub

    Private Sub EditorFontTimesNewRoman_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Font = New Font("Times New Roman", TextBox1.Font.Size)
    End Sub

    Private Sub EditorFontTahoma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Font = New Font("Tahoma", TextBox1.Font.Size)
    End Sub

    ''' <summary>
    ''' Keeps the current family and applies the spin box value as the new size; the Decimal Value
    ''' is converted to the Single size that the Font constructor takes.
    ''' </summary>
    Private Sub EditorFontSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Font = New Font(TextBox1.Font.Name, EditorFontSize.Value)
    End Sub

    Private Sub btnUpdated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdated.Click
        ' Inserts a left-aligned paragraph stamped with the current date (full month name,
        ' two-digit day, four-digit year) and the 12-hour time with seconds and an AM/PM
        ' designator.
        TextBox1.SelectedText = "<p align=""left"">Updated on " & Format(Now(), "MMMM dd, yyyy") & " at " & Format(Now(), "h:mm:ss tt") & ".</p>"
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole document, replacing every non-overlapping occurrence of the search text
    ''' with the replacement text, scanning left to right with 1-based Mid positions.
    ''' </summary>
    Private Sub btnSearchReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchReplace.Click
        Dim search, replace, mytext, filtertext As String
        Dim i As Integer

        search = txtSearch.Text

        ' An empty search string would match at every position, so the handler does nothing in
        ' that case; an empty replacement is allowed and simply deletes the matches.
        If search = "" Then
            Exit Sub
        End If

        replace = txtReplace.Text
        mytext = TextBox1.Text
        filtertext = ""
        i = 1

        Do While (i <= Len(mytext))

            ' Near the end of the text, Mid returns a shorter string, so a match that would run
            ' past the end fails and the remaining characters are copied one by one.
            If Mid(mytext, i, Len(search)) = search Then
                filtertext = filtertext & replace
                ' Skips past the matched text: i advances by Len(search)-1 here and by 1 below.
                ' For text "aaa", search "aa" and replace "b", the match at 1 gives "b", i jumps
                ' to 3, "a" is copied, and the result is "ba"; matches never overlap.
                i = i + Len(search) - 1

            Else

                filtertext = filtertext & Mid(mytext, i, 1)

            End If
            i = i + 1
        Loop

        ' Assigning Text replaces the entire contents, so the caret position and selection are not
        ' kept.
        TextBox1.Text = filtertext
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter228.Click
        ' Each SpecialCharacter button inserts a fixed numeric character reference at the caret,
        ' replacing any selection, so the saved file needs only ASCII characters for that letter.
        TextBox1.SelectedText = "&#228;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter224.Click
        TextBox1.SelectedText = "&#224;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter225.Click
        TextBox1.SelectedText = "&#225;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter226.Click
        TextBox1.SelectedText = "&#226;"
        TextBox1.Focus()
    End Sub


    Private Sub SpecialCharacter227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter227.Click
        TextBox1.SelectedText = "&#227;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter229.Click
        TextBox1.SelectedText = "&#229;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter192.Click
        TextBox1.SelectedText = "&#192;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter193.Click
        TextBox1.SelectedText = "&#193;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter194.Click
        TextBox1.SelectedText = "&#194;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter195.Click
        TextBox1.SelectedText = "&#195;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter196.Click
        TextBox1.SelectedText = "&#196;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter197.Click
        TextBox1.SelectedText = "&#197;"
        TextBox1.Focus()
    End Sub

    Private Sub btnLinkInsertHTTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkInsertHTTP.Click
        txtLinkURL.Text = "http://www..com/index.html"
        txtLinkURL.SelectionStart = 11
        txtLinkURL.Focus()
    End Sub

    Private Sub btnFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileOpen.Click
        ' Before replacing the document, offers to save unsaved changes; Cancel at the prompt or
        ' in the save dialog abandons the whole open.
        If dirty Then
            response = MessageBox.Show("Do you want to save the changes?", "Open Document", MessageBoxButtons.YesNoCancel)

            If response = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            ElseIf response = Windows.Forms.DialogResult.Yes Then
                ' The save dialog starts from the current document name; WriteAllText with append
                ' set to False overwrites any existing file.
                SaveFileDialog1.Filter = "HTML Files (*.htm, *.html)|*.htm;*.html|Text Files (*.txt)|*.txt"
                SaveFileDialog1.FileName = HTMLFileName
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text, False)
                TextBox1.Clear()
            End If
        End If

        OpenFileDialog1.Filter = "HTML Files (*.htm, *.html)|*.htm;*.html|Text Files (*.txt)|*.txt"
        ' FileName is cleared before the dialog is shown, so an empty name afterwards means no
        ' file was chosen.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If

        ' After loading, the file path becomes the current document name, the caption shows it,
        ' and dirty is cleared so the next New or Open does not prompt.
        TextBox1.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        TextBox1.Focus()
        HTMLFileName = OpenFileDialog1.FileName
        Me.Text = "Ms. Rivera's HTML Editor - " & HTMLFileName
        dirty = False

    End Sub

    ''' <summary>
    ''' Link browsing keeps only the file name, not the folder, so the href is relative and resolves
    ''' only when the linked page sits in the same folder as the page being edited.
    ''' </summary>
    Private Sub btnLinkBrowseURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkBrowseURL.Click
        OpenFileDialog1.Filter = "HTML Files|*.html;*.htm"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Title = "Browse for File to Link To"

        OpenFileDialog1.ShowDialog()

        If Not OpenFileDialog1.FileName = "" Then
            txtLinkURL.Text = Path.GetFileName(OpenFileDialog1.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for the link image: filter to graphics types, clear FileName so that no choice
    ''' leaves it empty, and store only the bare file name in txtLinkImage.
    ''' </summary>
    Private Sub btnLinkBrowseImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkBrowseImage.Click
        OpenFileDialog1.Filter = "Graphics Files|*.jpg;*.jpeg;*.gif;*.png|JPG Images|*.jpg;*.jpeg|GIF Images|*.gif|PNG Images|*.png"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Title = "Browse for Link Image"

        OpenFileDialog1.ShowDialog()

        If Not OpenFileDialog1.FileName = "" Then
            txtLinkImage.Text = Path.GetFileName(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Builds an anchor tag from the link fields and inserts it at the caret; a URL is required,
    ''' and at least one of link text or image must be given.
    ''' </summary>
    Private Sub btnLinkInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkInsert.Click
        If txtLinkURL.Text = "" Then
            MessageBox.Show("Please specify an URL for the link.")
            txtLinkURL.Focus()
            Exit Sub
        End If

        If txtLinkText.Text = "" And txtLinkImage.Text = "" Then
            MessageBox.Show("You must specify text or an image for the link.")
            txtLinkText.Focus()
            Exit Sub
        End If

        Dim linkstring As String

        linkstring = "<a href=""" & txtLinkURL.Text & """"

        ' Index 0 of the target combo means no target attribute; any other entry writes its
        ' displayed text as the target value.
        If Not comboLinkTarget.SelectedIndex = 0 Then linkstring = linkstring + " target=""" + comboLinkTarget.Text + """"


        ' Because the earlier check guarantees text or an image, exactly one of these three cases
        ' applies. Example: URL "a.html" with text "Home" and no image gives <a
        ' href="a.html">Home</a>; adding image "b.gif" puts the img tag first, then a space and
        ' the text. Field values go in as typed, without escaping.
        If (Not txtLinkText.Text = "") And (txtLinkImage.Text = "") Then linkstring = linkstring & ">" & txtLinkText.Text & "</a>"
        If (txtLinkText.Text = "") And (Not txtLinkImage.Text = "") Then linkstring = linkstring & "><img src=""" & txtLinkImage.Text & """ border=""0"" /></a>"
        If (Not txtLinkText.Text = "") And (Not txtLinkImage.Text = "") Then linkstring = linkstring & "><img src=""" & txtLinkImage.Text & """ border=""0"" /> " & txtLinkText.Text & "</a>"

        TextBox1.SelectedText = linkstring
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Break buttons need no opening tag, so starttag is emptied before each call; otherwise the
    ''' value left by the previous tag button would still be in the shared field.
    ''' </summary>
    Private Sub btnBreak1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreak1.Click
        starttag = ""
        endtag = "<br />"
        Call InsertTags()
    End Sub

    Private Sub btnBreak2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreak2.Click
        starttag = ""
        endtag = "<br /><br />"
        Call InsertTags()
    End Sub

    Private Sub btnBreak3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreak3.Click
        starttag = ""

        ' clear="all" makes the break drop below any floated content, such as left- or
        ' right-aligned images.
        endtag = "<br clear=""all"" />"
        Call InsertTags()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        starttag = ""

        endtag = "<br clear=""all"" /><br />"
        Call InsertTags()
    End Sub

    ''' <summary>
    ''' Starts a fresh document from a built-in HTML template, after the same save prompt that Open
    ''' uses.
    ''' </summary>
    Private Sub btnFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileNew.Click

        If dirty Then
            response = MessageBox.Show("Do you want to save the changes", "New Document", MessageBoxButtons.YesNoCancel)

            If response = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            ElseIf response = Windows.Forms.DialogResult.Yes Then
                SaveFileDialog1.Filter = "HTML Files (*.htm, *.html)|*.htm;*.html|Text Files (*.txt)|*.txt"
                SaveFileDialog1.FileName = HTMLFileName
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text, False)
                TextBox1.Clear()
                TextBox1.Focus()
            End If
        End If

        ' untitled.html is the marker btnFileSave checks to decide whether a Save As dialog is
        ' needed.
        HTMLFileName = "untitled.html"
        Me.Text = "Ms. Rivera's HTML Editor - " & HTMLFileName
        Dim newstring As String
        Dim templen As Integer

        newstring = "<html>" & vbCrLf & vbCrLf
        newstring += "<!-- Created by (your name) -->" & vbCrLf
        newstring += "<!-- Created using Ms. Rivera's HTML Editor 2010 -->" & vbCrLf
        ' Stamps the creation date (full weekday and month names) and 12-hour time with AM/PM into
        ' an HTML comment near the top of the template.
        newstring += "<!-- " & Format(Now(), "dddd, MMMM dd, yyyy") & " at " & Format(Now(), "hh:mm tt") & " -->" & vbCrLf & vbCrLf

        newstring += "<head>" & vbCrLf & vbCrLf
        newstring += "<title></title>" & vbCrLf & vbCrLf
        newstring += "<meta name=""description""  content=""(place description of page here)"">" & vbCrLf
        newstring += "<meta name=""keywords"" content=""(place search words here, separated by commas)"">" & vbCrLf & vbCrLf
        ' The template style sheet sets body defaults plus four link states that differ only in
        ' colour: link, visited and active are blue, and hover is black.
        newstring += "<style type=""text/css"">" & vbCrLf & vbCrLf
        newstring += "     body{" & vbCrLf
        newstring += "     background-color:#FFFFFF;              /* erase this line or the next one */" & vbCrLf
        newstring += "     background-image:url('image.jpg');     /* erase this line or the previous one */" & vbCrLf
        newstring += "     color:#000000;" & vbCrLf
        newstring += "     margin:10px;" & vbCrLf
        newstring += "     font-size:12;" & vbCrLf
        newstring += "     font-family:""Arial""}" & vbCrLf & vbCrLf

        newstring += "     A:link{" & vbCrLf
        newstring += "     text-decoration:none;" & vbCrLf
        newstring += "     font-weight:bold;" & vbCrLf
        newstring += "     font-size:12;" & vbCrLf
        newstring += "     color:#0000FF}" & vbCrLf & vbCrLf
        newstring += "     A:visited{" & vbCrLf
        newstring += "     text-decoration:none;" & vbCrLf
        newstring += "     font-weight:bold;" & vbCrLf
        newstring += "     font-size:12;" & vbCrLf
        newstring += "     color:#0000FF}" & vbCrLf & vbCrLf
        newstring += "     A:active{" & vbCrLf
        newstring += "     text-decoration:none;" & vbCrLf
        newstring += "     font-weight:bold;" & vbCrLf
        newstring += "     font-size:12;" & vbCrLf
        newstring += "     color:#0000FF}" & vbCrLf & vbCrLf
        newstring += "     A:hover{" & vbCrLf
        newstring += "     text-decoration:none;" & vbCrLf
        newstring += "     font-weight:bold;" & vbCrLf
        newstring += "     font-size:12;" & vbCrLf
        newstring += "     color:#000000}" & vbCrLf & vbCrLf
        newstring += "</style>" & vbCrLf & vbCrLf
        newstring += "</head>" & vbCrLf & vbCrLf
        newstring += "<body>" & vbCrLf & vbCrLf


        ' templen records the length up to and including the blank lines after <body>, which is
        ' where the user should start typing.
        templen = Len(newstring)

        newstring += vbCrLf & vbCrLf & "</body>" & vbCrLf & vbCrLf
        newstring += "</html>"
        TextBox1.Text = newstring
        ' Putting the caret at templen with zero length places it between <body> and </body>; this
        ' relies on templen being taken before the closing part is appended.
        TextBox1.SelectionStart = templen
        TextBox1.SelectionLength = 0
        TextBox1.Focus()

    End Sub

    Private Sub btnFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileSave.Click
        ' A document still named untitled.html has never been saved or opened, so the user picks a
        ' path first; cancelling leaves the name and the dirty flag unchanged.
        If HTMLFileName = "untitled.html" Then
            SaveFileDialog1.Filter = "HTML Files (*.htm, *.html)|*.htm;*.html|Text Files (*.txt)|*.txt"
            SaveFileDialog1.FileName = HTMLFileName
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            HTMLFileName = SaveFileDialog1.FileName
            Me.Text = "Ms. Rivera's HTML Editor - " & HTMLFileName
        End If

        ' Overwrites the file at HTMLFileName and clears dirty, so New and Open stop prompting
        ' until dirty is set again.
        My.Computer.FileSystem.WriteAllText(HTMLFileName, TextBox1.Text, False)
        TextBox1.Focus()
        dirty = False
    End Sub

    ''' <summary>
    ''' One handler serves 48 palette boxes; sender is typed Object, so BackColor is resolved at run
    ''' time through late binding on whichever box was clicked.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click, PictureBox45.Click, PictureBox46.Click, PictureBox47.Click, PictureBox48.Click, PictureBox44.Click, PictureBox43.Click, PictureBox42.Click, PictureBox41.Click, PictureBox40.Click, PictureBox39.Click, PictureBox38.Click, PictureBox37.Click, PictureBox36.Click, PictureBox35.Click, PictureBox34.Click, PictureBox33.Click, PictureBox32.Click, PictureBox31.Click, PictureBox30.Click, PictureBox29.Click, PictureBox28.Click, PictureBox27.Click, PictureBox26.Click, PictureBox25.Click, PictureBox24.Click, PictureBox23.Click, PictureBox22.Click, PictureBox21.Click, PictureBox20.Click, PictureBox19.Click, PictureBox18.Click, PictureBox17.Click, PictureBox16.Click, PictureBox15.Click, PictureBox14.Click, PictureBox13.Click, PictureBox12.Click
        ' Copies the swatch colour into the preview box PictureBox49, which btnInsertRGBCode
        ' reads, and mirrors its red, green and blue bytes into the three spin boxes.
        PictureBox49.BackColor = sender.BackColor
        updownRed.Value = sender.BackColor.R
        updownGreen.Value = sender.BackColor.G
        updownBlue.Value = sender.BackColor.B
    End Sub

    Private Sub SpecialCharacter232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter232.Click
        TextBox1.SelectedText = "&#232;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter233.Click
        TextBox1.SelectedText = "&#233;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter234_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter234.Click
        TextBox1.SelectedText = "&#234;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter235.Click
        TextBox1.SelectedText = "&#235;"
        TextBox1.Focus()
    End Sub

    Private Sub specialcharacter200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter200.Click
        TextBox1.SelectedText = "&#200;"
        TextBox1.Focus()
    End Sub

    Private Sub specialcharacter201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter201.Click
        TextBox1.SelectedText = "&#201;"
        TextBox1.Focus()
    End Sub

    Private Sub specialcharacter202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter202.Click
        TextBox1.SelectedText = "&#202;"
        TextBox1.Focus()
    End Sub

    Private Sub specialcharacter203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter203.Click
        TextBox1.SelectedText = "&#203;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter236.Click
        TextBox1.SelectedText = "&#236;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter237.Click
        TextBox1.SelectedText = "&#237;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter238.Click
        TextBox1.SelectedText = "&#238;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter239_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter239.Click
        TextBox1.SelectedText = "&#239;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter204.Click
        TextBox1.SelectedText = "&#204;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter205.Click
        TextBox1.SelectedText = "&#205;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter206.Click
        TextBox1.SelectedText = "&#206;"
    End Sub

    Private Sub SpecialCharacter207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter207.Click
        TextBox1.SelectedText = "&#207;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter242_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter242.Click
        TextBox1.SelectedText = "&#242;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter243_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter243.Click
        TextBox1.SelectedText = "&#243;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter244.Click
        TextBox1.SelectedText = "&#244;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter245.Click
        TextBox1.SelectedText = "&#245;"
    End Sub

    Private Sub SpecialCharacter246_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter246.Click
        TextBox1.SelectedText = "&#246;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter210.Click
        TextBox1.SelectedText = "&#210;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter211.Click
        TextBox1.SelectedText = "&#211;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter212.Click
        TextBox1.SelectedText = "&#212;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter213.Click
        TextBox1.SelectedText = "&#213;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter214.Click
        TextBox1.SelectedText = "&#214;"
        TextBox1.Focus()
    End Sub


    Private Sub SpecialCharacter249_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter249.Click
        TextBox1.SelectedText = "&#249;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter250.Click
        TextBox1.SelectedText = "&#250;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter251.Click
        TextBox1.SelectedText = "&#251;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter252.Click
        TextBox1.SelectedText = "&#252;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter217.Click
        TextBox1.SelectedText = "&#217;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter218.Click
        TextBox1.SelectedText = "&#218;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter219.Click
        TextBox1.SelectedText = "&#219;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter220.Click
        TextBox1.SelectedText = "&#220;"
        TextBox1.Focus()
    End Sub


    Private Sub SpecialCharacter231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter231.Click
        TextBox1.SelectedText = "&#231;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.SelectedText = "&#199;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter241_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter241.Click
        TextBox1.SelectedText = "&#241;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter209.Click
        TextBox1.SelectedText = "&#209;"
        TextBox1.Focus()
    End Sub

    Private Sub SpecialCharacter199_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialCharacter199.Click
        TextBox1.SelectedText = "&#199;"
        TextBox1.Focus()
    End Sub

    Private Sub btnDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDate.Click
        ' Inserts today's date as full weekday name, full month name, two-digit day and four-digit
        ' year, replacing any selection.
        TextBox1.SelectedText = Format(Now(), "dddd, MMMM dd, yyyy")
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Case buttons rewrite only the selected text; with nothing selected they insert an empty
    ''' string, so the document does not change.
    ''' </summary>
    Private Sub btnLowerCase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLowerCase.Click
        TextBox1.SelectedText = LCase(TextBox1.SelectedText)
        TextBox1.Focus()
    End Sub

    Private Sub btnUpperCase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpperCase.Click
        TextBox1.SelectedText = UCase(TextBox1.SelectedText)
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Adds an HTML line break in front of every carriage return in the selection and one more at
    ''' its end, keeping the original line breaks so the source stays readable.
    ''' </summary>
    Private Sub btnReplaceEntersWithBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceEntersWithBR.Click
        Dim retext, seltext As String
        If TextBox1.SelectedText = "" Then
            Exit Sub
        End If

        seltext = TextBox1.SelectedText
        retext = ""

        For x = 0 To seltext.Length - 1
            ' Only CR is tested, so each CRLF pair gets a single break, placed before the CR so it
            ' ends the line it belongs to. Example: "a" CRLF "b" becomes "a<br />" CRLF "b<br />".
            If seltext.Chars(x) = vbCr Then
                retext = retext + "<br />"
            End If

            retext = retext + seltext.Chars(x)
        Next

        ' The extra break after the loop covers the last line, which has no CR of its own.
        TextBox1.SelectedText = retext + "<br />"
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Strips tags from the selected text only, after a Yes/No confirmation whose default button is
    ''' No.
    ''' </summary>
    Private Sub btnRemoveHTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveHTML.Click
        Dim plaintext, strHTMLText As String
        Dim intPos, counter As Integer
        plaintext = ""
        response = MsgBox("Are you sure you want to remove all the HTML tags from this document ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Remove Codes ?")

        If response = MsgBoxResult.No Then
            Exit Sub
        End If

        strHTMLText = TextBox1.SelectedText
        intPos = TextBox1.SelectionStart
        counter = 0

        ' counter tracks how deep the scan is inside angle brackets: < raises it before the keep
        ' test, and > lowers it. A character is kept only at depth 0 and when it is not >, so both
        ' brackets are dropped. Example: "<b>Hi</b>" yields "Hi".
        For x = 0 To strHTMLText.Length - 1
            If strHTMLText.Chars(x) = "<" Then
                counter = counter + 1
            End If

            If strHTMLText.Chars(x) = ">" Then
                counter = counter - 1
            End If

            If counter = 0 And Not strHTMLText.Chars(x) = ">" Then
                plaintext = plaintext + strHTMLText.Chars(x)

            End If
        Next

        ' The cleaned text replaces the selection, and the caret is set back to where the
        ' selection began.
        TextBox1.SelectedText = plaintext
        TextBox1.SelectionStart = intPos
        TextBox1.Focus()
    End Sub


    Private Sub btnLinkReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkReset.Click
        ' Resets the link fields; index 0 of the target combo is the no-target choice that
        ' btnLinkInsert skips.
        txtLinkURL.Text = ""
        txtLinkText.Text = ""
        txtLinkImage.Text = ""
        comboLinkTarget.SelectedIndex = 0
        txtLinkURL.Focus()
    End Sub

    Private Sub btnImageReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImageReset.Click
        ' Restores the image form defaults: no spacing, no trailing break, and left alignment.
        txtImageName.Text = ""
        txtImageAlternateText.Text = ""
        updownHSpace.Value = 0
        updownVSpace.Value = 0
        chkImageIncludeBreak.Checked = False
        radioImageAlignLeft.Checked = True
        txtImageName.Focus()
    End Sub

    ''' <summary>
    ''' Builds an img tag from the image form and inserts it at the caret; only the image name is
    ''' required.
    ''' </summary>
    Private Sub btnImageInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImageInsert.Click

        If txtImageName.Text = "" Then
            MessageBox.Show("Please specify an image name.")
            txtImageName.Focus()
            Exit Sub
        End If

        Dim imagestring As String

        imagestring = "<img src=""" & txtImageName.Text & """"

        If Not txtImageAlternateText.Text = "" Then
            imagestring = imagestring & " alt=""" & txtImageAlternateText.Text & """"
        End If

        ' Str puts a leading space before non-negative numbers, so Trim is needed: a spin value of
        ' 5 gives " 5" from Str and hspace="5" after trimming.
        imagestring = imagestring & " hspace=""" & Str(updownHSpace.Value).Trim & """ vspace=""" & Str(updownVSpace.Value).Trim & """"

        ' Left and right alignment add an align attribute and close the tag; center instead closes
        ' it without align and wraps the whole tag in <center>.
        If radioImageAlignLeft.Checked = True Then imagestring = imagestring & " align=""left"" />"
        If radioImageAlignCenter.Checked = True Then imagestring = "<center>" & imagestring & " /></center>"
        If radioImageAlignRight.Checked = True Then imagestring = imagestring & " align=""right"" />"
        ' The optional break goes on the next line and clears floats, so the text that follows
        ' starts below a left- or right-aligned image.
        If chkImageIncludeBreak.Checked = True Then imagestring = imagestring & vbCrLf & "<br clear=""all"" /><br />"

        TextBox1.SelectedText = imagestring
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Fills the image name with the bare file name, so the src is relative to the folder of the
    ''' page being edited.
    ''' </summary>
    Private Sub btnBrowseImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseImage.Click
        OpenFileDialog1.Filter = "Graphics Files|*.jpg;*.jpeg;*.gif;*.png|JPG Images|*.jpg;*.jpeg|GIF Images|*.gif|PNG Images|*.png"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Title = "Browse for Image"

        OpenFileDialog1.ShowDialog()

        If Not OpenFileDialog1.FileName = "" Then
            txtImageName.Text = Path.GetFileName(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Turns the preview colour into a six-digit #RRGGBB code and inserts it at the caret.
    ''' </summary>
    Private Sub btnInsertRGBCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertRGBCode.Click
        Dim rr As String = Trim(Hex(PictureBox49.BackColor.R))
        Dim gg As String = Trim(Hex(PictureBox49.BackColor.G))
        Dim bb As String = Trim(Hex(PictureBox49.BackColor.B))

        ' Hex gives one digit for values below 16, so each channel is zero-padded to two digits:
        ' R=10, G=255, B=0 give "A", "FF", "0", padded to "0A", "FF", "00", producing #0AFF00.
        If Len(rr) = 1 Then rr = "0" + rr
        If Len(gg) = 1 Then gg = "0" + gg
        If Len(bb) = 1 Then bb = "0" + bb

        TextBox1.SelectedText = "#" + rr + gg + bb
        TextBox1.Focus()
    End Sub
End Class
