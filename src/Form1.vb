'*************************************************************************************
'1画面での処理全般
'複数ウィンドウでの処理は　各フォームにて
'*************************************************************************************

Public Class Form1
    ''' <summary>
    ''' Node keeps the last tree selection. AfterSelect copies its Text into the site-name label and
    ''' its Name into the URL box, so each node's Name is used as the address.
    ''' </summary>
    Dim Node As TreeNode '※TreeNodeをNodeで扱う
    ''' <summary>
    ''' Although declared as Object, this only ever holds the integers 1 to 5. Every Select Case
    ''' below routes on it, so any other value makes Go, back, forward, stop and refresh silently do
    ''' nothing.
    ''' </summary>
    Dim bytActiveWindowNum As Object

#Region "ポーズ"

    ''' <summary>
    ''' Column 2 and row 1 of the layout start at 0 percent, so only the first browser pane shows,
    ''' matching the 1画面 check set just after. ActiveNumRed is not called here, so no red button is
    ''' coloured until one is clicked, even though window 1 is already the target.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TableLayoutPanel1.ColumnStyles(2) = New ColumnStyle(SizeType.Percent, 0)
        TableLayoutPanel1.RowStyles(1) = New RowStyle(SizeType.Percent, 0)
        MenuWindowNonCheck()
        tsm1画面.Checked = True
        bytActiveWindowNum = 1
    End Sub

    ''' <summary>
    ''' Form3 is the same default instance that window 5 navigates in tslGoURL_Click, so this menu
    ''' and red button 5 share one browser.
    ''' </summary>
    Private Sub tsm別ウィンドウ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm別ウィンドウ.Click
        '複数ウィンドウの表示をする時は1,2,3,4,選択すると、複数ウィンドウを
        '表示しているフォームではなく別フォーム表示する
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Each layout handler sets the table styles, then writes the same numbers into Form2's
    ''' trackbars and labels so the option window shows the current split. The two sets of values
    ''' must be kept in step by hand. Using Form2's default instance creates the form without
    ''' showing it.
    ''' </summary>
    Private Sub tsm1画面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm1画面.Click
        '1画面
        '1画面なのでWebBroser1のみ表示
        TableLayoutPanel1.ColumnStyles(2) = New ColumnStyle(SizeType.Percent, 0)
        TableLayoutPanel1.RowStyles(1) = New RowStyle(SizeType.Percent, 0)

        Form2.trbSubColumnWidth.Value = 0           '副Column幅（％）
        Form2.trbSubRowWidth.Value = 0              '副Row幅（％）
        Form2.lblSubColumnWidth.Text = "0"          '副Column幅（％）表示ラベル
        Form2.lbltrbSubRowWidth.Text = "0"          '副Row幅（％）表示ラベル

        ' Clearing all four checks before ticking one keeps exactly one layout item checked.
        MenuWindowNonCheck()
        tsm1画面.Checked = True
    End Sub

    Private Sub tsm上下2画面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm上下2画面.Click
        '上下2画面
        TableLayoutPanel1.ColumnStyles(2) = New ColumnStyle(SizeType.Percent, 0)
        ' Row 1 at 100 percent with column 2 still at 0 opens only the lower pane.
        TableLayoutPanel1.RowStyles(1) = New RowStyle(SizeType.Percent, 100)

        Form2.trbSubColumnWidth.Value = 0           '上下分割なので（COLUMN=0%,ROW=100%）
        Form2.trbSubRowWidth.Value = 100
        Form2.lblSubColumnWidth.Text = "0"
        Form2.lbltrbSubRowWidth.Text = "100"

        MenuWindowNonCheck()
        tsm上下2画面.Checked = True

    End Sub

    Private Sub tsm左右2画面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm左右2画面.Click
        '左右2画面
        TableLayoutPanel1.ColumnStyles(2) = New ColumnStyle(SizeType.Percent, 100)
        ' Column 2 at 100 with row 1 at 0 opens only the right pane.
        TableLayoutPanel1.RowStyles(1) = New RowStyle(SizeType.Percent, 0)

        Form2.trbSubColumnWidth.Value = 100
        Form2.trbSubRowWidth.Value = 0
        Form2.lblSubColumnWidth.Text = "100"
        Form2.lbltrbSubRowWidth.Text = "0"

        MenuWindowNonCheck()
        tsm左右2画面.Checked = True

    End Sub

    ''' <summary>
    ''' ProcessCmdKey sees keys before the focused control does, so a menu shortcut would normally
    ''' take Ctrl+V. Returning False marks the key as unhandled, so the URL text box receives it and
    ''' pastes. All other keys go through the base call, which dispatches shortcuts.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        'URL入力中のCtrl+Vは左右2画面にせず貼り付けにする
        If tstURL.Focused AndAlso keyData = (Keys.Control Or Keys.V) Then Return False
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub tsm4画面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm4画面.Click
        '4画面
        TableLayoutPanel1.ColumnStyles(2) = New ColumnStyle(SizeType.Percent, 100)
        ' Both styles at 100 reveal all four browser panes at once.
        TableLayoutPanel1.RowStyles(1) = New RowStyle(SizeType.Percent, 100)

        Form2.trbSubColumnWidth.Value = 100
        Form2.trbSubRowWidth.Value = 100
        Form2.lblSubColumnWidth.Text = "100"
        Form2.lbltrbSubRowWidth.Text = "100"

        MenuWindowNonCheck()
        tsm4画面.Checked = True

    End Sub

    Private Sub オプションSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オプションSToolStripMenuItem.Click
        ' Show is modeless, so the option window can stay open while the layout menus rewrite its
        ' trackbars.
        Form2.Show()
    End Sub

    Private Sub バージョン情報VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報VToolStripMenuItem.Click
        ' ShowDialog blocks this form until the version window closes.
        Form4.ShowDialog()
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Application.Exit()

    End Sub

    Private Sub ツリー項目全削除DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツリー項目全削除DToolStripMenuItem.Click
        ' The URL box and site label keep the last selection after the tree is emptied, so Go
        ' still navigates there.
        TreeView1.Nodes.Clear()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        Node = TreeView1.SelectedNode

        'ツールメニューにサイト名とURLを表示
        tslSiteName.Text = Node.Text
        ' A node with an empty Name leaves the URL box empty, and Go then shows the selection
        ' prompt instead of navigating.
        tstURL.Text = Node.Name

    End Sub

#End Region
#Region "上ツール赤ボタンクリック"

    ''' <summary>
    ''' Each red button only records its number and recolours the buttons. Nothing loads until Go or
    ''' a navigation button is pressed.
    ''' </summary>
    Private Sub tsbActiveWindow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveWindow1.Click
        bytActiveWindowNum = 1
        ActiveNumRed()

    End Sub

    Private Sub tsbActiveWindow2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveWindow2.Click
        bytActiveWindowNum = 2
        ActiveNumRed()
    End Sub

    Private Sub tsbActiveWindow3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveWindow3.Click
        bytActiveWindowNum = 3
        ActiveNumRed()
    End Sub
    
    Private Sub tsbActiveWindow4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveWindow4.Click
        bytActiveWindowNum = 4
        ActiveNumRed()
    End Sub

    ''' <summary>
    ''' Number 5 means Form3's browser, not a pane in this form's layout.
    ''' </summary>
    Private Sub tsbActiveWindow5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveWindow5.Click
        bytActiveWindowNum = 5
        ActiveNumRed()
    End Sub

