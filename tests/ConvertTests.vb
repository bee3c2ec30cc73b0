''' <summary>
''' Checks the text that the ExButton handler pastes into the test editor for each 書式一覧 entry.
''' Convert sets the entry on the palette's thread and raises Click inside Paste, which selects
''' "abc" in the editor beforehand, so each expected value is the markup built around "abc".
''' </summary>
Public Class ConvertTests
    Private Shared Function Convert(ByVal entry As Integer) As String
        Dim form = Palette.Main()
        Return Paste(Sub()
                         form.書式一覧.SelectedIndex = entry
                         Click(form.Controls.OfType(Of Form1.ExButton).Single())
                     End Sub)
    End Function

    ''' <summary>
    ''' Entry -1 sends no keys, so Paste waits out its two seconds and returns "abc" unchanged.
    ''' Entry 1's doubled quotes make ""abc"".
    ''' </summary>
    <Theory>
    <InlineData(1, """""abc""""")>
    <InlineData(2, "= abc =")>
    <InlineData(6, "====== abc ======")>
    <InlineData(8, "{{{:" & vbCrLf & "abc" & vbCrLf & "}}}")>
    <InlineData(11, "[[img(abc)]]")>
    <InlineData(-1, "abc")>
    Public Sub ConvertWrapsTheSelectionInTheChosenMarkup(ByVal entry As Integer, ByVal expected As String)
        Assert.Equal(expected, Convert(entry))
    End Sub

    <Fact>
    Public Sub StyleSheetBuildsOneCellFromTheWiki1Controls()
        Dim form = Palette.Main()
        Ui(Sub()
               form.haikeiiro = "#FFFFFF"
               form.wakuiro = "#FFFFFF"
               ' A black text preview gives no color declaration, and 枠高px is never set here, so
               ' the expected cell has a width but no height.
               form.PictureBox1.BackColor = Color.Black
               form.斜体.Checked = True
               form.文字太さ.SelectedIndex = 2
               form.フォント名.SelectedIndex = 0
               form.文字サイズ.SelectedIndex = 4
               form.枠位置.SelectedIndex = 5
               form.枠種類.SelectedIndex = 7
               form.枠太さ.SelectedIndex = 1
               form.枠幅px.Text = "100"
               form.文横位置.SelectedIndex = 1
               form.文縦位置.SelectedIndex = 1
           End Sub)
        Assert.Equal("||<#FFFFFF'"" style='font-style:italic;font-weight:700;font-family:ＭＳ ゴシック;font-size:12pt;line-height:12pt;border: solid 2px #FFFFFF;width:100px;text-align:left;vertical-align:top;'``abc||", Convert(0))

        ' A border position without a type gives no border.
        Ui(Sub() form.枠種類.SelectedIndex = -1)
        Assert.Equal("||<#FFFFFF'"" style='font-style:italic;font-weight:700;font-family:ＭＳ ゴシック;font-size:12pt;line-height:12pt;width:100px;text-align:left;vertical-align:top;'``abc||", Convert(0))
    End Sub
End Class
