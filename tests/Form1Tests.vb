''' <summary>
''' メイン画面（Form1）の仕事。
''' </summary>
Public Class Form1Tests

    ''' <summary>起動時と同じく、MyApplication からメインフォームを作らせる。</summary>
    Private Class Start
        Inherits Global.TileBrowser.My.MyApplication

        Friend Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Checks only the third column and the second row of the table, which the tests use as the
    ''' sub-pane sizes; both must be Percent-sized, so 0 hides the sub-panes and 100 shows them,
    ''' e.g. four panes give (100, 100).
    ''' </summary>
    Private Shared Sub AssertLayout(ByVal column As Single, ByVal row As Single)
        Dim panel As TableLayoutPanel = Forms.Form1.TableLayoutPanel1
        Assert.Equal(SizeType.Percent, panel.ColumnStyles(2).SizeType)
        Assert.Equal(column, panel.ColumnStyles(2).Width)
        Assert.Equal(SizeType.Percent, panel.RowStyles(1).SizeType)
        Assert.Equal(row, panel.RowStyles(1).Height)
    End Sub

    <Fact>
    Public Sub StartShowsOnePaneWithButton1Red()
        Run(Sub()
                Dim main As Form = New Start().CreateMainForm()
                ' The form that startup builds must be the default instance, so that every later
                ' Forms.Form1 reference reaches the form that is actually shown.
                Assert.Same(Forms.Form1, main)
                main.Show()
                ' With no layout item clicked yet, both sub sizes are 0, which is the one-pane
                ' layout.
                AssertLayout(0, 0)
                Assert.True(Forms.Form1.tsm1画面.Checked)
                Assert.Equal(Color.Red, Forms.Form1.tsbActiveWindow1.ForeColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub LayoutItemsSetPanesSlidersAndCheck()
        Run(Sub()
                Dim f1 = Forms.Form1
                f1.Show()
                ' The three arrays run in parallel: items(i) should give column columns(i) and row
                ' rows(i). For example, tsm上下2画面 gives (0, 100) and tsm左右2画面 gives (100, 0). Each
                ' step differs from the one before it.
                Dim items() As ToolStripMenuItem = {f1.tsm4画面, f1.tsm上下2画面, f1.tsm左右2画面, f1.tsm1画面}
                Dim columns() As Integer = {100, 0, 100, 0}
                Dim rows() As Integer = {100, 100, 0, 0}
                For i As Integer = 0 To items.Length - 1
                    items(i).PerformClick()
                    AssertLayout(columns(i), rows(i))
                    ' A layout item also moves Form2's sliders and labels, and reading Forms.Form2
                    ' creates that form if it does not exist yet.
                    Assert.Equal(columns(i), Forms.Form2.trbSubColumnWidth.Value)
                    Assert.Equal(rows(i), Forms.Form2.trbSubRowWidth.Value)
                    Assert.Equal(CStr(columns(i)), Forms.Form2.lblSubColumnWidth.Text)
                    Assert.Equal(CStr(rows(i)), Forms.Form2.lbltrbSubRowWidth.Text)
                    ' After each click, exactly the clicked item is checked and every other item
                    ' is cleared.
                    For Each item In items
                        Assert.Equal(item Is items(i), item.Checked)
                    Next
                Next
                ' URL欄での Ctrl+V は貼り付けに残し、ほかでは左右2画面にする。
                f1.tstURL.Focus()
                ' False means ProcessCmdKey left the key unhandled, so the text box keeps its
                ' paste and the layout stays at the one-pane (0, 0) set by the last item.
                Assert.False(Press(f1.tstURL.Control, Keys.Control Or Keys.V))
                AssertLayout(0, 0)
                f1.TreeView1.Focus()
                ' True means the form took Ctrl+V as a command and switched to (100, 0).
                Assert.True(Press(f1.TreeView1, Keys.Control Or Keys.V))
                AssertLayout(100, 0)
            End Sub)
    End Sub

    <Fact>
    Public Sub SeparateWindowShowsForm3AndKeepsLayout()
        Run(Sub()
                Forms.Form1.Show()
                ' Four panes are chosen first so that a kept layout, (100, 100), differs from the
                ' default (0, 0).
                Forms.Form1.tsm4画面.PerformClick()
                Forms.Form1.tsm別ウィンドウ.PerformClick()
                Assert.True(Forms.Form3.Visible)
                AssertLayout(100, 100)
                Assert.True(Forms.Form1.tsm4画面.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub ActivePaneButtonTurnsRedOthersBlack()
        Run(Sub()
                Dim f1 = Forms.Form1
                f1.Show()
                ' The buttons are clicked out of order, so each click moves the red from a
                ' different earlier button.
                Dim buttons() As ToolStripButton = {f1.tsbActiveWindow3, f1.tsbActiveWindow5, f1.tsbActiveWindow2, f1.tsbActiveWindow4, f1.tsbActiveWindow1}
                For Each pressed In buttons
                    pressed.PerformClick()
                    For Each b In buttons
                        Assert.Equal(If(b Is pressed, Color.Red, Color.Black), b.ForeColor)
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub GoUrlAsksForAUrlThenShowsSeparateWindow()
        Run(Sub()
                Dim f1 = Forms.Form1
                f1.Show()
                ' With an empty URL, one message box appears and Form3 stays hidden. With a URL
                ' set, no box appears and Form3 opens.
                f1.tsbActiveWindow5.PerformClick()
                f1.tstURL.Text = ""
                Assert.Equal(1, Answering(DialogResult.OK, Sub() f1.tslGoURL.PerformClick()))
                Assert.False(Forms.Form3.Visible)

                f1.tstURL.Text = "about:blank"
                Assert.Equal(0, Answering(DialogResult.OK, Sub() f1.tslGoURL.PerformClick()))
                Assert.True(Forms.Form3.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickingASiteShowsItsNameAndUrl()
        Run(Sub()
                Register(Sites)
                Dim f1 = Forms.Form1
                ' Nodes(0) is the root and Nodes(1) is the second site. Selecting it shows the
                ' node's Text as the name and the node's Name as the URL.
                f1.TreeView1.SelectedNode = f1.TreeView1.Nodes(0).Nodes(1)
                Assert.Equal("サイトB", f1.tslSiteName.Text)
                Assert.Equal("http://b.example/", f1.tstURL.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesTheTree()
        Run(Sub()
                Register(Sites)
                Forms.Form1.ツリー項目全削除DToolStripMenuItem.PerformClick()
                Assert.Equal(0, Forms.Form1.TreeView1.Nodes.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub FilePickersPutTheChosenPath()
        ' RunWithTempFile supplies a path that already exists, and Choosing types it into the file
        ' dialog.
        RunWithTempFile(Sub(path)
                            OpenOptions()
                            Choosing(path, Sub() Forms.Form1.ToolStripButton1.PerformClick())
                            Assert.Equal("file:///" & path, Forms.Form1.tstURL.Text)
                            Choosing(path, Sub() Forms.Form2.btnFilePath.PerformClick())
                            Assert.Equal(path, Forms.Form2.txtFilePath.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub AboutIsAModalDialog()
        Run(Sub()
                Forms.Form1.Show()
                ' Answering counts only modal forms, so a count of 1 with Form4 hidden and OK
                ' afterwards shows the dialog was shown modally and closed by the answer.
                Assert.Equal(1, Answering(DialogResult.OK, Sub() Forms.Form1.バージョン情報VToolStripMenuItem.PerformClick()))
                Assert.Equal(DialogResult.OK, Forms.Form4.DialogResult)
                Assert.False(Forms.Form4.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesEveryForm()
        Run(Sub()
                ' Options are opened first so that more than one form is open when exit is
                ' clicked.
                OpenOptions()
                Forms.Form1.終了XToolStripMenuItem.PerformClick()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

End Class
