Imports System.IO
Imports System.Text

''' <summary>
''' オプション画面（Form2）の仕事。
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub OptionsSetLayoutTopMostAndOpacity()
        Run(Sub()
                OpenOptions()
                Dim f1 = Forms.Form1, f2 = Forms.Form2
                Assert.True(f2.Visible)

                ' Slide also raises Scroll; setting Value alone would not raise it.
                Slide(f2.trbSubColumnWidth, 30)
                Slide(f2.trbSubRowWidth, 40)
                ' A slider value of 30 becomes a width of 30 percent unchanged.
                Assert.Equal(30.0F, f1.TableLayoutPanel1.ColumnStyles(2).Width)
                Assert.Equal(40.0F, f1.TableLayoutPanel1.RowStyles(1).Height)
                Assert.Equal("30", f2.lblSubColumnWidth.Text)
                Assert.Equal("40", f2.lbltrbSubRowWidth.Text)

                f2.ckbTopMost.Checked = True
                Assert.True(f1.TopMost)
                f2.ckbTopMost.Checked = False
                Assert.False(f1.TopMost)

                ' rdbSet and rdbBrowser choose which form the opacity slider drives. The value is
                ' divided by ten, so 5 gives 0.5 on Form2 while Form1 stays at 1.0; after
                ' switching, 7 gives 0.7 on Form1 and Form2 keeps 0.5. The last argument compares
                ' to two decimal places.
                f2.rdbSet.Checked = True
                Slide(f2.trbOpacity, 5)
                Assert.Equal(0.5, f2.Opacity, 2)
                Assert.Equal(1.0, f1.Opacity, 2)
                Assert.Equal("0.5", f2.lblOpacity.Text)
                f2.rdbBrowser.Checked = True
                Slide(f2.trbOpacity, 7)
                Assert.Equal(0.7, f1.Opacity, 2)
                Assert.Equal(0.5, f2.Opacity, 2)
                Assert.Equal("0.7", f2.lblOpacity.Text)

                f2.btnClose.PerformClick()
                Assert.False(f2.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTextAndClearAsksFirst()
        RunWithTempFile(Sub(path)
                            OpenOptions()
                            Dim f2 = Forms.Form2
                            f2.txtFilePath.Text = path
                            f2.txtSaveData.Text = "一覧" & vbCrLf & "サイトA" & vbCrLf & "http://a.example/"
                            ' A writable path gives no box, and the file holds exactly the text in
                            ' Encoding.Default.
                            Assert.Equal(0, Answering(DialogResult.OK, Sub() f2.btnSaveData.PerformClick()))
                            Assert.Equal(f2.txtSaveData.Text, File.ReadAllText(path, Encoding.Default))
                            ' Combining onto an existing file treats that file as a folder, so the
                            ' save fails and exactly one box appears.
                            f2.txtFilePath.Text = IO.Path.Combine(path, "保存先")
                            Assert.Equal(1, Answering(DialogResult.OK, Sub() f2.btnSaveData.PerformClick()))

                            ' Clearing asks first: Cancel keeps the text and OK clears it. Once
                            ' the text is empty, clearing asks nothing, hence 0.
                            Assert.Equal(1, Answering(DialogResult.Cancel, Sub() f2.Button1.PerformClick()))
                            Assert.NotEqual("", f2.txtSaveData.Text)
                            Assert.Equal(1, Answering(DialogResult.OK, Sub() f2.Button1.PerformClick()))
                            Assert.Equal("", f2.txtSaveData.Text)
                            Assert.Equal(0, Answering(DialogResult.OK, Sub() f2.Button1.PerformClick()))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReadLeavesTextEmptyForAMissingFileAndReadsLines()
        RunWithTempFile(Sub(path)
                            ' The file is written with LF separators to show how reading splits
                            ' lines.
                            File.WriteAllText(path, "一覧" & vbLf & "サイトA" & vbLf & "http://a.example/", Encoding.Default)
                            OpenOptions()
                            Dim f2 = Forms.Form2
                            ' Reading before a path is set shows one box.
                            Assert.Equal(1, Answering(DialogResult.OK, Sub() f2.btnReadData.PerformClick()))

                            f2.txtSaveData.Text = "前の内容"
                            f2.txtFilePath.Text = path & ".none"
                            ' No Answering wrapper here, so any box would block this thread until
                            ' Run's timeout; a missing file clears the old text without asking.
                            f2.btnReadData.PerformClick()
                            Assert.Equal("", f2.txtSaveData.Text)

                            f2.txtFilePath.Text = path
                            f2.btnReadData.PerformClick()
                            ' Lines read back are joined with CRLF and each one ends with CRLF,
                            ' including the last.
                            Assert.Equal("一覧" & vbCrLf & "サイトA" & vbCrLf & "http://a.example/" & vbCrLf, f2.txtSaveData.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TreeRegistrationMakesOneChildPerSite()
        Run(Sub()
                ' The first line of Sites is skipped. Each following name/URL pair becomes one
                ' child node under a single root, with the name as Text and the URL as Name.
                Register(Sites)
                Dim tree As TreeView = Forms.Form1.TreeView1
                Assert.Equal(1, tree.Nodes.Count)
                Dim root As TreeNode = tree.Nodes(0)
                Assert.Equal("root", root.Name)
                Assert.Equal("ウェブサイト", root.Text)
                Assert.Equal({"サイトA", "サイトB"}, root.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                Assert.Equal({"http://a.example/", "http://b.example/"}, root.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name))

                ' 木があれば上書きの前に聞き、キャンセルなら木はそのまま。
                Forms.Form2.txtSaveData.Text = "一覧" & vbCrLf & "サイトC" & vbCrLf & "http://c.example/"
                ' A tree already exists, so one confirmation appears; Cancel leaves both children
                ' in place.
                Assert.Equal(1, Answering(DialogResult.Cancel, Sub() Forms.Form2.btnTreeSetData.PerformClick()))
                Assert.Equal(2, tree.Nodes(0).Nodes.Count)
                Assert.Equal(1, Answering(DialogResult.OK, Sub() Forms.Form2.btnTreeSetData.PerformClick()))
                Assert.Equal({"サイトC"}, tree.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))

                Forms.Form2.txtSaveData.Text = ""
                ' Registering an empty list still asks once, and the tree keeps a single top-level
                ' node.
                Assert.Equal(1, Answering(DialogResult.OK, Sub() Forms.Form2.btnTreeSetData.PerformClick()))
                Assert.Equal(1, tree.Nodes.Count)
            End Sub)
    End Sub

End Class
