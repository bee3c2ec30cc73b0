<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.枠高px = New System.Windows.Forms.ComboBox
        Me.枠幅px = New System.Windows.Forms.ComboBox
        Me.文縦位置 = New System.Windows.Forms.ComboBox
        Me.文横位置 = New System.Windows.Forms.ComboBox
        Me.枠太さ = New System.Windows.Forms.ComboBox
        Me.枠位置 = New System.Windows.Forms.ComboBox
        Me.枠種類 = New System.Windows.Forms.ComboBox
        Me.斜体 = New System.Windows.Forms.CheckBox
        Me.文字太さ = New System.Windows.Forms.ComboBox
        Me.文字サイズ = New System.Windows.Forms.ComboBox
        Me.フォント名 = New System.Windows.Forms.ComboBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.画像位置 = New System.Windows.Forms.ComboBox
        Me.画像枚数 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.auコメント = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.dコメント = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.sコメント = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.wコメント = New System.Windows.Forms.CheckBox
        Me.書式一覧 = New System.Windows.Forms.ComboBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Button6 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(3, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 94)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.枠高px)
        Me.TabPage1.Controls.Add(Me.枠幅px)
        Me.TabPage1.Controls.Add(Me.文縦位置)
        Me.TabPage1.Controls.Add(Me.文横位置)
        Me.TabPage1.Controls.Add(Me.枠太さ)
        Me.TabPage1.Controls.Add(Me.枠位置)
        Me.TabPage1.Controls.Add(Me.枠種類)
        Me.TabPage1.Controls.Add(Me.斜体)
        Me.TabPage1.Controls.Add(Me.文字太さ)
        Me.TabPage1.Controls.Add(Me.文字サイズ)
        Me.TabPage1.Controls.Add(Me.フォント名)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(452, 68)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '枠高px
        '
        Me.枠高px.FormattingEnabled = True
        Me.枠高px.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300", "350", "400", "450", "500", "550"})
        Me.枠高px.Location = New System.Drawing.Point(171, 42)
        Me.枠高px.Name = "枠高px"
        Me.枠高px.Size = New System.Drawing.Size(65, 20)
        Me.枠高px.TabIndex = 18
        Me.枠高px.Text = "枠高px"
        '
        '枠幅px
        '
        Me.枠幅px.FormattingEnabled = True
        Me.枠幅px.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300", "350", "400", "450", "500", "550"})
        Me.枠幅px.Location = New System.Drawing.Point(93, 42)
        Me.枠幅px.Name = "枠幅px"
        Me.枠幅px.Size = New System.Drawing.Size(71, 20)
        Me.枠幅px.TabIndex = 17
        Me.枠幅px.Text = "枠幅px"
        '
        '文縦位置
        '
        Me.文縦位置.FormattingEnabled = True
        Me.文縦位置.Items.AddRange(New Object() {"中央", "上詰め", "下詰め"})
        Me.文縦位置.Location = New System.Drawing.Point(311, 44)
        Me.文縦位置.Name = "文縦位置"
        Me.文縦位置.Size = New System.Drawing.Size(68, 20)
        Me.文縦位置.TabIndex = 16
        Me.文縦位置.Text = "文縦位置"
        '
        '文横位置
        '
        Me.文横位置.FormattingEnabled = True
        Me.文横位置.Items.AddRange(New Object() {"中央", "左寄せ", "右寄せ"})
        Me.文横位置.Location = New System.Drawing.Point(239, 44)
        Me.文横位置.Name = "文横位置"
        Me.文横位置.Size = New System.Drawing.Size(66, 20)
        Me.文横位置.TabIndex = 13
        Me.文横位置.Text = "文横位置"
        '
        '枠太さ
        '
        Me.枠太さ.FormattingEnabled = True
        Me.枠太さ.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.枠太さ.Location = New System.Drawing.Point(235, 23)
        Me.枠太さ.Name = "枠太さ"
        Me.枠太さ.Size = New System.Drawing.Size(70, 20)
        Me.枠太さ.TabIndex = 12
        Me.枠太さ.Text = "枠太さ"
        '
        '枠位置
        '
        Me.枠位置.FormattingEnabled = True
        Me.枠位置.Items.AddRange(New Object() {"なし", "上側", "下側", "左側", "右側", "全周"})
        Me.枠位置.Location = New System.Drawing.Point(165, 23)
        Me.枠位置.Name = "枠位置"
        Me.枠位置.Size = New System.Drawing.Size(71, 20)
        Me.枠位置.TabIndex = 11
        Me.枠位置.Text = "枠位置"
        '
        '枠種類
        '
        Me.枠種類.FormattingEnabled = True
        Me.枠種類.Items.AddRange(New Object() {"dotted", "outset", "inset", "ridge", "groove", "dashed", "double", "solid"})
        Me.枠種類.Location = New System.Drawing.Point(93, 23)
        Me.枠種類.Name = "枠種類"
        Me.枠種類.Size = New System.Drawing.Size(71, 20)
        Me.枠種類.TabIndex = 10
        Me.枠種類.Text = "枠種類"
        '
        '斜体
        '
        Me.斜体.AutoSize = True
        Me.斜体.Location = New System.Drawing.Point(311, 5)
        Me.斜体.Name = "斜体"
        Me.斜体.Size = New System.Drawing.Size(48, 16)
        Me.斜体.TabIndex = 9
        Me.斜体.Text = "斜体"
        Me.斜体.UseVisualStyleBackColor = True
        '
        '文字太さ
        '
        Me.文字太さ.FormattingEnabled = True
        Me.文字太さ.Items.AddRange(New Object() {"900", "800", "700", "600", "500", "400"})
        Me.文字太さ.Location = New System.Drawing.Point(235, 3)
        Me.文字太さ.Name = "文字太さ"
        Me.文字太さ.Size = New System.Drawing.Size(70, 20)
        Me.文字太さ.TabIndex = 8
        Me.文字太さ.Text = "太さ"
        '
        '文字サイズ
        '
        Me.文字サイズ.FormattingEnabled = True
        Me.文字サイズ.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24", "28", "32", "64"})
        Me.文字サイズ.Location = New System.Drawing.Point(170, 3)
        Me.文字サイズ.Name = "文字サイズ"
        Me.文字サイズ.Size = New System.Drawing.Size(66, 20)
        Me.文字サイズ.TabIndex = 7
        Me.文字サイズ.Text = "サイズ"
        '
        'フォント名
        '
        Me.フォント名.FormattingEnabled = True
        Me.フォント名.Items.AddRange(New Object() {"ＭＳ ゴシック", "ＭＳ 明朝", "HGP創英角ﾎﾟｯﾌﾟ体", "HG創英角ﾎﾟｯﾌﾟ体", "HG丸ｺﾞｼｯｸM-PRO"})
        Me.フォント名.Location = New System.Drawing.Point(93, 3)
        Me.フォント名.Name = "フォント名"
        Me.フォント名.Size = New System.Drawing.Size(71, 20)
        Me.フォント名.TabIndex = 6
        Me.フォント名.Text = "フォント名"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(52, 42)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 20)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(52, 23)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 20)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(52, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 20)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.画像位置)
        Me.TabPage2.Controls.Add(Me.画像枚数)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(452, 68)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '画像位置
        '
        Me.画像位置.FormattingEnabled = True
        Me.画像位置.Items.AddRange(New Object() {"左寄せ", "中央", "右寄せ"})
        Me.画像位置.Location = New System.Drawing.Point(99, 3)
        Me.画像位置.Name = "画像位置"
        Me.画像位置.Size = New System.Drawing.Size(68, 20)
        Me.画像位置.TabIndex = 1
        Me.画像位置.Text = "指定なし"
        '
        '画像枚数
        '
        Me.画像枚数.Location = New System.Drawing.Point(52, 3)
        Me.画像枚数.Name = "画像枚数"
        Me.画像枚数.Size = New System.Drawing.Size(29, 19)
        Me.画像枚数.TabIndex = 0
        Me.画像枚数.Text = "1"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(40, 40)
        Me.TabPage3.Controls.Add(Me.auコメント)
        Me.TabPage3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(452, 68)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'auコメント
        '
        Me.auコメント.AutoSize = True
        Me.auコメント.Location = New System.Drawing.Point(6, 3)
        Me.auコメント.Name = "auコメント"
        Me.auコメント.Size = New System.Drawing.Size(57, 16)
        Me.auコメント.TabIndex = 0
        Me.auコメント.Text = "コメント"
        Me.auコメント.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.dコメント)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(452, 68)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'dコメント
        '
        Me.dコメント.AutoSize = True
        Me.dコメント.Location = New System.Drawing.Point(6, 3)
        Me.dコメント.Name = "dコメント"
        Me.dコメント.Size = New System.Drawing.Size(57, 16)
        Me.dコメント.TabIndex = 0
        Me.dコメント.Text = "コメント"
        Me.dコメント.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.sコメント)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(452, 68)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'sコメント
        '
        Me.sコメント.AutoSize = True
        Me.sコメント.Location = New System.Drawing.Point(6, 3)
        Me.sコメント.Name = "sコメント"
        Me.sコメント.Size = New System.Drawing.Size(57, 16)
        Me.sコメント.TabIndex = 0
        Me.sコメント.Text = "コメント"
        Me.sコメント.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.wコメント)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(452, 68)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'wコメント
        '
        Me.wコメント.AutoSize = True
        Me.wコメント.Location = New System.Drawing.Point(6, 3)
        Me.wコメント.Name = "wコメント"
        Me.wコメント.Size = New System.Drawing.Size(57, 16)
        Me.wコメント.TabIndex = 0
        Me.wコメント.Text = "コメント"
        Me.wコメント.UseVisualStyleBackColor = True
        '
        '書式一覧
        '
        Me.書式一覧.FormattingEnabled = True
        Me.書式一覧.Items.AddRange(New Object() {"スタイルシート", "太字", "見出し１", "見出し２", "見出し３", "見出し４", "見出し５", "引用１", "引用２", "引用３", "リンク１", "リンク２"})
        Me.書式一覧.Location = New System.Drawing.Point(7, 2)
        Me.書式一覧.Name = "書式一覧"
        Me.書式一覧.Size = New System.Drawing.Size(70, 20)
        Me.書式一覧.TabIndex = 2
        Me.書式一覧.Text = "書式一覧"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(382, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(69, 19)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "webヘルプ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 126)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.書式一覧)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents 書式一覧 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents フォント名 As System.Windows.Forms.ComboBox
    Friend WithEvents 文字サイズ As System.Windows.Forms.ComboBox
    Friend WithEvents 文字太さ As System.Windows.Forms.ComboBox
    Friend WithEvents 枠位置 As System.Windows.Forms.ComboBox
    Friend WithEvents 枠種類 As System.Windows.Forms.ComboBox
    Friend WithEvents 斜体 As System.Windows.Forms.CheckBox
    Friend WithEvents 文横位置 As System.Windows.Forms.ComboBox
    Friend WithEvents 枠太さ As System.Windows.Forms.ComboBox
    Friend WithEvents 文縦位置 As System.Windows.Forms.ComboBox
    Friend WithEvents 枠幅px As System.Windows.Forms.ComboBox
    Friend WithEvents 枠高px As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents auコメント As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents dコメント As System.Windows.Forms.CheckBox
    Friend WithEvents sコメント As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents wコメント As System.Windows.Forms.CheckBox
    Friend WithEvents 画像位置 As System.Windows.Forms.ComboBox
    Friend WithEvents 画像枚数 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
