<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.trbSubColumnWidth = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.trbSubRowWidth = New System.Windows.Forms.TrackBar()
        Me.ckbTopMost = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.trbOpacity = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbSet = New System.Windows.Forms.RadioButton()
        Me.rdbBrowser = New System.Windows.Forms.RadioButton()
        Me.lbltrbSubRowWidth = New System.Windows.Forms.Label()
        Me.lblSubColumnWidth = New System.Windows.Forms.Label()
        Me.lblOpacity = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnFilePath = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFilePath = New System.Windows.Forms.TextBox()
        Me.txtSaveData = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnTreeSetData = New System.Windows.Forms.Button()
        Me.btnSaveData = New System.Windows.Forms.Button()
        Me.btnReadData = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.trbSubColumnWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSubRowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'trbSubColumnWidth
        '
        Me.trbSubColumnWidth.Location = New System.Drawing.Point(147, 70)
        Me.trbSubColumnWidth.Maximum = 100
        Me.trbSubColumnWidth.Name = "trbSubColumnWidth"
        Me.trbSubColumnWidth.Size = New System.Drawing.Size(140, 42)
        Me.trbSubColumnWidth.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "サブコラム幅　0～100(%)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "サブ行幅　　0～100(%)"
        '
        'trbSubRowWidth
        '
        Me.trbSubRowWidth.Location = New System.Drawing.Point(147, 105)
        Me.trbSubRowWidth.Maximum = 100
        Me.trbSubRowWidth.Name = "trbSubRowWidth"
        Me.trbSubRowWidth.Size = New System.Drawing.Size(140, 42)
        Me.trbSubRowWidth.TabIndex = 0
        '
        'ckbTopMost
        '
        Me.ckbTopMost.AutoSize = True
        Me.ckbTopMost.Location = New System.Drawing.Point(15, 18)
        Me.ckbTopMost.Name = "ckbTopMost"
        Me.ckbTopMost.Size = New System.Drawing.Size(96, 16)
        Me.ckbTopMost.TabIndex = 2
        Me.ckbTopMost.Text = "フォーム最前面"
        Me.ckbTopMost.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "不透明度 0～100(%)"
        '
        'trbOpacity
        '
        Me.trbOpacity.Location = New System.Drawing.Point(227, 35)
        Me.trbOpacity.Minimum = 1
        Me.trbOpacity.Name = "trbOpacity"
        Me.trbOpacity.Size = New System.Drawing.Size(60, 42)
        Me.trbOpacity.TabIndex = 3
        Me.trbOpacity.Value = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbSet)
        Me.GroupBox1.Controls.Add(Me.rdbBrowser)
        Me.GroupBox1.Controls.Add(Me.ckbTopMost)
        Me.GroupBox1.Controls.Add(Me.trbSubRowWidth)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.trbSubColumnWidth)
        Me.GroupBox1.Controls.Add(Me.trbOpacity)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbltrbSubRowWidth)
        Me.GroupBox1.Controls.Add(Me.lblSubColumnWidth)
        Me.GroupBox1.Controls.Add(Me.lblOpacity)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 150)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "フォーム外観"
        '
        'rdbSet
        '
        Me.rdbSet.AutoSize = True
        Me.rdbSet.Checked = True
        Me.rdbSet.Location = New System.Drawing.Point(188, 40)
        Me.rdbSet.Name = "rdbSet"
        Me.rdbSet.Size = New System.Drawing.Size(47, 16)
        Me.rdbSet.TabIndex = 4
        Me.rdbSet.TabStop = True
        Me.rdbSet.Text = "設定"
        Me.rdbSet.UseVisualStyleBackColor = True
        '
        'rdbBrowser
        '
        Me.rdbBrowser.AutoSize = True
        Me.rdbBrowser.Location = New System.Drawing.Point(130, 40)
        Me.rdbBrowser.Name = "rdbBrowser"
        Me.rdbBrowser.Size = New System.Drawing.Size(59, 16)
        Me.rdbBrowser.TabIndex = 4
        Me.rdbBrowser.Text = "ブラウザ"
        Me.rdbBrowser.UseVisualStyleBackColor = True
        '
        'lbltrbSubRowWidth
        '
        Me.lbltrbSubRowWidth.AutoSize = True
        Me.lbltrbSubRowWidth.Location = New System.Drawing.Point(297, 111)
        Me.lbltrbSubRowWidth.Name = "lbltrbSubRowWidth"
        Me.lbltrbSubRowWidth.Size = New System.Drawing.Size(23, 12)
        Me.lbltrbSubRowWidth.TabIndex = 1
        Me.lbltrbSubRowWidth.Text = "***"
        '
        'lblSubColumnWidth
        '
        Me.lblSubColumnWidth.AutoSize = True
        Me.lblSubColumnWidth.Location = New System.Drawing.Point(297, 76)
        Me.lblSubColumnWidth.Name = "lblSubColumnWidth"
        Me.lblSubColumnWidth.Size = New System.Drawing.Size(23, 12)
        Me.lblSubColumnWidth.TabIndex = 1
        Me.lblSubColumnWidth.Text = "***"
        '
        'lblOpacity
        '
        Me.lblOpacity.AutoSize = True
        Me.lblOpacity.Location = New System.Drawing.Point(297, 40)
        Me.lblOpacity.Name = "lblOpacity"
        Me.lblOpacity.Size = New System.Drawing.Size(23, 12)
        Me.lblOpacity.TabIndex = 1
        Me.lblOpacity.Text = "***"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnFilePath)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtFilePath)
        Me.GroupBox2.Controls.Add(Me.txtSaveData)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(410, 200)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "設定保存"
        '
        'btnFilePath
        '
        Me.btnFilePath.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilePath.Location = New System.Drawing.Point(370, 34)
        Me.btnFilePath.Name = "btnFilePath"
        Me.btnFilePath.Size = New System.Drawing.Size(30, 20)
        Me.btnFilePath.TabIndex = 6
        Me.btnFilePath.Text = "..."
        Me.btnFilePath.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "内容"
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(10, 34)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(350, 19)
        Me.txtFilePath.TabIndex = 4
        '
        'txtSaveData
        '
        Me.txtSaveData.Location = New System.Drawing.Point(10, 74)
        Me.txtSaveData.Multiline = True
        Me.txtSaveData.Name = "txtSaveData"
        Me.txtSaveData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSaveData.Size = New System.Drawing.Size(390, 110)
        Me.txtSaveData.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "ファイルパス"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(350, 138)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(70, 20)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnTreeSetData
        '
        Me.btnTreeSetData.Location = New System.Drawing.Point(350, 108)
        Me.btnTreeSetData.Name = "btnTreeSetData"
        Me.btnTreeSetData.Size = New System.Drawing.Size(70, 20)
        Me.btnTreeSetData.TabIndex = 6
        Me.btnTreeSetData.Text = "ツリー登録"
        Me.btnTreeSetData.UseVisualStyleBackColor = True
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(350, 78)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(70, 20)
        Me.btnSaveData.TabIndex = 6
        Me.btnSaveData.Text = "保存"
        Me.btnSaveData.UseVisualStyleBackColor = True
        '
        'btnReadData
        '
        Me.btnReadData.Location = New System.Drawing.Point(350, 48)
        Me.btnReadData.Name = "btnReadData"
        Me.btnReadData.Size = New System.Drawing.Size(70, 20)
        Me.btnReadData.TabIndex = 6
        Me.btnReadData.Text = "読込"
        Me.btnReadData.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 20)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "設定クリア"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 383)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnReadData)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.btnTreeSetData)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "表示設定..."
        Me.TopMost = True
        CType(Me.trbSubColumnWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSubRowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trbSubColumnWidth As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents trbSubRowWidth As System.Windows.Forms.TrackBar
    Friend WithEvents ckbTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents trbOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnTreeSetData As System.Windows.Forms.Button
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents btnReadData As System.Windows.Forms.Button
    Friend WithEvents txtSaveData As System.Windows.Forms.TextBox
    Friend WithEvents lbltrbSubRowWidth As System.Windows.Forms.Label
    Friend WithEvents lblSubColumnWidth As System.Windows.Forms.Label
    Friend WithEvents lblOpacity As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnFilePath As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents rdbSet As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBrowser As System.Windows.Forms.RadioButton
End Class
