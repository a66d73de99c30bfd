' Declares the fields of a Windows Forms window: buttons, tab pages, labels, picture boxes, radio
' buttons, a numeric up-down, check boxes, a tool tip and an open-file dialog, plus a few private
' string, integer and boolean fields. The DesignerGenerated attribute marks this partial class as
' the part that the Windows Forms designer maintains. Every control field is declared WithEvents,
' so handlers in Form1 can attach to their events with Handles clauses. Declaring a field creates
' no control; each one stays Nothing until something assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface and not WithEvents; it holds Nothing until a container is
    ''' assigned, so any code that disposes through it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' One ToolTip component can supply hover text for many controls through SetToolTip, so a
    ''' single field can serve the whole form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' An OpenFileDialog is shown modally with ShowDialog, and the chosen path is read from its
    ''' FileName property only after the dialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents btnFileOpen As System.Windows.Forms.Button
    Friend WithEvents btnFileSave As System.Windows.Forms.Button
    Friend WithEvents btnFileNew As System.Windows.Forms.Button
    Friend WithEvents TabBreaks As System.Windows.Forms.TabPage
    Friend WithEvents TabLists As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents btnParagraphIndent As System.Windows.Forms.Button
    Friend WithEvents btnParagraphLeft As System.Windows.Forms.Button
    Friend WithEvents btnParagraphCenter As System.Windows.Forms.Button
    Friend WithEvents btnParagraphRight As System.Windows.Forms.Button
    Friend WithEvents btnSubscript As System.Windows.Forms.Button
    Friend WithEvents btnSuperscript As System.Windows.Forms.Button
    Friend WithEvents btnUnderline As System.Windows.Forms.Button
    Friend WithEvents btnItalic As System.Windows.Forms.Button
    Friend WithEvents btnBold As System.Windows.Forms.Button
    Friend WithEvents btnEditCut As System.Windows.Forms.Button
    Friend WithEvents btnEditCopy As System.Windows.Forms.Button
    Friend WithEvents btnEditPaste As System.Windows.Forms.Button
    Friend WithEvents btnBreak4 As System.Windows.Forms.Button
    Friend WithEvents btnBreak3 As System.Windows.Forms.Button
    Friend WithEvents btnBreak2 As System.Windows.Forms.Button
    Friend WithEvents btnBreak1 As System.Windows.Forms.Button
    Friend WithEvents btnListItem As System.Windows.Forms.Button
    Friend WithEvents btnListSquare As System.Windows.Forms.Button
    Friend WithEvents btnListCircle As System.Windows.Forms.Button
    Friend WithEvents btnListBullet As System.Windows.Forms.Button
    Friend WithEvents btnListAlphabetLowercase As System.Windows.Forms.Button
    Friend WithEvents btnListAlphabetUppercase As System.Windows.Forms.Button
    Friend WithEvents btnListRomanLowercase As System.Windows.Forms.Button
    Friend WithEvents btnListRomanUppercase As System.Windows.Forms.Button
    Friend WithEvents btnListNumbers As System.Windows.Forms.Button
    Friend WithEvents TabColor As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblBlue As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
    Friend WithEvents lblRed As System.Windows.Forms.Label
    Friend WithEvents btnInsertRGBCode As System.Windows.Forms.Button
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSpace1 As System.Windows.Forms.Button
    Friend WithEvents btnSpace5 As System.Windows.Forms.Button
    Friend WithEvents TabFile As System.Windows.Forms.TabPage
    Friend WithEvents TabOptions As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share a parent container exclude each other, so if these four sit
    ''' together, checking one unchecks the others.
    ''' </summary>
    Friend WithEvents EditorFontTahoma As System.Windows.Forms.RadioButton
    Friend WithEvents EditorFontTimesNewRoman As System.Windows.Forms.RadioButton
    Friend WithEvents EditorFontVerdana As System.Windows.Forms.RadioButton
    Friend WithEvents EditorFontArial As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A NumericUpDown holds its Value as a Decimal clamped between its Minimum and Maximum, so
    ''' using it where a Single or Integer size is expected needs a conversion.
    ''' </summary>
    Friend WithEvents EditorFontSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnParagraphWidth As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents btnParagraphJustified As System.Windows.Forms.Button
    ''' <summary>
    ''' These check boxes have independent Checked states, unlike the radio buttons above, so any
    ''' combination of the three can be on at once.
    ''' </summary>
    Friend WithEvents chkParagraphIncludeFontSize As System.Windows.Forms.CheckBox
    Friend WithEvents chkParagraphIncludeFontColor As System.Windows.Forms.CheckBox
    Friend WithEvents chkParagraphIncludeBold As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike the controls above, these fields are Private and not WithEvents, so only code inside
    ''' Form1 can read or change them. The String fields start as Nothing, not as an empty string.
    ''' </summary>
    Private starttag As String
    Private endtag As String
    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Private response As Integer
    Private ShellPath As String
    Private HTMLFileName As String
    Private searchfor As String
    ''' <summary>
    ''' A Boolean field starts as False, so a new form begins with this flag cleared.
    ''' </summary>
    Private dirty As Boolean

End Class
