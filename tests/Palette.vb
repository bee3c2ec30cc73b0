Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's own start on a thread of its own, as its message loop, with an editor form
''' (a TextBox) beside it; the tests reach both through that thread.
''' </summary>
Friend Module Palette
    Friend Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer
    Friend Declare Function GetForegroundWindow Lib "user32.dll" () As IntPtr

    Private shown As Form1
    Private box As TextBox

    ''' <summary>The My.Forms default Form1, shown by My.Application.Run.</summary>
    Friend Function Main() As Form1
        SyncLock GetType(Palette)
            If shown Is Nothing Then
                Dim start As New Thread(Sub() ヤフーブログＷＩＫＩ入力支援.My.MyProject.Application.Run(New String() {}))
                start.IsBackground = True
                start.SetApartmentState(ApartmentState.STA)
                start.Start()
                Dim until As Date = Now.AddSeconds(30)
                ' haikeiiro is the last thing Form1_Load sets.
                Do While (shown Is Nothing OrElse shown.haikeiiro Is Nothing) AndAlso Now < until
                    Thread.Sleep(100)
                    shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                Loop
                box = Ui(Function()
                             Dim editor As New Form With {.Text = "editor", .Top = 300}
                             Dim text As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill}
                             editor.Controls.Add(text)
                             editor.Show()
                             Return text
                         End Function)
            End If
            Return shown
        End SyncLock
    End Function

    Friend Function Ui(Of T)(ByVal work As Func(Of T)) As T
        Return CType(Main.Invoke(work), T)
    End Function

    Friend Sub Ui(ByVal work As Action)
        Main.Invoke(work)
    End Sub

    ''' <summary>Raises Click, as a mouse click does; PerformClick skips the unselectable Ex buttons.</summary>
    Friend Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Gives the editor "abc" selected and the input focus, runs the work on the palette's thread and
    ''' returns the editor's text once a paste has changed it, or after two seconds.
    ''' </summary>
    Friend Function Paste(ByVal work As Action) As String
        Ui(Sub()
               box.Text = "abc"
               box.SelectAll()
           End Sub)
        ' Keys reach the box only while its form holds the X input focus and the box holds the form's.
        Dim ready As Boolean
        Dim until As Date = Now.AddSeconds(5)
        Do
            Ui(Sub()
                   box.Focus()
                   SetForegroundWindow(box.FindForm.Handle)
               End Sub)
            Thread.Sleep(300)
            ready = Ui(Function() GetForegroundWindow() = box.FindForm.Handle AndAlso box.Focused)
        Loop Until ready OrElse Now > until
        Assert.True(ready, Ui(Function() String.Format("No focus for the editor: input focus {0}, editor {1}, box focused {2}", GetForegroundWindow(), box.FindForm.Handle, box.Focused)))
        Ui(work)
        until = Now.AddSeconds(2)
        Do While Ui(Function() box.Text) = "abc" AndAlso Now < until
            Thread.Sleep(50)
        Loop
        Thread.Sleep(100)
        Return Ui(Function() box.Text)
    End Function
End Module
