Imports System.Reflection
Imports System.Windows.Forms
Imports HTML_Editor_2010
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a user would: each button is clicked on its own tab, and each modal dialog is
''' answered from a timer that gives up after five seconds.
''' </summary>
Public Module Editor

    ''' <summary>The one dialog watch that may run; a new watch stops it.</summary>
    Private watch As Timer

    ''' <summary>How many dialogs the current watch cancelled after its first.</summary>
    Public Strays As Integer

    ''' <summary>Opens an editor whose unexpected dialogs are cancelled.</summary>
    Public Function OpenEditor() As Form1
        WhenDialogOpens(Sub(dialog) dialog.DialogResult = DialogResult.Cancel)
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Selects the tab that holds the control, then clicks it.</summary>
    Public Sub Click(form As Form1, control As Control)
        Dim page As Control = control.Parent
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        form.TabControl2.SelectedTab = DirectCast(page, TabPage)
        If TypeOf control Is Button Then
            DirectCast(control, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>
    ''' Runs the action on the first modal form other than an editor that opens, and cancels any
    ''' later one, for five seconds.
    ''' </summary>
    Public Sub WhenDialogOpens(action As Action(Of Form))
        watch?.Stop()
        Dim ticks As Integer = 0
        Dim answered As Form = Nothing
        Strays = 0
        Dim timer As New Timer With {.Interval = 100}
        watch = timer
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                For Each open As Form In Application.OpenForms
                    If Not TypeOf open Is Form1 AndAlso open.Visible AndAlso open IsNot answered Then
                        If answered Is Nothing Then
                            answered = open
                            action(open)
                        Else
                            Strays += 1
                            open.DialogResult = DialogResult.Cancel
                        End If
                        Exit For
                    End If
                Next
                If ticks > 50 Then timer.Stop()
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next message box; the array returned receives its text.</summary>
    Public Function Answer(result As DialogResult) As String()
        Dim seen(0) As String
        WhenDialogOpens(Sub(box)
                            seen(0) = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                            box.DialogResult = result
                        End Sub)
        Return seen
    End Function

    ''' <summary>Types the path into the next file dialog's name box and presses Open or Save.</summary>
    Public Sub ChooseFile(path As String)
        WhenDialogOpens(Sub(dialog)
                            Dim all = AllControls(dialog)
                            all.OfType(Of ComboBox)().ElementAt(1).Text = path
                            all.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                        End Sub)
    End Sub

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Module
