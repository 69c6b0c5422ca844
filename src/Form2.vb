' Settings window that drives Form1's default instance: trackbars resize Form1's TableLayoutPanel
' and set opacity, a check box toggles Form1's top-most state, and buttons manage a plain text
' settings file. The file steps run in order: pick a path into txtFilePath, read the file into
' txtSaveData, optionally edit and save it, then rebuild Form1's TreeView from txtSaveData's
' lines. The file handlers use On Error Resume Next, so failures show only through the Err checks
' that follow.
Imports System.Text
Imports System.IO

Public Class Form2
    
 
    Private Sub Form2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Labels start from the trackbars' initial values, and opacity is shown as a fraction, so
        ' a value of 7 reads 0.7.
        lblOpacity.Text = trbOpacity.Value * 0.1
        lblSubColumnWidth.Text = trbSubColumnWidth.Value
        lbltrbSubRowWidth.Text = trbSubRowWidth.Value

    End Sub

    Private Sub trbSubColumnWidth_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbSubColumnWidth.Scroll

        ' Column index 2 takes the trackbar value as its percent share, and the other columns keep
        ' their styles.
        Form1.TableLayoutPanel1.ColumnStyles.Item(2) = New ColumnStyle(SizeType.Percent, trbSubColumnWidth.Value)
        lblSubColumnWidth.Text = trbSubColumnWidth.Value

    End Sub

    Private Sub trbSubRowWidth_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbSubRowWidth.Scroll

        Form1.TableLayoutPanel1.RowStyles.Item(1) = New RowStyle(SizeType.Percent, trbSubRowWidth.Value)
        lbltrbSubRowWidth.Text = trbSubRowWidth.Value

    End Sub

    Private Sub ckbTopMost_CheckedChanged(sender As Object, e As System.EventArgs) Handles ckbTopMost.CheckedChanged

        Select Case ckbTopMost.Checked

            Case True
                Form1.TopMost = True
            Case False
                Form1.TopMost = False
        End Select

    End Sub

    Private Sub trbOpacity_Scroll(sender As Object, e As System.EventArgs) Handles trbOpacity.Scroll
        ' The radio button picks which window fades: this form when checked, otherwise Form1. A
        ' value of 10 gives full opacity 1.0.
        If rdbSet.Checked Then
            Me.Opacity = trbOpacity.Value * 0.1
        Else
            Form1.Opacity = trbOpacity.Value * 0.1
        End If

        lblOpacity.Text = trbOpacity.Value * 0.1
 
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Confirmation is asked only when there is text, and an empty box needs nothing.
        If txtSaveData.Text <> "" Then
            Dim MB As MsgBoxResult = MsgBox("設定内容が消去されますがよろしいですか", MsgBoxStyle.OkCancel + MsgBoxStyle.Information)

            ' Any answer but OK leaves the text as it is.
            If MB = MsgBoxResult.Ok Then
                txtSaveData.Clear()
            Else
                Exit Sub
            End If

        Else
            Exit Sub

        End If

    End Sub

    Private Sub btnReadData_Click(sender As System.Object, e As System.EventArgs) Handles btnReadData.Click

        On Error Resume Next

        If txtFilePath.Text = "" Then

            MsgBox("設定ファイルパスの設定を行ってください", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

            Exit Sub

        End If

        Dim filePath As String = txtFilePath.Text

        ' 古い文字列を破棄しておく
        Me.txtSaveData.Clear()

        ' The box is already cleared, so a file that fails to open leaves it empty when the Err
        ' check exits.
        Dim sr As New StreamReader(filePath, Encoding.Default)
        If Err.Number <> 0 Then Exit Sub
        Dim sb As StringBuilder
        ' Capacity is the file size in bytes, used only as a starting size for the builder.
        sb = New StringBuilder(CInt(New FileInfo(filePath).Length))

        Do While (sr.Peek() <> -1)

            ' Every line, the last included, gets CrLf, so the text ends with a line break and
            ' Lines gains a trailing empty entry.
            sb.Append(sr.ReadLine() & vbCrLf)

        Loop
        sr.Close()

        Me.txtSaveData.Text = sb.ToString

        Exit Sub

    End Sub

    Private Sub btnSaveData_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveData.Click

        On Error Resume Next

        Dim filePath As String = txtFilePath.Text
        ' False overwrites the file, and there is no empty-path check here, so a blank path fails
        ' and reaches the Err message after Close.
        Dim sw As New StreamWriter( _
            filePath, False, Encoding.Default)

        sw.Write(txtSaveData.Text)
        sw.Close()
        If Err.Number <> 0 Then MsgBox("設定ファイルを保存できませんでした", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)

        Exit Sub


    End Sub

    Private Sub btnTreeSetData_Click(sender As System.Object, e As System.EventArgs) Handles btnTreeSetData.Click

        On Error Resume Next

        Dim CntAll As Integer

        Dim i As Integer = 0

        If txtSaveData.Text = "" Then

            MsgBox("設定ファイルを読み込んでください", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

            Exit Sub

        End If

        CntAll = Form1.TreeView1.GetNodeCount(True)

        ' BeginUpdate runs before the prompt, which is why the cancel path must call EndUpdate
        ' itself.
        Form1.TreeView1.BeginUpdate()

        If CntAll > 0 Then

            Dim MB As MsgBoxResult = MsgBox("設定内容が消去されますがよろしいですか", MsgBoxStyle.OkCancel + MsgBoxStyle.Information)

            If MB = MsgBoxResult.Cancel Then
                Form1.TreeView1.EndUpdate()
                Exit Sub
            End If

        End If

        Form1.TreeView1.Nodes.Clear()

        Form1.TreeView1.Nodes.Insert(0, "root", "ウェブサイト")

        For i = 0 To (txtSaveData.Lines.Length - 1) \ 2 - 1

            Form1.TreeView1.Nodes(0).Nodes.Insert(i, txtSaveData.Lines((i * 2) + 2), txtSaveData.Lines((i * 2) + 1))

        Next


        Form1.TreeView1.EndUpdate()

        Exit Sub

    End Sub

    Private Sub btnFilePath_Click(sender As System.Object, e As System.EventArgs) Handles btnFilePath.Click

        On Error Resume Next

        Dim ofd As New OpenFileDialog()
        ofd.Filter = _
            "テキストファイル(*.txt)|*.txt|すべてのファイル(*.*)|*.*"
        ' Only an OK result replaces the path, so cancelling keeps the previous one.
        If ofd.ShowDialog() = _
            Windows.Forms.DialogResult.OK Then

            txtFilePath.Text = ofd.FileName

        End If

        Exit Sub

 
    End Sub

End Class
