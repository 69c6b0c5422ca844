Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' Mono の WinForms は二つのスレッドで同時にフォームを作ると止まるので、テストは一つずつ実行する。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テストの下回り。フォームの既定インスタンス（My.Forms）はスレッドごとなので、各テストを
''' 専用のスレッドで実行し、毎回新しいフォームから始める。
''' </summary>
Friend Module Ui

    ''' <summary>二つのサイトを持つサイト一覧（1行目は読み飛ばされる）。</summary>
    Friend Const Sites As String = "サイト一覧" & vbCrLf & "サイトA" & vbCrLf & "http://a.example/" & vbCrLf & "サイトB" & vbCrLf & "http://b.example/" & vbCrLf

    ''' <summary>
    ''' Shortens the application's My.Forms collection, whose default instances belong to the
    ''' calling thread.
    ''' </summary>
    Friend ReadOnly Property Forms As Global.TileBrowser.My.MyProject.MyForms
        Get
            Return Global.TileBrowser.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' body を専用スレッドで実行し、終わったら開いたフォームを破棄する。戻らないときは失敗とする。
    ''' </summary>
    Friend Sub Run(ByVal body As Action)
        ' The exception is captured inside the worker and rethrown on the test thread with its
        ' original stack, so the test framework sees the real failure.
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    ' ToArray takes a snapshot first, because disposing a form removes it from
                    ' OpenForms during the loop.
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ' A background thread cannot keep the process alive after a timeout. STA is needed for
        ' WinForms dialogs such as file pickers.
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        ' Waits up to 60000 ms, which is 60 seconds.
        If Not worker.Join(60000) Then Throw New TimeoutException("テストが戻りませんでした")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' 一時ファイルを作り、そのパスを body に渡して Run で実行し、終わったらファイルを消す。
    ''' </summary>
    Friend Sub RunWithTempFile(ByVal body As Action(Of String))
        ' GetTempFileName creates an empty file, so the path exists. The Finally deletes it even
        ' when Run throws or times out.
        Dim path As String = IO.Path.GetTempFileName()
        Try
            Run(Sub() body(path))
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    ''' <summary>
    ''' action の間に出たメッセージボックスに answer で答え、出た数を返す。
    ''' </summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal action As Action) As Integer
        ' Setting DialogResult on a modal form ends its ShowDialog.
        Return Answering(Sub(f) f.DialogResult = answer, action)
    End Function

    ''' <summary>
    ''' action の間に出たファイルを開く画面で、利用者と同じく path を入れて OK を押す。
    ''' </summary>
    Friend Sub Choosing(ByVal path As String, ByVal action As Action)
        Answering(Sub(f)
                      ' Relies on the dialog having the path box focused and a Button as its
                      ' AcceptButton.
                      f.ActiveControl.Text = path
                      CType(f.AcceptButton, Button).PerformClick()
                  End Sub, action)
    End Sub

    Private Function Answering(ByVal answer As Action(Of Form), ByVal action As Action) As Integer
        Dim boxes As Integer = 0
        ' A WinForms Timer ticks through this thread's message loop, so its ticks arrive while a
        ' modal dialog inside action is pumping messages.
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tmr.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    ' Checking for None keeps a box that was answered but not yet closed from
                    ' being counted again on a later tick.
                    If f.Modal AndAlso f.DialogResult = DialogResult.None Then
                        boxes += 1
                        answer(f)
                    End If
                Next
            End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Dispose()
        End Try
        Return boxes
    End Function

    ''' <summary>
    ''' 利用者がつまみを動かしたときと同じく、値を変えて Scroll イベントを起こす。
    ''' </summary>
    Friend Sub Slide(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        ' OnScroll is protected, so it is called through reflection.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' target にフォーカスがあるときにキーを押したのと同じく、keys を ProcessCmdKey に渡す。
    ''' </summary>
    Friend Function Press(ByVal target As Control, ByVal keys As Keys) As Boolean
        ' The message carries only the key code; the modifiers reach ProcessCmdKey through the
        ' keys argument. Reading Handle creates the control's handle if it does not exist yet.
        Dim msg As Message = Message.Create(target.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero)
        ' Returns True when the control or its form handled the key as a command.
        Return CBool(GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {msg, keys}))
    End Function

    ''' <summary>
    ''' メイン画面とオプション画面を開く（ツール → オプション）。
    ''' </summary>
    Friend Sub OpenOptions()
        Forms.Form1.Show()
        Forms.Form1.オプションSToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' オプション画面の内容にサイト一覧を入れてツリー登録する。
    ''' </summary>
    Friend Sub Register(ByVal siteList As String)
        ' Form2 is reached through Form1's menu, so both forms are opened first.
        OpenOptions()
        Forms.Form2.txtSaveData.Text = siteList
        Forms.Form2.btnTreeSetData.PerformClick()
    End Sub

End Module