#End Region
#Region "上ツール←→×〇クリック"


    ''' <summary>
    ''' The four navigation buttons all defer to helpers that route by bytActiveWindowNum, so adding
    ''' a pane means extending every helper's Select Case.
    ''' </summary>
    Private Sub tsbGoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGoBack.Click
        WebGoBack()
    End Sub

    Private Sub tsbGoForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGoForward.Click
        WebGoForward()
    End Sub

    Private Sub tsbGoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGoStop.Click
        WebStop()
    End Sub

    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        WebRefresh()
    End Sub

    ''' <summary>
    ''' Resetting every layout check here lets each caller tick just its own item afterwards.
    ''' </summary>
    Private Sub MenuWindowNonCheck()

        tsm1画面.Checked = False
        tsm上下2画面.Checked = False
        tsm左右2画面.Checked = False
        tsm4画面.Checked = False

    End Sub

    ''' <summary>
    ''' Exactly one button is red after a call with a value of 1 to 5. Any other value leaves all
    ''' colours as they were.
    ''' </summary>
    Private Sub ActiveNumRed()
        'アクティブウィンドウチェック（赤文字）
        Select Case bytActiveWindowNum
            Case 1
                tsbActiveWindow1.ForeColor = Color.Red
                tsbActiveWindow2.ForeColor = Color.Black
                tsbActiveWindow3.ForeColor = Color.Black
                tsbActiveWindow4.ForeColor = Color.Black
                tsbActiveWindow5.ForeColor = Color.Black
            Case 2
                tsbActiveWindow1.ForeColor = Color.Black
                tsbActiveWindow2.ForeColor = Color.Red
                tsbActiveWindow3.ForeColor = Color.Black
                tsbActiveWindow4.ForeColor = Color.Black
                tsbActiveWindow5.ForeColor = Color.Black
            Case 3
                tsbActiveWindow1.ForeColor = Color.Black
                tsbActiveWindow2.ForeColor = Color.Black
                tsbActiveWindow3.ForeColor = Color.Red
                tsbActiveWindow4.ForeColor = Color.Black
                tsbActiveWindow5.ForeColor = Color.Black
            Case 4
                tsbActiveWindow1.ForeColor = Color.Black
                tsbActiveWindow2.ForeColor = Color.Black
                tsbActiveWindow3.ForeColor = Color.Black
                tsbActiveWindow4.ForeColor = Color.Red
                tsbActiveWindow5.ForeColor = Color.Black
            Case 5
                tsbActiveWindow1.ForeColor = Color.Black
                tsbActiveWindow2.ForeColor = Color.Black
                tsbActiveWindow3.ForeColor = Color.Black
                tsbActiveWindow4.ForeColor = Color.Black
                tsbActiveWindow5.ForeColor = Color.Red
        End Select
    End Sub

    Private Sub tslGoURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tslGoURL.Click
        'URL指定ウェブページをNavigateする
        If tstURL.Text = "" Then
            ' Only an exactly empty box is refused. Text made of spaces still reaches Navigate.
            MsgBox("ツリーからウェブサイトを選択してください", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
            Exit Sub
        End If

        Select Case bytActiveWindowNum
            Case 1
                WebBrowser1.Navigate(tstURL.Text)

            Case 2
                WebBrowser2.Navigate(tstURL.Text)

            Case 3
                WebBrowser3.Navigate(tstURL.Text)

            Case 4
                WebBrowser4.Navigate(tstURL.Text)

            Case 5
                'Form3使用の別ウィンドウに表示
                Form3.Show()
                Form3.WebBrowser1.Navigate(tstURL.Text)
        End Select


    End Sub

    Private Sub WebGoBack()
        '前
        Select Case bytActiveWindowNum
            Case 1
                ' WebBrowser.GoBack returns False and does nothing when there is no earlier page,
                ' so the button is harmless on the first page.
                WebBrowser1.GoBack()
            Case 2
                WebBrowser2.GoBack()
            Case 3
                WebBrowser3.GoBack()
            Case 4
                WebBrowser4.GoBack()
            Case 5
                Form3.WebBrowser1.GoBack()
        End Select
    End Sub

    Private Sub WebGoForward()
        '次
        Select Case bytActiveWindowNum
            Case 1
                ' Like GoBack, GoForward does nothing when there is no later page in that
                ' browser's history.
                WebBrowser1.GoForward()
            Case 2
                WebBrowser2.GoForward()
            Case 3
                WebBrowser3.GoForward()
            Case 4
                WebBrowser4.GoForward()
            Case 5
                Form3.WebBrowser1.GoForward()
        End Select
    End Sub

    Private Sub WebStop()
        '中止
        Select Case bytActiveWindowNum
            Case 1
                ' Stop acts only on the active browser. Loads in the other panes continue.
                WebBrowser1.Stop()
            Case 2
                WebBrowser2.Stop()
            Case 3
                WebBrowser3.Stop()
            Case 4
                WebBrowser4.Stop()
            Case 5
                Form3.WebBrowser1.Stop()
        End Select
    End Sub

    Private Sub WebRefresh()
        '更新
        Select Case bytActiveWindowNum
            Case 1
                ' Refresh reloads the current page of the active browser. With no page loaded
                ' there is nothing to reload.
                WebBrowser1.Refresh()
            Case 2
                WebBrowser2.Refresh()
            Case 3
                WebBrowser3.Refresh()
            Case 4
                WebBrowser4.Refresh()
            Case 5
                Form3.WebBrowser1.Refresh()
        End Select
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'http://www.atmarkit.co.jp/fdotnet/dotnettips/229filedlg/filedlg.html

        Dim dlg As New OpenFileDialog

        ' A cancelled dialog leaves the URL box unchanged.
        If dlg.ShowDialog() = DialogResult.OK Then
            tstURL.Text = "file:///" + dlg.FileName

        End If
    End Sub

#End Region

End Class
