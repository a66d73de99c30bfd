Imports HTML_Editor_2010
Imports Xunit

Public Class FileTabTests

    <Fact>
    Public Sub BoldWrapsTheSelection()
        Dim form As New Form1()
        form.Show()
        form.TextBox1.Text = "say hello now"
        form.TextBox1.Select(4, 5)
        form.btnBold.PerformClick()
        Assert.Equal("say <b>hello</b> now", form.TextBox1.Text)
        form.Dispose()
    End Sub
End Class
