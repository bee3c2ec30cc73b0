''' <summary>
''' Builds the main form through Palette.Main and, inside the Ui callback, checks its title, tab
''' captions, button captions, how many icon controls each carrier tab holds, and the placement and
''' image of one au icon.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTabsButtonsAndIconGrids()
        Dim form = Palette.Main()
        Ui(Sub()
               Assert.Equal("Ｙブログwiki2.1B", form.Text)
               Assert.Equal({"wiki1", "wiki2", "au", "docomo", "softbank", "willcom"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
               ' The captions are gathered as Form1.ExButton controls on the form first, then
               ' plain buttons on TabPage1, then TabPage2, so the expected array must follow that
               ' order.
               Dim buttons = form.Controls.OfType(Of Form1.ExButton).Select(Function(b) b.Text) _
                   .Concat(form.TabPage1.Controls.OfType(Of Button).Select(Function(b) b.Text)) _
                   .Concat(form.TabPage2.Controls.OfType(Of Button).Select(Function(b) b.Text))
               Assert.Equal({"変換", "文字色", "背景", "枠色", "画像"}, buttons.ToArray())
               Assert.Equal(610, form.TabPage3.Controls.OfType(Of Form1.exPictureBox).Count())
               Dim docomo = form.TabPage4.Controls.OfType(Of Form1.exdocomo).ToList()
               Assert.Equal(300, docomo.Count)
               ' The docomo list item at index 200 holds Tag 1000, so Tag values there do not
               ' match list positions.
               Assert.Equal(1000, docomo(200).Tag)
               Assert.Equal(500, form.TabPage5.Controls.OfType(Of Form1.exsoftbank).Count())
               Assert.Equal(210, form.TabPage6.Controls.OfType(Of Form1.exwillcom).Count())
               ' Single throws unless exactly one au icon has Tag 22.
               Dim au22 = form.TabPage3.Controls.OfType(Of Form1.exPictureBox).Single(Function(p) p.Tag = 22)
               Assert.Equal(New Point(0, 40), au22.Location)
               Assert.NotNull(au22.Image)
           End Sub)
    End Sub
End Class
