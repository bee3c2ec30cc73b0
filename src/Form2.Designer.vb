<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "使い方" & vbCrLf & _
            "1. エディタで文字を選択します。" & vbCrLf & _
            "2. 書式一覧から書式を選び、変換を押すと、選択した文字が書式で囲まれて貼り付けられます。" & vbCrLf & _
            "   太字 """"abc""""　見出し１ = abc =　見出し２ === abc ===　見出し３ ==== abc ====" & vbCrLf & _
            "   見出し４ ===== abc =====　見出し５ ====== abc ======　引用１ {{{abc}}}　引用２ {{{: abc }}}（改行あり）" & vbCrLf & _
            "   引用３ {{{ abc }}}（改行あり）　リンク１ [abc]　リンク２ [[img(abc)]]" & vbCrLf & _
            "3. スタイルシートは wiki1 タブの文字色・背景・枠色・フォント名・サイズ・太さ・斜体・枠・文字位置から表の一マスを作ります。" & vbCrLf & _
            "4. wiki2 タブの画像は [[attached(n)]] を貼り付け、画像枚数を一つ増やします。" & vbCrLf & _
            "5. au・docomo・softbank・willcom タブの絵文字を押すと画像リンクを貼り付けます。コメントにチェックがあると {{a1}} の形になります。"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 200)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form2"
        Me.Text = "webヘルプ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
