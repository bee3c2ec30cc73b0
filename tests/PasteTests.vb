''' <summary>
''' Checks the buttons and icons that paste fixed or counted tags into the test editor. Each case
''' runs through Paste, so the asserted text is whatever replaced the selected "abc". Clicks are
''' raised through Click, as a mouse click would raise them.
''' </summary>
Public Class PasteTests
    <Fact>
    Public Sub ImagePastesAttachedTagAndCountsUp()
        Dim form = Palette.Main()
        Dim button = Ui(Function() form.TabPage2.Controls.OfType(Of Form1.ExButton5).Single())
        Assert.Equal("[[attached(3,center)]]", Paste(Sub()
                                                          form.画像枚数.Text = "3"
                                                          form.画像位置.SelectedIndex = 1
                                                          Click(button)
                                                      End Sub))
        ' The count goes from "3" to "4" only after the paste, so the pasted tag still carries 3.
        Assert.Equal("4", Ui(Function() form.画像枚数.Text))

        ' A count that is no number is pasted as it is, and stays.
        Assert.Equal("[[attached(x,center)]]", Paste(Sub()
                                                          ' 画像位置 keeps index 1 from the first paste, so the
                                                          ' suffix stays ",center". "x" fails IsNumeric and is
                                                          ' left as it is.
                                                          form.画像枚数.Text = "x"
                                                          Click(button)
                                                      End Sub))
        Assert.Equal("x", Ui(Function() form.画像枚数.Text))
    End Sub

    <Fact>
    Public Sub IconsPasteTheirLinkOrTheCommentForm()
        Dim form = Palette.Main()
        ' Icons are found by their Tag on each tab. The Tag number goes into both the link and the
        ' short form.
        Dim au5 = Ui(Function() form.TabPage3.Controls.OfType(Of Form1.exPictureBox).Single(Function(p) p.Tag = 5))
        Assert.Equal("[http://i.yimg.jp/images/mail/emoji/15/ew_icon_a5.gif]", Paste(Sub() Click(au5)))
        Try
            Assert.Equal("{{a5}}", Paste(Sub()
                                             form.auコメント.Checked = True
                                             Click(au5)
                                         End Sub))
        Finally
            ' Unchecking in Finally keeps later au clicks on the link form even when the assert
            ' fails.
            Ui(Sub() form.auコメント.Checked = False)
        End Try
        Dim d1000 = Ui(Function() form.TabPage4.Controls.OfType(Of Form1.exdocomo).Single(Function(p) p.Tag = 1000))
        Assert.Equal("{{d1000}}", Paste(Sub()
                                            form.dコメント.Checked = True
                                            Click(d1000)
                                        End Sub))
        Dim s7 = Ui(Function() form.TabPage5.Controls.OfType(Of Form1.exsoftbank).Single(Function(p) p.Tag = 7))
        ' sコメント is never checked, so this icon pastes its link.
        Assert.Equal("[http://i.yimg.jp/images/mail/emoji/15/ew_icon_s7.gif]", Paste(Sub() Click(s7)))
        Dim w9 = Ui(Function() form.TabPage6.Controls.OfType(Of Form1.exwillcom).Single(Function(p) p.Tag = 9))
        Assert.Equal("{{w9}}", Paste(Sub()
                                         form.wコメント.Checked = True
                                         Click(w9)
                                     End Sub))
    End Sub

    <Fact>
    Public Sub ExButton100PastesTheLinkOfAuIcon1()
        ' The button is created here and never placed on a form. Raising Click still pastes its
        ' fixed link.
        Assert.Equal("[http://i.yimg.jp/images/mail/emoji/15/ew_icon_a1.gif]", Paste(Sub() Click(New Form1.ExButton100())))
    End Sub
End Class
