Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnBreak4 = New System.Windows.Forms.Button
        Me.btnBreak3 = New System.Windows.Forms.Button
        Me.btnBreak2 = New System.Windows.Forms.Button
        Me.btnBreak1 = New System.Windows.Forms.Button
        Me.btnLinkReset = New System.Windows.Forms.Button
        Me.btnLinkInsertHTTP = New System.Windows.Forms.Button
        Me.btnLinkBrowseURL = New System.Windows.Forms.Button
        Me.btnLinkBrowseImage = New System.Windows.Forms.Button
        Me.btnLinkInsert = New System.Windows.Forms.Button
        Me.btnLowerCase = New System.Windows.Forms.Button
        Me.btnUpperCase = New System.Windows.Forms.Button
        Me.btnRemoveHTML = New System.Windows.Forms.Button
        Me.btnNOBR = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabFile = New System.Windows.Forms.TabPage
        Me.chkParagraphIncludeBold = New System.Windows.Forms.CheckBox
        Me.chkParagraphIncludeFontColor = New System.Windows.Forms.CheckBox
        Me.chkParagraphIncludeFontSize = New System.Windows.Forms.CheckBox
        Me.btnParagraphJustified = New System.Windows.Forms.Button
        Me.btnParagraphWidth = New System.Windows.Forms.Button
        Me.btnFileNew = New System.Windows.Forms.Button
        Me.btnEditPaste = New System.Windows.Forms.Button
        Me.btnUndo = New System.Windows.Forms.Button
        Me.btnEditCopy = New System.Windows.Forms.Button
        Me.btnSubscript = New System.Windows.Forms.Button
        Me.btnEditCut = New System.Windows.Forms.Button
        Me.btnParagraphIndent = New System.Windows.Forms.Button
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.btnSuperscript = New System.Windows.Forms.Button
        Me.btnFileOpen = New System.Windows.Forms.Button
        Me.btnUnderline = New System.Windows.Forms.Button
        Me.btnParagraphLeft = New System.Windows.Forms.Button
        Me.btnParagraphRight = New System.Windows.Forms.Button
        Me.btnBold = New System.Windows.Forms.Button
        Me.btnItalic = New System.Windows.Forms.Button
        Me.btnParagraphCenter = New System.Windows.Forms.Button
        Me.TabEdit = New System.Windows.Forms.TabPage
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.btnDate = New System.Windows.Forms.Button
        Me.btnUpdated = New System.Windows.Forms.Button
        Me.btnComment = New System.Windows.Forms.Button
        Me.btnSearchReplace = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtReplace = New System.Windows.Forms.TextBox
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.TabImages = New System.Windows.Forms.TabPage
        Me.radioImageAlignRight = New System.Windows.Forms.RadioButton
        Me.radioImageAlignCenter = New System.Windows.Forms.RadioButton
        Me.radioImageAlignLeft = New System.Windows.Forms.RadioButton
        Me.btnImageInsert = New System.Windows.Forms.Button
        Me.btnImageReset = New System.Windows.Forms.Button
        Me.chkImageIncludeBreak = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.updownVSpace = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.updownHSpace = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtImageAlternateText = New System.Windows.Forms.TextBox
        Me.btnBrowseImage = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtImageName = New System.Windows.Forms.TextBox
        Me.TabLinks = New System.Windows.Forms.TabPage
        Me.btnEmailLink = New System.Windows.Forms.Button
        Me.comboLinkTarget = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtLinkImage = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtLinkText = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtLinkURL = New System.Windows.Forms.TextBox
        Me.TabLists = New System.Windows.Forms.TabPage
        Me.btnListItem10 = New System.Windows.Forms.Button
        Me.btnListItem5 = New System.Windows.Forms.Button
        Me.btnListItem = New System.Windows.Forms.Button
        Me.btnListSquare = New System.Windows.Forms.Button
        Me.btnListCircle = New System.Windows.Forms.Button
        Me.btnListBullet = New System.Windows.Forms.Button
        Me.btnListAlphabetLowercase = New System.Windows.Forms.Button
        Me.btnListAlphabetUppercase = New System.Windows.Forms.Button
        Me.btnListRomanLowercase = New System.Windows.Forms.Button
        Me.btnListRomanUppercase = New System.Windows.Forms.Button
        Me.btnListNumbers = New System.Windows.Forms.Button
        Me.TabTable = New System.Windows.Forms.TabPage
        Me.btnTableInsert = New System.Windows.Forms.Button
        Me.btnTableReset = New System.Windows.Forms.Button
        Me.updownColumn12 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn12 = New System.Windows.Forms.Label
        Me.updownColumn11 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn11 = New System.Windows.Forms.Label
        Me.updownColumn10 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn10 = New System.Windows.Forms.Label
        Me.updownColumn9 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn9 = New System.Windows.Forms.Label
        Me.updownColumn8 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn8 = New System.Windows.Forms.Label
        Me.updownColumn7 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn7 = New System.Windows.Forms.Label
        Me.updownColumn6 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn6 = New System.Windows.Forms.Label
        Me.updownColumn5 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn5 = New System.Windows.Forms.Label
        Me.updownColumn4 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn4 = New System.Windows.Forms.Label
        Me.updownColumn3 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn3 = New System.Windows.Forms.Label
        Me.updownColumn2 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn2 = New System.Windows.Forms.Label
        Me.updownColumn1 = New System.Windows.Forms.NumericUpDown
        Me.lblColumn1 = New System.Windows.Forms.Label
        Me.updownTableSpacing = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.updownTablePadding = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.updownTableWidth = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtTableCaption = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.updownTableColumns = New System.Windows.Forms.NumericUpDown
        Me.updownTableRows = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabBreaks = New System.Windows.Forms.TabPage
        Me.btnReplaceEntersWithBR = New System.Windows.Forms.Button
        Me.TabCharacters = New System.Windows.Forms.TabPage
        Me.btnSpace5 = New System.Windows.Forms.Button
        Me.btnSpace1 = New System.Windows.Forms.Button
        Me.SpecialCharacter33 = New System.Windows.Forms.Button
        Me.SpecialCharacter183 = New System.Windows.Forms.Button
        Me.SpecialCharacter153 = New System.Windows.Forms.Button
        Me.SpecialCharacter174 = New System.Windows.Forms.Button
        Me.SpecialCharacter169 = New System.Windows.Forms.Button
        Me.SpecialCharacter165 = New System.Windows.Forms.Button
        Me.SpecialCharacter163 = New System.Windows.Forms.Button
        Me.SpecialCharacter162 = New System.Windows.Forms.Button
        Me.SpecialCharacter187 = New System.Windows.Forms.Button
        Me.SpecialCharacter171 = New System.Windows.Forms.Button
        Me.SpecialCharacter247 = New System.Windows.Forms.Button
        Me.SpecialCharacter215 = New System.Windows.Forms.Button
        Me.SpecialCharacter177 = New System.Windows.Forms.Button
        Me.SpecialCharacter179 = New System.Windows.Forms.Button
        Me.SpecialCharacter178 = New System.Windows.Forms.Button
        Me.SpecialCharacter185 = New System.Windows.Forms.Button
        Me.SpecialCharacter176 = New System.Windows.Forms.Button
        Me.SpecialCharacter190 = New System.Windows.Forms.Button
        Me.SpecialCharacter189 = New System.Windows.Forms.Button
        Me.SpecialCharacter188 = New System.Windows.Forms.Button
        Me.SpecialCharacter35 = New System.Windows.Forms.Button
        Me.SpecialCharacter62 = New System.Windows.Forms.Button
        Me.SpecialCharacter60 = New System.Windows.Forms.Button
        Me.SpecialCharacter209 = New System.Windows.Forms.Button
        Me.SpecialCharacter241 = New System.Windows.Forms.Button
        Me.SpecialCharacter199 = New System.Windows.Forms.Button
        Me.SpecialCharacter231 = New System.Windows.Forms.Button
        Me.SpecialCharacter220 = New System.Windows.Forms.Button
        Me.SpecialCharacter219 = New System.Windows.Forms.Button
        Me.SpecialCharacter218 = New System.Windows.Forms.Button
        Me.SpecialCharacter217 = New System.Windows.Forms.Button
        Me.SpecialCharacter252 = New System.Windows.Forms.Button
        Me.SpecialCharacter251 = New System.Windows.Forms.Button
        Me.SpecialCharacter250 = New System.Windows.Forms.Button
        Me.SpecialCharacter249 = New System.Windows.Forms.Button
        Me.SpecialCharacter214 = New System.Windows.Forms.Button
        Me.SpecialCharacter213 = New System.Windows.Forms.Button
        Me.SpecialCharacter212 = New System.Windows.Forms.Button
        Me.SpecialCharacter211 = New System.Windows.Forms.Button
        Me.SpecialCharacter210 = New System.Windows.Forms.Button
        Me.SpecialCharacter246 = New System.Windows.Forms.Button
        Me.SpecialCharacter245 = New System.Windows.Forms.Button
        Me.SpecialCharacter244 = New System.Windows.Forms.Button
        Me.SpecialCharacter243 = New System.Windows.Forms.Button
        Me.SpecialCharacter242 = New System.Windows.Forms.Button
        Me.SpecialCharacter207 = New System.Windows.Forms.Button
        Me.SpecialCharacter206 = New System.Windows.Forms.Button
        Me.SpecialCharacter205 = New System.Windows.Forms.Button
        Me.SpecialCharacter204 = New System.Windows.Forms.Button
        Me.SpecialCharacter239 = New System.Windows.Forms.Button
        Me.SpecialCharacter238 = New System.Windows.Forms.Button
        Me.SpecialCharacter237 = New System.Windows.Forms.Button
        Me.SpecialCharacter236 = New System.Windows.Forms.Button
        Me.SpecialCharacter203 = New System.Windows.Forms.Button
        Me.SpecialCharacter202 = New System.Windows.Forms.Button
        Me.SpecialCharacter201 = New System.Windows.Forms.Button
        Me.SpecialCharacter200 = New System.Windows.Forms.Button
        Me.SpecialCharacter235 = New System.Windows.Forms.Button
        Me.SpecialCharacter234 = New System.Windows.Forms.Button
        Me.SpecialCharacter233 = New System.Windows.Forms.Button
        Me.SpecialCharacter232 = New System.Windows.Forms.Button
        Me.SpecialCharacter197 = New System.Windows.Forms.Button
        Me.SpecialCharacter196 = New System.Windows.Forms.Button
        Me.SpecialCharacter195 = New System.Windows.Forms.Button
        Me.SpecialCharacter194 = New System.Windows.Forms.Button
        Me.SpecialCharacter193 = New System.Windows.Forms.Button
        Me.SpecialCharacter192 = New System.Windows.Forms.Button
        Me.SpecialCharacter229 = New System.Windows.Forms.Button
        Me.SpecialCharacter228 = New System.Windows.Forms.Button
        Me.SpecialCharacter227 = New System.Windows.Forms.Button
        Me.SpecialCharacter226 = New System.Windows.Forms.Button
        Me.SpecialCharacter225 = New System.Windows.Forms.Button
        Me.SpecialCharacter224 = New System.Windows.Forms.Button
        Me.TabColor = New System.Windows.Forms.TabPage
        Me.updownBlue = New System.Windows.Forms.NumericUpDown
        Me.updownGreen = New System.Windows.Forms.NumericUpDown
        Me.updownRed = New System.Windows.Forms.NumericUpDown
        Me.lblRGBColor = New System.Windows.Forms.Label
        Me.btnFontColor = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblBlue = New System.Windows.Forms.Label
        Me.lblGreen = New System.Windows.Forms.Label
        Me.lblRed = New System.Windows.Forms.Label
        Me.btnInsertRGBCode = New System.Windows.Forms.Button
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabOptions = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.EditorFontTahoma = New System.Windows.Forms.RadioButton
        Me.EditorFontTimesNewRoman = New System.Windows.Forms.RadioButton
        Me.EditorFontVerdana = New System.Windows.Forms.RadioButton
        Me.EditorFontArial = New System.Windows.Forms.RadioButton
        Me.EditorFontSize = New System.Windows.Forms.NumericUpDown
        Me.TabAbout = New System.Windows.Forms.TabPage
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabControl2.SuspendLayout()
        Me.TabFile.SuspendLayout()
        Me.TabEdit.SuspendLayout()
        Me.TabImages.SuspendLayout()
        CType(Me.updownVSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownHSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabLinks.SuspendLayout()
        Me.TabLists.SuspendLayout()
        Me.TabTable.SuspendLayout()
        CType(Me.updownColumn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownTableSpacing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownTablePadding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownTableWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownTableColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownTableRows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabBreaks.SuspendLayout()
        Me.TabCharacters.SuspendLayout()
        Me.TabColor.SuspendLayout()
        CType(Me.updownBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabOptions.SuspendLayout()
        CType(Me.EditorFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAbout.SuspendLayout()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBreak4
        '
        Me.btnBreak4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBreak4.Location = New System.Drawing.Point(113, 62)
        Me.btnBreak4.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBreak4.Name = "btnBreak4"
        Me.btnBreak4.Size = New System.Drawing.Size(180, 25)
        Me.btnBreak4.TabIndex = 84
        Me.btnBreak4.Text = "<br clear=""all"" /><br />"
        Me.btnBreak4.UseVisualStyleBackColor = True
        '
        'btnBreak3
        '
        Me.btnBreak3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBreak3.Location = New System.Drawing.Point(113, 36)
        Me.btnBreak3.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBreak3.Name = "btnBreak3"
        Me.btnBreak3.Size = New System.Drawing.Size(180, 25)
        Me.btnBreak3.TabIndex = 83
        Me.btnBreak3.Text = "<br clear=""all"" />"
        Me.btnBreak3.UseVisualStyleBackColor = True
        '
        'btnBreak2
        '
        Me.btnBreak2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBreak2.Location = New System.Drawing.Point(113, 10)
        Me.btnBreak2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBreak2.Name = "btnBreak2"
        Me.btnBreak2.Size = New System.Drawing.Size(180, 25)
        Me.btnBreak2.TabIndex = 82
        Me.btnBreak2.Text = "<br /><br />"
        Me.btnBreak2.UseVisualStyleBackColor = True
        '
        'btnBreak1
        '
        Me.btnBreak1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBreak1.Location = New System.Drawing.Point(9, 10)
        Me.btnBreak1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBreak1.Name = "btnBreak1"
        Me.btnBreak1.Size = New System.Drawing.Size(100, 77)
        Me.btnBreak1.TabIndex = 81
        Me.btnBreak1.Text = "Line Break" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<br />"
        Me.btnBreak1.UseVisualStyleBackColor = True
        '
        'btnLinkReset
        '
        Me.btnLinkReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinkReset.Location = New System.Drawing.Point(671, 7)
        Me.btnLinkReset.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLinkReset.Name = "btnLinkReset"
        Me.btnLinkReset.Size = New System.Drawing.Size(84, 25)
        Me.btnLinkReset.TabIndex = 47
        Me.btnLinkReset.Text = "Reset"
        Me.btnLinkReset.UseVisualStyleBackColor = True
        '
        'btnLinkInsertHTTP
        '
        Me.btnLinkInsertHTTP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinkInsertHTTP.Location = New System.Drawing.Point(408, 7)
        Me.btnLinkInsertHTTP.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLinkInsertHTTP.Name = "btnLinkInsertHTTP"
        Me.btnLinkInsertHTTP.Size = New System.Drawing.Size(96, 25)
        Me.btnLinkInsertHTTP.TabIndex = 42
        Me.btnLinkInsertHTTP.Text = "Insert HTTP"
        Me.btnLinkInsertHTTP.UseVisualStyleBackColor = True
        '
        'btnLinkBrowseURL
        '
        Me.btnLinkBrowseURL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinkBrowseURL.Location = New System.Drawing.Point(320, 7)
        Me.btnLinkBrowseURL.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLinkBrowseURL.Name = "btnLinkBrowseURL"
        Me.btnLinkBrowseURL.Size = New System.Drawing.Size(84, 25)
        Me.btnLinkBrowseURL.TabIndex = 41
        Me.btnLinkBrowseURL.Text = "Browse"
        Me.btnLinkBrowseURL.UseVisualStyleBackColor = True
        '
        'btnLinkBrowseImage
        '
        Me.btnLinkBrowseImage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinkBrowseImage.Location = New System.Drawing.Point(320, 60)
        Me.btnLinkBrowseImage.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLinkBrowseImage.Name = "btnLinkBrowseImage"
        Me.btnLinkBrowseImage.Size = New System.Drawing.Size(84, 25)
        Me.btnLinkBrowseImage.TabIndex = 45
        Me.btnLinkBrowseImage.Text = "Browse"
        Me.btnLinkBrowseImage.UseVisualStyleBackColor = True
        '
        'btnLinkInsert
        '
        Me.btnLinkInsert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinkInsert.Location = New System.Drawing.Point(671, 35)
        Me.btnLinkInsert.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLinkInsert.Name = "btnLinkInsert"
        Me.btnLinkInsert.Size = New System.Drawing.Size(84, 50)
        Me.btnLinkInsert.TabIndex = 48
        Me.btnLinkInsert.Text = "Insert Link"
        Me.btnLinkInsert.UseVisualStyleBackColor = True
        '
        'btnLowerCase
        '
        Me.btnLowerCase.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLowerCase.Location = New System.Drawing.Point(121, 32)
        Me.btnLowerCase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLowerCase.Name = "btnLowerCase"
        Me.btnLowerCase.Size = New System.Drawing.Size(169, 25)
        Me.btnLowerCase.TabIndex = 21
        Me.btnLowerCase.Text = "Change to Lowercase"
        Me.btnLowerCase.UseVisualStyleBackColor = True
        '
        'btnUpperCase
        '
        Me.btnUpperCase.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpperCase.Location = New System.Drawing.Point(121, 58)
        Me.btnUpperCase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUpperCase.Name = "btnUpperCase"
        Me.btnUpperCase.Size = New System.Drawing.Size(169, 25)
        Me.btnUpperCase.TabIndex = 22
        Me.btnUpperCase.Text = "Change to Uppercase"
        Me.btnUpperCase.UseVisualStyleBackColor = True
        '
        'btnRemoveHTML
        '
        Me.btnRemoveHTML.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveHTML.Location = New System.Drawing.Point(311, 7)
        Me.btnRemoveHTML.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRemoveHTML.Name = "btnRemoveHTML"
        Me.btnRemoveHTML.Size = New System.Drawing.Size(95, 77)
        Me.btnRemoveHTML.TabIndex = 23
        Me.btnRemoveHTML.Text = "Remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HTML Tags"
        Me.btnRemoveHTML.UseVisualStyleBackColor = True
        '
        'btnNOBR
        '
        Me.btnNOBR.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNOBR.Location = New System.Drawing.Point(314, 10)
        Me.btnNOBR.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNOBR.Name = "btnNOBR"
        Me.btnNOBR.Size = New System.Drawing.Size(180, 25)
        Me.btnNOBR.TabIndex = 85
        Me.btnNOBR.Text = "Non-Breaking Text"
        Me.btnNOBR.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabFile)
        Me.TabControl2.Controls.Add(Me.TabEdit)
        Me.TabControl2.Controls.Add(Me.TabImages)
        Me.TabControl2.Controls.Add(Me.TabLinks)
        Me.TabControl2.Controls.Add(Me.TabLists)
        Me.TabControl2.Controls.Add(Me.TabTable)
        Me.TabControl2.Controls.Add(Me.TabBreaks)
        Me.TabControl2.Controls.Add(Me.TabCharacters)
        Me.TabControl2.Controls.Add(Me.TabColor)
        Me.TabControl2.Controls.Add(Me.TabOptions)
        Me.TabControl2.Controls.Add(Me.TabAbout)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.TabControl2.ItemSize = New System.Drawing.Size(120, 18)
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(904, 117)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl2.TabIndex = 1
        '
        'TabFile
        '
        Me.TabFile.BackColor = System.Drawing.Color.Transparent
        Me.TabFile.Controls.Add(Me.chkParagraphIncludeBold)
        Me.TabFile.Controls.Add(Me.chkParagraphIncludeFontColor)
        Me.TabFile.Controls.Add(Me.chkParagraphIncludeFontSize)
        Me.TabFile.Controls.Add(Me.btnParagraphJustified)
        Me.TabFile.Controls.Add(Me.btnParagraphWidth)
        Me.TabFile.Controls.Add(Me.btnFileNew)
        Me.TabFile.Controls.Add(Me.btnEditPaste)
        Me.TabFile.Controls.Add(Me.btnUndo)
        Me.TabFile.Controls.Add(Me.btnEditCopy)
        Me.TabFile.Controls.Add(Me.btnSubscript)
        Me.TabFile.Controls.Add(Me.btnEditCut)
        Me.TabFile.Controls.Add(Me.btnParagraphIndent)
        Me.TabFile.Controls.Add(Me.btnFileSave)
        Me.TabFile.Controls.Add(Me.btnSuperscript)
        Me.TabFile.Controls.Add(Me.btnFileOpen)
        Me.TabFile.Controls.Add(Me.btnUnderline)
        Me.TabFile.Controls.Add(Me.btnParagraphLeft)
        Me.TabFile.Controls.Add(Me.btnParagraphRight)
        Me.TabFile.Controls.Add(Me.btnBold)
        Me.TabFile.Controls.Add(Me.btnItalic)
        Me.TabFile.Controls.Add(Me.btnParagraphCenter)
        Me.TabFile.Location = New System.Drawing.Point(4, 22)
        Me.TabFile.Name = "TabFile"
        Me.TabFile.Size = New System.Drawing.Size(896, 91)
        Me.TabFile.TabIndex = 14
        Me.TabFile.Text = "File"
        '
        'chkParagraphIncludeBold
        '
        Me.chkParagraphIncludeBold.AutoSize = True
        Me.chkParagraphIncludeBold.Location = New System.Drawing.Point(760, 55)
        Me.chkParagraphIncludeBold.Name = "chkParagraphIncludeBold"
        Me.chkParagraphIncludeBold.Size = New System.Drawing.Size(97, 17)
        Me.chkParagraphIncludeBold.TabIndex = 21
        Me.chkParagraphIncludeBold.Text = "Include Bold"
        Me.chkParagraphIncludeBold.UseVisualStyleBackColor = True
        '
        'chkParagraphIncludeFontColor
        '
        Me.chkParagraphIncludeFontColor.AutoSize = True
        Me.chkParagraphIncludeFontColor.Location = New System.Drawing.Point(760, 33)
        Me.chkParagraphIncludeFontColor.Name = "chkParagraphIncludeFontColor"
        Me.chkParagraphIncludeFontColor.Size = New System.Drawing.Size(131, 17)
        Me.chkParagraphIncludeFontColor.TabIndex = 20
        Me.chkParagraphIncludeFontColor.Text = "Include Font Color"
        Me.chkParagraphIncludeFontColor.UseVisualStyleBackColor = True
        '
        'chkParagraphIncludeFontSize
        '
        Me.chkParagraphIncludeFontSize.AutoSize = True
        Me.chkParagraphIncludeFontSize.Location = New System.Drawing.Point(760, 12)
        Me.chkParagraphIncludeFontSize.Name = "chkParagraphIncludeFontSize"
        Me.chkParagraphIncludeFontSize.Size = New System.Drawing.Size(124, 17)
        Me.chkParagraphIncludeFontSize.TabIndex = 19
        Me.chkParagraphIncludeFontSize.Text = "Include Font Size"
        Me.chkParagraphIncludeFontSize.UseVisualStyleBackColor = True
        '
        'btnParagraphJustified
        '
        Me.btnParagraphJustified.Image = My.Resources.Resources.para_justify2
        Me.btnParagraphJustified.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphJustified.Location = New System.Drawing.Point(632, 59)
        Me.btnParagraphJustified.Name = "btnParagraphJustified"
        Me.btnParagraphJustified.Size = New System.Drawing.Size(120, 25)
        Me.btnParagraphJustified.TabIndex = 18
        Me.btnParagraphJustified.Text = "Justified"
        Me.btnParagraphJustified.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphJustified.UseVisualStyleBackColor = True
        '
        'btnParagraphWidth
        '
        Me.btnParagraphWidth.Image = My.Resources.Resources.para_left
        Me.btnParagraphWidth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphWidth.Location = New System.Drawing.Point(632, 7)
        Me.btnParagraphWidth.Name = "btnParagraphWidth"
        Me.btnParagraphWidth.Size = New System.Drawing.Size(120, 25)
        Me.btnParagraphWidth.TabIndex = 15
        Me.btnParagraphWidth.Text = "Fixed Width"
        Me.btnParagraphWidth.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphWidth.UseVisualStyleBackColor = True
        '
        'btnFileNew
        '
        Me.btnFileNew.BackColor = System.Drawing.Color.Black
        Me.btnFileNew.Image = CType(resources.GetObject("btnFileNew.Image"), System.Drawing.Image)
        Me.btnFileNew.Location = New System.Drawing.Point(8, 7)
        Me.btnFileNew.Name = "btnFileNew"
        Me.btnFileNew.Size = New System.Drawing.Size(46, 77)
        Me.btnFileNew.TabIndex = 0
        Me.btnFileNew.Text = "New"
        Me.btnFileNew.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFileNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFileNew.UseVisualStyleBackColor = True
        '
        'btnEditPaste
        '
        Me.btnEditPaste.Image = CType(resources.GetObject("btnEditPaste.Image"), System.Drawing.Image)
        Me.btnEditPaste.Location = New System.Drawing.Point(252, 7)
        Me.btnEditPaste.Name = "btnEditPaste"
        Me.btnEditPaste.Size = New System.Drawing.Size(46, 77)
        Me.btnEditPaste.TabIndex = 5
        Me.btnEditPaste.Text = "Paste"
        Me.btnEditPaste.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEditPaste.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEditPaste.UseVisualStyleBackColor = True
        '
        'btnUndo
        '
        Me.btnUndo.Image = CType(resources.GetObject("btnUndo.Image"), System.Drawing.Image)
        Me.btnUndo.Location = New System.Drawing.Point(312, 7)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(46, 77)
        Me.btnUndo.TabIndex = 6
        Me.btnUndo.Text = "Undo"
        Me.btnUndo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnUndo.UseVisualStyleBackColor = True
        '
        'btnEditCopy
        '
        Me.btnEditCopy.Image = CType(resources.GetObject("btnEditCopy.Image"), System.Drawing.Image)
        Me.btnEditCopy.Location = New System.Drawing.Point(205, 7)
        Me.btnEditCopy.Name = "btnEditCopy"
        Me.btnEditCopy.Size = New System.Drawing.Size(46, 77)
        Me.btnEditCopy.TabIndex = 4
        Me.btnEditCopy.Text = "Copy"
        Me.btnEditCopy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEditCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEditCopy.UseVisualStyleBackColor = True
        '
        'btnSubscript
        '
        Me.btnSubscript.Image = CType(resources.GetObject("btnSubscript.Image"), System.Drawing.Image)
        Me.btnSubscript.Location = New System.Drawing.Point(419, 7)
        Me.btnSubscript.Name = "btnSubscript"
        Me.btnSubscript.Size = New System.Drawing.Size(46, 38)
        Me.btnSubscript.TabIndex = 11
        Me.btnSubscript.UseVisualStyleBackColor = True
        '
        'btnEditCut
        '
        Me.btnEditCut.Image = CType(resources.GetObject("btnEditCut.Image"), System.Drawing.Image)
        Me.btnEditCut.Location = New System.Drawing.Point(158, 7)
        Me.btnEditCut.Name = "btnEditCut"
        Me.btnEditCut.Size = New System.Drawing.Size(46, 77)
        Me.btnEditCut.TabIndex = 3
        Me.btnEditCut.Text = "Cut"
        Me.btnEditCut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEditCut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEditCut.UseVisualStyleBackColor = True
        '
        'btnParagraphIndent
        '
        Me.btnParagraphIndent.Image = My.Resources.Resources.para_indent
        Me.btnParagraphIndent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphIndent.Location = New System.Drawing.Point(632, 33)
        Me.btnParagraphIndent.Name = "btnParagraphIndent"
        Me.btnParagraphIndent.Size = New System.Drawing.Size(120, 25)
        Me.btnParagraphIndent.TabIndex = 17
        Me.btnParagraphIndent.Text = "Indent"
        Me.btnParagraphIndent.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphIndent.UseVisualStyleBackColor = True
        '
        'btnFileSave
        '
        Me.btnFileSave.Image = CType(resources.GetObject("btnFileSave.Image"), System.Drawing.Image)
        Me.btnFileSave.Location = New System.Drawing.Point(102, 7)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(46, 77)
        Me.btnFileSave.TabIndex = 2
        Me.btnFileSave.Text = "Save"
        Me.btnFileSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFileSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'btnSuperscript
        '
        Me.btnSuperscript.Image = CType(resources.GetObject("btnSuperscript.Image"), System.Drawing.Image)
        Me.btnSuperscript.Location = New System.Drawing.Point(372, 7)
        Me.btnSuperscript.Name = "btnSuperscript"
        Me.btnSuperscript.Size = New System.Drawing.Size(46, 38)
        Me.btnSuperscript.TabIndex = 10
        Me.btnSuperscript.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Image = CType(resources.GetObject("btnFileOpen.Image"), System.Drawing.Image)
        Me.btnFileOpen.Location = New System.Drawing.Point(55, 7)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(46, 77)
        Me.btnFileOpen.TabIndex = 1
        Me.btnFileOpen.Text = "Open"
        Me.btnFileOpen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFileOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'btnUnderline
        '
        Me.btnUnderline.Image = CType(resources.GetObject("btnUnderline.Image"), System.Drawing.Image)
        Me.btnUnderline.Location = New System.Drawing.Point(466, 46)
        Me.btnUnderline.Name = "btnUnderline"
        Me.btnUnderline.Size = New System.Drawing.Size(46, 38)
        Me.btnUnderline.TabIndex = 9
        Me.btnUnderline.UseVisualStyleBackColor = True
        '
        'btnParagraphLeft
        '
        Me.btnParagraphLeft.Image = My.Resources.Resources.para_left
        Me.btnParagraphLeft.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphLeft.Location = New System.Drawing.Point(529, 7)
        Me.btnParagraphLeft.Name = "btnParagraphLeft"
        Me.btnParagraphLeft.Size = New System.Drawing.Size(100, 25)
        Me.btnParagraphLeft.TabIndex = 12
        Me.btnParagraphLeft.Text = "Left"
        Me.btnParagraphLeft.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphLeft.UseVisualStyleBackColor = True
        '
        'btnParagraphRight
        '
        Me.btnParagraphRight.Image = My.Resources.Resources.para_right
        Me.btnParagraphRight.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphRight.Location = New System.Drawing.Point(529, 59)
        Me.btnParagraphRight.Name = "btnParagraphRight"
        Me.btnParagraphRight.Size = New System.Drawing.Size(100, 25)
        Me.btnParagraphRight.TabIndex = 14
        Me.btnParagraphRight.Text = "Right"
        Me.btnParagraphRight.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphRight.UseVisualStyleBackColor = True
        '
        'btnBold
        '
        Me.btnBold.Image = CType(resources.GetObject("btnBold.Image"), System.Drawing.Image)
        Me.btnBold.Location = New System.Drawing.Point(372, 46)
        Me.btnBold.Name = "btnBold"
        Me.btnBold.Size = New System.Drawing.Size(46, 38)
        Me.btnBold.TabIndex = 7
        Me.btnBold.UseVisualStyleBackColor = True
        '
        'btnItalic
        '
        Me.btnItalic.Image = CType(resources.GetObject("btnItalic.Image"), System.Drawing.Image)
        Me.btnItalic.Location = New System.Drawing.Point(419, 46)
        Me.btnItalic.Name = "btnItalic"
        Me.btnItalic.Size = New System.Drawing.Size(46, 38)
        Me.btnItalic.TabIndex = 8
        Me.btnItalic.UseVisualStyleBackColor = True
        '
        'btnParagraphCenter
        '
        Me.btnParagraphCenter.Image = My.Resources.Resources.para_center
        Me.btnParagraphCenter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnParagraphCenter.Location = New System.Drawing.Point(529, 33)
        Me.btnParagraphCenter.Name = "btnParagraphCenter"
        Me.btnParagraphCenter.Size = New System.Drawing.Size(100, 25)
        Me.btnParagraphCenter.TabIndex = 13
        Me.btnParagraphCenter.Text = "Centered"
        Me.btnParagraphCenter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnParagraphCenter.UseVisualStyleBackColor = True
        '
        'TabEdit
        '
        Me.TabEdit.BackColor = System.Drawing.Color.Transparent
        Me.TabEdit.Controls.Add(Me.btnSelectAll)
        Me.TabEdit.Controls.Add(Me.btnDate)
        Me.TabEdit.Controls.Add(Me.btnUpdated)
        Me.TabEdit.Controls.Add(Me.btnComment)
        Me.TabEdit.Controls.Add(Me.btnSearchReplace)
        Me.TabEdit.Controls.Add(Me.Label17)
        Me.TabEdit.Controls.Add(Me.Label16)
        Me.TabEdit.Controls.Add(Me.txtReplace)
        Me.TabEdit.Controls.Add(Me.txtSearch)
        Me.TabEdit.Controls.Add(Me.btnRemoveHTML)
        Me.TabEdit.Controls.Add(Me.btnUpperCase)
        Me.TabEdit.Controls.Add(Me.btnLowerCase)
        Me.TabEdit.Location = New System.Drawing.Point(4, 22)
        Me.TabEdit.Name = "TabEdit"
        Me.TabEdit.Size = New System.Drawing.Size(896, 91)
        Me.TabEdit.TabIndex = 10
        Me.TabEdit.Text = "Edit"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.Location = New System.Drawing.Point(121, 6)
        Me.btnSelectAll.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(169, 25)
        Me.btnSelectAll.TabIndex = 20
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnDate
        '
        Me.btnDate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDate.Location = New System.Drawing.Point(423, 7)
        Me.btnDate.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDate.Name = "btnDate"
        Me.btnDate.Size = New System.Drawing.Size(170, 25)
        Me.btnDate.TabIndex = 24
        Me.btnDate.Text = "Insert Current Date"
        Me.btnDate.UseVisualStyleBackColor = True
        '
        'btnUpdated
        '
        Me.btnUpdated.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdated.Location = New System.Drawing.Point(423, 33)
        Me.btnUpdated.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUpdated.Name = "btnUpdated"
        Me.btnUpdated.Size = New System.Drawing.Size(170, 25)
        Me.btnUpdated.TabIndex = 25
        Me.btnUpdated.Text = "Updated on (date)"
        Me.btnUpdated.UseVisualStyleBackColor = True
        '
        'btnComment
        '
        Me.btnComment.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComment.Location = New System.Drawing.Point(7, 7)
        Me.btnComment.Margin = New System.Windows.Forms.Padding(2)
        Me.btnComment.Name = "btnComment"
        Me.btnComment.Size = New System.Drawing.Size(95, 77)
        Me.btnComment.TabIndex = 19
        Me.btnComment.Text = "Comment"
        Me.btnComment.UseVisualStyleBackColor = True
        '
        'btnSearchReplace
        '
        Me.btnSearchReplace.Location = New System.Drawing.Point(838, 7)
        Me.btnSearchReplace.Name = "btnSearchReplace"
        Me.btnSearchReplace.Size = New System.Drawing.Size(50, 77)
        Me.btnSearchReplace.TabIndex = 28
        Me.btnSearchReplace.Text = "OK"
        Me.btnSearchReplace.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(640, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Replace with"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(640, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "Search for"
        '
        'txtReplace
        '
        Me.txtReplace.Location = New System.Drawing.Point(643, 64)
        Me.txtReplace.Name = "txtReplace"
        Me.txtReplace.Size = New System.Drawing.Size(185, 20)
        Me.txtReplace.TabIndex = 27
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(643, 22)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(185, 20)
        Me.txtSearch.TabIndex = 26
        '
        'TabImages
        '
        Me.TabImages.BackColor = System.Drawing.Color.Transparent
        Me.TabImages.Controls.Add(Me.radioImageAlignRight)
        Me.TabImages.Controls.Add(Me.radioImageAlignCenter)
        Me.TabImages.Controls.Add(Me.radioImageAlignLeft)
        Me.TabImages.Controls.Add(Me.btnImageInsert)
        Me.TabImages.Controls.Add(Me.btnImageReset)
        Me.TabImages.Controls.Add(Me.chkImageIncludeBreak)
        Me.TabImages.Controls.Add(Me.Label2)
        Me.TabImages.Controls.Add(Me.updownVSpace)
        Me.TabImages.Controls.Add(Me.Label1)
        Me.TabImages.Controls.Add(Me.updownHSpace)
        Me.TabImages.Controls.Add(Me.Label4)
        Me.TabImages.Controls.Add(Me.txtImageAlternateText)
        Me.TabImages.Controls.Add(Me.btnBrowseImage)
        Me.TabImages.Controls.Add(Me.Label3)
        Me.TabImages.Controls.Add(Me.txtImageName)
        Me.TabImages.Location = New System.Drawing.Point(4, 22)
        Me.TabImages.Name = "TabImages"
        Me.TabImages.Size = New System.Drawing.Size(896, 91)
        Me.TabImages.TabIndex = 5
        Me.TabImages.Text = "Images"
        '
        'radioImageAlignRight
        '
        Me.radioImageAlignRight.AutoSize = True
        Me.radioImageAlignRight.Location = New System.Drawing.Point(443, 46)
        Me.radioImageAlignRight.Name = "radioImageAlignRight"
        Me.radioImageAlignRight.Size = New System.Drawing.Size(54, 17)
        Me.radioImageAlignRight.TabIndex = 34
        Me.radioImageAlignRight.Text = "Right"
        Me.radioImageAlignRight.UseVisualStyleBackColor = True
        '
        'radioImageAlignCenter
        '
        Me.radioImageAlignCenter.AutoSize = True
        Me.radioImageAlignCenter.Location = New System.Drawing.Point(443, 27)
        Me.radioImageAlignCenter.Name = "radioImageAlignCenter"
        Me.radioImageAlignCenter.Size = New System.Drawing.Size(78, 17)
        Me.radioImageAlignCenter.TabIndex = 33
        Me.radioImageAlignCenter.Text = "Centered"
        Me.radioImageAlignCenter.UseVisualStyleBackColor = True
        '
        'radioImageAlignLeft
        '
        Me.radioImageAlignLeft.AutoSize = True
        Me.radioImageAlignLeft.Checked = True
        Me.radioImageAlignLeft.Location = New System.Drawing.Point(443, 9)
        Me.radioImageAlignLeft.Name = "radioImageAlignLeft"
        Me.radioImageAlignLeft.Size = New System.Drawing.Size(46, 17)
        Me.radioImageAlignLeft.TabIndex = 32
        Me.radioImageAlignLeft.TabStop = True
        Me.radioImageAlignLeft.Text = "Left"
        Me.radioImageAlignLeft.UseVisualStyleBackColor = True
        '
        'btnImageInsert
        '
        Me.btnImageInsert.Location = New System.Drawing.Point(804, 33)
        Me.btnImageInsert.Name = "btnImageInsert"
        Me.btnImageInsert.Size = New System.Drawing.Size(84, 50)
        Me.btnImageInsert.TabIndex = 39
        Me.btnImageInsert.Text = "Insert"
        Me.btnImageInsert.UseVisualStyleBackColor = True
        '
        'btnImageReset
        '
        Me.btnImageReset.Location = New System.Drawing.Point(804, 8)
        Me.btnImageReset.Name = "btnImageReset"
        Me.btnImageReset.Size = New System.Drawing.Size(84, 23)
        Me.btnImageReset.TabIndex = 38
        Me.btnImageReset.Text = "Reset"
        Me.btnImageReset.UseVisualStyleBackColor = True
        '
        'chkImageIncludeBreak
        '
        Me.chkImageIncludeBreak.AutoSize = True
        Me.chkImageIncludeBreak.Location = New System.Drawing.Point(558, 66)
        Me.chkImageIncludeBreak.Name = "chkImageIncludeBreak"
        Me.chkImageIncludeBreak.Size = New System.Drawing.Size(198, 17)
        Me.chkImageIncludeBreak.TabIndex = 37
        Me.chkImageIncludeBreak.Text = "Add <br clear=""all"" /><br /> "
        Me.chkImageIncludeBreak.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(623, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Vertical Space"
        '
        'updownVSpace
        '
        Me.updownVSpace.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updownVSpace.Location = New System.Drawing.Point(558, 37)
        Me.updownVSpace.Name = "updownVSpace"
        Me.updownVSpace.Size = New System.Drawing.Size(59, 23)
        Me.updownVSpace.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(623, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Horizontal Space"
        '
        'updownHSpace
        '
        Me.updownHSpace.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updownHSpace.Location = New System.Drawing.Point(558, 11)
        Me.updownHSpace.Name = "updownHSpace"
        Me.updownHSpace.Size = New System.Drawing.Size(59, 23)
        Me.updownHSpace.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Alternate Text"
        '
        'txtImageAlternateText
        '
        Me.txtImageAlternateText.Location = New System.Drawing.Point(124, 36)
        Me.txtImageAlternateText.Name = "txtImageAlternateText"
        Me.txtImageAlternateText.Size = New System.Drawing.Size(192, 20)
        Me.txtImageAlternateText.TabIndex = 30
        '
        'btnBrowseImage
        '
        Me.btnBrowseImage.Location = New System.Drawing.Point(322, 8)
        Me.btnBrowseImage.Name = "btnBrowseImage"
        Me.btnBrowseImage.Size = New System.Drawing.Size(85, 23)
        Me.btnBrowseImage.TabIndex = 31
        Me.btnBrowseImage.Text = "Browse"
        Me.btnBrowseImage.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Image File Name"
        '
        'txtImageName
        '
        Me.txtImageName.Location = New System.Drawing.Point(124, 9)
        Me.txtImageName.Name = "txtImageName"
        Me.txtImageName.Size = New System.Drawing.Size(192, 20)
        Me.txtImageName.TabIndex = 29
        '
        'TabLinks
        '
        Me.TabLinks.BackColor = System.Drawing.Color.Transparent
        Me.TabLinks.Controls.Add(Me.btnEmailLink)
        Me.TabLinks.Controls.Add(Me.comboLinkTarget)
        Me.TabLinks.Controls.Add(Me.Label21)
        Me.TabLinks.Controls.Add(Me.btnLinkInsert)
        Me.TabLinks.Controls.Add(Me.btnLinkBrowseImage)
        Me.TabLinks.Controls.Add(Me.Label20)
        Me.TabLinks.Controls.Add(Me.txtLinkImage)
        Me.TabLinks.Controls.Add(Me.Label19)
        Me.TabLinks.Controls.Add(Me.txtLinkText)
        Me.TabLinks.Controls.Add(Me.btnLinkBrowseURL)
        Me.TabLinks.Controls.Add(Me.btnLinkInsertHTTP)
        Me.TabLinks.Controls.Add(Me.Label18)
        Me.TabLinks.Controls.Add(Me.txtLinkURL)
        Me.TabLinks.Controls.Add(Me.btnLinkReset)
        Me.TabLinks.Location = New System.Drawing.Point(4, 22)
        Me.TabLinks.Name = "TabLinks"
        Me.TabLinks.Size = New System.Drawing.Size(896, 91)
        Me.TabLinks.TabIndex = 6
        Me.TabLinks.Text = "Hyperlinks"
        '
        'btnEmailLink
        '
        Me.btnEmailLink.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmailLink.Location = New System.Drawing.Point(818, 7)
        Me.btnEmailLink.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEmailLink.Name = "btnEmailLink"
        Me.btnEmailLink.Size = New System.Drawing.Size(60, 77)
        Me.btnEmailLink.TabIndex = 49
        Me.btnEmailLink.Text = "Insert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Link"
        Me.btnEmailLink.UseVisualStyleBackColor = True
        '
        'comboLinkTarget
        '
        Me.comboLinkTarget.FormattingEnabled = True
        Me.comboLinkTarget.Location = New System.Drawing.Point(525, 26)
        Me.comboLinkTarget.Name = "comboLinkTarget"
        Me.comboLinkTarget.Size = New System.Drawing.Size(98, 21)
        Me.comboLinkTarget.TabIndex = 46
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(522, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "Target Frame:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(13, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 26)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Link Image:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(optional)"
        '
        'txtLinkImage
        '
        Me.txtLinkImage.Location = New System.Drawing.Point(95, 63)
        Me.txtLinkImage.Name = "txtLinkImage"
        Me.txtLinkImage.Size = New System.Drawing.Size(220, 20)
        Me.txtLinkImage.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Link Text:"
        '
        'txtLinkText
        '
        Me.txtLinkText.Location = New System.Drawing.Point(95, 38)
        Me.txtLinkText.Name = "txtLinkText"
        Me.txtLinkText.Size = New System.Drawing.Size(220, 20)
        Me.txtLinkText.TabIndex = 43
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Link to:"
        '
        'txtLinkURL
        '
        Me.txtLinkURL.Location = New System.Drawing.Point(94, 12)
        Me.txtLinkURL.Name = "txtLinkURL"
        Me.txtLinkURL.Size = New System.Drawing.Size(221, 20)
        Me.txtLinkURL.TabIndex = 40
        '
        'TabLists
        '
        Me.TabLists.BackColor = System.Drawing.Color.Transparent
        Me.TabLists.Controls.Add(Me.btnListItem10)
        Me.TabLists.Controls.Add(Me.btnListItem5)
        Me.TabLists.Controls.Add(Me.btnListItem)
        Me.TabLists.Controls.Add(Me.btnListSquare)
        Me.TabLists.Controls.Add(Me.btnListCircle)
        Me.TabLists.Controls.Add(Me.btnListBullet)
        Me.TabLists.Controls.Add(Me.btnListAlphabetLowercase)
        Me.TabLists.Controls.Add(Me.btnListAlphabetUppercase)
        Me.TabLists.Controls.Add(Me.btnListRomanLowercase)
        Me.TabLists.Controls.Add(Me.btnListRomanUppercase)
        Me.TabLists.Controls.Add(Me.btnListNumbers)
        Me.TabLists.Location = New System.Drawing.Point(4, 22)
        Me.TabLists.Name = "TabLists"
        Me.TabLists.Size = New System.Drawing.Size(896, 91)
        Me.TabLists.TabIndex = 2
        Me.TabLists.Text = "Lists"
        '
        'btnListItem10
        '
        Me.btnListItem10.Location = New System.Drawing.Point(519, 60)
        Me.btnListItem10.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListItem10.Name = "btnListItem10"
        Me.btnListItem10.Size = New System.Drawing.Size(148, 25)
        Me.btnListItem10.TabIndex = 60
        Me.btnListItem10.Text = "10 List Items"
        Me.btnListItem10.UseVisualStyleBackColor = True
        '
        'btnListItem5
        '
        Me.btnListItem5.Location = New System.Drawing.Point(519, 34)
        Me.btnListItem5.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListItem5.Name = "btnListItem5"
        Me.btnListItem5.Size = New System.Drawing.Size(148, 25)
        Me.btnListItem5.TabIndex = 59
        Me.btnListItem5.Text = "5 List Items"
        Me.btnListItem5.UseVisualStyleBackColor = True
        '
        'btnListItem
        '
        Me.btnListItem.Location = New System.Drawing.Point(519, 7)
        Me.btnListItem.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListItem.Name = "btnListItem"
        Me.btnListItem.Size = New System.Drawing.Size(148, 25)
        Me.btnListItem.TabIndex = 58
        Me.btnListItem.Text = "1 List Item"
        Me.btnListItem.UseVisualStyleBackColor = True
        '
        'btnListSquare
        '
        Me.btnListSquare.Location = New System.Drawing.Point(354, 58)
        Me.btnListSquare.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListSquare.Name = "btnListSquare"
        Me.btnListSquare.Size = New System.Drawing.Size(148, 25)
        Me.btnListSquare.TabIndex = 57
        Me.btnListSquare.Text = "Square Bullet"
        Me.btnListSquare.UseVisualStyleBackColor = True
        '
        'btnListCircle
        '
        Me.btnListCircle.Location = New System.Drawing.Point(354, 33)
        Me.btnListCircle.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListCircle.Name = "btnListCircle"
        Me.btnListCircle.Size = New System.Drawing.Size(148, 25)
        Me.btnListCircle.TabIndex = 56
        Me.btnListCircle.Text = "Circle Bullet"
        Me.btnListCircle.UseVisualStyleBackColor = True
        '
        'btnListBullet
        '
        Me.btnListBullet.Location = New System.Drawing.Point(354, 7)
        Me.btnListBullet.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListBullet.Name = "btnListBullet"
        Me.btnListBullet.Size = New System.Drawing.Size(148, 25)
        Me.btnListBullet.TabIndex = 55
        Me.btnListBullet.Text = "Disc Bullet"
        Me.btnListBullet.UseVisualStyleBackColor = True
        '
        'btnListAlphabetLowercase
        '
        Me.btnListAlphabetLowercase.Location = New System.Drawing.Point(181, 33)
        Me.btnListAlphabetLowercase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListAlphabetLowercase.Name = "btnListAlphabetLowercase"
        Me.btnListAlphabetLowercase.Size = New System.Drawing.Size(148, 25)
        Me.btnListAlphabetLowercase.TabIndex = 54
        Me.btnListAlphabetLowercase.Text = "a, b, c, d, e ..."
        Me.btnListAlphabetLowercase.UseVisualStyleBackColor = True
        '
        'btnListAlphabetUppercase
        '
        Me.btnListAlphabetUppercase.Location = New System.Drawing.Point(181, 7)
        Me.btnListAlphabetUppercase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListAlphabetUppercase.Name = "btnListAlphabetUppercase"
        Me.btnListAlphabetUppercase.Size = New System.Drawing.Size(148, 25)
        Me.btnListAlphabetUppercase.TabIndex = 53
        Me.btnListAlphabetUppercase.Text = "A, B, C, D, E ..."
        Me.btnListAlphabetUppercase.UseVisualStyleBackColor = True
        '
        'btnListRomanLowercase
        '
        Me.btnListRomanLowercase.Location = New System.Drawing.Point(7, 59)
        Me.btnListRomanLowercase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListRomanLowercase.Name = "btnListRomanLowercase"
        Me.btnListRomanLowercase.Size = New System.Drawing.Size(148, 25)
        Me.btnListRomanLowercase.TabIndex = 52
        Me.btnListRomanLowercase.Text = "i, ii, iii, iv, v ..."
        Me.btnListRomanLowercase.UseVisualStyleBackColor = True
        '
        'btnListRomanUppercase
        '
        Me.btnListRomanUppercase.Location = New System.Drawing.Point(7, 34)
        Me.btnListRomanUppercase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListRomanUppercase.Name = "btnListRomanUppercase"
        Me.btnListRomanUppercase.Size = New System.Drawing.Size(148, 25)
        Me.btnListRomanUppercase.TabIndex = 51
        Me.btnListRomanUppercase.Text = "I, II, III, IV, V ..."
        Me.btnListRomanUppercase.UseVisualStyleBackColor = True
        '
        'btnListNumbers
        '
        Me.btnListNumbers.Location = New System.Drawing.Point(7, 7)
        Me.btnListNumbers.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListNumbers.Name = "btnListNumbers"
        Me.btnListNumbers.Size = New System.Drawing.Size(148, 25)
        Me.btnListNumbers.TabIndex = 50
        Me.btnListNumbers.Text = "1, 2, 3, 4, 5 ..."
        Me.btnListNumbers.UseVisualStyleBackColor = True
        '
        'TabTable
        '
        Me.TabTable.BackColor = System.Drawing.Color.Transparent
        Me.TabTable.Controls.Add(Me.btnTableInsert)
        Me.TabTable.Controls.Add(Me.btnTableReset)
        Me.TabTable.Controls.Add(Me.updownColumn12)
        Me.TabTable.Controls.Add(Me.lblColumn12)
        Me.TabTable.Controls.Add(Me.updownColumn11)
        Me.TabTable.Controls.Add(Me.lblColumn11)
        Me.TabTable.Controls.Add(Me.updownColumn10)
        Me.TabTable.Controls.Add(Me.lblColumn10)
        Me.TabTable.Controls.Add(Me.updownColumn9)
        Me.TabTable.Controls.Add(Me.lblColumn9)
        Me.TabTable.Controls.Add(Me.updownColumn8)
        Me.TabTable.Controls.Add(Me.lblColumn8)
        Me.TabTable.Controls.Add(Me.updownColumn7)
        Me.TabTable.Controls.Add(Me.lblColumn7)
        Me.TabTable.Controls.Add(Me.updownColumn6)
        Me.TabTable.Controls.Add(Me.lblColumn6)
        Me.TabTable.Controls.Add(Me.updownColumn5)
        Me.TabTable.Controls.Add(Me.lblColumn5)
        Me.TabTable.Controls.Add(Me.updownColumn4)
        Me.TabTable.Controls.Add(Me.lblColumn4)
        Me.TabTable.Controls.Add(Me.updownColumn3)
        Me.TabTable.Controls.Add(Me.lblColumn3)
        Me.TabTable.Controls.Add(Me.updownColumn2)
        Me.TabTable.Controls.Add(Me.lblColumn2)
        Me.TabTable.Controls.Add(Me.updownColumn1)
        Me.TabTable.Controls.Add(Me.lblColumn1)
        Me.TabTable.Controls.Add(Me.updownTableSpacing)
        Me.TabTable.Controls.Add(Me.Label26)
        Me.TabTable.Controls.Add(Me.updownTablePadding)
        Me.TabTable.Controls.Add(Me.Label25)
        Me.TabTable.Controls.Add(Me.updownTableWidth)
        Me.TabTable.Controls.Add(Me.Label24)
        Me.TabTable.Controls.Add(Me.txtTableCaption)
        Me.TabTable.Controls.Add(Me.Label23)
        Me.TabTable.Controls.Add(Me.updownTableColumns)
        Me.TabTable.Controls.Add(Me.updownTableRows)
        Me.TabTable.Controls.Add(Me.Label22)
        Me.TabTable.Controls.Add(Me.Label15)
        Me.TabTable.Location = New System.Drawing.Point(4, 22)
        Me.TabTable.Name = "TabTable"
        Me.TabTable.Size = New System.Drawing.Size(896, 91)
        Me.TabTable.TabIndex = 7
        Me.TabTable.Text = "Tables"
        '
        'btnTableInsert
        '
        Me.btnTableInsert.Location = New System.Drawing.Point(809, 33)
        Me.btnTableInsert.Name = "btnTableInsert"
        Me.btnTableInsert.Size = New System.Drawing.Size(84, 50)
        Me.btnTableInsert.TabIndex = 80
        Me.btnTableInsert.Text = "Insert"
        Me.btnTableInsert.UseVisualStyleBackColor = True
        '
        'btnTableReset
        '
        Me.btnTableReset.Location = New System.Drawing.Point(809, 7)
        Me.btnTableReset.Name = "btnTableReset"
        Me.btnTableReset.Size = New System.Drawing.Size(84, 25)
        Me.btnTableReset.TabIndex = 79
        Me.btnTableReset.Text = "Reset"
        Me.btnTableReset.UseVisualStyleBackColor = True
        '
        'updownColumn12
        '
        Me.updownColumn12.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn12.Location = New System.Drawing.Point(746, 59)
        Me.updownColumn12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn12.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn12.Name = "updownColumn12"
        Me.updownColumn12.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn12.TabIndex = 78
        Me.updownColumn12.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn12
        '
        Me.lblColumn12.AutoSize = True
        Me.lblColumn12.Location = New System.Drawing.Point(673, 59)
        Me.lblColumn12.Name = "lblColumn12"
        Me.lblColumn12.Size = New System.Drawing.Size(69, 13)
        Me.lblColumn12.TabIndex = 36
        Me.lblColumn12.Text = "Column 12"
        '
        'updownColumn11
        '
        Me.updownColumn11.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn11.Location = New System.Drawing.Point(746, 36)
        Me.updownColumn11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn11.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn11.Name = "updownColumn11"
        Me.updownColumn11.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn11.TabIndex = 77
        Me.updownColumn11.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn11
        '
        Me.lblColumn11.AutoSize = True
        Me.lblColumn11.Location = New System.Drawing.Point(673, 36)
        Me.lblColumn11.Name = "lblColumn11"
        Me.lblColumn11.Size = New System.Drawing.Size(69, 13)
        Me.lblColumn11.TabIndex = 34
        Me.lblColumn11.Text = "Column 11"
        '
        'updownColumn10
        '
        Me.updownColumn10.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn10.Location = New System.Drawing.Point(746, 13)
        Me.updownColumn10.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn10.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn10.Name = "updownColumn10"
        Me.updownColumn10.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn10.TabIndex = 76
        Me.updownColumn10.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn10
        '
        Me.lblColumn10.AutoSize = True
        Me.lblColumn10.Location = New System.Drawing.Point(673, 13)
        Me.lblColumn10.Name = "lblColumn10"
        Me.lblColumn10.Size = New System.Drawing.Size(69, 13)
        Me.lblColumn10.TabIndex = 32
        Me.lblColumn10.Text = "Column 10"
        '
        'updownColumn9
        '
        Me.updownColumn9.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn9.Location = New System.Drawing.Point(615, 59)
        Me.updownColumn9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn9.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn9.Name = "updownColumn9"
        Me.updownColumn9.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn9.TabIndex = 75
        Me.updownColumn9.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn9
        '
        Me.lblColumn9.AutoSize = True
        Me.lblColumn9.Location = New System.Drawing.Point(550, 59)
        Me.lblColumn9.Name = "lblColumn9"
        Me.lblColumn9.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn9.TabIndex = 30
        Me.lblColumn9.Text = "Column 9"
        '
        'updownColumn8
        '
        Me.updownColumn8.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn8.Location = New System.Drawing.Point(615, 36)
        Me.updownColumn8.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn8.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn8.Name = "updownColumn8"
        Me.updownColumn8.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn8.TabIndex = 74
        Me.updownColumn8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn8
        '
        Me.lblColumn8.AutoSize = True
        Me.lblColumn8.Location = New System.Drawing.Point(550, 36)
        Me.lblColumn8.Name = "lblColumn8"
        Me.lblColumn8.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn8.TabIndex = 28
        Me.lblColumn8.Text = "Column 8"
        '
        'updownColumn7
        '
        Me.updownColumn7.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn7.Location = New System.Drawing.Point(615, 13)
        Me.updownColumn7.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn7.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn7.Name = "updownColumn7"
        Me.updownColumn7.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn7.TabIndex = 73
        Me.updownColumn7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn7
        '
        Me.lblColumn7.AutoSize = True
        Me.lblColumn7.Location = New System.Drawing.Point(550, 13)
        Me.lblColumn7.Name = "lblColumn7"
        Me.lblColumn7.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn7.TabIndex = 26
        Me.lblColumn7.Text = "Column 7"
        '
        'updownColumn6
        '
        Me.updownColumn6.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn6.Location = New System.Drawing.Point(492, 59)
        Me.updownColumn6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn6.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn6.Name = "updownColumn6"
        Me.updownColumn6.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn6.TabIndex = 72
        Me.updownColumn6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn6
        '
        Me.lblColumn6.AutoSize = True
        Me.lblColumn6.Location = New System.Drawing.Point(429, 59)
        Me.lblColumn6.Name = "lblColumn6"
        Me.lblColumn6.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn6.TabIndex = 24
        Me.lblColumn6.Text = "Column 6"
        '
        'updownColumn5
        '
        Me.updownColumn5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn5.Location = New System.Drawing.Point(492, 36)
        Me.updownColumn5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn5.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn5.Name = "updownColumn5"
        Me.updownColumn5.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn5.TabIndex = 71
        Me.updownColumn5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn5
        '
        Me.lblColumn5.AutoSize = True
        Me.lblColumn5.Location = New System.Drawing.Point(429, 36)
        Me.lblColumn5.Name = "lblColumn5"
        Me.lblColumn5.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn5.TabIndex = 22
        Me.lblColumn5.Text = "Column 5"
        '
        'updownColumn4
        '
        Me.updownColumn4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn4.Location = New System.Drawing.Point(492, 13)
        Me.updownColumn4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn4.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn4.Name = "updownColumn4"
        Me.updownColumn4.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn4.TabIndex = 70
        Me.updownColumn4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn4
        '
        Me.lblColumn4.AutoSize = True
        Me.lblColumn4.Location = New System.Drawing.Point(429, 13)
        Me.lblColumn4.Name = "lblColumn4"
        Me.lblColumn4.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn4.TabIndex = 20
        Me.lblColumn4.Text = "Column 4"
        '
        'updownColumn3
        '
        Me.updownColumn3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn3.Location = New System.Drawing.Point(371, 59)
        Me.updownColumn3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn3.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn3.Name = "updownColumn3"
        Me.updownColumn3.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn3.TabIndex = 69
        Me.updownColumn3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn3
        '
        Me.lblColumn3.AutoSize = True
        Me.lblColumn3.Location = New System.Drawing.Point(307, 59)
        Me.lblColumn3.Name = "lblColumn3"
        Me.lblColumn3.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn3.TabIndex = 18
        Me.lblColumn3.Text = "Column 3"
        '
        'updownColumn2
        '
        Me.updownColumn2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn2.Location = New System.Drawing.Point(371, 36)
        Me.updownColumn2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn2.Name = "updownColumn2"
        Me.updownColumn2.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn2.TabIndex = 68
        Me.updownColumn2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn2
        '
        Me.lblColumn2.AutoSize = True
        Me.lblColumn2.Location = New System.Drawing.Point(307, 36)
        Me.lblColumn2.Name = "lblColumn2"
        Me.lblColumn2.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn2.TabIndex = 16
        Me.lblColumn2.Text = "Column 2"
        '
        'updownColumn1
        '
        Me.updownColumn1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn1.Location = New System.Drawing.Point(371, 13)
        Me.updownColumn1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.updownColumn1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.updownColumn1.Name = "updownColumn1"
        Me.updownColumn1.Size = New System.Drawing.Size(50, 20)
        Me.updownColumn1.TabIndex = 67
        Me.updownColumn1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblColumn1
        '
        Me.lblColumn1.AutoSize = True
        Me.lblColumn1.Location = New System.Drawing.Point(307, 13)
        Me.lblColumn1.Name = "lblColumn1"
        Me.lblColumn1.Size = New System.Drawing.Size(62, 13)
        Me.lblColumn1.TabIndex = 14
        Me.lblColumn1.Text = "Column 1"
        '
        'updownTableSpacing
        '
        Me.updownTableSpacing.Location = New System.Drawing.Point(232, 37)
        Me.updownTableSpacing.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.updownTableSpacing.Name = "updownTableSpacing"
        Me.updownTableSpacing.Size = New System.Drawing.Size(43, 20)
        Me.updownTableSpacing.TabIndex = 65
        Me.updownTableSpacing.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(148, 37)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "Cell Spacing"
        '
        'updownTablePadding
        '
        Me.updownTablePadding.Location = New System.Drawing.Point(232, 14)
        Me.updownTablePadding.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.updownTablePadding.Name = "updownTablePadding"
        Me.updownTablePadding.Size = New System.Drawing.Size(43, 20)
        Me.updownTablePadding.TabIndex = 64
        Me.updownTablePadding.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(148, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Cell Padding"
        '
        'updownTableWidth
        '
        Me.updownTableWidth.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.updownTableWidth.Location = New System.Drawing.Point(82, 59)
        Me.updownTableWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.updownTableWidth.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.updownTableWidth.Name = "updownTableWidth"
        Me.updownTableWidth.Size = New System.Drawing.Size(50, 20)
        Me.updownTableWidth.TabIndex = 63
        Me.updownTableWidth.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Table Width"
        '
        'txtTableCaption
        '
        Me.txtTableCaption.Location = New System.Drawing.Point(232, 60)
        Me.txtTableCaption.Name = "txtTableCaption"
        Me.txtTableCaption.Size = New System.Drawing.Size(52, 20)
        Me.txtTableCaption.TabIndex = 66
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(148, 61)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Table Caption"
        '
        'updownTableColumns
        '
        Me.updownTableColumns.Location = New System.Drawing.Point(82, 13)
        Me.updownTableColumns.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.updownTableColumns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updownTableColumns.Name = "updownTableColumns"
        Me.updownTableColumns.Size = New System.Drawing.Size(50, 20)
        Me.updownTableColumns.TabIndex = 61
        Me.updownTableColumns.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'updownTableRows
        '
        Me.updownTableRows.Location = New System.Drawing.Point(82, 36)
        Me.updownTableRows.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.updownTableRows.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updownTableRows.Name = "updownTableRows"
        Me.updownTableRows.Size = New System.Drawing.Size(50, 20)
        Me.updownTableRows.TabIndex = 62
        Me.updownTableRows.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Columns"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Rows"
        '
        'TabBreaks
        '
        Me.TabBreaks.BackColor = System.Drawing.Color.Transparent
        Me.TabBreaks.Controls.Add(Me.btnReplaceEntersWithBR)
        Me.TabBreaks.Controls.Add(Me.btnNOBR)
        Me.TabBreaks.Controls.Add(Me.btnBreak4)
        Me.TabBreaks.Controls.Add(Me.btnBreak3)
        Me.TabBreaks.Controls.Add(Me.btnBreak2)
        Me.TabBreaks.Controls.Add(Me.btnBreak1)
        Me.TabBreaks.Location = New System.Drawing.Point(4, 22)
        Me.TabBreaks.Name = "TabBreaks"
        Me.TabBreaks.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBreaks.Size = New System.Drawing.Size(896, 91)
        Me.TabBreaks.TabIndex = 1
        Me.TabBreaks.Text = "Line Breaks"
        '
        'btnReplaceEntersWithBR
        '
        Me.btnReplaceEntersWithBR.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReplaceEntersWithBR.Location = New System.Drawing.Point(514, 10)
        Me.btnReplaceEntersWithBR.Margin = New System.Windows.Forms.Padding(2)
        Me.btnReplaceEntersWithBR.Name = "btnReplaceEntersWithBR"
        Me.btnReplaceEntersWithBR.Size = New System.Drawing.Size(180, 25)
        Me.btnReplaceEntersWithBR.TabIndex = 86
        Me.btnReplaceEntersWithBR.Text = "<br /> replaces [ENTER]"
        Me.btnReplaceEntersWithBR.UseVisualStyleBackColor = True
        '
        'TabCharacters
        '
        Me.TabCharacters.BackColor = System.Drawing.Color.Transparent
        Me.TabCharacters.Controls.Add(Me.btnSpace5)
        Me.TabCharacters.Controls.Add(Me.btnSpace1)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter33)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter183)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter153)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter174)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter169)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter165)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter163)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter162)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter187)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter171)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter247)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter215)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter177)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter179)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter178)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter185)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter176)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter190)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter189)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter188)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter35)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter62)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter60)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter209)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter241)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter199)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter231)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter220)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter219)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter218)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter217)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter252)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter251)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter250)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter249)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter214)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter213)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter212)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter211)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter210)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter246)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter245)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter244)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter243)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter242)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter207)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter206)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter205)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter204)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter239)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter238)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter237)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter236)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter203)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter202)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter201)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter200)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter235)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter234)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter233)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter232)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter197)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter196)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter195)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter194)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter193)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter192)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter229)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter228)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter227)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter226)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter225)
        Me.TabCharacters.Controls.Add(Me.SpecialCharacter224)
        Me.TabCharacters.Location = New System.Drawing.Point(4, 22)
        Me.TabCharacters.Name = "TabCharacters"
        Me.TabCharacters.Size = New System.Drawing.Size(896, 91)
        Me.TabCharacters.TabIndex = 8
        Me.TabCharacters.Text = "Characters"
        '
        'btnSpace5
        '
        Me.btnSpace5.Location = New System.Drawing.Point(5, 31)
        Me.btnSpace5.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSpace5.Name = "btnSpace5"
        Me.btnSpace5.Size = New System.Drawing.Size(102, 25)
        Me.btnSpace5.TabIndex = 106
        Me.btnSpace5.TabStop = False
        Me.btnSpace5.Text = "5 Spaces"
        Me.btnSpace5.UseVisualStyleBackColor = True
        '
        'btnSpace1
        '
        Me.btnSpace1.Location = New System.Drawing.Point(5, 4)
        Me.btnSpace1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSpace1.Name = "btnSpace1"
        Me.btnSpace1.Size = New System.Drawing.Size(102, 25)
        Me.btnSpace1.TabIndex = 105
        Me.btnSpace1.TabStop = False
        Me.btnSpace1.Text = "Space"
        Me.btnSpace1.UseVisualStyleBackColor = True
        '
        'SpecialCharacter33
        '
        Me.SpecialCharacter33.Location = New System.Drawing.Point(828, 59)
        Me.SpecialCharacter33.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter33.Name = "SpecialCharacter33"
        Me.SpecialCharacter33.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter33.TabIndex = 104
        Me.SpecialCharacter33.TabStop = False
        Me.SpecialCharacter33.UseVisualStyleBackColor = True
        '
        'SpecialCharacter183
        '
        Me.SpecialCharacter183.Location = New System.Drawing.Point(797, 59)
        Me.SpecialCharacter183.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter183.Name = "SpecialCharacter183"
        Me.SpecialCharacter183.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter183.TabIndex = 103
        Me.SpecialCharacter183.TabStop = False
        Me.SpecialCharacter183.UseVisualStyleBackColor = True
        '
        'SpecialCharacter153
        '
        Me.SpecialCharacter153.Location = New System.Drawing.Point(766, 59)
        Me.SpecialCharacter153.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter153.Name = "SpecialCharacter153"
        Me.SpecialCharacter153.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter153.TabIndex = 102
        Me.SpecialCharacter153.TabStop = False
        Me.SpecialCharacter153.UseVisualStyleBackColor = True
        '
        'SpecialCharacter174
        '
        Me.SpecialCharacter174.Location = New System.Drawing.Point(735, 59)
        Me.SpecialCharacter174.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter174.Name = "SpecialCharacter174"
        Me.SpecialCharacter174.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter174.TabIndex = 101
        Me.SpecialCharacter174.TabStop = False
        Me.SpecialCharacter174.UseVisualStyleBackColor = True
        '
        'SpecialCharacter169
        '
        Me.SpecialCharacter169.Location = New System.Drawing.Point(704, 59)
        Me.SpecialCharacter169.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter169.Name = "SpecialCharacter169"
        Me.SpecialCharacter169.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter169.TabIndex = 100
        Me.SpecialCharacter169.TabStop = False
        Me.SpecialCharacter169.UseVisualStyleBackColor = True
        '
        'SpecialCharacter165
        '
        Me.SpecialCharacter165.Location = New System.Drawing.Point(664, 59)
        Me.SpecialCharacter165.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter165.Name = "SpecialCharacter165"
        Me.SpecialCharacter165.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter165.TabIndex = 99
        Me.SpecialCharacter165.TabStop = False
        Me.SpecialCharacter165.UseVisualStyleBackColor = True
        '
        'SpecialCharacter163
        '
        Me.SpecialCharacter163.Location = New System.Drawing.Point(633, 59)
        Me.SpecialCharacter163.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter163.Name = "SpecialCharacter163"
        Me.SpecialCharacter163.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter163.TabIndex = 98
        Me.SpecialCharacter163.TabStop = False
        Me.SpecialCharacter163.UseVisualStyleBackColor = True
        '
        'SpecialCharacter162
        '
        Me.SpecialCharacter162.Location = New System.Drawing.Point(602, 59)
        Me.SpecialCharacter162.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter162.Name = "SpecialCharacter162"
        Me.SpecialCharacter162.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter162.TabIndex = 97
        Me.SpecialCharacter162.TabStop = False
        Me.SpecialCharacter162.UseVisualStyleBackColor = True
        '
        'SpecialCharacter187
        '
        Me.SpecialCharacter187.Location = New System.Drawing.Point(564, 59)
        Me.SpecialCharacter187.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter187.Name = "SpecialCharacter187"
        Me.SpecialCharacter187.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter187.TabIndex = 96
        Me.SpecialCharacter187.TabStop = False
        Me.SpecialCharacter187.UseVisualStyleBackColor = True
        '
        'SpecialCharacter171
        '
        Me.SpecialCharacter171.Location = New System.Drawing.Point(533, 59)
        Me.SpecialCharacter171.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter171.Name = "SpecialCharacter171"
        Me.SpecialCharacter171.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter171.TabIndex = 95
        Me.SpecialCharacter171.TabStop = False
        Me.SpecialCharacter171.UseVisualStyleBackColor = True
        '
        'SpecialCharacter247
        '
        Me.SpecialCharacter247.Location = New System.Drawing.Point(201, 59)
        Me.SpecialCharacter247.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter247.Name = "SpecialCharacter247"
        Me.SpecialCharacter247.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter247.TabIndex = 94
        Me.SpecialCharacter247.TabStop = False
        Me.SpecialCharacter247.UseVisualStyleBackColor = True
        '
        'SpecialCharacter215
        '
        Me.SpecialCharacter215.Location = New System.Drawing.Point(170, 59)
        Me.SpecialCharacter215.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter215.Name = "SpecialCharacter215"
        Me.SpecialCharacter215.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter215.TabIndex = 93
        Me.SpecialCharacter215.TabStop = False
        Me.SpecialCharacter215.UseVisualStyleBackColor = True
        '
        'SpecialCharacter177
        '
        Me.SpecialCharacter177.Location = New System.Drawing.Point(139, 59)
        Me.SpecialCharacter177.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter177.Name = "SpecialCharacter177"
        Me.SpecialCharacter177.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter177.TabIndex = 92
        Me.SpecialCharacter177.TabStop = False
        Me.SpecialCharacter177.UseVisualStyleBackColor = True
        '
        'SpecialCharacter179
        '
        Me.SpecialCharacter179.Location = New System.Drawing.Point(332, 59)
        Me.SpecialCharacter179.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter179.Name = "SpecialCharacter179"
        Me.SpecialCharacter179.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter179.TabIndex = 91
        Me.SpecialCharacter179.TabStop = False
        Me.SpecialCharacter179.UseVisualStyleBackColor = True
        '
        'SpecialCharacter178
        '
        Me.SpecialCharacter178.Location = New System.Drawing.Point(301, 59)
        Me.SpecialCharacter178.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter178.Name = "SpecialCharacter178"
        Me.SpecialCharacter178.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter178.TabIndex = 90
        Me.SpecialCharacter178.TabStop = False
        Me.SpecialCharacter178.UseVisualStyleBackColor = True
        '
        'SpecialCharacter185
        '
        Me.SpecialCharacter185.Location = New System.Drawing.Point(270, 59)
        Me.SpecialCharacter185.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter185.Name = "SpecialCharacter185"
        Me.SpecialCharacter185.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter185.TabIndex = 89
        Me.SpecialCharacter185.TabStop = False
        Me.SpecialCharacter185.UseVisualStyleBackColor = True
        '
        'SpecialCharacter176
        '
        Me.SpecialCharacter176.Location = New System.Drawing.Point(239, 59)
        Me.SpecialCharacter176.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter176.Name = "SpecialCharacter176"
        Me.SpecialCharacter176.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter176.TabIndex = 88
        Me.SpecialCharacter176.TabStop = False
        Me.SpecialCharacter176.UseVisualStyleBackColor = True
        '
        'SpecialCharacter190
        '
        Me.SpecialCharacter190.Location = New System.Drawing.Point(433, 59)
        Me.SpecialCharacter190.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter190.Name = "SpecialCharacter190"
        Me.SpecialCharacter190.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter190.TabIndex = 87
        Me.SpecialCharacter190.TabStop = False
        Me.SpecialCharacter190.UseVisualStyleBackColor = True
        '
        'SpecialCharacter189
        '
        Me.SpecialCharacter189.Location = New System.Drawing.Point(402, 59)
        Me.SpecialCharacter189.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter189.Name = "SpecialCharacter189"
        Me.SpecialCharacter189.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter189.TabIndex = 86
        Me.SpecialCharacter189.TabStop = False
        Me.SpecialCharacter189.UseVisualStyleBackColor = True
        '
        'SpecialCharacter188
        '
        Me.SpecialCharacter188.Location = New System.Drawing.Point(371, 59)
        Me.SpecialCharacter188.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter188.Name = "SpecialCharacter188"
        Me.SpecialCharacter188.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter188.TabIndex = 85
        Me.SpecialCharacter188.TabStop = False
        Me.SpecialCharacter188.UseVisualStyleBackColor = True
        '
        'SpecialCharacter35
        '
        Me.SpecialCharacter35.Location = New System.Drawing.Point(859, 59)
        Me.SpecialCharacter35.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter35.Name = "SpecialCharacter35"
        Me.SpecialCharacter35.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter35.TabIndex = 84
        Me.SpecialCharacter35.TabStop = False
        Me.SpecialCharacter35.UseVisualStyleBackColor = True
        '
        'SpecialCharacter62
        '
        Me.SpecialCharacter62.Location = New System.Drawing.Point(502, 59)
        Me.SpecialCharacter62.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter62.Name = "SpecialCharacter62"
        Me.SpecialCharacter62.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter62.TabIndex = 83
        Me.SpecialCharacter62.TabStop = False
        Me.SpecialCharacter62.UseVisualStyleBackColor = True
        '
        'SpecialCharacter60
        '
        Me.SpecialCharacter60.Location = New System.Drawing.Point(471, 59)
        Me.SpecialCharacter60.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter60.Name = "SpecialCharacter60"
        Me.SpecialCharacter60.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter60.TabIndex = 82
        Me.SpecialCharacter60.TabStop = False
        Me.SpecialCharacter60.UseVisualStyleBackColor = True
        '
        'SpecialCharacter209
        '
        Me.SpecialCharacter209.Location = New System.Drawing.Point(98, 59)
        Me.SpecialCharacter209.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter209.Name = "SpecialCharacter209"
        Me.SpecialCharacter209.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter209.TabIndex = 81
        Me.SpecialCharacter209.TabStop = False
        Me.SpecialCharacter209.UseVisualStyleBackColor = True
        '
        'SpecialCharacter241
        '
        Me.SpecialCharacter241.Location = New System.Drawing.Point(67, 59)
        Me.SpecialCharacter241.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter241.Name = "SpecialCharacter241"
        Me.SpecialCharacter241.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter241.TabIndex = 80
        Me.SpecialCharacter241.TabStop = False
        Me.SpecialCharacter241.UseVisualStyleBackColor = True
        '
        'SpecialCharacter199
        '
        Me.SpecialCharacter199.Location = New System.Drawing.Point(36, 59)
        Me.SpecialCharacter199.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter199.Name = "SpecialCharacter199"
        Me.SpecialCharacter199.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter199.TabIndex = 79
        Me.SpecialCharacter199.TabStop = False
        Me.SpecialCharacter199.UseVisualStyleBackColor = True
        '
        'SpecialCharacter231
        '
        Me.SpecialCharacter231.Location = New System.Drawing.Point(5, 59)
        Me.SpecialCharacter231.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter231.Name = "SpecialCharacter231"
        Me.SpecialCharacter231.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter231.TabIndex = 78
        Me.SpecialCharacter231.TabStop = False
        Me.SpecialCharacter231.UseVisualStyleBackColor = True
        '
        'SpecialCharacter220
        '
        Me.SpecialCharacter220.Location = New System.Drawing.Point(859, 31)
        Me.SpecialCharacter220.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter220.Name = "SpecialCharacter220"
        Me.SpecialCharacter220.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter220.TabIndex = 77
        Me.SpecialCharacter220.TabStop = False
        Me.SpecialCharacter220.UseVisualStyleBackColor = True
        '
        'SpecialCharacter219
        '
        Me.SpecialCharacter219.Location = New System.Drawing.Point(828, 31)
        Me.SpecialCharacter219.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter219.Name = "SpecialCharacter219"
        Me.SpecialCharacter219.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter219.TabIndex = 76
        Me.SpecialCharacter219.TabStop = False
        Me.SpecialCharacter219.UseVisualStyleBackColor = True
        '
        'SpecialCharacter218
        '
        Me.SpecialCharacter218.Location = New System.Drawing.Point(797, 31)
        Me.SpecialCharacter218.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter218.Name = "SpecialCharacter218"
        Me.SpecialCharacter218.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter218.TabIndex = 75
        Me.SpecialCharacter218.TabStop = False
        Me.SpecialCharacter218.UseVisualStyleBackColor = True
        '
        'SpecialCharacter217
        '
        Me.SpecialCharacter217.Location = New System.Drawing.Point(766, 31)
        Me.SpecialCharacter217.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter217.Name = "SpecialCharacter217"
        Me.SpecialCharacter217.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter217.TabIndex = 74
        Me.SpecialCharacter217.TabStop = False
        Me.SpecialCharacter217.UseVisualStyleBackColor = True
        '
        'SpecialCharacter252
        '
        Me.SpecialCharacter252.Location = New System.Drawing.Point(859, 4)
        Me.SpecialCharacter252.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter252.Name = "SpecialCharacter252"
        Me.SpecialCharacter252.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter252.TabIndex = 73
        Me.SpecialCharacter252.TabStop = False
        Me.SpecialCharacter252.UseVisualStyleBackColor = True
        '
        'SpecialCharacter251
        '
        Me.SpecialCharacter251.Location = New System.Drawing.Point(828, 4)
        Me.SpecialCharacter251.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter251.Name = "SpecialCharacter251"
        Me.SpecialCharacter251.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter251.TabIndex = 72
        Me.SpecialCharacter251.TabStop = False
        Me.SpecialCharacter251.UseVisualStyleBackColor = True
        '
        'SpecialCharacter250
        '
        Me.SpecialCharacter250.Location = New System.Drawing.Point(797, 4)
        Me.SpecialCharacter250.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter250.Name = "SpecialCharacter250"
        Me.SpecialCharacter250.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter250.TabIndex = 71
        Me.SpecialCharacter250.TabStop = False
        Me.SpecialCharacter250.UseVisualStyleBackColor = True
        '
        'SpecialCharacter249
        '
        Me.SpecialCharacter249.Location = New System.Drawing.Point(766, 4)
        Me.SpecialCharacter249.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter249.Name = "SpecialCharacter249"
        Me.SpecialCharacter249.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter249.TabIndex = 70
        Me.SpecialCharacter249.TabStop = False
        Me.SpecialCharacter249.UseVisualStyleBackColor = True
        '
        'SpecialCharacter214
        '
        Me.SpecialCharacter214.Location = New System.Drawing.Point(719, 31)
        Me.SpecialCharacter214.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter214.Name = "SpecialCharacter214"
        Me.SpecialCharacter214.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter214.TabIndex = 69
        Me.SpecialCharacter214.TabStop = False
        Me.SpecialCharacter214.UseVisualStyleBackColor = True
        '
        'SpecialCharacter213
        '
        Me.SpecialCharacter213.Location = New System.Drawing.Point(688, 31)
        Me.SpecialCharacter213.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter213.Name = "SpecialCharacter213"
        Me.SpecialCharacter213.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter213.TabIndex = 68
        Me.SpecialCharacter213.TabStop = False
        Me.SpecialCharacter213.UseVisualStyleBackColor = True
        '
        'SpecialCharacter212
        '
        Me.SpecialCharacter212.Location = New System.Drawing.Point(657, 31)
        Me.SpecialCharacter212.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter212.Name = "SpecialCharacter212"
        Me.SpecialCharacter212.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter212.TabIndex = 67
        Me.SpecialCharacter212.TabStop = False
        Me.SpecialCharacter212.UseVisualStyleBackColor = True
        '
        'SpecialCharacter211
        '
        Me.SpecialCharacter211.Location = New System.Drawing.Point(626, 31)
        Me.SpecialCharacter211.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter211.Name = "SpecialCharacter211"
        Me.SpecialCharacter211.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter211.TabIndex = 66
        Me.SpecialCharacter211.TabStop = False
        Me.SpecialCharacter211.UseVisualStyleBackColor = True
        '
        'SpecialCharacter210
        '
        Me.SpecialCharacter210.Location = New System.Drawing.Point(595, 31)
        Me.SpecialCharacter210.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter210.Name = "SpecialCharacter210"
        Me.SpecialCharacter210.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter210.TabIndex = 65
        Me.SpecialCharacter210.TabStop = False
        Me.SpecialCharacter210.UseVisualStyleBackColor = True
        '
        'SpecialCharacter246
        '
        Me.SpecialCharacter246.Location = New System.Drawing.Point(719, 4)
        Me.SpecialCharacter246.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter246.Name = "SpecialCharacter246"
        Me.SpecialCharacter246.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter246.TabIndex = 63
        Me.SpecialCharacter246.TabStop = False
        Me.SpecialCharacter246.UseVisualStyleBackColor = True
        '
        'SpecialCharacter245
        '
        Me.SpecialCharacter245.Location = New System.Drawing.Point(688, 4)
        Me.SpecialCharacter245.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter245.Name = "SpecialCharacter245"
        Me.SpecialCharacter245.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter245.TabIndex = 62
        Me.SpecialCharacter245.TabStop = False
        Me.SpecialCharacter245.UseVisualStyleBackColor = True
        '
        'SpecialCharacter244
        '
        Me.SpecialCharacter244.Location = New System.Drawing.Point(657, 4)
        Me.SpecialCharacter244.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter244.Name = "SpecialCharacter244"
        Me.SpecialCharacter244.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter244.TabIndex = 61
        Me.SpecialCharacter244.TabStop = False
        Me.SpecialCharacter244.UseVisualStyleBackColor = True
        '
        'SpecialCharacter243
        '
        Me.SpecialCharacter243.Location = New System.Drawing.Point(626, 4)
        Me.SpecialCharacter243.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter243.Name = "SpecialCharacter243"
        Me.SpecialCharacter243.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter243.TabIndex = 60
        Me.SpecialCharacter243.TabStop = False
        Me.SpecialCharacter243.UseVisualStyleBackColor = True
        '
        'SpecialCharacter242
        '
        Me.SpecialCharacter242.Location = New System.Drawing.Point(595, 4)
        Me.SpecialCharacter242.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter242.Name = "SpecialCharacter242"
        Me.SpecialCharacter242.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter242.TabIndex = 59
        Me.SpecialCharacter242.TabStop = False
        Me.SpecialCharacter242.UseVisualStyleBackColor = True
        '
        'SpecialCharacter207
        '
        Me.SpecialCharacter207.Location = New System.Drawing.Point(552, 31)
        Me.SpecialCharacter207.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter207.Name = "SpecialCharacter207"
        Me.SpecialCharacter207.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter207.TabIndex = 56
        Me.SpecialCharacter207.TabStop = False
        Me.SpecialCharacter207.UseVisualStyleBackColor = True
        '
        'SpecialCharacter206
        '
        Me.SpecialCharacter206.Location = New System.Drawing.Point(521, 31)
        Me.SpecialCharacter206.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter206.Name = "SpecialCharacter206"
        Me.SpecialCharacter206.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter206.TabIndex = 55
        Me.SpecialCharacter206.TabStop = False
        Me.SpecialCharacter206.UseVisualStyleBackColor = True
        '
        'SpecialCharacter205
        '
        Me.SpecialCharacter205.Location = New System.Drawing.Point(490, 31)
        Me.SpecialCharacter205.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter205.Name = "SpecialCharacter205"
        Me.SpecialCharacter205.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter205.TabIndex = 54
        Me.SpecialCharacter205.TabStop = False
        Me.SpecialCharacter205.UseVisualStyleBackColor = True
        '
        'SpecialCharacter204
        '
        Me.SpecialCharacter204.Location = New System.Drawing.Point(459, 31)
        Me.SpecialCharacter204.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter204.Name = "SpecialCharacter204"
        Me.SpecialCharacter204.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter204.TabIndex = 53
        Me.SpecialCharacter204.TabStop = False
        Me.SpecialCharacter204.UseVisualStyleBackColor = True
        '
        'SpecialCharacter239
        '
        Me.SpecialCharacter239.Location = New System.Drawing.Point(552, 4)
        Me.SpecialCharacter239.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter239.Name = "SpecialCharacter239"
        Me.SpecialCharacter239.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter239.TabIndex = 50
        Me.SpecialCharacter239.TabStop = False
        Me.SpecialCharacter239.UseVisualStyleBackColor = True
        '
        'SpecialCharacter238
        '
        Me.SpecialCharacter238.Location = New System.Drawing.Point(521, 4)
        Me.SpecialCharacter238.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter238.Name = "SpecialCharacter238"
        Me.SpecialCharacter238.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter238.TabIndex = 49
        Me.SpecialCharacter238.TabStop = False
        Me.SpecialCharacter238.UseVisualStyleBackColor = True
        '
        'SpecialCharacter237
        '
        Me.SpecialCharacter237.Location = New System.Drawing.Point(490, 4)
        Me.SpecialCharacter237.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter237.Name = "SpecialCharacter237"
        Me.SpecialCharacter237.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter237.TabIndex = 48
        Me.SpecialCharacter237.TabStop = False
        Me.SpecialCharacter237.UseVisualStyleBackColor = True
        '
        'SpecialCharacter236
        '
        Me.SpecialCharacter236.Location = New System.Drawing.Point(459, 4)
        Me.SpecialCharacter236.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter236.Name = "SpecialCharacter236"
        Me.SpecialCharacter236.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter236.TabIndex = 47
        Me.SpecialCharacter236.TabStop = False
        Me.SpecialCharacter236.UseVisualStyleBackColor = True
        '
        'SpecialCharacter203
        '
        Me.SpecialCharacter203.Location = New System.Drawing.Point(413, 31)
        Me.SpecialCharacter203.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter203.Name = "SpecialCharacter203"
        Me.SpecialCharacter203.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter203.TabIndex = 44
        Me.SpecialCharacter203.TabStop = False
        Me.SpecialCharacter203.UseVisualStyleBackColor = True
        '
        'SpecialCharacter202
        '
        Me.SpecialCharacter202.Location = New System.Drawing.Point(382, 31)
        Me.SpecialCharacter202.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter202.Name = "SpecialCharacter202"
        Me.SpecialCharacter202.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter202.TabIndex = 43
        Me.SpecialCharacter202.TabStop = False
        Me.SpecialCharacter202.UseVisualStyleBackColor = True
        '
        'SpecialCharacter201
        '
        Me.SpecialCharacter201.Location = New System.Drawing.Point(351, 31)
        Me.SpecialCharacter201.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter201.Name = "SpecialCharacter201"
        Me.SpecialCharacter201.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter201.TabIndex = 42
        Me.SpecialCharacter201.TabStop = False
        Me.SpecialCharacter201.UseVisualStyleBackColor = True
        '
        'SpecialCharacter200
        '
        Me.SpecialCharacter200.Location = New System.Drawing.Point(320, 31)
        Me.SpecialCharacter200.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter200.Name = "SpecialCharacter200"
        Me.SpecialCharacter200.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter200.TabIndex = 41
        Me.SpecialCharacter200.TabStop = False
        Me.SpecialCharacter200.UseVisualStyleBackColor = True
        '
        'SpecialCharacter235
        '
        Me.SpecialCharacter235.Location = New System.Drawing.Point(413, 4)
        Me.SpecialCharacter235.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter235.Name = "SpecialCharacter235"
        Me.SpecialCharacter235.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter235.TabIndex = 38
        Me.SpecialCharacter235.TabStop = False
        Me.SpecialCharacter235.UseVisualStyleBackColor = True
        '
        'SpecialCharacter234
        '
        Me.SpecialCharacter234.Location = New System.Drawing.Point(382, 4)
        Me.SpecialCharacter234.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter234.Name = "SpecialCharacter234"
        Me.SpecialCharacter234.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter234.TabIndex = 37
        Me.SpecialCharacter234.TabStop = False
        Me.SpecialCharacter234.UseVisualStyleBackColor = True
        '
        'SpecialCharacter233
        '
        Me.SpecialCharacter233.Location = New System.Drawing.Point(351, 4)
        Me.SpecialCharacter233.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter233.Name = "SpecialCharacter233"
        Me.SpecialCharacter233.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter233.TabIndex = 36
        Me.SpecialCharacter233.TabStop = False
        Me.SpecialCharacter233.UseVisualStyleBackColor = True
        '
        'SpecialCharacter232
        '
        Me.SpecialCharacter232.Location = New System.Drawing.Point(320, 4)
        Me.SpecialCharacter232.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter232.Name = "SpecialCharacter232"
        Me.SpecialCharacter232.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter232.TabIndex = 35
        Me.SpecialCharacter232.TabStop = False
        Me.SpecialCharacter232.UseVisualStyleBackColor = True
        '
        'SpecialCharacter197
        '
        Me.SpecialCharacter197.Location = New System.Drawing.Point(278, 31)
        Me.SpecialCharacter197.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter197.Name = "SpecialCharacter197"
        Me.SpecialCharacter197.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter197.TabIndex = 34
        Me.SpecialCharacter197.TabStop = False
        Me.SpecialCharacter197.UseVisualStyleBackColor = True
        '
        'SpecialCharacter196
        '
        Me.SpecialCharacter196.Location = New System.Drawing.Point(247, 31)
        Me.SpecialCharacter196.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter196.Name = "SpecialCharacter196"
        Me.SpecialCharacter196.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter196.TabIndex = 33
        Me.SpecialCharacter196.TabStop = False
        Me.SpecialCharacter196.UseVisualStyleBackColor = True
        '
        'SpecialCharacter195
        '
        Me.SpecialCharacter195.Location = New System.Drawing.Point(216, 31)
        Me.SpecialCharacter195.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter195.Name = "SpecialCharacter195"
        Me.SpecialCharacter195.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter195.TabIndex = 32
        Me.SpecialCharacter195.TabStop = False
        Me.SpecialCharacter195.UseVisualStyleBackColor = True
        '
        'SpecialCharacter194
        '
        Me.SpecialCharacter194.Location = New System.Drawing.Point(185, 31)
        Me.SpecialCharacter194.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter194.Name = "SpecialCharacter194"
        Me.SpecialCharacter194.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter194.TabIndex = 31
        Me.SpecialCharacter194.TabStop = False
        Me.SpecialCharacter194.UseVisualStyleBackColor = True
        '
        'SpecialCharacter193
        '
        Me.SpecialCharacter193.Location = New System.Drawing.Point(154, 31)
        Me.SpecialCharacter193.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter193.Name = "SpecialCharacter193"
        Me.SpecialCharacter193.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter193.TabIndex = 30
        Me.SpecialCharacter193.TabStop = False
        Me.SpecialCharacter193.UseVisualStyleBackColor = True
        '
        'SpecialCharacter192
        '
        Me.SpecialCharacter192.Location = New System.Drawing.Point(123, 31)
        Me.SpecialCharacter192.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter192.Name = "SpecialCharacter192"
        Me.SpecialCharacter192.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter192.TabIndex = 29
        Me.SpecialCharacter192.TabStop = False
        Me.SpecialCharacter192.UseVisualStyleBackColor = True
        '
        'SpecialCharacter229
        '
        Me.SpecialCharacter229.Location = New System.Drawing.Point(278, 4)
        Me.SpecialCharacter229.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter229.Name = "SpecialCharacter229"
        Me.SpecialCharacter229.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter229.TabIndex = 28
        Me.SpecialCharacter229.TabStop = False
        Me.SpecialCharacter229.UseVisualStyleBackColor = True
        '
        'SpecialCharacter228
        '
        Me.SpecialCharacter228.Location = New System.Drawing.Point(247, 4)
        Me.SpecialCharacter228.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter228.Name = "SpecialCharacter228"
        Me.SpecialCharacter228.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter228.TabIndex = 27
        Me.SpecialCharacter228.TabStop = False
        Me.SpecialCharacter228.UseVisualStyleBackColor = True
        '
        'SpecialCharacter227
        '
        Me.SpecialCharacter227.Location = New System.Drawing.Point(216, 4)
        Me.SpecialCharacter227.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter227.Name = "SpecialCharacter227"
        Me.SpecialCharacter227.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter227.TabIndex = 26
        Me.SpecialCharacter227.TabStop = False
        Me.SpecialCharacter227.UseVisualStyleBackColor = True
        '
        'SpecialCharacter226
        '
        Me.SpecialCharacter226.Location = New System.Drawing.Point(185, 4)
        Me.SpecialCharacter226.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter226.Name = "SpecialCharacter226"
        Me.SpecialCharacter226.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter226.TabIndex = 25
        Me.SpecialCharacter226.TabStop = False
        Me.SpecialCharacter226.UseVisualStyleBackColor = True
        '
        'SpecialCharacter225
        '
        Me.SpecialCharacter225.Location = New System.Drawing.Point(154, 4)
        Me.SpecialCharacter225.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter225.Name = "SpecialCharacter225"
        Me.SpecialCharacter225.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter225.TabIndex = 24
        Me.SpecialCharacter225.TabStop = False
        Me.SpecialCharacter225.UseVisualStyleBackColor = True
        '
        'SpecialCharacter224
        '
        Me.SpecialCharacter224.Location = New System.Drawing.Point(123, 4)
        Me.SpecialCharacter224.Margin = New System.Windows.Forms.Padding(2)
        Me.SpecialCharacter224.Name = "SpecialCharacter224"
        Me.SpecialCharacter224.Size = New System.Drawing.Size(31, 25)
        Me.SpecialCharacter224.TabIndex = 23
        Me.SpecialCharacter224.TabStop = False
        Me.SpecialCharacter224.UseVisualStyleBackColor = True
        '
        'TabColor
        '
        Me.TabColor.BackColor = System.Drawing.Color.Transparent
        Me.TabColor.Controls.Add(Me.updownBlue)
        Me.TabColor.Controls.Add(Me.updownGreen)
        Me.TabColor.Controls.Add(Me.updownRed)
        Me.TabColor.Controls.Add(Me.lblRGBColor)
        Me.TabColor.Controls.Add(Me.btnFontColor)
        Me.TabColor.Controls.Add(Me.Label11)
        Me.TabColor.Controls.Add(Me.Label12)
        Me.TabColor.Controls.Add(Me.Label13)
        Me.TabColor.Controls.Add(Me.lblBlue)
        Me.TabColor.Controls.Add(Me.lblGreen)
        Me.TabColor.Controls.Add(Me.lblRed)
        Me.TabColor.Controls.Add(Me.btnInsertRGBCode)
        Me.TabColor.Controls.Add(Me.PictureBox13)
        Me.TabColor.Controls.Add(Me.PictureBox14)
        Me.TabColor.Controls.Add(Me.PictureBox15)
        Me.TabColor.Controls.Add(Me.PictureBox16)
        Me.TabColor.Controls.Add(Me.PictureBox17)
        Me.TabColor.Controls.Add(Me.PictureBox18)
        Me.TabColor.Controls.Add(Me.PictureBox49)
        Me.TabColor.Controls.Add(Me.PictureBox37)
        Me.TabColor.Controls.Add(Me.PictureBox38)
        Me.TabColor.Controls.Add(Me.PictureBox39)
        Me.TabColor.Controls.Add(Me.PictureBox40)
        Me.TabColor.Controls.Add(Me.PictureBox41)
        Me.TabColor.Controls.Add(Me.PictureBox42)
        Me.TabColor.Controls.Add(Me.PictureBox43)
        Me.TabColor.Controls.Add(Me.PictureBox44)
        Me.TabColor.Controls.Add(Me.PictureBox45)
        Me.TabColor.Controls.Add(Me.PictureBox46)
        Me.TabColor.Controls.Add(Me.PictureBox47)
        Me.TabColor.Controls.Add(Me.PictureBox48)
        Me.TabColor.Controls.Add(Me.PictureBox25)
        Me.TabColor.Controls.Add(Me.PictureBox26)
        Me.TabColor.Controls.Add(Me.PictureBox27)
        Me.TabColor.Controls.Add(Me.PictureBox28)
        Me.TabColor.Controls.Add(Me.PictureBox29)
        Me.TabColor.Controls.Add(Me.PictureBox30)
        Me.TabColor.Controls.Add(Me.PictureBox31)
        Me.TabColor.Controls.Add(Me.PictureBox32)
        Me.TabColor.Controls.Add(Me.PictureBox33)
        Me.TabColor.Controls.Add(Me.PictureBox34)
        Me.TabColor.Controls.Add(Me.PictureBox35)
        Me.TabColor.Controls.Add(Me.PictureBox36)
        Me.TabColor.Controls.Add(Me.PictureBox19)
        Me.TabColor.Controls.Add(Me.PictureBox20)
        Me.TabColor.Controls.Add(Me.PictureBox21)
        Me.TabColor.Controls.Add(Me.PictureBox22)
        Me.TabColor.Controls.Add(Me.PictureBox23)
        Me.TabColor.Controls.Add(Me.PictureBox24)
        Me.TabColor.Controls.Add(Me.PictureBox7)
        Me.TabColor.Controls.Add(Me.PictureBox8)
        Me.TabColor.Controls.Add(Me.PictureBox9)
        Me.TabColor.Controls.Add(Me.PictureBox10)
        Me.TabColor.Controls.Add(Me.PictureBox11)
        Me.TabColor.Controls.Add(Me.PictureBox12)
        Me.TabColor.Controls.Add(Me.PictureBox6)
        Me.TabColor.Controls.Add(Me.PictureBox5)
        Me.TabColor.Controls.Add(Me.PictureBox4)
        Me.TabColor.Controls.Add(Me.PictureBox3)
        Me.TabColor.Controls.Add(Me.PictureBox2)
        Me.TabColor.Controls.Add(Me.PictureBox1)
        Me.TabColor.Location = New System.Drawing.Point(4, 22)
        Me.TabColor.Name = "TabColor"
        Me.TabColor.Size = New System.Drawing.Size(896, 91)
        Me.TabColor.TabIndex = 4
        Me.TabColor.Text = "RGB Color"
        '
        'updownBlue
        '
        Me.updownBlue.Location = New System.Drawing.Point(537, 65)
        Me.updownBlue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updownBlue.Name = "updownBlue"
        Me.updownBlue.Size = New System.Drawing.Size(57, 20)
        Me.updownBlue.TabIndex = 90
        '
        'updownGreen
        '
        Me.updownGreen.Location = New System.Drawing.Point(537, 41)
        Me.updownGreen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updownGreen.Name = "updownGreen"
        Me.updownGreen.Size = New System.Drawing.Size(57, 20)
        Me.updownGreen.TabIndex = 89
        '
        'updownRed
        '
        Me.updownRed.Location = New System.Drawing.Point(537, 17)
        Me.updownRed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updownRed.Name = "updownRed"
        Me.updownRed.Size = New System.Drawing.Size(57, 20)
        Me.updownRed.TabIndex = 88
        '
        'lblRGBColor
        '
        Me.lblRGBColor.AutoSize = True
        Me.lblRGBColor.Location = New System.Drawing.Point(648, 5)
        Me.lblRGBColor.Name = "lblRGBColor"
        Me.lblRGBColor.Size = New System.Drawing.Size(58, 13)
        Me.lblRGBColor.TabIndex = 173
        Me.lblRGBColor.Text = "#000000"
        '
        'btnFontColor
        '
        Me.btnFontColor.Location = New System.Drawing.Point(807, 11)
        Me.btnFontColor.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFontColor.Name = "btnFontColor"
        Me.btnFontColor.Size = New System.Drawing.Size(80, 77)
        Me.btnFontColor.TabIndex = 92
        Me.btnFontColor.Text = "Insert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Font" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        Me.btnFontColor.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(483, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 165
        Me.Label11.Text = "Blue"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(483, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 164
        Me.Label12.Text = "Green"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(483, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 163
        Me.Label13.Text = "Red"
        '
        'lblBlue
        '
        Me.lblBlue.AutoSize = True
        Me.lblBlue.Location = New System.Drawing.Point(610, 63)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(21, 13)
        Me.lblBlue.TabIndex = 161
        Me.lblBlue.Text = "00"
        '
        'lblGreen
        '
        Me.lblGreen.AutoSize = True
        Me.lblGreen.Location = New System.Drawing.Point(610, 41)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(21, 13)
        Me.lblGreen.TabIndex = 159
        Me.lblGreen.Text = "00"
        '
        'lblRed
        '
        Me.lblRed.AutoSize = True
        Me.lblRed.Location = New System.Drawing.Point(610, 19)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(21, 13)
        Me.lblRed.TabIndex = 158
        Me.lblRed.Text = "00"
        '
        'btnInsertRGBCode
        '
        Me.btnInsertRGBCode.Location = New System.Drawing.Point(724, 11)
        Me.btnInsertRGBCode.Margin = New System.Windows.Forms.Padding(2)
        Me.btnInsertRGBCode.Name = "btnInsertRGBCode"
        Me.btnInsertRGBCode.Size = New System.Drawing.Size(80, 77)
        Me.btnInsertRGBCode.TabIndex = 91
        Me.btnInsertRGBCode.Text = "Insert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RGB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.btnInsertRGBCode.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Location = New System.Drawing.Point(146, 16)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 171
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Location = New System.Drawing.Point(129, 16)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 170
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Lime
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Location = New System.Drawing.Point(111, 16)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabIndex = 169
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Location = New System.Drawing.Point(93, 16)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabIndex = 168
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Green
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Location = New System.Drawing.Point(75, 16)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabIndex = 167
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox18.Location = New System.Drawing.Point(57, 16)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabIndex = 166
        Me.PictureBox18.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Black
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox49.ErrorImage = Nothing
        Me.PictureBox49.Location = New System.Drawing.Point(650, 21)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(66, 65)
        Me.PictureBox49.TabIndex = 152
        Me.PictureBox49.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.White
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Location = New System.Drawing.Point(377, 16)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox37.TabIndex = 151
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox38.Location = New System.Drawing.Point(360, 16)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox38.TabIndex = 150
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Silver
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Location = New System.Drawing.Point(342, 16)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox39.TabIndex = 149
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Gray
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Location = New System.Drawing.Point(324, 16)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox40.TabIndex = 148
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Location = New System.Drawing.Point(306, 16)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox41.TabIndex = 147
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Black
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Location = New System.Drawing.Point(288, 16)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox42.TabIndex = 146
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Location = New System.Drawing.Point(261, 16)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox43.TabIndex = 145
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox44.Location = New System.Drawing.Point(244, 16)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox44.TabIndex = 144
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Red
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox45.Location = New System.Drawing.Point(226, 16)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox45.TabIndex = 143
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Location = New System.Drawing.Point(208, 16)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox46.TabIndex = 142
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.Maroon
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Location = New System.Drawing.Point(190, 16)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox47.TabIndex = 141
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox48.Location = New System.Drawing.Point(172, 16)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox48.TabIndex = 140
        Me.PictureBox48.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Location = New System.Drawing.Point(261, 32)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.TabIndex = 139
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Location = New System.Drawing.Point(244, 32)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.TabIndex = 138
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Location = New System.Drawing.Point(226, 32)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.TabIndex = 137
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Location = New System.Drawing.Point(208, 32)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.TabIndex = 136
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Location = New System.Drawing.Point(190, 32)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.TabIndex = 135
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Location = New System.Drawing.Point(172, 32)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.TabIndex = 134
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Location = New System.Drawing.Point(261, 48)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.TabIndex = 133
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Location = New System.Drawing.Point(244, 48)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.TabIndex = 132
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox33.Location = New System.Drawing.Point(226, 48)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.TabIndex = 131
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Location = New System.Drawing.Point(208, 48)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.TabIndex = 130
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Olive
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox35.Location = New System.Drawing.Point(190, 48)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.TabIndex = 129
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Location = New System.Drawing.Point(172, 48)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox36.TabIndex = 128
        Me.PictureBox36.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox19.Location = New System.Drawing.Point(146, 32)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabIndex = 121
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox20.Location = New System.Drawing.Point(129, 32)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.TabIndex = 120
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Cyan
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox21.Location = New System.Drawing.Point(111, 32)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabIndex = 119
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Location = New System.Drawing.Point(93, 32)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox22.TabIndex = 118
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Teal
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox23.Location = New System.Drawing.Point(75, 32)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox23.TabIndex = 117
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Location = New System.Drawing.Point(57, 32)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabIndex = 116
        Me.PictureBox24.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(146, 48)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 115
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(129, 48)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 114
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Blue
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(111, 48)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 113
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(93, 48)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 112
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Navy
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Location = New System.Drawing.Point(75, 48)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 111
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(57, 48)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 110
        Me.PictureBox12.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(146, 64)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabIndex = 109
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(129, 64)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 108
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(111, 64)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 107
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(93, 64)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 106
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Purple
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(75, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 105
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(57, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 104
        Me.PictureBox1.TabStop = False
        '
        'TabOptions
        '
        Me.TabOptions.BackColor = System.Drawing.Color.Transparent
        Me.TabOptions.Controls.Add(Me.Label8)
        Me.TabOptions.Controls.Add(Me.Label7)
        Me.TabOptions.Controls.Add(Me.EditorFontTahoma)
        Me.TabOptions.Controls.Add(Me.EditorFontTimesNewRoman)
        Me.TabOptions.Controls.Add(Me.EditorFontVerdana)
        Me.TabOptions.Controls.Add(Me.EditorFontArial)
        Me.TabOptions.Controls.Add(Me.EditorFontSize)
        Me.TabOptions.Location = New System.Drawing.Point(4, 22)
        Me.TabOptions.Name = "TabOptions"
        Me.TabOptions.Size = New System.Drawing.Size(896, 91)
        Me.TabOptions.TabIndex = 15
        Me.TabOptions.Text = "Editor Options"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(235, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Editor Font Size:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Editor Font:"
        '
        'EditorFontTahoma
        '
        Me.EditorFontTahoma.AutoSize = True
        Me.EditorFontTahoma.Location = New System.Drawing.Point(87, 66)
        Me.EditorFontTahoma.Name = "EditorFontTahoma"
        Me.EditorFontTahoma.Size = New System.Drawing.Size(71, 17)
        Me.EditorFontTahoma.TabIndex = 96
        Me.EditorFontTahoma.Text = "Tahoma"
        Me.EditorFontTahoma.UseVisualStyleBackColor = True
        '
        'EditorFontTimesNewRoman
        '
        Me.EditorFontTimesNewRoman.AutoSize = True
        Me.EditorFontTimesNewRoman.Location = New System.Drawing.Point(87, 48)
        Me.EditorFontTimesNewRoman.Name = "EditorFontTimesNewRoman"
        Me.EditorFontTimesNewRoman.Size = New System.Drawing.Size(131, 17)
        Me.EditorFontTimesNewRoman.TabIndex = 95
        Me.EditorFontTimesNewRoman.Text = "Times New Roman"
        Me.EditorFontTimesNewRoman.UseVisualStyleBackColor = True
        '
        'EditorFontVerdana
        '
        Me.EditorFontVerdana.AutoSize = True
        Me.EditorFontVerdana.Location = New System.Drawing.Point(87, 30)
        Me.EditorFontVerdana.Name = "EditorFontVerdana"
        Me.EditorFontVerdana.Size = New System.Drawing.Size(73, 17)
        Me.EditorFontVerdana.TabIndex = 94
        Me.EditorFontVerdana.Text = "Verdana"
        Me.EditorFontVerdana.UseVisualStyleBackColor = True
        '
        'EditorFontArial
        '
        Me.EditorFontArial.AutoSize = True
        Me.EditorFontArial.Location = New System.Drawing.Point(87, 12)
        Me.EditorFontArial.Name = "EditorFontArial"
        Me.EditorFontArial.Size = New System.Drawing.Size(51, 17)
        Me.EditorFontArial.TabIndex = 93
        Me.EditorFontArial.Text = "Arial"
        Me.EditorFontArial.UseVisualStyleBackColor = True
        '
        'EditorFontSize
        '
        Me.EditorFontSize.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorFontSize.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EditorFontSize.Location = New System.Drawing.Point(342, 12)
        Me.EditorFontSize.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.EditorFontSize.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.EditorFontSize.Name = "EditorFontSize"
        Me.EditorFontSize.Size = New System.Drawing.Size(50, 23)
        Me.EditorFontSize.TabIndex = 97
        Me.EditorFontSize.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TabAbout
        '
        Me.TabAbout.BackColor = System.Drawing.Color.Transparent
        Me.TabAbout.Controls.Add(Me.PictureBox50)
        Me.TabAbout.Controls.Add(Me.Label14)
        Me.TabAbout.Location = New System.Drawing.Point(4, 22)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Size = New System.Drawing.Size(896, 91)
        Me.TabAbout.TabIndex = 12
        Me.TabAbout.Text = "About"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = My.Resources.Resources.html
        Me.PictureBox50.Location = New System.Drawing.Point(8, 9)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(76, 76)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 21
        Me.PictureBox50.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(95, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 65)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Mr. K's HTML Editor 2010" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 1.1 (Freeware)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "October 12, 2010" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by" & _
            " Karl Kessler"
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(235, 151)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "TabPage8"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(235, 151)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "TabPage11"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 123)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(857, 555)
        Me.TextBox1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(904, 682)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Mr. K's HTML Editor 2010 - untitled.html"
        Me.TabControl2.ResumeLayout(False)
        Me.TabFile.ResumeLayout(False)
        Me.TabFile.PerformLayout()
        Me.TabEdit.ResumeLayout(False)
        Me.TabEdit.PerformLayout()
        Me.TabImages.ResumeLayout(False)
        Me.TabImages.PerformLayout()
        CType(Me.updownVSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownHSpace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabLinks.ResumeLayout(False)
        Me.TabLinks.PerformLayout()
        Me.TabLists.ResumeLayout(False)
        Me.TabTable.ResumeLayout(False)
        Me.TabTable.PerformLayout()
        CType(Me.updownColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownTableSpacing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownTablePadding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownTableWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownTableColumns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownTableRows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabBreaks.ResumeLayout(False)
        Me.TabCharacters.ResumeLayout(False)
        Me.TabColor.ResumeLayout(False)
        Me.TabColor.PerformLayout()
        CType(Me.updownBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabOptions.ResumeLayout(False)
        Me.TabOptions.PerformLayout()
        CType(Me.EditorFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
