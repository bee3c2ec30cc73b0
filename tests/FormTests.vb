Imports System.Threading

Public Class FormTests
    ''' <summary>Clicks the button and answers the colour dialog that it opens with OK or Cancel.</summary>
    Private Shared Sub AnswerColour(ByVal button As Control, ByVal answer As String)
        Dim form = Palette.Main()
        Ui(Sub() form.ColorDialog1.Color = Color.FromArgb(&H12, &H34, &H56))
        ' BeginInvoke queues the click without waiting, because ShowDialog holds the handler until
        ' the dialog closes. The Ui calls below still run while the dialog's modal loop pumps
        ' messages.
        Dim clicked = form.BeginInvoke(New Action(Sub() Click(button)))
        Dim dialog As Form = Nothing
        Dim until As Date = Now.AddSeconds(10)
        ' Polls every 100 ms for up to 10 seconds for the modal form the click opened.
        Do While dialog Is Nothing AndAlso Now < until
            Thread.Sleep(100)
            dialog = Ui(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal))
        Loop
        Ui(Sub() FindButton(dialog, answer).PerformClick())
        ' EndInvoke returns once the handler has finished, so the asserts after it see the final
        ' values.
        form.EndInvoke(clicked)
    End Sub

    Private Shared Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return child
            Dim found = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ColourButtonsSetTheirValueAndPreview()
        Dim form = Palette.Main()
        Dim page = Ui(Function() form.TabPage1)
        AnswerColour(Ui(Function() page.Controls.OfType(Of Form1.ExButton2).Single()), "OK")
        ' FromArgb(&H12, &H34, &H56) is opaque, so its Name is "ff123456", and dropping "ff" gives
        ' "#123456".
        Assert.Equal("#123456", form.mojiiro)
        Assert.Equal(Color.FromArgb(&H12, &H34, &H56).ToArgb(), Ui(Function() form.PictureBox1.BackColor.ToArgb()))

        AnswerColour(Ui(Function() page.Controls.OfType(Of Form1.ExButton3).Single()), "OK")
        Assert.Equal("#123456", form.haikeiiro)
        Assert.Equal(Color.FromArgb(&H12, &H34, &H56).ToArgb(), Ui(Function() form.PictureBox3.BackColor.ToArgb()))

        ' Setting 枠位置 to black first means the red asserted below can only come from the click.
        ' The highlight runs even after Cancel.
        Ui(Sub() form.枠位置.ForeColor = Color.Black)
        AnswerColour(Ui(Function() page.Controls.OfType(Of Form1.ExButton4).Single()), "Cancel")
        Assert.Equal("", form.wakuiro)
        Assert.Equal({Color.Red, Color.Red, Color.Red, Color.Blue, Color.Blue, Color.Blue, Color.Blue},
                     Ui(Function() {form.枠種類.ForeColor, form.枠太さ.ForeColor, form.枠位置.ForeColor, form.枠幅px.ForeColor, form.枠高px.ForeColor, form.文横位置.ForeColor, form.文縦位置.ForeColor}))
    End Sub

    <Fact>
    Public Sub WebHelpShowsForm2()
        Dim form = Palette.Main()
        Ui(Sub() form.Button6.PerformClick())
        Assert.True(Ui(Function() Application.OpenForms.OfType(Of Form2).Any(Function(f) f.Visible)))
    End Sub

    <Fact>
    Public Sub TimerHandsTheFocusBackToTheEditor()
        Dim form = Palette.Main()
        ' The empty work sends nothing, so Paste waits two seconds. The palette is then brought to
        ' the front and must hand the foreground back to the editor within 400 ms.
        Paste(Sub()
              End Sub)
        Dim editor = GetForegroundWindow()
        Thread.Sleep(300)
        Ui(Sub() SetForegroundWindow(form.Handle))
        Thread.Sleep(400)
        Assert.Equal(editor, GetForegroundWindow())
    End Sub
End Class
