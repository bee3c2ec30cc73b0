' Nested controls of Form1 that turn the user's choices into wiki or styled markup and type it
' into whatever window is in the foreground. Each click handler builds a string, puts it on the
' clipboard and sends Ctrl+V through Form1.KeyEvent. ExButton first sends Ctrl+C and polls the
' clipboard to fetch the selected text it wraps. The handlers read the combo boxes, check boxes
' and the color strings mojiiro, haikeiiro and wakuiro through Form1's default instance, and the
' three color buttons write those strings. The icon picture boxes build their pasted code from the
' number stored in their Tag.
Partial Public Class Form1
    ''' <summary>
    ''' Convert button: copies the target window's selection, wraps it in the markup chosen in 書式一覧
    ''' and pastes the result back into that window.
    ''' </summary>
    Class ExButton
        Inherits Button
        Public Sub New()
            ' With Selectable off, a click does not move keyboard focus onto the button; every
            ' Button subclass here does the same.
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        ''' <summary>
        ''' With nothing chosen in 書式一覧 the click does nothing. Indexes 0 to 11 each produce markup,
        ''' and any other index leaves henkan empty.
        ''' </summary>
        Private Sub ExButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

            If Form1.書式一覧.SelectedIndex = -1 Then

            Else

                Dim henkan As String = ""


                ' Clearing first lets the poll below tell freshly copied text apart from whatever
                ' was on the clipboard before.
                Clipboard.Clear()
                Const VK_CONTROL As Short = &H11S

                Const VK_C As Short = &H43S
                'Ctrlキーを押す
                KeyEvent(VK_CONTROL, 0)
                KeyEvent(VK_C, 0)
                KeyEvent(VK_C, 1)
                ' Ctrl goes down first and up last, so the target sees C while Ctrl is held. The
                ' paste below uses the same order.
                KeyEvent(VK_CONTROL, 1)

                Dim zanntei As String = ""

                ' Up to 11 tries 100 ms apart, about 1.1 seconds in all, with DoEvents keeping the
                ' form responsive meanwhile. The loop exits on the first non-empty text. If none
                ' arrives, zanntei stays empty and the markup is built around nothing.
                For attempt As Integer = 0 To 10
                    System.Threading.Thread.Sleep(100)
                    My.Application.DoEvents()
                    If Clipboard.ContainsText() Then
                        zanntei = Clipboard.GetText
                    End If

                    If Not (zanntei = "") Then

                        Exit For

                    Else

                    End If
                Next attempt

                ' Indexes 1 to 11 wrap the text in fixed markup. With zanntei "abc", index 1 gives
                ' two quote marks on each side of abc, index 2 gives "= abc =" and index 3 gives
                ' "=== abc ===".
                If Form1.書式一覧.SelectedIndex = 1 Then
                    henkan = """""" & zanntei & """"""
                End If
                If Form1.書式一覧.SelectedIndex = 2 Then
                    henkan = "= " & zanntei & " ="
                End If
                If Form1.書式一覧.SelectedIndex = 3 Then
                    henkan = "=== " & zanntei & " ==="
                End If
                If Form1.書式一覧.SelectedIndex = 4 Then
                    henkan = "==== " & zanntei & " ===="
                End If
                If Form1.書式一覧.SelectedIndex = 5 Then
                    henkan = "===== " & zanntei & " ====="
                End If
                If Form1.書式一覧.SelectedIndex = 6 Then
                    henkan = "====== " & zanntei & " ======"
                End If

                If Form1.書式一覧.SelectedIndex = 7 Then
                    henkan = "{{{" & zanntei & "}}}"
                End If
                If Form1.書式一覧.SelectedIndex = 8 Then
                    ' Indexes 8 and 9 put the text on its own line between the braces, and 8 also
                    ' adds a colon after the opening braces.
                    henkan = "{{{:" + vbCrLf & zanntei & vbCrLf & "}}}"
                End If
                If Form1.書式一覧.SelectedIndex = 9 Then
                    henkan = "{{{" + vbCrLf & zanntei & vbCrLf & "}}}"
                End If


                If Form1.書式一覧.SelectedIndex = 10 Then
                    ' Index 10 gives "[abc]" and index 11 gives "[[img(abc)]]", so the copied text
                    ' serves as the link or image address.
                    henkan = "[" & zanntei & "]"
                End If
                If Form1.書式一覧.SelectedIndex = 11 Then
                    henkan = "[[img(" & zanntei & ")]]"
                End If

                ' Index 0 builds a table cell from the style controls. Each cc_ part is a CSS
                ' declaration ending in ";", or empty when its control has no selection, so unset
                ' options drop out of the style.
                If Form1.書式一覧.SelectedIndex = 0 Then

                    Dim cc_mojiiro As String
                    Dim cc_slant As String
                    Dim cc_bold As String
                    Dim cc_font As String
                    Dim cc_size As String
                    Dim cc_wakus As String
                    Dim cc_wakutaka As String
                    Dim cc_wakuhaba As String
                    Dim cc_yokoi As String
                    Dim cc_tateti As String

                    cc_mojiiro = ""
                    ' ExButton2 resets the preview to black before its dialog opens, so the text
                    ' color is emitted only after a color was picked there.
                    If Not (Form1.PictureBox1.BackColor.Name = "Black") Then
                        cc_mojiiro = "color:" & Form1.mojiiro & ";"
                    End If


                    cc_slant = ""
                    If Form1.斜体.Checked = True Then
                        cc_slant = "font-style:italic;"
                    End If

                    cc_bold = ""
                    If Form1.文字太さ.SelectedIndex = -1 Then
                    Else
                        cc_bold = "font-weight:" & Form1.文字太さ.Text & ";"
                    End If


                    ' The selected item's Text is copied into the style as it is, for example
                    ' "font-family:Arial;".
                    cc_font = ""
                    If Form1.フォント名.SelectedIndex = -1 Then
                    Else
                        cc_font = "font-family:" & Form1.フォント名.Text & ";"
                    End If
                    cc_size = ""
                    If Form1.文字サイズ.SelectedIndex = -1 Then

                    Else
                        ' The chosen size is used for both font-size and line-height, so 12 gives
                        ' "font-size:12pt;line-height:12pt;".
                        cc_size = "font-size:" + Form1.文字サイズ.Text + "pt;line-height:" + Form1.文字サイズ.Text + "pt;"
                    End If

                    cc_wakus = ""

                    ' A border needs 枠位置 at 1 to 5 plus a choice in both 枠太さ and 枠種類. Index 0 or a
                    ' missing choice leaves no border. With 枠位置 2, type solid, width 2 and wakuiro
                    ' #FF0000 this gives "border-bottom: solid 2px #FF0000;".
                    If Form1.枠位置.SelectedIndex = 1 Then
                        If Not (Form1.枠太さ.SelectedIndex = -1) Then
                            If Not (Form1.枠種類.SelectedIndex = -1) Then
                                cc_wakus = "border-top: " & Form1.枠種類.Text & " " & Form1.枠太さ.Text & "px " & Form1.wakuiro & ";"
                            End If
                        End If
                    End If
                    If Form1.枠位置.SelectedIndex = 2 Then
                        If Not (Form1.枠太さ.SelectedIndex = -1) Then
                            If Not (Form1.枠種類.SelectedIndex = -1) Then
                                cc_wakus = "border-bottom: " & Form1.枠種類.Text & " " & Form1.枠太さ.Text & "px " & Form1.wakuiro & ";"
                            End If
                        End If
                    End If
                    If Form1.枠位置.SelectedIndex = 3 Then
                        If Not (Form1.枠太さ.SelectedIndex = -1) Then
                            If Not (Form1.枠種類.SelectedIndex = -1) Then
                                cc_wakus = "border-left: " & Form1.枠種類.Text & " " & Form1.枠太さ.Text & "px " & Form1.wakuiro & ";"
                            End If
                        End If
                    End If
                    If Form1.枠位置.SelectedIndex = 4 Then
                        If Not (Form1.枠太さ.SelectedIndex = -1) Then
                            If Not (Form1.枠種類.SelectedIndex = -1) Then
                                cc_wakus = "border-right: " & Form1.枠種類.Text & " " & Form1.枠太さ.Text & "px " & Form1.wakuiro & ";"
                            End If
                        End If
                    End If

                    If Form1.枠位置.SelectedIndex = 5 Then
                        If Not (Form1.枠太さ.SelectedIndex = -1) Then
                            If Not (Form1.枠種類.SelectedIndex = -1) Then
                                cc_wakus = "border: " & Form1.枠種類.Text & " " & Form1.枠太さ.Text & "px " & Form1.wakuiro & ";"
                            End If
                        End If
                    End If

                    cc_wakuhaba = ""
                    ' The width is left out only while the box still shows its own name as text.
                    ' Any other text is written into the style unchecked.
                    If Form1.枠幅px.Text = "枠幅px" Then

                    Else
                        cc_wakuhaba = "width:" + Form1.枠幅px.Text + "px;"

                    End If

                    cc_wakutaka = ""
                    If Form1.枠高px.Text = "枠高px" Then

                    Else
                        cc_wakutaka = "height:" + Form1.枠高px.Text + "px;"

                    End If
                    cc_yokoi = ""
                    ' 0 is center, 1 left and 2 right. No selection adds nothing.
                    If Form1.文横位置.SelectedIndex = 0 Then
                        cc_yokoi = "text-align:center;"
                    End If
                    If Form1.文横位置.SelectedIndex = 1 Then
                        cc_yokoi = "text-align:left;"
                    End If
                    If Form1.文横位置.SelectedIndex = 2 Then
                        cc_yokoi = "text-align:right;"
                    End If

                    cc_tateti = ""
                    ' The same pattern for the vertical position: 0 middle, 1 top and 2 bottom.
                    If Form1.文縦位置.SelectedIndex = 0 Then
                        cc_tateti = "vertical-align:middle;"
                    End If
                    If Form1.文縦位置.SelectedIndex = 1 Then
                        cc_tateti = "vertical-align:top;"
                    End If
                    If Form1.文縦位置.SelectedIndex = 2 Then
                        cc_tateti = "vertical-align:bottom;"
                    End If
                    If Not (Form1.文縦位置.SelectedIndex = -1) Then


                    End If

                    ' The background color follows "||<", the style sits in single quotes, then
                    ' the text. With haikeiiro #FFFFFF, only italic set and text abc, the result
                    ' is ||<#FFFFFF'" style='font-style:italic;'``abc||. Height is written before
                    ' width.
                    henkan = "||<" + Form1.haikeiiro + "'"" style='" + cc_mojiiro + cc_slant + cc_bold + cc_font + cc_size + cc_wakus + cc_wakutaka + cc_wakuhaba + cc_yokoi + cc_tateti + "'``" & zanntei & "||"
                End If

                ' True keeps the text on the clipboard after this program exits. Ctrl+V then goes
                ' to the same foreground window that received Ctrl+C.
                Clipboard.SetDataObject(henkan, True)

                Const VK_V As Short = &H56S
                'Ctrlキーを押す
                KeyEvent(VK_CONTROL, 0)
                KeyEvent(VK_V, 0)
                KeyEvent(VK_V, 1)
                KeyEvent(VK_CONTROL, 1)
            End If

        End Sub
    End Class
    ''' <summary>
    ''' Text color button: fills mojiiro and the PictureBox1 preview from the color dialog.
    ''' </summary>
    Public Class ExButton2
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        Private Sub ExButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
            ' The value is cleared before the dialog, so Cancel leaves it empty instead of keeping
            ' the previous color, and the preview goes back to black, which the style builder reads as
            ' no color.
            Form1.mojiiro = ""
            Form1.PictureBox1.BackColor = Color.Black

            If Form1.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Form1.PictureBox1.BackColor = Form1.ColorDialog1.Color

                Dim pickedColor As Color

                Dim colorName As String

                pickedColor = Form1.PictureBox1.BackColor
                colorName = pickedColor.Name

                ' Name is either a known color's name such as "Red" or eight hex digits of ARGB,
                ' alpha first. A known name goes through FromHtml and is formatted as #RRGGBB, so
                ' "Red" becomes #FF0000. An ARGB name such as "ff336699" loses its first two
                ' characters and becomes #336699.
                If Not (Mid(colorName, 1, 2) = "ff") Then
                    Dim myCol As Color = System.Drawing.ColorTranslator.FromHtml(pickedColor.Name)
                    Form1.mojiiro = String.Format("#{0:X2}{1:X2}{2:X2}", myCol.R, myCol.G, myCol.B)
                End If
                If Mid(colorName, 1, 2) = "ff" Then
                    Form1.mojiiro = "#" & Mid(colorName, 3, 8)
                End If
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Background color: goes into haikeiiro, previewed in PictureBox3, with the same conversion as
    ''' ExButton2.
    ''' </summary>
    Public Class ExButton3
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        Private Sub ExButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

            ' Unlike ExButton2, the preview is not reset here. After Cancel, PictureBox3 still
            ' shows the old color while haikeiiro is empty, and the cell then starts with "||<'".
            Form1.haikeiiro = ""
            If Form1.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Form1.PictureBox3.BackColor = Form1.ColorDialog1.Color

                Dim pickedColor As Color

                Dim colorName As String

                pickedColor = Form1.PictureBox3.BackColor
                colorName = pickedColor.Name

                If Not (Mid(colorName, 1, 2) = "ff") Then
                    Dim myCol As Color = System.Drawing.ColorTranslator.FromHtml(pickedColor.Name)
                    Form1.haikeiiro = String.Format("#{0:X2}{1:X2}{2:X2}", myCol.R, myCol.G, myCol.B)
                End If
                If Mid(colorName, 1, 2) = "ff" Then
                    Form1.haikeiiro = "#" & Mid(colorName, 3, 8)
                End If
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Border color: goes into wakuiro, previewed in PictureBox2, with the same conversion as
    ''' ExButton2.
    ''' </summary>
    Public Class ExButton4
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        Private Sub ExButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

            ' After Cancel wakuiro is empty, so a border is written with no color, for example
            ' "border: solid 2px ;".
            Form1.wakuiro = ""
            If Form1.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Form1.PictureBox2.BackColor = Form1.ColorDialog1.Color

                Dim pickedColor As Color

                Dim colorName As String

                pickedColor = Form1.PictureBox2.BackColor
                colorName = pickedColor.Name

                If Not (Mid(colorName, 1, 2) = "ff") Then
                    Dim myCol As Color = System.Drawing.ColorTranslator.FromHtml(pickedColor.Name)
                    Form1.wakuiro = String.Format("#{0:X2}{1:X2}{2:X2}", myCol.R, myCol.G, myCol.B)

                End If
                If Mid(colorName, 1, 2) = "ff" Then
                    Form1.wakuiro = "#" & Mid(colorName, 3, 8)

                End If
            End If

            ' This runs whether or not the dialog was confirmed. It gives the border controls the
            ' same red and the size and alignment controls the same blue as the border combo box
            ' clicks in Form1.
            Form1.枠種類.ForeColor = Color.Red
            Form1.枠太さ.ForeColor = Color.Red
            Form1.枠位置.ForeColor = Color.Red
            Form1.枠幅px.ForeColor = Color.Blue
            Form1.枠高px.ForeColor = Color.Blue
            Form1.文横位置.ForeColor = Color.Blue
            Form1.文縦位置.ForeColor = Color.Blue
        End Sub
    End Class
    ''' <summary>
    ''' A non-selectable button with no event handlers of its own.
    ''' </summary>
    Public Class Exconbo1
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub

    End Class
    ''' <summary>
    ''' Pastes one fixed bracketed image link. It is the same text an exPictureBox with Tag 1 pastes
    ''' when auコメント is off.
    ''' </summary>
    Public Class ExButton100
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        Private Sub ExButton100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

            Dim henkan As String = "[http://i.yimg.jp/images/mail/emoji/15/ew_icon_a1.gif]"


            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
        End Sub
    End Class
    ''' <summary>
    ''' Icon cell on the first icon tab. Form1_Load sets its Tag to its number, and that number
    ''' picks the code it pastes.
    ''' </summary>
    Public Class exPictureBox
        Inherits PictureBox


        Public Sub New()

        End Sub
        Private Sub exPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

            ' With Tag 12 this gives a bracketed link ending in a12.gif. When auコメント is checked,
            ' the short form {{a12}} replaces it.
            Dim henkan As String = "[http://i.yimg.jp/images/mail/emoji/15/ew_icon_a" & CStr(Me.Tag) & ".gif]"

            If Form1.auコメント.Checked = True Then
                henkan = "{{a" & CStr(Me.Tag) & "}}"

            End If

            ' The code is pasted into the foreground window with the same Ctrl+V sequence that
            ' ExButton uses.
            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
        End Sub

        Private Sub exPictureBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover

        End Sub

        Private Sub exPictureBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave


        End Sub
    End Class
    ''' <summary>
    ''' Same as exPictureBox with prefix d and check box dコメント. Form1_Load gives these cells Tags 1
    ''' to 200 and 1000 to 1099.
    ''' </summary>
    Public Class exdocomo
        Inherits PictureBox


        Public Sub New()

        End Sub
        Private Sub exdocomo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

            Dim henkan As String = "[http://i.yimg.jp/images/mail/emoji/15/ew_icon_d" & CStr(Me.Tag) & ".gif]"

            If Form1.dコメント.Checked = True Then
                henkan = "{{d" & CStr(Me.Tag) & "}}"

            End If

            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
        End Sub


    End Class
    ''' <summary>
    ''' Same pattern with prefix s and check box sコメント. Form1_Load gives these cells Tags 1 to 500.
    ''' </summary>
    Public Class exsoftbank
        Inherits PictureBox


        Public Sub New()

        End Sub
        Private Sub exsoftbank_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

            Dim henkan As String = "[http://i.yimg.jp/images/mail/emoji/15/ew_icon_s" & CStr(Me.Tag) & ".gif]"

            If Form1.sコメント.Checked = True Then
                henkan = "{{s" & CStr(Me.Tag) & "}}"

            End If


            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
        End Sub


    End Class

    ''' <summary>
    ''' Same pattern with prefix w and check box wコメント. Form1_Load gives these cells Tags 1 to 210.
    ''' </summary>
    Public Class exwillcom
        Inherits PictureBox


        Public Sub New()

        End Sub
        Private Sub exwillcom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

            Dim henkan As String = "[http://i.yimg.jp/images/mail/emoji/15/ew_icon_w" & CStr(Me.Tag) & ".gif]"

            If Form1.wコメント.Checked = True Then
                henkan = "{{w" & CStr(Me.Tag) & "}}"

            End If
            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
        End Sub


    End Class
    ''' <summary>
    ''' Image button: pastes an attached-image tag for the number in 画像枚数, then counts that number
    ''' up.
    ''' </summary>
    Public Class ExButton5
        Inherits Button
        Public Sub New()
            Me.SetStyle(ControlStyles.Selectable, False)
        End Sub
        Private Sub ExButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

            Dim suuzi As String = ""
            suuzi = Form1.画像枚数.Text

            Dim ichi As String = ""
            ' Index 0 or no selection adds no position. With 画像枚数 "3" and index 1, the result is
            ' [[attached(3,center)]].
            If Form1.画像位置.SelectedIndex = 0 Then
                ichi = ""
            End If
            If Form1.画像位置.SelectedIndex = 1 Then
                ichi = ",center"
            End If
            If Form1.画像位置.SelectedIndex = 2 Then
                ichi = ",right"
            End If

            Dim henkan As String = "[[attached(" & suuzi & ichi & ")]]"

            Clipboard.SetDataObject(henkan, True)

            Const VK_CONTROL As Short = &H11S
            Const VK_V As Short = &H56S
            'Ctrlキーを押す
            KeyEvent(VK_CONTROL, 0)
            KeyEvent(VK_V, 0)
            KeyEvent(VK_V, 1)
            KeyEvent(VK_CONTROL, 1)
            ' The count goes up after the paste, so the next click inserts the next image.
            ' A count that is empty or no number is left as it is.
            If IsNumeric(Form1.画像枚数.Text) Then Form1.画像枚数.Text = CInt(Form1.画像枚数.Text) + 1

        End Sub
    End Class

End Class
