''' <summary>
''' Floating tool window that inserts markup into another application. It stays on top, answers
''' mouse activation itself and checks the foreground every 100 ms, handing it back to the last
''' other window whenever this form comes to the front, so the key events sent by the nested
''' controls reach that window. Form1_Load creates the action buttons and one 20-pixel icon cell per
''' resource number on the icon tabs, and sets the default background and border colors. The combo
''' boxes, check boxes and 画像枚数 turn Timer1 off while the user works in them. When the list closes
''' or the mouse leaves, they run the same handback once and turn the timer back on. The color
''' strings declared here are read by the nested classes when they build styles.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Colors as "#RRGGBB" strings read by the style builder. mojiiro has no default and is only read
    ''' once PictureBox1 is no longer black.
    ''' </summary>
    Public mojiiro As String
    ''' <summary>
    ''' Background color of the table cell, written right after "||&lt;". It is "#FFFFFF" from
    ''' Form1_Load until ExButton3 changes it, and empty after a cancelled dialog there.
    ''' </summary>
    Public haikeiiro As String
    ''' <summary>
    ''' Border color appended to the border declaration. It has the same white default and the same
    ''' empty-after-Cancel behavior as haikeiiro.
    ''' </summary>
    Public wakuiro As String

    ''' <summary>
    ''' Drives the foreground handback once Form1_Load enables it, and the control handlers below
    ''' pause it. ExButton calls DoEvents while polling the clipboard, so ticks can run in the
    ''' middle of that click.
    ''' </summary>
    Dim WithEvents Timer1 As New Timer
    ''' <summary>
    ''' Win32 calls used by the handback: reading and setting the foreground window, finding the
    ''' thread that owns a window, and joining two threads' input state.
    ''' </summary>
    Private Declare Function GetForegroundWindow Lib "user32.dll" () As IntPtr
    Private Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer
    Private Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    Private Declare Function AttachThreadInput Lib "user32.dll" (ByVal idAttach As Integer, ByVal idAttachTo As Integer, ByVal fAttach As Boolean) As Boolean
    ''' <summary>
    ''' keybd_event puts one synthetic key press or release into the system input stream, and the
    ''' window with keyboard focus receives it.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32.dll" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)

    ''' <summary>
    ''' Sends one key to the foreground window: up 0 presses the key, 1 releases it.
    ''' </summary>
    Private Shared Sub KeyEvent(ByVal vk As Short, ByVal up As Integer)
        Const KEYEVENTF_KEYUP As Integer = 2
        ' Any value of up other than 1 sends a press. The scan code is 0, and the key code is cut
        ' to a byte, which &H11, &H43 and &H56 all fit.
        keybd_event(CByte(vk), 0, If(up = 1, KEYEVENTF_KEYUP, 0), IntPtr.Zero)
    End Sub

    '操作
    Dim Button1 As New ExButton
    Dim Button2 As New ExButton2
    Dim Button3 As New ExButton3
    Dim Button4 As New ExButton4
    Dim Button5 As New ExButton5

    ''' <summary>
    ''' Filled from index 1: Picture up to 610, docomo up to 200, docomo2 up to 100, softbank up to
    ''' 500 and willcom up to 210. Index 0 and every slot past those stay Nothing.
    ''' </summary>
    Dim Picture(710) As exPictureBox ''入力用
    Dim docomo(200) As exdocomo ''入力用
    Dim docomo2(200) As exdocomo ''入力用
    Dim softbank(500) As exsoftbank ''入力用
    Dim willcom(210) As exwillcom ''入力用

    ''内部
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Ｙブログwiki2.1B"

        ' Button1 goes straight onto the form rather than a tab page. Buttons 2 to 4 go onto
        ' TabPage1 and Button5 onto TabPage2.
        Me.Controls.Add(Button1)
        Button1.Location = New System.Drawing.Point(80, 2)
        Button1.Text = "変換"
        Button1.Size = New System.Drawing.Size(50, 20)

        TabPage1.Controls.Add(Button2)
        Button2.Location = New System.Drawing.Point(2, 3)
        Button2.Text = "文字色"
        Button2.Size = New System.Drawing.Size(50, 20)

        TabPage1.Controls.Add(Button3)
        Button3.Location = New System.Drawing.Point(2, 43)
        Button3.Text = "背景"
        Button3.Size = New System.Drawing.Size(50, 20)

        TabPage1.Controls.Add(Button4)
        Button4.Location = New System.Drawing.Point(2, 23)
        Button4.Text = "枠色"
        Button4.Size = New System.Drawing.Size(50, 20)

        TabPage2.Controls.Add(Button5)
        Button5.Location = New System.Drawing.Point(2, 3)
        Button5.Text = "画像"
        Button5.Size = New System.Drawing.Size(50, 20)

        TabPage1.Text = "wiki1"
        TabPage2.Text = "wiki2"
        TabPage3.Text = "au"
        TabPage4.Text = "docomo"
        TabPage5.Text = "softbank"
        TabPage6.Text = "willcom"

        Dim iconImage As System.Drawing.Image
        Dim iconLeft As Integer
        Dim iconTop As Integer

        ' Icons form rows of 21 cells, 20 pixels apart, starting 20 pixels down, and the row wraps
        ' when iconLeft reaches 420. Icon 21 sits at left 400, and icon 22 starts the next row at
        ' left 0, top 40.
        iconLeft = 0
        iconTop = 20
        For i As Integer = 1 To 610
            ' GetObject returns Nothing for a missing resource name, which leaves that cell
            ' without an image but still clickable.
            iconImage = My.Resources.ResourceManager.GetObject("ew_icon_a" + i.ToString)

            Picture(i) = New exPictureBox
            Picture(i).Width = 20
            Picture(i).Height = 20
            Picture(i).Left = iconLeft
            Picture(i).Top = iconTop
            Picture(i).Visible = True
            ' The Tag and the resource name use the same number, so the pasted code names the icon
            ' that is shown.
            Picture(i).Tag = i
            Picture(i).BorderStyle = BorderStyle.FixedSingle
            Picture(i).Image = iconImage
            Picture(i).BackgroundImageLayout = ImageLayout.Zoom
            TabPage3.Controls.Add(Picture(i))
            iconLeft = iconLeft + 20
            If iconLeft = 420 Then '横幅いっぱいに来たら改行
                iconLeft = 0
                iconTop = iconTop + 20
            End If
        Next i

        iconLeft = 0
        iconTop = 20
        ' The docomo tab starts its own grid at the top left.
        For i As Integer = 1 To 200
            iconImage = My.Resources.ResourceManager.GetObject("ew_icon_d" + i.ToString)

            docomo(i) = New exdocomo
            docomo(i).Width = 20
            docomo(i).Height = 20
            docomo(i).Left = iconLeft
            docomo(i).Top = iconTop
            docomo(i).Visible = True
            docomo(i).Tag = i
            docomo(i).BorderStyle = BorderStyle.FixedSingle

            docomo(i).Image = iconImage
            docomo(i).BackgroundImageLayout = ImageLayout.Zoom
            TabPage4.Controls.Add(docomo(i))
            iconLeft = iconLeft + 20
            If iconLeft = 420 Then '横幅いっぱいに来たら改行
                iconLeft = 0
                iconTop = iconTop + 20
            End If
        Next i
        ' iconLeft and iconTop are not reset here, so this second run continues the grid the first
        ' docomo loop ended.
        For i As Integer = 1 To 100
            ' This run uses resource numbers and Tags from 1000 up. i = 1 loads "ew_icon_d1000"
            ' and gets Tag 1000.
            iconImage = My.Resources.ResourceManager.GetObject("ew_icon_d" + (i + 999).ToString)

            docomo2(i) = New exdocomo
            docomo2(i).Width = 20
            docomo2(i).Height = 20
            docomo2(i).Left = iconLeft
            docomo2(i).Top = iconTop
            docomo2(i).Visible = True
            ' docomo2(1) lands at left 220, top 200: the 200 earlier icons fill nine rows of 21
            ' and 11 cells of the tenth row.
            docomo2(i).Tag = i + 999
            docomo2(i).BorderStyle = BorderStyle.FixedSingle

            docomo2(i).Image = iconImage
            docomo2(i).BackgroundImageLayout = ImageLayout.Zoom
            TabPage4.Controls.Add(docomo2(i))
            iconLeft = iconLeft + 20
            If iconLeft = 420 Then '横幅いっぱいに来たら改行
                iconLeft = 0
                iconTop = iconTop + 20
            End If
        Next i

        iconLeft = 0
        iconTop = 20
        ' The softbank run starts its own grid on TabPage5, and its 500 icons fill 23 full rows
        ' plus 17 cells.
        For i As Integer = 1 To 500
            iconImage = My.Resources.ResourceManager.GetObject("ew_icon_s" + i.ToString)

            softbank(i) = New exsoftbank
            softbank(i).Width = 20
            softbank(i).Height = 20
            softbank(i).Left = iconLeft
            softbank(i).Top = iconTop
            softbank(i).Visible = True
            softbank(i).Tag = i
            softbank(i).BorderStyle = BorderStyle.FixedSingle
            softbank(i).Image = iconImage
            softbank(i).BackgroundImageLayout = ImageLayout.Zoom
            TabPage5.Controls.Add(softbank(i))
            iconLeft = iconLeft + 20
            If iconLeft = 420 Then '横幅いっぱいに来たら改行
                iconLeft = 0
                iconTop = iconTop + 20
            End If
        Next i

        iconLeft = 0
        iconTop = 20
        ' The willcom run on TabPage6 uses the same 21-per-row grid, and its 210 icons fill
        ' exactly ten rows.
        For i As Integer = 1 To 210
            iconImage = My.Resources.ResourceManager.GetObject("ew_icon_w" + i.ToString)

            willcom(i) = New exwillcom
            willcom(i).Width = 20
            willcom(i).Height = 20
            willcom(i).Left = iconLeft
            willcom(i).Top = iconTop
            willcom(i).Visible = True
            willcom(i).Tag = i
            willcom(i).BorderStyle = BorderStyle.FixedSingle
            willcom(i).Image = iconImage
            willcom(i).BackgroundImageLayout = ImageLayout.Zoom
            TabPage6.Controls.Add(willcom(i))
            iconLeft = iconLeft + 20
            If iconLeft = 420 Then '横幅いっぱいに来たら改行
                iconLeft = 0
                iconTop = iconTop + 20
            End If
        Next i

        ' TopMost keeps the palette above the target window, and enabling the timer starts the 100
        ' ms handback.
        TopMost = True
        Timer1.Interval = 100
        Timer1.Enabled = True
        ' Background and border start white, so a cell or border built before any color pick still
        ' carries a color.
        haikeiiro = "#FFFFFF"
        wakuiro = "#FFFFFF"
    End Sub


    ''' <summary>
    ''' WM_MOUSEACTIVATE is answered here with result 3 and never reaches the base class. Every
    ''' other message goes to the normal handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        Const WM_MOUSEACTIVATE As Integer = 33
        If m.Msg = WM_MOUSEACTIVATE Then
            m.Result = New IntPtr(3)
        Else
            MyBase.WndProc(m)
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' FormThread is read once on the first tick, and LastHandle_ keeps its value between
        ' ticks, starting as IntPtr.Zero. The ByRef 0 argument only receives the process id, which
        ' is discarded.
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        ' When this form is in front and another window was recorded earlier, the foreground goes
        ' back to that window. Before any other window has been recorded, a tick with this form in
        ' front does nothing.
        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If

    End Sub

    ''' <summary>
    ''' Clicking or opening 書式一覧 stops the timer, so this form can stay in front while the user
    ''' picks an item.
    ''' </summary>
    Private Sub 書式一覧_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 書式一覧.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 書式一覧_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 書式一覧.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' This is the same handback as Timer1_Tick, run once when the list closes. Its Static
    ''' LastHandle_ is separate from the timer's, so its first call only records the current window,
    ''' unless it is this form.
    ''' </summary>
    Private Sub 書式一覧_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 書式一覧.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If

        ' The timer restarts only after this handback, so the next tick starts from whatever
        ' window the handback left in front.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows Form2's default instance without blocking. Once Form2 is in front, the timer treats it
    ''' as another window and records it as the handback target.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Form2.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wakuiro = ""

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            PictureBox3.BackColor = ColorDialog1.Color


            Dim pickedColor As Color

            Dim colorName As String

            pickedColor = PictureBox3.BackColor
            colorName = pickedColor.Name

            If Not (Mid(colorName, 1, 2) = "ff") Then
                Dim myCol As Color = System.Drawing.ColorTranslator.FromHtml(pickedColor.Name)
                wakuiro = String.Format("#{0:X2}{1:X2}{2:X2}", myCol.R, myCol.G, myCol.B)
            End If

            If Mid(colorName, 1, 2) = "ff" Then
                wakuiro = "#" & Mid(colorName, 3, 8)
            End If


        End If

    End Sub

    ''' <summary>
    ''' フォント名 gets the same pause as 書式一覧: the timer is off from click or open until the list
    ''' closes.
    ''' </summary>
    Private Sub フォント名_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles フォント名.Click
        Timer1.Enabled = False
    End Sub

    Private Sub フォント名_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles フォント名.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Every DropDownClosed and MouseLeave handler keeps its own Static FormThread and LastHandle_.
    ''' The window it hands back to is the one this handler last saw, not the one the timer last
    ''' saw.
    ''' </summary>
    Private Sub フォント名_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles フォント名.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 文横位置 pauses the timer the same way, and closing its list restores it below.
    ''' </summary>
    Private Sub 文横位置_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文横位置.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 文横位置_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文横位置.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' This handler runs for the first time when the list first closes. At that point LastHandle_
    ''' is zero, so it can only record a window, never set the foreground.
    ''' </summary>
    Private Sub 文横位置_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文横位置.DropDownClosed

        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 文字サイズ follows the same click, open and close pattern.
    ''' </summary>
    Private Sub 文字サイズ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字サイズ.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 文字サイズ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字サイズ.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Closing the size list hands the foreground back before the timer resumes, so a later Ctrl+V
    ''' from a button goes to the target window.
    ''' </summary>
    Private Sub 文字サイズ_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字サイズ.DropDownClosed

        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 文字太さ follows the same pause pattern as the other combo boxes.
    ''' </summary>
    Private Sub 文字太さ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字太さ.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 文字太さ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字太さ.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 文字太さ_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文字太さ.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 文縦位置 follows the same pause pattern.
    ''' </summary>
    Private Sub 文縦位置_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文縦位置.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 文縦位置_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文縦位置.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 文縦位置_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 文縦位置.DropDownClosed

        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Clicking any of the three border boxes stops the timer, colors the border controls red and
    ''' the size and alignment controls blue. ExButton4 applies the same colors, and the controls
    ''' keep them once set.
    ''' </summary>
    Private Sub 枠位置_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠位置.Click
        Timer1.Enabled = False
        枠種類.ForeColor = Color.Red
        枠太さ.ForeColor = Color.Red
        枠位置.ForeColor = Color.Red
        枠幅px.ForeColor = Color.Blue
        枠高px.ForeColor = Color.Blue
        文横位置.ForeColor = Color.Blue
        文縦位置.ForeColor = Color.Blue

    End Sub

    Private Sub 枠位置_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠位置.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Closing the 枠位置 list does the standard handback. The red and blue colors set on click stay
    ''' as they are.
    ''' </summary>
    Private Sub 枠位置_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠位置.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' 枠種類 gets the same timer stop and coloring as 枠位置_Click.
    ''' </summary>
    Private Sub 枠種類_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠種類.Click
        Timer1.Enabled = False
        枠種類.ForeColor = Color.Red
        枠太さ.ForeColor = Color.Red
        枠位置.ForeColor = Color.Red
        枠幅px.ForeColor = Color.Blue
        枠高px.ForeColor = Color.Blue
        文横位置.ForeColor = Color.Blue
        文縦位置.ForeColor = Color.Blue

    End Sub

    Private Sub 枠種類_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠種類.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 枠種類_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠種類.DropDownClosed


        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 枠太さ gets the same timer stop and coloring as 枠位置_Click.
    ''' </summary>
    Private Sub 枠太さ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠太さ.Click
        Timer1.Enabled = False
        枠種類.ForeColor = Color.Red
        枠太さ.ForeColor = Color.Red
        枠位置.ForeColor = Color.Red
        枠幅px.ForeColor = Color.Blue
        枠高px.ForeColor = Color.Blue
        文横位置.ForeColor = Color.Blue
        文縦位置.ForeColor = Color.Blue

    End Sub

    Private Sub 枠太さ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠太さ.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 枠太さ_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠太さ.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Unlike the border boxes, the height box only pauses the timer and changes no colors.
    ''' </summary>
    Private Sub 枠高px_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠高px.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 枠高px_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠高px.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 枠高px_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠高px.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The width box also only pauses the timer. Its text goes into the style unless it still
    ''' equals the box's own name.
    ''' </summary>
    Private Sub 枠幅px_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠幅px.Click
        Timer1.Enabled = False
    End Sub

    Private Sub 枠幅px_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠幅px.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub 枠幅px_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 枠幅px.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The check boxes pause the timer on hover rather than on click, so a click on them does not
    ''' start a handback.
    ''' </summary>
    Private Sub auコメント_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles auコメント.MouseHover
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaving the check box runs the handback with this handler's own state, then resumes the
    ''' timer. A form left in front is handed back here instead of waiting for a tick.
    ''' </summary>
    Private Sub auコメント_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles auコメント.MouseLeave
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' 斜体 follows the same hover and leave pattern as auコメント.
    ''' </summary>
    Private Sub 斜体_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles 斜体.MouseHover
        Timer1.Enabled = False

    End Sub

    Private Sub 斜体_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 斜体.MouseLeave

        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' dコメント follows the same hover and leave pattern.
    ''' </summary>
    Private Sub dコメント_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dコメント.MouseHover
        Timer1.Enabled = False

    End Sub

    Private Sub dコメント_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dコメント.MouseLeave
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' sコメント follows the same hover and leave pattern.
    ''' </summary>
    Private Sub sコメント_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sコメント.MouseHover
        Timer1.Enabled = False
    End Sub

    Private Sub sコメント_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sコメント.MouseLeave
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' wコメント follows the same hover and leave pattern.
    ''' </summary>
    Private Sub wコメント_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles wコメント.MouseHover
        Timer1.Enabled = False
    End Sub

    Private Sub wコメント_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles wコメント.MouseLeave
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The count box pauses the timer on click as well as hover. Otherwise the next tick would push
    ''' the foreground away while a new count is typed.
    ''' </summary>
    Private Sub 画像枚数_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 画像枚数.MouseClick
        Timer1.Enabled = False
    End Sub

    Private Sub 画像枚数_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像枚数.MouseHover
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaving the count box hands the foreground back and resumes the timer. After that, the next
    ''' click of ExButton5 pastes the typed count into the target.
    ''' </summary>
    Private Sub 画像枚数_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像枚数.MouseLeave

        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' 画像位置 pauses the timer both on opening its list and on hover.
    ''' </summary>
    Private Sub 画像位置_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像位置.DropDown
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Closing the list hands the foreground back and resumes the timer. Moving the mouse off the
    ''' box then runs the leave handler's own handback as well.
    ''' </summary>
    Private Sub 画像位置_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像位置.DropDownClosed
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    Private Sub 画像位置_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像位置.MouseHover
        Timer1.Enabled = False
    End Sub

    Private Sub 画像位置_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 画像位置.MouseLeave
        Static FormThread As Integer = GetWindowThreadProcessId(Me.Handle, 0)

        Static LastHandle_ As IntPtr
        Dim CurrentHandle As IntPtr
        Dim AppThread As Integer

        CurrentHandle = GetForegroundWindow()

        If CurrentHandle = Me.Handle AndAlso LastHandle_ <> IntPtr.Zero Then
            SetForegroundWindow(LastHandle_)
        ElseIf CurrentHandle <> LastHandle_ AndAlso CurrentHandle <> Me.Handle Then
            AppThread = GetWindowThreadProcessId(CurrentHandle, 0)
            AttachThreadInput(FormThread, AppThread, True)
            LastHandle_ = CurrentHandle
        End If


        Timer1.Enabled = True
    End Sub

    Private Sub wコメント_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wコメント.CheckedChanged

    End Sub
End Class
